' Handles the transport-profile grid of the belt form. Selection changes store the chosen row's ID
' in iBelt_TP_Index, which the Remove handler then uses to find the row in the sBelt_TransProf
' array. CellFormatting turns numeric and boolean cells into images taken from picture boxes on
' other forms. Add, Edit, double-click and Remove all change the profile data and then run the
' same sequence: refill the grid, call TB_Manager, clear bBelt_CalcButton_waspressed and run
' Berechnung. Add and Edit run that sequence only when bBeltData_Changed is set after the dialog
' closes.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    Private Sub DGV_TransProf_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_TransProf.SelectionChanged
        ' Selection events raised while the grid is being filled (bFillMode) are ignored, so the
        ' stored index keeps the user's last choice.
        If bFillMode = True Or DGV_TransProf.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If DGV_TransProf.Rows(DGV_TransProf.CurrentRow.Index).Cells("ID").Value = Nothing Then Exit Sub

        Dim sIndex As String = ""

        ' The index is reset to 0 before parsing, so a failed conversion leaves 0 rather than the
        ' previous row's index.
        iBelt_TP_Index = Nothing
        Try
            sIndex = DGV_TransProf.Rows(DGV_TransProf.CurrentRow.Index).Cells("ID").Value.ToString
            ' Val reads leading digits only, e.g. "7" gives 7 and "12abc" gives 12; any exception
            ' is swallowed.
            iBelt_TP_Index = CInt(Val(sIndex))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DGV_TransProf_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_TransProf.CellFormatting

        ' The form's default instance is used only as a source of images; no dialog is shown.
        Dim x As frm_cbc_beltprofil

        x = frm_cbc_beltprofil

        ' Profil-Typ (1...6)
        If e.RowIndex > -1 And e.ColumnIndex = 5 Then
            With DGV_TransProf.Rows(e.RowIndex)
                Select Case .Cells("Type").Value
                    Case 1 ' Ausführung Typ 1
                        e.Value = x.picProfile_01.Image
                    Case 2 ' Ausführung Typ 2
                        e.Value = x.picProfile_02.Image
                    Case 3 ' Ausführung Typ 3
                        e.Value = x.picProfile_03.Image
                    Case 4 ' Ausführung Typ 4
                        e.Value = x.picProfile_04.Image
                    Case 5 ' Ausführung Typ 5
                        e.Value = x.picProfile_05.Image
                    Case 6 ' Ausführung Typ 6
                        e.Value = x.picProfile_06.Image
                    ' An unknown type, such as 0 or 7, falls back to the type 1 image instead of
                    ' showing an empty cell.
                    Case Else
                        e.Value = x.picProfile_01.Image
                End Select
            End With
        End If

        ' Farbe (1...20)
        If e.RowIndex > -1 And e.ColumnIndex = 6 Then
            With DGV_TransProf.Rows(e.RowIndex)
                Select Case .Cells("Color").Value
                    Case 1
                        e.Value = x.picColor_1.Image
                    Case 2
                        e.Value = x.picColor_2.Image
                    Case 3
                        e.Value = x.picColor_3.Image
                    Case 4
                        e.Value = x.picColor_4.Image
                    Case 5
                        e.Value = x.picColor_5.Image
                    Case 6
                        e.Value = x.picColor_6.Image
                    Case 7
                        e.Value = x.picColor_7.Image
                    Case 8
                        e.Value = x.picColor_8.Image
                    Case 9
                        e.Value = x.picColor_9.Image
                    Case 10
                        e.Value = x.picColor_10.Image
                    Case 11
                        e.Value = x.picColor_11.Image
                    Case 12
                        e.Value = x.picColor_12.Image
                    Case 13
                        e.Value = x.picColor_13.Image
                    Case 14
                        e.Value = x.picColor_14.Image
                    Case 15
                        e.Value = x.picColor_15.Image
                    Case 16
                        e.Value = x.picColor_16.Image
                    Case 17
                        e.Value = x.picColor_17.Image
                    Case 18
                        e.Value = x.picColor_18.Image
                    Case 19
                        e.Value = x.picColor_19.Image
                    Case 20
                        e.Value = x.picColor_20.Image
                    ' A colour outside 1 to 20 shows the blank image instead.
                    Case Else
                        e.Value = picEmpty.Image
                End Select
            End With
        End If

        ' EC
        If e.RowIndex > -1 And e.ColumnIndex = 22 Then
            With DGV_TransProf.Rows(e.RowIndex)
                Select Case .Cells("EC").Value
                    ' Only a value equal to True shows the check image; False or anything else
                    ' shows the blank image.
                    Case True
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
            End With
        End If

        ' FDA
        If e.RowIndex > -1 And e.ColumnIndex = 23 Then
            With DGV_TransProf.Rows(e.RowIndex)
                Select Case .Cells("FDA").Value
                    Case True
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
            End With
        End If

        ' Food law
        If e.RowIndex > -1 And e.ColumnIndex = 24 Then
            With DGV_TransProf.Rows(e.RowIndex)
                Select Case .Cells("Halal").Value
                    Case True
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
            End With
        End If

        ' Position Profil
        If e.RowIndex > -1 And e.ColumnIndex = 34 Then ' 35-1
            With DGV_TransProf.Rows(e.RowIndex)
                ' A position of 1 shows the carrying-side image; every other value shows the
                ' running-side image.
                Select Case .Cells("ProfPos").Value
                    Case 1
                        e.Value = frm_cbc_beltprofil_manager.picCarryingSide.Image
                    Case Else
                        e.Value = frm_cbc_beltprofil_manager.picRunningSide.Image
                End Select
            End With
        End If

        ' Querstabanordnung
        If e.RowIndex > -1 And e.ColumnIndex = 39 Then ' 40-1
            With DGV_TransProf.Rows(e.RowIndex)
                ' Values 1 and 2 select their own arrangement image; any other value falls through
                ' to arrangement 3.
                Select Case .Cells("Prof_quer").Value
                    Case 1
                        e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_01.Image
                    Case 2
                        e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_02.Image
                    Case Else
                        e.Value = frm_cbc_beltprofil_manager.picCrossArrangement_03.Image
                End Select
            End With
        End If

        x = Nothing

    End Sub

    Private Sub DGV_TransProf_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_TransProf.CellDoubleClick

        ' A double-click on the header row has RowIndex -1 and opens nothing.
        If e.RowIndex = -1 Then
            Exit Sub
        End If

        iBelt_BP_Manager_Mode = 12 '11=Add, 12=Edit, 13=Mode
        iBeltProfil_ViewMode = 12    ' 12=Edit, 13=Mode
        ' ShowDialog is modal, so the refresh below runs only after the manager dialog closes.
        frm_cbc_beltprofil_manager.ShowDialog()
        ' Here the grid is refilled whatever the dialog's outcome; the calculation is rerun only
        ' when the dialog reported a change, as with the Edit button.
        Fill_DGV_TransProf()
        TB_Manager()
        If bBeltData_Changed = False Then Exit Sub
        bBelt_CalcButton_waspressed = False
        Berechnung()

    End Sub

    Private Sub btn_TransPro_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TransPro_Add.Click

        ' Focus is moved to Button_Focus before the dialog opens.
        Button_Focus.Focus()
        iBelt_BP_Manager_Mode = 11 '11=Add, 12=Edit, 13=mode
        iBeltProfil_ViewMode = 12    ' 12=Edit|Add, 13=mode
        frm_cbc_beltprofil_manager.ShowDialog()
        ' bBeltData_Changed is read after the dialog closes; if it is False, the grid and the
        ' calculation are left unchanged.
        If bBeltData_Changed = False Then Exit Sub

        Fill_DGV_TransProf()
        TB_Manager()
        ' This flag is cleared before Berechnung, in the same order as in the other three
        ' handlers.
        bBelt_CalcButton_waspressed = False
        Berechnung()

    End Sub

    Private Sub btn_TransPro_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TransPro_Edit.Click

        Button_Focus.Focus()
        iBelt_BP_Manager_Mode = 12 '11=Add, 12=Edit, 13=Mode
        iBeltProfil_ViewMode = 12    ' 12=Edit|Add, 13=Mode

        ' The dialog gets no row argument; only the shared mode variables set above are passed to
        ' it.
        frm_cbc_beltprofil_manager.ShowDialog()
        If bBeltData_Changed = False Then Exit Sub

        Fill_DGV_TransProf()
        TB_Manager()
        bBelt_CalcButton_waspressed = False
        Berechnung()

    End Sub

    Private Sub btn_TransPro_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TransPro_Remove.Click

        Dim sMsg As String
        Dim sNr As String
        Dim sTitle As String
        Dim iIndex As Integer
        Dim iMax As Integer
        Dim x As Integer
        Dim y As Integer

        Button_Focus.Focus()
        ' The title and prompt come from sLX_MSG entry 152; the prompt's "#1" placeholder is
        ' replaced with fields 3 and 4 of the selected profile, wrapped in « ».
        sTitle = sLX_MSG(152, 1)
        sNr = "#1"

        sMsg = sLX_MSG(152, 2)

        If MsgBox(sMsg.Replace(sNr, "« " & sBelt_TransProf(iBelt_TP_Index, 3) & " - " & sBelt_TransProf(iBelt_TP_Index, 4) & " »"), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sTitle) = MsgBoxResult.Ok Then

            iIndex = iBelt_TP_Index
            iMax = iBelt_TP_Anz
            ' Deletion shifts every later row up one place, copying all 46 fields (0 to 45). For
            ' example, removing index 2 when the count is 4 copies row 3 into 2, row 4 into 3 and
            ' row 5 into 4.
            For x = iIndex To iMax
                For y = 0 To 45
                    sBelt_TransProf(x, y) = sBelt_TransProf(x + 1, y)
                Next
            Next

            ' Only the count is reduced; the last copied row is not cleared, and the refill below
            ' works from the new count.
            iBelt_TP_Anz -= 1
            Fill_DGV_TransProf()
            TB_Manager()
            ' This repeats the same refresh-and-recalculate sequence as Add and Edit, but only
            ' when the user confirms with OK; Cancel changes nothing.
            bBelt_CalcButton_waspressed = False
            Berechnung()

        End If

    End Sub

End Class
