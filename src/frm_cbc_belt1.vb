' Handles the longitudinal-profile grid, its add, edit and remove buttons, the belt-fastener and
' hole-count controls, a blinking highlight on the belt-select button, and a check of the loaded
' belt against the belt tables. Grid selection stores the chosen row's ID in iBelt_LP_Index, which
' the remove handler then uses as the row to delete from sBelt_LongProf. Each change to the
' profile data or the hole count ends the same way: Fill_DGV_LongProf refreshes the grid,
' TB_Manager sets which buttons are usable from the profile counts, and Berechnung recalculates.
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Printing
Imports System
Imports System.Drawing.Drawing2D


Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form


    Private Sub DGV_LongProf_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGV_LongProf.SelectionChanged

        ' Skips selection events raised while bFillMode is set, when there is no current row, or
        ' when the row's ID cell is empty, so the last stored index is kept.
        If bFillMode = True Or DGV_LongProf.CurrentRow Is Nothing Then Exit Sub

        If DGV_LongProf.Rows(DGV_LongProf.CurrentRow.Index).Cells("ID").Value = Nothing Then Exit Sub

        Dim sID As String = ""

        iBelt_LP_Index = 0  ' 1) Index zurücksetzen, sonst Sortierproblem
        Try
            ' Val reads the leading number of the ID text, and CInt turns that Double into an
            ' Integer, so an ID of "7" gives 7. If the read fails, the index keeps the 0 set
            ' above.
            sID = DGV_LongProf.Rows(DGV_LongProf.CurrentRow.Index).Cells("ID").Value.ToString
            iBelt_LP_Index = CInt(Val(sID))

        Catch ex As Exception
        End Try


    End Sub


    ''' <summary>
    ''' Swaps stored codes for icons at display time, picked by fixed column positions (5, 6, 22,
    ''' 23, 24, 30, 35 and 40). The codes stay in the cells. Only e.Value changes for painting.
    ''' </summary>
    Private Sub DGV_LongProf_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_LongProf.CellFormatting

        ' The profile and colour icons come from the default instance of frm_cbc_beltprofil. The
        ' lock, side and cross-arrangement icons come from frm_cbc_beltprofil_manager.
        Dim ProfilmanagerForm As frm_cbc_beltprofil = My.Forms.frm_cbc_beltprofil


        If e.RowIndex > -1 Then

            'Type    
            If e.ColumnIndex = 5 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("Type").Value
                If V = 1 Then
                    e.Value = ProfilmanagerForm.picProfile_01.Image
                ElseIf V = 2 Then
                    e.Value = ProfilmanagerForm.picProfile_02.Image
                ElseIf V = 3 Then
                    e.Value = ProfilmanagerForm.picProfile_03.Image
                ElseIf V = 4 Then
                    e.Value = ProfilmanagerForm.picProfile_04.Image
                ElseIf V = 5 Then
                    e.Value = ProfilmanagerForm.picProfile_05.Image
                ElseIf V = 6 Then
                    e.Value = ProfilmanagerForm.picProfile_06.Image
                Else
                    e.Value = ProfilmanagerForm.picProfile_01.Image
                End If
            End If

            'Farbe
            If e.ColumnIndex = 6 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("Color").Value

                If V = 1 Then
                    e.Value = ProfilmanagerForm.picColor_1.Image
                ElseIf V = 2 Then
                    e.Value = ProfilmanagerForm.picColor_2.Image
                ElseIf V = 3 Then
                    e.Value = ProfilmanagerForm.picColor_3.Image
                ElseIf V = 4 Then
                    e.Value = ProfilmanagerForm.picColor_4.Image
                ElseIf V = 5 Then
                    e.Value = ProfilmanagerForm.picColor_5.Image
                ElseIf V = 6 Then
                    e.Value = ProfilmanagerForm.picColor_6.Image
                ElseIf V = 7 Then
                    e.Value = ProfilmanagerForm.picColor_7.Image
                ElseIf V = 8 Then
                    e.Value = ProfilmanagerForm.picColor_8.Image
                ElseIf V = 9 Then
                    e.Value = ProfilmanagerForm.picColor_9.Image
                ElseIf V = 10 Then
                    e.Value = ProfilmanagerForm.picColor_10.Image
                ElseIf V = 11 Then
                    e.Value = ProfilmanagerForm.picColor_11.Image
                ElseIf V = 12 Then
                    e.Value = ProfilmanagerForm.picColor_12.Image
                ElseIf V = 13 Then
                    e.Value = ProfilmanagerForm.picColor_13.Image
                ElseIf V = 14 Then
                    e.Value = ProfilmanagerForm.picColor_14.Image
                ElseIf V = 15 Then
                    e.Value = ProfilmanagerForm.picColor_15.Image
                ElseIf V = 16 Then
                    e.Value = ProfilmanagerForm.picColor_16.Image
                ElseIf V = 17 Then
                    e.Value = ProfilmanagerForm.picColor_17.Image
                ElseIf V = 18 Then
                    e.Value = ProfilmanagerForm.picColor_18.Image
                ElseIf V = 19 Then
                    e.Value = ProfilmanagerForm.picColor_19.Image
                ElseIf V = 20 Then
                    e.Value = ProfilmanagerForm.picColor_20.Image
                Else
                    e.Value = Me.picEmpty.Image
                End If
            End If


            'EC
            If e.ColumnIndex = 22 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("EC").Value
                If V = True Then
                    e.Value = Me.picChecked.Image
                Else
                    e.Value = Me.picEmpty.Image
                End If
            End If


            'FDA
            If e.ColumnIndex = 23 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("FDA").Value
                If V = True Then
                    e.Value = Me.picChecked.Image
                Else
                    e.Value = Me.picEmpty.Image
                End If
            End If


            'HALAL
            If e.ColumnIndex = 24 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("Halal").Value
                If V = True Then
                    e.Value = Me.picChecked.Image
                Else
                    e.Value = Me.picEmpty.Image
                End If
            End If


            'Gleichstellung
            If e.ColumnIndex = 30 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("Equate").Value
                If V = True Then
                    e.Value = frm_cbc_beltprofil_manager.picLock.Image
                Else
                    e.Value = Me.picEmpty.Image
                End If
            End If


            'Seite des Profils
            If e.ColumnIndex = 35 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("ProfPos").Value

                ' Only code 1 shows the carrying-side icon. Any other value, including an empty
                ' cell, shows the running-side icon.
                If V = 1 Then
                    e.Value = frm_cbc_beltprofil_manager.picCarryingSide.Image
                Else
                    e.Value = frm_cbc_beltprofil_manager.picRunningSide.Image

                End If
            End If

            'Querrichtung
            If e.ColumnIndex = 40 Then
                Dim V As Object = DGV_LongProf.Rows(e.RowIndex).Cells("Prof_quer").Value

                If V = 1 Then
                    e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_01.Image
                ElseIf V = 2 Then
                    e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_02.Image
                Else
                    e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_03.Image

                End If
            End If
        End If

        ' Only the local reference is cleared. The default form instance it pointed to stays
        ' alive.
        ProfilmanagerForm = Nothing
    End Sub


    ''' <summary>
    ''' Opens the profile manager in the same modes as the Edit button. Unlike Add, Edit and Remove,
    ''' it leaves bBelt_CalcButton_waspressed unchanged before recalculating.
    ''' </summary>
    Private Sub DGV_LongProf_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_LongProf.CellDoubleClick

        iBelt_BP_Manager_Mode = 22
        iBeltProfil_ViewMode = 22
        frm_cbc_beltprofil_manager.ShowDialog()


        ' The grid, buttons and calculation are refreshed only when the dialog reports changed
        ' belt data through bBeltData_Changed.
        If bBeltData_Changed = True Then

            Call Fill_DGV_LongProf()
            Call TB_Manager()
            Call Berechnung()

        End If
    End Sub


    Private Sub btn_LongPro_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LongPro_Add.Click
        ' Moves focus to Button_Focus before the dialog opens. The Add, Edit and Remove handlers
        ' all begin this way.
        Button_Focus.Focus()

        ' Mode 21 is used only here. Edit and double-click both use 22.
        iBelt_BP_Manager_Mode = 21
        iBeltProfil_ViewMode = 22
        frm_cbc_beltprofil_manager.ShowDialog()

        If bBeltData_Changed = True Then
            Call Fill_DGV_LongProf()
            Call TB_Manager()
            bBelt_CalcButton_waspressed = False
            Call Berechnung()
        End If
    End Sub

    Private Sub btn_LongPro_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LongPro_Edit.Click
        Button_Focus.Focus()

        iBelt_BP_Manager_Mode = 22
        iBeltProfil_ViewMode = 22
        frm_cbc_beltprofil_manager.ShowDialog()


        If bBeltData_Changed = True Then
            Call Fill_DGV_LongProf()
            Call TB_Manager()
            bBelt_CalcButton_waspressed = False
            Call Berechnung()
        End If

    End Sub


    Private Sub btn_LongPro_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LongPro_Remove.Click
        Button_Focus.Focus()


        ' The confirmation text fills its "#1" placeholder with columns 3 and 4 of the selected
        ' profile row, wrapped in guillemets.
        Dim sMSG As String = sLX_MSG(152, 2).Replace("#1", "« " & sBelt_LongProf(iBelt_LP_Index, 3) & " - " & sBelt_LongProf(iBelt_LP_Index, 4) & " »")
        Dim intResponse As MsgBoxResult = MsgBox(sMSG, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, sLX_MSG(152, 1))

        If intResponse = vbOK Then

            ' Deletes by shifting each later row down one place over all 46 columns. For example,
            ' with 3 profiles and index 1, row 1 takes row 2, row 2 takes row 3, and row 3 takes
            ' row 4. The count then drops to 2.
            For i = iBelt_LP_Index To iBelt_LP_Anz
                For ii = 0 To 45
                    sBelt_LongProf(i, ii) = sBelt_LongProf(i + 1, ii)
                Next
            Next

            iBelt_LP_Anz -= 1

            Call Fill_DGV_LongProf()
            Call TB_Manager()
            bBelt_CalcButton_waspressed = False
            Call Berechnung()
        End If

    End Sub

    ''' <summary>
    ''' Enables the buttons from the current counts, with 100 as the upper limit for both lists. At
    ''' 0 only Add is usable. From 1 to 99 all three are. At 100 Add is disabled. A count outside 0
    ''' to 100 leaves the buttons as they were.
    ''' </summary>
    Private Sub TB_Manager()


        'TRANSPOROFIL
        '100 = max Anzahl Transportprofile !!!!
        Select Case iBelt_TP_Anz
            Case 0
                btn_TransPro_Add.Enabled = True
                btn_TransPro_Edit.Enabled = False
                btn_TransPro_Remove.Enabled = False
            Case 1 To 99
                btn_TransPro_Add.Enabled = True
                btn_TransPro_Edit.Enabled = True
                btn_TransPro_Remove.Enabled = True
            Case 100
                btn_TransPro_Add.Enabled = False
                btn_TransPro_Edit.Enabled = True
                btn_TransPro_Remove.Enabled = True
        End Select


        'LONGPROFILE
        '100 = max Anzahl Profile !!!!
        Select Case iBelt_LP_Anz
            Case 0
                btn_LongPro_Add.Enabled = True
                btn_LongPro_Edit.Enabled = False
                btn_LongPro_Remove.Enabled = False
            Case 1 To 99
                btn_LongPro_Add.Enabled = True
                btn_LongPro_Edit.Enabled = True
                btn_LongPro_Remove.Enabled = True
            Case 100
                btn_LongPro_Add.Enabled = False
                btn_LongPro_Edit.Enabled = True
                btn_LongPro_Remove.Enabled = True
        End Select

    End Sub


    Private Sub frm_cbc_belt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown


        If e.KeyCode = Windows.Forms.Keys.F1 Then
        End If

        ' Pressing Enter runs the same recalculation as the other handlers.
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call Berechnung()
        End If

    End Sub


    ''' <summary>
    ''' Runs on both checking and unchecking, so the fastener display follows each change of
    ''' RadioButton_B1.
    ''' </summary>
    Private Sub RadioButton_B1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.CheckedChanged
        Call BeltCon_Manager()
    End Sub


    Private Sub BeltCon_Manager()
        ' When B1 is checked, the endless-belt image is shown and the fastener panel is disabled.
        ' Otherwise the mechanical-fastener image is shown and the panel is enabled.
        Select Case Me.RadioButton_B1.Checked
            Case True
                Me.Panel_GFX_BeltFastener.BackColor = Color.Black
                Me.Panel_GFX_BeltFastener.BackgroundImage = My.Resources.belt_endless_32
                Me.Panel_BeltFasteners.Enabled = False
            Case False
                Me.Panel_GFX_BeltFastener.BackColor = Color.Transparent
                Me.Panel_GFX_BeltFastener.BackgroundImage = My.Resources.belt_mechfastener_32
                Me.Panel_BeltFasteners.Enabled = True
        End Select
    End Sub


    ''' <summary>
    ''' Each tick alternates the button between grey (158,158,158) and white and counts
    ''' iBelt_TimeCounter down by one. When the counter reaches zero or below, the timer stops and
    ''' the button is left grey. A colour other than these two neither toggles nor counts down.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Interval = CInt(150)
        Select Case Button_BeltSelect.BackColor
            Case Color.FromArgb(158, 158, 158)
                Button_BeltSelect.BackColor = Color.White
                iBelt_TimeCounter -= 1
            Case Color.White
                Button_BeltSelect.BackColor = Color.FromArgb(158, 158, 158)
                iBelt_TimeCounter -= 1
        End Select
        If iBelt_TimeCounter <= 0 Then
            Timer1.Enabled = False
            Button_BeltSelect.BackColor = Color.FromArgb(158, 158, 158)
        End If
    End Sub


    ' Überprüfen des Datenstandes der Riemen aus der Datenbank
    Public Sub Check_Belt_DB()

        Dim iBelt_Index As Integer = 0
        Dim bBeltData_CheckError As Boolean = False

        ' The first character of field 0 chooses the table: "S" for sS_Belts, "C" for sC_Belts.
        ' Field 0 must have at least seven characters for the Substring calls.
        Select Case sBelt_BeltData(0).Substring(0, 1)
            Case "S"
                ' Characters 3 to 7 give the table row. For example, "S-00012" yields
                ' Substring(2,5) = "00012", which Val turns into 12.
                iBelt_Index = CInt(Val(sBelt_BeltData(0).Substring(2, 5)))
                ' Any difference in fields 1 to 55 marks the belt data as out of date. Field 0 is
                ' not compared.
                For i = 1 To 55
                    If sBelt_BeltData(i) <> sS_Belts(iBelt_Index, i) Then
                        bBeltData_CheckError = True
                    End If
                Next
            Case "C"
                iBelt_Index = CInt(Val(sBelt_BeltData(0).Substring(2, 5)))
                ' For "C" the comparison runs only when the index is within iC_Belts_Anz. A prefix
                ' other than "S" or "C" is never checked.
                If iBelt_Index <= iC_Belts_Anz Then
                    For i = 1 To 55
                        If sBelt_BeltData(i) <> sC_Belts(iBelt_Index, i) Then
                            bBeltData_CheckError = True
                        End If
                    Next
                End If
        End Select

        If bBeltData_CheckError = True Then
            Dim intResponse As MsgBoxResult = MsgBox(sLX_MSG(90, 2) & vbCrLf & sLX_MSG(90, 3), MsgBoxStyle.YesNo + MsgBoxStyle.Question, sLX_MSG(90, 1))

            ' Only on Yes are fields 1 to 55 overwritten from the table row and the belt grid
            ' refilled. On No the loaded data stays as it is.
            If intResponse = vbYes Then

                Select Case sBelt_BeltData(0).Substring(0, 1)
                    Case "S"
                        iBelt_Index = CInt(Val(sBelt_BeltData(0).Substring(2, 5)))
                        For i = 1 To 55
                            sBelt_BeltData(i) = sS_Belts(iBelt_Index, i)
                        Next
                    Case "C"
                        iBelt_Index = CInt(Val(sBelt_BeltData(0).Substring(2, 5)))
                        For i = 1 To 55
                            sBelt_BeltData(i) = sC_Belts(iBelt_Index, i)
                        Next
                End Select

                Call Fill_DGV_Belt()
            End If
        End If


    End Sub


    Private Sub Button_nR_Plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_nR_Plus.Click
        Button_Focus.Focus()

        ' The hole count changes even if nR_Manager then exits early because bBelt_Start is set.
        dBelt_Holes_nR += 1

        Call nR_Manager()

    End Sub

    Private Sub Button_nR_Minus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_nR_Minus.Click
        Button_Focus.Focus()

        dBelt_Holes_nR -= 1

        Call nR_Manager()

    End Sub

    ''' <summary>
    ''' While bBelt_Start is set, it shows nothing and skips the recalculation.
    ''' </summary>
    Private Sub nR_Manager()
        If bBelt_Start = True Then Exit Sub

        TextBox_BeltHoles_nR.Text = dBelt_Holes_nR

        ' Minus is disabled only at exactly 0, so the buttons cannot take the count below zero
        ' from 0. Plus is always enabled, with no upper limit.
        Select Case dBelt_Holes_nR
            Case 0
                Button_nR_Minus.Enabled = False
                Button_nR_Plus.Enabled = True
            Case Else
                Button_nR_Minus.Enabled = True
                Button_nR_Plus.Enabled = True
        End Select

        Call Berechnung()
    End Sub

End Class
