' Event handlers for a grid that lists belt profiles and for the buttons that filter, flag, add,
' edit and remove them. Profile rows live in two shared two-dimensional string arrays:
' iBeltProfilData_ViewMode = 2 selects sC_BeltProfiles, and any other value selects
' sS_BeltProfiles. SelectionChanged must run first, because it stores the selected row's array
' index in iBeltProfiles_Index, and the flag, edit and remove handlers read it. Changes are
' written into the chosen array, the grid is refreshed, refilled or rebuilt through TB_Manager,
' and the whole array is saved to its .rdb file in sUserDataFolder. The editor dialog exchanges
' data through shared fields: start and view modes go in, and bBP_Editor_Data_Changed,
' sBP_Editor_Data_Temp(0..45) and iBP_Editor_IndexTmp come back.
Imports System
Imports System.IO.Path
Imports System.IO.Directory
Imports System.Math
Imports Microsoft.VisualBasic

Partial Public Class frm_cbc_beltprofil
    Inherits System.Windows.Forms.Form

#Region "Events"

    ''' <summary>
    ''' Replaces the display value of six fixed columns (1, 7, 8, 33, 34, 35) with an image taken
    ''' from a hidden picture box. The image is chosen by the value of a named code column in the
    ''' same row. The column indices must match the grid's layout, or images will land in the wrong
    ''' cells.
    ''' </summary>
    Private Sub DGV_BeltProfiles_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_BeltProfiles.CellFormatting
        ' The header row arrives with RowIndex -1 and has no data row to read, so it is left
        ' untouched.
        If e.RowIndex > -1 Then
            '-------------------------------------------------------------------------------
            If e.ColumnIndex = 1 Then
                ' Status codes: 1 shows the favourite image and 5 the disabled image. Every other
                ' code falls to the empty image, including 0 from RemoveFlag and 9 from Remove.
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("Status").Value
                    Case 1
                        e.Value = picFav.Image
                    Case 5
                        e.Value = picDisabled.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
                '-------------------------------------------------------------------------------
            ElseIf e.ColumnIndex = 7 Then
                ' Type-ID values 1 to 6 each have their own image. Any other value shows profile
                ' image 1 rather than a blank.
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("Type-ID").Value
                    Case 1
                        e.Value = picProfile_01.Image
                    Case 2
                        e.Value = picProfile_02.Image
                    Case 3
                        e.Value = picProfile_03.Image
                    Case 4
                        e.Value = picProfile_04.Image
                    Case 5
                        e.Value = picProfile_05.Image
                    Case 6
                        e.Value = picProfile_06.Image
                    Case Else
                        e.Value = picProfile_01.Image
                End Select
                '-------------------------------------------------------------------------------
            ElseIf e.ColumnIndex = 8 Then
                ' Color-id values 1 to 20 map to picColor_1 through picColor_20. Out-of-range or
                ' missing values show the empty image.
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("Color-id").Value
                    Case 1
                        e.Value = picColor_1.Image
                    Case 2
                        e.Value = picColor_2.Image
                    Case 3
                        e.Value = picColor_3.Image
                    Case 4
                        e.Value = picColor_4.Image
                    Case 5
                        e.Value = picColor_5.Image
                    Case 6
                        e.Value = picColor_6.Image
                    Case 7
                        e.Value = picColor_7.Image
                    Case 8
                        e.Value = picColor_8.Image
                    Case 9
                        e.Value = picColor_9.Image
                    Case 10
                        e.Value = picColor_10.Image
                    Case 11
                        e.Value = picColor_11.Image
                    Case 12
                        e.Value = picColor_12.Image
                    Case 13
                        e.Value = picColor_13.Image
                    Case 14
                        e.Value = picColor_14.Image
                    Case 15
                        e.Value = picColor_15.Image
                    Case 16
                        e.Value = picColor_16.Image
                    Case 17
                        e.Value = picColor_17.Image
                    Case 18
                        e.Value = picColor_18.Image
                    Case 19
                        e.Value = picColor_19.Image
                    Case 20
                        e.Value = picColor_20.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
                '-------------------------------------------------------------------------------
            ElseIf e.ColumnIndex = 33 Then
                ' EC, FDA and Halal (this block and the next two) show a check image only for the
                ' value 1. Any other value is drawn blank.
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("EC").Value
                    Case 1
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
                '-------------------------------------------------------------------------------
            ElseIf e.ColumnIndex = 34 Then
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("FDA").Value
                    Case 1
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
                '-------------------------------------------------------------------------------
            ElseIf e.ColumnIndex = 35 Then
                Select Case DGV_BeltProfiles.Rows(e.RowIndex).Cells("Halal").Value
                    Case 1
                        e.Value = picChecked.Image
                    Case Else
                        e.Value = picEmpty.Image
                End Select
                '-------------------------------------------------------------------------------
            End If
        End If
    End Sub

    ''' <summary>
    ''' Skipped while bFillMode is set, so filling the grid does not overwrite the stored index, and
    ''' skipped when no row is current.
    ''' </summary>
    Private Sub DGV_BeltProfiles_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_BeltProfiles.SelectionChanged
        If bFillMode = True Or DGV_BeltProfiles.CurrentRow Is Nothing Then Exit Sub
        ' Exits before the reset below, so a row with an empty ID keeps the previously stored
        ' index.
        If DGV_BeltProfiles.Rows(DGV_BeltProfiles.CurrentRow.Index).Cells("ID").Value = Nothing Then Exit Sub
        Dim sIDentnr As String = ""
        ' Reset first, so a failed parse below leaves index 0 rather than the old row's index.
        iBeltProfiles_Index = 0
        Try
            ' Drops the first three characters of the ID and lets Val read the leading digits. For
            ' example, "ABC012" becomes "012", which gives index 12. An ID shorter than three
            ' characters throws in Substring, and the empty Catch keeps 0.
            sIDentnr = DGV_BeltProfiles.Rows(DGV_BeltProfiles.CurrentRow.Index).Cells("ID").Value.ToString.Substring(3)
            iBeltProfiles_Index = Val(sIDentnr)
        Catch ex As Exception : End Try
    End Sub

    Private Sub btn_View_Standard_Prof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Standard_Prof.Click
        btn_Focus.Focus()
        ' Switches the data source to mode 1 and clears the search flag, so TB_Manager rebuilds
        ' the unsearched list.
        iBeltProfilData_ViewMode = 1
        bBeltProfiles_Search = False
        TB_Manager()
    End Sub

    Private Sub btn_View_Custom_Prof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Custom_Prof.Click
        btn_Focus.Focus()
        ' Same as above, but for data mode 2 (sC_BeltProfiles).
        iBeltProfilData_ViewMode = 2
        bBeltProfiles_Search = False
        TB_Manager()
    End Sub

    Private Sub btn_View_Filter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Filter.Click
        btn_Focus.Focus()
        ' Grid view modes 21 and 22 keep their own _LP filter flag, and every other mode uses the
        ' _TP flag. Toggling one never changes the other.
        Select Case iBeltProfil_ViewMode
            Case 21, 22
                If bBeltProfil_ShowSuitableOnly_LP Then
                    bBeltProfil_ShowSuitableOnly_LP = False
                Else
                    bBeltProfil_ShowSuitableOnly_LP = True
                End If
            Case Else
                If bBeltProfil_ShowSuitableOnly_TP Then
                    bBeltProfil_ShowSuitableOnly_TP = False
                Else
                    bBeltProfil_ShowSuitableOnly_TP = True
                End If
        End Select
        bBeltProfiles_Search = False
        TB_Manager()
    End Sub

    Private Sub btn_ShowFavsOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ShowFavsOnly.Click
        btn_Focus.Focus()
        ' Same split as the filter button, toggling the favourites-only flag for the current
        ' group.
        Select Case iBeltProfil_ViewMode
            Case 21, 22
                If bBeltProfil_ShowFavsOnly_LP Then
                    bBeltProfil_ShowFavsOnly_LP = False
                Else
                    bBeltProfil_ShowFavsOnly_LP = True
                End If
            Case Else
                If bBeltProfil_ShowFavsOnly_TP Then
                    bBeltProfil_ShowFavsOnly_TP = False
                Else
                    bBeltProfil_ShowFavsOnly_TP = True
                End If
        End Select
        bBeltProfiles_Search = False
        TB_Manager()
    End Sub

    Private Sub btn_SetFav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetFav.Click
        btn_Focus.Focus()
        ' Writes status "1" into column 1 of the selected array row. This relies on
        ' iBeltProfiles_Index from SelectionChanged.
        Select Case iBeltProfilData_ViewMode
            Case 2
                sC_BeltProfiles(iBeltProfiles_Index, 1) = "1"
            Case Else
                sS_BeltProfiles(iBeltProfiles_Index, 1) = "1"
        End Select
        ' Also sets the grid cell directly, so CellFormatting shows the new image without a full
        ' refill. CurrentRow must exist here.
        DGV_BeltProfiles.Rows(DGV_BeltProfiles.CurrentRow.Index).Cells("Status").Value = 1
        DGV_BeltProfiles.Refresh()
        ' Saves the whole array that was just changed, to the file that matches the data mode.
        Select Case iBeltProfilData_ViewMode
            Case 2
                CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            Case Else
                SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
        End Select
    End Sub

    Private Sub btn_SetDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetDisabled.Click
        btn_Focus.Focus()
        Select Case iBeltProfilData_ViewMode
            Case 2
                ' Status "5" marks the profile as disabled. It is written to the array, then the
                ' grid, then saved, in the same order as SetFav.
                sC_BeltProfiles(iBeltProfiles_Index, 1) = "5"
            Case Else
                sS_BeltProfiles(iBeltProfiles_Index, 1) = "5"
        End Select
        DGV_BeltProfiles.Rows(DGV_BeltProfiles.CurrentRow.Index).Cells("Status").Value = 5
        DGV_BeltProfiles.Refresh()
        Select Case iBeltProfilData_ViewMode
            Case 2
                CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            Case Else
                SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
        End Select
    End Sub

    Private Sub btn_RemoveFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RemoveFlag.Click
        btn_Focus.Focus()
        Select Case iBeltProfilData_ViewMode
            Case 2
                ' Status "0" clears any flag, so CellFormatting falls back to the empty image.
                sC_BeltProfiles(iBeltProfiles_Index, 1) = "0"
            Case Else
                sS_BeltProfiles(iBeltProfiles_Index, 1) = "0"
        End Select
        DGV_BeltProfiles.Rows(DGV_BeltProfiles.CurrentRow.Index).Cells("Status").Value = 0
        DGV_BeltProfiles.Refresh()
        Select Case iBeltProfilData_ViewMode
            Case 2
                CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            Case Else
                SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
        End Select
    End Sub

    Private Sub TextBox_Search_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Search.Enter
        TextBox_Search.BackColor = Color.WhiteSmoke
        TextBox_Search.ForeColor = Color.Black
        ' While the search box has focus, the Enter key fires btn_Search instead of the form's
        ' accept button.
        Me.AcceptButton = btn_Search
    End Sub

    Private Sub TextBox_Search_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Search.Leave
        ' Restores Button_Accept as the Enter-key target once focus leaves the search box.
        Me.AcceptButton = Button_Accept
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        btn_Focus.Focus()
        ' The raw text is kept separately, and the normalised copy is what the search uses.
        sBeltProfiles_SearchInputText = TextBox_Search.Text
        ' Normalisation trims, lowercases, removes all spaces and spells out umlauts and ß. For
        ' example, " Grün Band " becomes "gruenband".
        sBeltProfiles_SearchText = Trim(sBeltProfiles_SearchInputText)
        sBeltProfiles_SearchText = LCase(sBeltProfiles_SearchText)
        sBeltProfiles_SearchText = Replace(sBeltProfiles_SearchText, " ", "")
        sBeltProfiles_SearchText = Replace(sBeltProfiles_SearchText, "ä", "ae")
        sBeltProfiles_SearchText = Replace(sBeltProfiles_SearchText, "ö", "oe")
        sBeltProfiles_SearchText = Replace(sBeltProfiles_SearchText, "ü", "ue")
        sBeltProfiles_SearchText = Replace(sBeltProfiles_SearchText, "ß", "ss")
        bBeltProfiles_Search = True
        ' A new search clears all four filter flags, so results are not narrowed by a filter left
        ' over from before.
        bBeltProfil_ShowSuitableOnly_TP = False
        bBeltProfil_ShowFavsOnly_TP = False
        bBeltProfil_ShowSuitableOnly_LP = False
        bBeltProfil_ShowFavsOnly_LP = False
        TB_Manager()
        TextBox_Search.BackColor = Color.WhiteSmoke
        TextBox_Search.ForeColor = Color.Black
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ' Closes without touching bBeltProfile_DataChanged. Cancel and Accept below set it to
        ' False or True for whoever reads it after the form closes.
        Me.Close()
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        bBeltProfile_DataChanged = False
        Me.Close()
    End Sub

    Private Sub Button_Accept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        bBeltProfile_DataChanged = True
        Me.Close()
    End Sub

    Private Sub btn_Prof_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Prof_Add.Click
        btn_Focus.Focus()
        ' The editor starts in mode 2 for grid view modes 21 and 22, and in mode 1 otherwise. Data
        ' mode 1 asks it for a new profile.
        Select Case iBeltProfil_ViewMode
            Case 21, 22
                iBP_Editor_StartMode = 2
            Case Else
                iBP_Editor_StartMode = 1
        End Select
        iBP_Editor_Data_ViewMode = 1
        frm_cbc_beltprofil_editor.ShowDialog()
        ' Nothing is written unless the editor reports a change.
        If Not bBP_Editor_Data_Changed Then Exit Sub
        ' New profiles always go into sC_BeltProfiles, so the view is switched to data mode 2 and
        ' the search is cleared before rebuilding.
        iBeltProfilData_ViewMode = 2
        bBeltProfiles_Search = False
        ' The editor supplies the target index, which also becomes the stored count. All 46 fields
        ' (0 to 45) are copied into that row.
        iC_BeltProfiles_Anz = iBP_Editor_IndexTmp
        For i = 0 To 45
            sC_BeltProfiles(iC_BeltProfiles_Anz, i) = sBP_Editor_Data_Temp(i)
        Next i
        TB_Manager()
        CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
        ' Cleared after saving, so the next dialog does not see a stale change.
        bBP_Editor_Data_Changed = False
    End Sub

    Private Sub btn_Prof_AddCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Prof_AddCopy.Click
        btn_Focus.Focus()
        iBP_Editor_StartMode = 0
        ' Data mode 2 asks the editor for a copy. The result is written into sC_BeltProfiles at
        ' the editor's index, whichever array was being shown.
        iBP_Editor_Data_ViewMode = 2
        frm_cbc_beltprofil_editor.ShowDialog()
        If Not bBP_Editor_Data_Changed Then Exit Sub
        iBeltProfilData_ViewMode = 2
        bBeltProfiles_Search = False
        iC_BeltProfiles_Anz = iBP_Editor_IndexTmp
        For i = 0 To 45
            sC_BeltProfiles(iC_BeltProfiles_Anz, i) = sBP_Editor_Data_Temp(i)
        Next i
        TB_Manager()
        CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
        bBP_Editor_Data_Changed = False
    End Sub

    Private Sub btn_Prof_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Prof_Edit.Click
        btn_Focus.Focus()
        iBP_Editor_StartMode = 0
        ' Data mode 3 edits the selected profile. The result is copied back into row
        ' iBeltProfiles_Index of the array for the current data mode.
        iBP_Editor_Data_ViewMode = 3
        frm_cbc_beltprofil_editor.ShowDialog()
        If Not bBP_Editor_Data_Changed Then Exit Sub
        Select Case iBeltProfilData_ViewMode
            Case 2
                For i = 0 To 45
                    sC_BeltProfiles(iBeltProfiles_Index, i) = sBP_Editor_Data_Temp(i)
                Next i
            Case Else
                For i = 0 To 45
                    sS_BeltProfiles(iBeltProfiles_Index, i) = sBP_Editor_Data_Temp(i)
                Next i
        End Select
        ' Refills the grid without going through TB_Manager, so the view mode and search stay as
        ' they were.
        Fill_DGV_BeltProfiles()
        Select Case iBeltProfilData_ViewMode
            Case 2
                CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            Case Else
                SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
        End Select
        bBP_Editor_Data_Changed = False
    End Sub

    Private Sub btn_Prof_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Prof_Remove.Click
        btn_Focus.Focus()
        Dim sInfoTmp As String = ""
        ' Builds a label from column 4 and a language-dependent column: 6 when sLanguage is "en",
        ' otherwise 5.
        Select Case iBeltProfilData_ViewMode
            Case 2
                Select Case sLanguage
                    Case "en"
                        sInfoTmp = sC_BeltProfiles(iBeltProfiles_Index, 4) & " | " & sC_BeltProfiles(iBeltProfiles_Index, 6)
                    Case Else
                        sInfoTmp = sC_BeltProfiles(iBeltProfiles_Index, 4) & " | " & sC_BeltProfiles(iBeltProfiles_Index, 5)
                End Select
            Case Else
                Select Case sLanguage
                    Case "en"
                        sInfoTmp = sS_BeltProfiles(iBeltProfiles_Index, 4) & " | " & sS_BeltProfiles(iBeltProfiles_Index, 6)
                    Case Else
                        sInfoTmp = sS_BeltProfiles(iBeltProfiles_Index, 4) & " | " & sS_BeltProfiles(iBeltProfiles_Index, 5)
                End Select
        End Select
        Dim ErrMsg As String
        Select Case iBeltProfilData_ViewMode
            Case 2
                Dim ButtonPressed As MsgBoxResult
                ' Message 152 supplies the title (1) and the text (2). The "#1" placeholder in the
                ' text is replaced by the label in guillemets.
                ErrMsg = sLX_MSG(152, 2).Replace("#1", "« " & sInfoTmp & " »")
                ButtonPressed = MsgBox(ErrMsg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1))
                If ButtonPressed = MsgBoxResult.Ok Then
                    ' The row is not deleted. Its status becomes "9", which CellFormatting draws
                    ' with the empty image, and the refill and save follow only after OK.
                    sC_BeltProfiles(iBeltProfiles_Index, 1) = "9"
                    Fill_DGV_BeltProfiles()
                    CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
                End If
            Case Else
                Dim ButtonPressed As MsgBoxResult
                ErrMsg = sLX_MSG(152, 2).Replace("#1", "« " & sInfoTmp & " »")
                ButtonPressed = MsgBox(ErrMsg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1))
                If ButtonPressed = MsgBoxResult.Ok Then
                    ' Same marking and save as above, applied to sS_BeltProfiles and its file.
                    sS_BeltProfiles(iBeltProfiles_Index, 1) = "9"
                    Fill_DGV_BeltProfiles()
                    SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
                End If
        End Select
    End Sub

    Private Sub DGV_BeltProfiles_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BeltProfiles.CellDoubleClick
        ' Double-clicks on the header row are ignored.
        If e.RowIndex = -1 Then Exit Sub
        ' Same flow as the Edit button. The row edited is iBeltProfiles_Index from
        ' SelectionChanged, not e.RowIndex.
        iBP_Editor_StartMode = 0
        iBP_Editor_Data_ViewMode = 3
        frm_cbc_beltprofil_editor.ShowDialog()
        If Not bBP_Editor_Data_Changed Then Exit Sub
        Select Case iBeltProfilData_ViewMode
            Case 2
                For i = 0 To 45
                    sC_BeltProfiles(iBeltProfiles_Index, i) = sBP_Editor_Data_Temp(i)
                Next i
            Case Else
                For i = 0 To 45
                    sS_BeltProfiles(iBeltProfiles_Index, i) = sBP_Editor_Data_Temp(i)
                Next i
        End Select
        ' Refill, then save to the file for the current data mode, then clear the editor's change
        ' flag, in the same order as the Edit button.
        Fill_DGV_BeltProfiles()
        Select Case iBeltProfilData_ViewMode
            Case 2
                CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            Case Else
                SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
        End Select
        bBP_Editor_Data_Changed = False
    End Sub

#End Region ' Events

End Class
