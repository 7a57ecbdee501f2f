' Partial class of the belt editor form that shows belt records in DGV_Belts and lets the user
' add, copy, edit, flag, soft-delete, search and pick a belt. Records live in two shared
' two-dimensional string arrays, sC_Belts and sS_Belts, each row with 56 fields (0 to 55);
' iBelts_ViewMode picks the array, 2 meaning sC_Belts and every other value sS_Belts.
' SelectionChanged turns the grid's ID cell into iBelts_Index, which the status, remove and accept
' handlers use as the row in the chosen array. Add, copy and edit open frm_cbc_editor_beltdata
' modally, copy sBeltData_BeltsTemp back into row iBelts_IndexTmp when bBeltData_Changed is set,
' and then write the array to c_belts.rdb or s_belts.rdb in sUserDataFolder. Accept copies the
' selected row into sBelt_BeltData and sets bBelt_BeltChanged for the caller to read after the
' form closes.
Partial Public Class frm_cbc_editor_belts
    Inherits System.Windows.Forms.Form

    '###############################################################################################################
    '### DataGridView
    '###############################################################################################################
    Private Sub DGV_Belts_CellFormatting(ByVal sender As System.Object, _
                                         ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) _
                                       Handles DGV_Belts.CellFormatting
        ' Holds the raw cell value as Object, so a missing or DBNull value just fails every
        ' numeric Case and falls through to the empty image.
        Dim sCheck As Object

        ' Each branch replaces the value painted in a display column, picked by its hard-coded
        ' index, with an image chosen by the code held in a named data column of the same row;
        ' e.RowIndex > -1 skips the header row. Changing the column order in the grid means
        ' changing these indexes too.
        If e.RowIndex > -1 AndAlso e.ColumnIndex = 1 Then 'Status icon column
            ' Status codes written by the buttons below are 0, 1, 5 and 9 (deleted); only 1 and 5
            ' get their own icon here.
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("Status").Value
            Select Case sCheck
                Case 1 'Fav
                    e.Value = picFav.Image
                Case 5 'Disabled
                    e.Value = picDisabled.Image
                ' Covers 0, 9 and any other code, so a row marked deleted shows the same blank
                ' icon as an unflagged one.
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 9 Then 'Color icon column
            ' Color-id codes 1 to 20 map one to one onto picColor_1 to picColor_20; for example a
            ' code of 7 paints picColor_7.Image.
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("Color-id").Value
            Select Case sCheck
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
                ' Codes outside 1 to 20, including 0 and empty cells, show no colour.
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 21 Then
            ' From here on each column is a simple yes/no flag: code 1 shows the check image, any
            ' other value the empty image.
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("MK-rollend").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 22 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("MK-stehend").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 41 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("EC").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 42 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("FDA").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 43 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("Halal").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 44 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("BS_GT").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 45 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("BS_R").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 46 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("quersteif").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 47 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("muldung").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case 2
                    ' muldung is one of only two columns with a third state: code 2 paints
                    ' picChecked_2 instead of the normal check.
                    e.Value = picChecked_2.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 48 Then
            ' stau shares the three-state mapping of muldung (1 check, 2 second check, else
            ' empty).
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("stau").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case 2
                    e.Value = picChecked_2.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 49 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("schwer_entflammbar").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 50 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("oel_fett_bestaendig").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 51 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("antistatisch").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 52 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("kurve").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 53 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("profile_TS").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 54 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("profile_LS").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 55 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("Wellkante").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 56 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("OStruktur").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 57 Then
            sCheck = DGV_Belts.Rows(e.RowIndex).Cells.Item("mechVerb").Value
            Select Case sCheck
                Case 1
                    e.Value = picChecked.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select

        End If

    End Sub

    Private Sub DGV_Belts_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                           Handles DGV_Belts.SelectionChanged

        ' Skips while bFillMode is True so that repopulating the grid does not keep rewriting
        ' iBelts_Index, and when there is no current row to read.
        If bFillMode = True Or DGV_Belts.CurrentRow Is Nothing Then Exit Sub

        ' Rows without an ID, such as a new empty row, leave iBelts_Index unchanged.
        If DGV_Belts.Rows.Item(DGV_Belts.CurrentRow.Index).Cells.Item("ID").Value = Nothing Then Exit Sub

        Dim sCheck As String = ""

        ' Reset first so that a failed parse below leaves index 0 rather than the previous row's
        ' index.
        iBelts_Index = 0

        Try
            ' The array row number is taken from the ID after its first three characters; an ID
            ' such as "ABC12" gives "12".
            sCheck = DGV_Belts.Rows.Item(DGV_Belts.CurrentRow.Index).Cells.Item("ID").Value.ToString.Substring(3)
            ' Val reads the leading number of the rest, so "12" becomes 12 and a rest that is
            ' empty or starts with no digit becomes 0; an ID shorter than three characters makes
            ' Substring throw, the empty Catch swallows it and the index stays 0.
            iBelts_Index = Val(sCheck)
        Catch ex As Exception
        End Try

    End Sub

    'Buttons: new CBelt, add copy, edit, delete
    Private Sub btn_Belt_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Belt_Add.Click

        Dim iInd As Integer

        ' Moving focus to Button_Focus also raises Leave on the search box if it had focus, which
        ' puts AcceptButton back to btn_Accept before the dialog opens.
        Button_Focus.Focus()

        ' Mode 1 is set before the modal dialog opens; copy uses 2 and edit uses 3, so the same
        ' dialog serves all three actions.
        iBeltData_ViewMode = 1
        frm_cbc_editor_beltdata.ShowDialog()

        'Speichern wenn etwas geändert wurde
        If bBeltData_Changed = True Then

            ' A new belt is always stored in sC_Belts, so the view switches to mode 2 and any
            ' active search is dropped so the new row can be shown.
            iBelts_ViewMode = 2
            bBelts_Search = False

            ' The count of sC_Belts rows is set to the row index the dialog reported in
            ' iBelts_IndexTmp, and the new record is written into that row.
            iC_Belts_Anz = iBelts_IndexTmp

            ' Copies all 56 fields; the arrays and sBeltData_BeltsTemp must have at least 56
            ' columns.
            For iInd = 0 To 55
                sC_Belts(iC_Belts_Anz, iInd) = sBeltData_BeltsTemp(iInd)
            Next

            ' TB_Manager runs before the save, after the view mode and search flag have been
            ' changed.
            Call TB_Manager()
            Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")

            ' Cleared so that a later dialog closed without changes does not write the same record
            ' again.
            bBeltData_Changed = False

        End If

    End Sub

    Private Sub btn_Belt_AddCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btn_Belt_AddCopy.Click

        Dim iInd As Integer

        Button_Focus.Focus()

        ' Same flow as adding a new belt; only the dialog mode differs (2 for a copy of the
        ' current belt).
        iBeltData_ViewMode = 2
        frm_cbc_editor_beltdata.ShowDialog()

        'Speichern wenn etwas geändert wurde
        If bBeltData_Changed = True Then

            iBelts_ViewMode = 2
            bBelts_Search = False

            ' As with a new belt, the copy goes into sC_Belts at iBelts_IndexTmp and that index
            ' becomes the row count.
            iC_Belts_Anz = iBelts_IndexTmp

            For iInd = 0 To 55
                sC_Belts(iC_Belts_Anz, iInd) = sBeltData_BeltsTemp(iInd)
            Next

            Call TB_Manager()
            Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")

            bBeltData_Changed = False

        End If

    End Sub

    Private Sub btn_Belt_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btn_Belt_Edit.Click

        Dim iInd_C As Integer
        Dim iInd_S As Integer

        Button_Focus.Focus()

        ' Mode 3 opens the dialog for editing; unlike add and copy, the current view mode and
        ' search stay as they are.
        iBeltData_ViewMode = 3
        frm_cbc_editor_beltdata.ShowDialog()

        'Speichern wenn etwas geändert wurde
        If bBeltData_Changed = True Then

            'Na logo, so schnell wie möglich Speichern...
            Select Case iBelts_ViewMode
                ' The edited record is written back into the array the grid currently shows:
                ' sC_Belts in mode 2, sS_Belts in any other mode.
                Case 2
                    For iInd_C = 0 To 55
                        sC_Belts(iBelts_IndexTmp, iInd_C) = sBeltData_BeltsTemp(iInd_C)
                    Next
                Case Else
                    For iInd_S = 0 To 55
                        sS_Belts(iBelts_IndexTmp, iInd_S) = sBeltData_BeltsTemp(iInd_S)
                    Next
            End Select

            ' The grid is rebuilt from the updated array before the file is saved.
            Call Fill_DGV_Belts()

            ' The file saved matches the array just changed: c_belts.rdb for mode 2, s_belts.rdb
            ' otherwise.
            Select Case iBelts_ViewMode
                Case 2
                    Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
                Case Else
                    Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
            End Select

            ' Reset so the next dialog starts with no pending change.
            bBeltData_Changed = False

        End If

    End Sub

    Private Sub btn_Belt_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btn_Belt_Remove.Click

        Dim sBelt As String = ""
        Dim mBox As MsgBoxResult

        Button_Focus.Focus()

        ' Builds the label shown in the confirmation: field 2, then field 4 when sLanguage is "en"
        ' or field 3 for every other language, read from the row given by iBelts_Index.
        Select Case iBelts_ViewMode
            Case 2
                Select Case sLanguage
                    Case "en"
                        sBelt = sC_Belts(iBelts_Index, 2) & " | " & sC_Belts(iBelts_Index, 4)
                    Case Else
                        sBelt = sC_Belts(iBelts_Index, 2) & " | " & sC_Belts(iBelts_Index, 3)
                End Select
            Case Else
                Select Case sLanguage
                    Case "en"
                        sBelt = sS_Belts(iBelts_Index, 2) & " | " & sS_Belts(iBelts_Index, 4)
                    Case Else
                        sBelt = sS_Belts(iBelts_Index, 2) & " | " & sS_Belts(iBelts_Index, 3)
                End Select
        End Select

        ' The prompt text comes from sLX_MSG(152, 2) with its "#1" placeholder replaced by the
        ' label in guillemets, and sLX_MSG(152, 1) as the title; Cancel or closing the box leaves
        ' the data untouched.
        Select Case iBelts_ViewMode
            Case 2
                mBox = MsgBox(sLX_MSG(152, 2).Replace("#1", "« " & sBelt & " »"), _
                              MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1))
                If mBox = vbOK Then
                    ' The record is not removed from the array; its status field is set to "9",
                    ' and the grid is rebuilt and the file saved with that mark.
                    sC_Belts(iBelts_Index, 1) = "9" 'Gelöscht setzen
                    Call Fill_DGV_Belts()
                    Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
                End If
            Case Else
                mBox = MsgBox(sLX_MSG(152, 2).Replace("#1", "« " & sBelt & " »"), _
                              MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1))
                If mBox = vbOK Then
                    sS_Belts(iBelts_Index, 1) = "9" 'Gelöscht setzen
                    Call Fill_DGV_Belts()
                    Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
                End If
        End Select

    End Sub

    Private Sub DGV_Belts_CellDoubleClick(ByVal sender As System.Object, _
                                          ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                Handles DGV_Belts.CellDoubleClick

        Dim iInd_C As Integer
        Dim iInd_S As Integer

        ' Double-clicking a column header (row -1) opens nothing.
        If e.RowIndex = -1 Then Exit Sub

        ' Performs the same edit, write-back, refill and save as btn_Belt_Edit_Click, but without
        ' first moving the focus.
        iBeltData_ViewMode = 3
        frm_cbc_editor_beltdata.ShowDialog()

        'Speichern wenn etwas geändert wurde
        If bBeltData_Changed = True Then

            'Na logo, so schnell wie möglich Speichern...
            Select Case iBelts_ViewMode
                Case 2
                    For iInd_C = 0 To 55
                        sC_Belts(iBelts_IndexTmp, iInd_C) = sBeltData_BeltsTemp(iInd_C)
                    Next
                Case Else
                    For iInd_S = 0 To 55
                        sS_Belts(iBelts_IndexTmp, iInd_S) = sBeltData_BeltsTemp(iInd_S)
                    Next
            End Select

            Call Fill_DGV_Belts()

            Select Case iBelts_ViewMode
                Case 2
                    Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
                Case Else
                    Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
            End Select

            bBeltData_Changed = False

        End If

    End Sub

    'Status: Fav, disabled, remove flag
    Private Sub btn_SetFav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetFav.Click

        Button_Focus.Focus()

        Select Case iBelts_ViewMode
            Case 2
                ' Status field 1 is stored as a string in the array, "1" meaning favourite.
                sC_Belts(iBelts_Index, 1) = "1"
            Case Else
                sS_Belts(iBelts_Index, 1) = "1"
        End Select

        ' The grid's Status cell is set as an Integer so that CellFormatting's Case 1 picks the
        ' favourite icon without rebuilding the grid; Refresh repaints it. This relies on the
        ' array row from iBelts_Index and the grid's current row being the same belt.
        DGV_Belts.Rows.Item(DGV_Belts.CurrentRow.Index).Cells.Item("Status").Value = 1
        DGV_Belts.Refresh()

        ' The change is saved at once to the file matching the current view mode.
        Select Case iBelts_ViewMode
            Case 2
                Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
            Case Else
                Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
        End Select

    End Sub

    Private Sub btn_SetDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btn_SetDisabled.Click

        Button_Focus.Focus()

        Select Case iBelts_ViewMode
            Case 2
                ' Status "5" is the disabled code that CellFormatting shows with picDisabled.
                sC_Belts(iBelts_Index, 1) = "5"
            Case Else
                sS_Belts(iBelts_Index, 1) = "5"
        End Select

        DGV_Belts.Rows.Item(DGV_Belts.CurrentRow.Index).Cells.Item("Status").Value = 5
        DGV_Belts.Refresh()

        Select Case iBelts_ViewMode
            Case 2
                Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
            Case Else
                Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
        End Select

    End Sub

    Private Sub btn_RemoveFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles btn_RemoveFlag.Click

        Button_Focus.Focus()

        Select Case iBelts_ViewMode
            Case 2
                ' Status "0" clears both favourite and disabled; it has no icon of its own and
                ' shows the empty image.
                sC_Belts(iBelts_Index, 1) = "0"
            Case Else
                sS_Belts(iBelts_Index, 1) = "0"
        End Select

        DGV_Belts.Rows.Item(DGV_Belts.CurrentRow.Index).Cells.Item("Status").Value = 0
        DGV_Belts.Refresh()

        Select Case iBelts_ViewMode
            Case 2
                Call CBelts_Save(sUserDataFolder & "\c_belts.rdb")
            Case Else
                Call SBelts_Save(sUserDataFolder & "\s_belts.rdb")
        End Select

    End Sub

    '###############################################################################################################
    '### Eingabe Suchtext
    '###############################################################################################################
    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click

        ' Focus leaves the search box here, so its Leave handler sets AcceptButton back to
        ' btn_Accept.
        Button_Focus.Focus()

        'Ersetzen von Problemverursachenden Zeichen
        sBelts_SearchInputText = TextBox_Search.Text
        ' The raw input is kept in sBelts_SearchInputText while the normalised copy goes to
        ' sBelts_SearchText: trimmed, lower-cased, every space removed and ä, ö, ü, ß spelled out.
        ' For example " Grün Band" becomes "gruenband".
        sBelts_SearchText = Trim(sBelts_SearchInputText)
        sBelts_SearchText = LCase(sBelts_SearchText)
        'Falls Leerzeichen eingegeben wurde, entfernen
        sBelts_SearchText = Replace(sBelts_SearchText, " ", "")
        'Falls Sonderzeichen eingegeben wurden, ersetzen diese
        sBelts_SearchText = Replace(sBelts_SearchText, "ä", "ae")
        sBelts_SearchText = Replace(sBelts_SearchText, "ö", "oe")
        sBelts_SearchText = Replace(sBelts_SearchText, "ü", "ue")
        sBelts_SearchText = Replace(sBelts_SearchText, "ß", "ss")

        ' Searching turns off the suitable-only and favourites-only filters so those flags do not
        ' narrow the result; TB_Manager then runs with the new state.
        bBelts_Search = True
        bBelts_ShowSuitableOnly = False
        bBelts_ShowFavsOnly = False

        ' Restores the normal colours of the search box after TB_Manager has run.
        Call TB_Manager()

        'Layout wie wenn nicht im Eingabemodus
        TextBox_Search.BackColor = Color.WhiteSmoke
        TextBox_Search.ForeColor = Color.Black

    End Sub

    Private Sub TextBox_Search_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles TextBox_Search.Enter

        ' While the search box has focus, Enter clicks btn_Search instead of btn_Accept.
        TextBox_Search.BackColor = Color.WhiteSmoke
        TextBox_Search.ForeColor = Color.Black
        Me.AcceptButton = btn_Search


    End Sub

    Private Sub TextBox_Search_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles TextBox_Search.Leave

        ' Once focus leaves the search box, Enter accepts the form again.
        Me.AcceptButton = btn_Accept

    End Sub

    '###############################################################################################################
    '### Footer Form
    '###############################################################################################################
    'Abbrechen
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        ' Tells the caller that no belt was chosen.
        bBelt_BeltChanged = False
        Me.Close()

    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click

        Dim sCust As Integer

        ' Copies all 56 fields of the row at iBelts_Index from the array matching the current view
        ' mode into sBelt_BeltData; with no valid selection iBelts_Index is 0 and row 0 is copied.
        For sCust = 0 To 55

            Select Case iBelts_ViewMode
                Case 2
                    sBelt_BeltData(sCust) = sC_Belts(iBelts_Index, sCust)
                Case Else
                    sBelt_BeltData(sCust) = sS_Belts(iBelts_Index, sCust)
            End Select

        Next sCust

        ' Set after the copy so that the caller finds sBelt_BeltData filled when it sees the flag.
        bBelt_BeltChanged = True

        Me.Close()

    End Sub

    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click

        ' Closes without touching bBelt_BeltChanged, so it keeps whatever value it had before the
        ' form opened.
        Me.Close()

    End Sub

End Class
