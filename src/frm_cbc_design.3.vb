' Manages part of the design form: three numeric text boxes that filter keystrokes and normalize
' their text on leaving, and a scraper list held in the shared array sDesign_ScraperField with the
' counter iDesign_Scraper_Anz, shown in DGV_Scrapers. Selecting a grid row stores the row's array
' index in iDesign_Scraper_Index, which the remove button then uses. Add and edit open
' frm_cbc_scraper_editor modally after setting iScraper_Editor_Mode. Add, edit, remove and
' double-click all read bScraper_Editor_DataChanged or the OK answer after the dialog closes, and
' on a change call TB_Manager and then Berechnung. Fill_DGV_Scrapers rebuilds the grid from the
' array, and CellFormatting turns a hidden numeric code into a warning or lock icon.
Partial Public Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' TB_Stck_pro_Stausperre = Keypress
    Private Sub TextBox_Stck_pro_Stausperre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Stck_pro_Stausperre.KeyPress
        Dim myS As String
        Dim myTB As TextBox = Me.TextBox_Stck_pro_Stausperre
        ' Comma and period both end up as one period inserted at the caret. An empty box gets
        ' "0." instead. The key itself is always swallowed.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                myS = myTB.Text
                ' The period test covers the whole text, not only the part before the caret, so a
                ' second separator is refused wherever the caret is.
                If myS.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If myS.Length = 0 Then
                        ' The box is empty, so appending puts "0." at the only possible position,
                        ' and the caret ends after the period.
                        myTB.AppendText("0.")
                        e.Handled = True
                    Else
                        ' Setting SelectedText inserts at the caret or replaces the current
                        ' selection, so "12|3" becomes "12.3" without the key itself being typed.
                        myTB.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                ' Abfangen: "0" am Anfang
                myS = myTB.Text
                ' Only a text that is exactly "0" refuses another zero, which prevents "00"; "10"
                ' or "0.0" still accept it.
                If myS.IndexOf("0") = 0 And myS.Length = 1 Then
                    e.Handled = True
                End If
            ' Digits fall through with e.Handled left False, so the TextBox inserts them normally.
            Case 49 To 57
                ' akzeptiert die Ziffern 1-9
            Case 8
                ' akzeptiert die BACKSPACE-Taste, damit Korrekturen möglich sind
            Case Else
                ' Alle anderen Eingaben ablehnen
                e.Handled = True
        End Select
        ' This clears only the local reference; the control itself stays on the form.
        myTB = Nothing
    End Sub

    ' TB_Stck_pro_Stausperre = Leave
    Private Sub TextBox_Stck_pro_Stausperre_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Stck_pro_Stausperre.Leave
        Dim myTB As TextBox = Me.TextBox_Stck_pro_Stausperre
        Dim myRehnung As Decimal = 0
        ' Or evaluates both sides, and Val on text such as "." returns 0, so empty, "." and
        ' "0.000" all become "0".
        If Len(myTB.Text) = 0 Or Val(myTB.Text) = 0 Then
            myTB.Text = "0"

        ElseIf Mid(myTB.Text, 1, 1) = "." Then
            ' A leading period gets a zero in front, e.g. ".5" becomes "0.5".
            myTB.Text = "0" & myTB.Text

        ElseIf Len(myTB.Text) > 1 Then
            ' A trailing period is cut off, e.g. "12." becomes "12"; a single character is never
            ' cut because of the length guard above.
            If Mid(myTB.Text, Len(myTB.Text), 1) = "." Then
                myTB.Text = Mid(myTB.Text, 1, Len(myTB.Text) - 1)
            End If
        End If
        ' Val always reads a period as the decimal separator, whatever the culture, so any comma
        ' is turned into a period before parsing.
        myRehnung = Val(Replace(myTB.Text, ",", "."))
        ' Decimal.ToString uses the current culture and may write a comma, which is turned back
        ' into a period. The round trip also drops leading and trailing zeros: "007.50" gives 7.5
        ' and ends as "7.5".
        myTB.Text = Replace(myRehnung.ToString, ",", ".")
        myTB = Nothing
    End Sub


    ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' TB_Anz_Deflector = Keypress
    Private Sub TextBox_Anz_Deflector_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Anz_Deflector.KeyPress
        Dim myS As String
        Dim myTB As TextBox = Me.TextBox_Anz_Deflector
        ' Same filter as the Stck_pro_Stausperre box: one period at most, no "00", digits and
        ' backspace only.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                myS = myTB.Text
                If myS.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If myS.Length = 0 Then
                        myTB.AppendText("0.")
                        e.Handled = True
                    Else
                        myTB.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                ' Abfangen: "0" am Anfang
                myS = myTB.Text
                If myS.IndexOf("0") = 0 And myS.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
                ' akzeptiert die Ziffern 1-9
            Case 8
                ' akzeptiert die BACKSPACE-Taste, damit Korrekturen möglich sind
            Case Else
                ' Alle anderen Eingaben ablehnen
                e.Handled = True
        End Select
        myTB = Nothing
    End Sub

    ' TB_Anz_Deflector = Leave
    Private Sub TextBox_Anz_Deflector_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Anz_Deflector.Leave
        Dim myTB As TextBox = Me.TextBox_Anz_Deflector
        Dim myRehnung As Decimal = 0
        ' Same normalization as the Stck_pro_Stausperre box: empty or zero gives "0", a bare
        ' leading or trailing period is fixed, and the Val/ToString round trip strips extra zeros.
        If Len(myTB.Text) = 0 Or Val(myTB.Text) = 0 Then
            myTB.Text = "0"

        ElseIf Mid(myTB.Text, 1, 1) = "." Then
            myTB.Text = "0" & myTB.Text

        ElseIf Len(myTB.Text) > 1 Then
            If Mid(myTB.Text, Len(myTB.Text), 1) = "." Then
                myTB.Text = Mid(myTB.Text, 1, Len(myTB.Text) - 1)
            End If
        End If
        myRehnung = Val(Replace(myTB.Text, ",", "."))
        myTB.Text = Replace(myRehnung.ToString, ",", ".")
        myTB = Nothing
    End Sub


    ' ++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' TB_MyStau = Keypress
    Private Sub TextBox_MyStau_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyStau.KeyPress
        Dim myS As String
        Dim myTB As TextBox = Me.TextBox_MyStau
        ' Same keystroke filter as the other two numeric boxes.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                myS = myTB.Text
                If myS.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If myS.Length = 0 Then
                        myTB.AppendText("0.")
                        e.Handled = True
                    Else
                        myTB.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                ' Abfangen: "0" am Anfang
                myS = myTB.Text
                If myS.IndexOf("0") = 0 And myS.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
                ' akzeptiert die Ziffern 1-9
            Case 8
                ' akzeptiert die BACKSPACE-Taste, damit Korrekturen möglich sind
            Case Else
                ' Alle anderen Eingaben ablehnen
                e.Handled = True
        End Select
        myTB = Nothing
    End Sub

    ' TB_MyStau = Leave
    Private Sub TextBox_MyStau_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_MyStau.Leave
        Dim myTB As TextBox = Me.TextBox_MyStau
        Dim myRehnung As Decimal = 0
        ' Same normalization as the other two numeric boxes.
        If Len(myTB.Text) = 0 Or Val(myTB.Text) = 0 Then
            myTB.Text = "0"

        ElseIf Mid(myTB.Text, 1, 1) = "." Then
            myTB.Text = "0" & myTB.Text

        ElseIf Len(myTB.Text) > 1 Then
            If Mid(myTB.Text, Len(myTB.Text), 1) = "." Then
                myTB.Text = Mid(myTB.Text, 1, Len(myTB.Text) - 1)
            End If
        End If
        myRehnung = Val(Replace(myTB.Text, ",", "."))
        myTB.Text = Replace(myRehnung.ToString, ",", ".")
        myTB = Nothing
    End Sub


    Private Sub btn_Scrapers_Add_Click(sender As System.Object, e As System.EventArgs) Handles btn_Scrapers_Add.Click

        ' Moving focus to Button_Focus fires Leave on a numeric box that had focus, so its text is
        ' normalized before the editor opens.
        Button_Focus.Focus()

        ' Mode 1 is set before the modal dialog opens; mode 2 is used for editing an existing row.
        iScraper_Editor_Mode = 1
        frm_cbc_scraper_editor.ShowDialog()

        ' The flag is read only after ShowDialog returns, so the counter grows only when the
        ' editor reports a change; cancelling leaves iDesign_Scraper_Anz as it was.
        If bScraper_Editor_DataChanged = True Then
            iDesign_Scraper_Anz += 1
            ' TB_Manager runs before Berechnung, the same order used by edit, remove and
            ' double-click.
            TB_Manager()
            Call Berechnung()
        End If

    End Sub

    Private Sub btn_Scrapers_Edit_Click(sender As System.Object, e As System.EventArgs) Handles btn_Scrapers_Edit.Click

        Button_Focus.Focus()

        iScraper_Editor_Mode = 2
        frm_cbc_scraper_editor.ShowDialog()

        ' An edit changes an existing row, so iDesign_Scraper_Anz stays the same.
        If bScraper_Editor_DataChanged = True Then
            TB_Manager()
            Call Berechnung()
        End If

    End Sub

    Private Sub btn_Scrapers_Remove_Click(sender As System.Object, e As System.EventArgs) Handles btn_Scrapers_Remove.Click

        Button_Focus.Focus()

        ' The text from sLX_MSG has the placeholder "#1" replaced by columns 3 and 4 of the
        ' selected row plus the type name looked up in sLX_Scraper_Types by column 10.
        Dim myMessage As String = sLX_MSG(152, 2)
        myMessage = myMessage.Replace("#1", "« " & sDesign_ScraperField(iDesign_Scraper_Index, 3) & " - " & sDesign_ScraperField(iDesign_Scraper_Index, 4) & " (" & Trim(sLX_Scraper_Types(CInt(Val(sDesign_ScraperField(iDesign_Scraper_Index, 10))))) & ") »")
        Dim myTitle As String = sLX_MSG(152, 1)
        ' Only the OK button returns MsgBoxResult.Ok; Cancel or closing the box leaves the array
        ' unchanged.
        Dim inTest As MsgBoxResult = MsgBox(myMessage, MsgBoxStyle.Question Or MsgBoxStyle.OkCancel, myTitle)
        If inTest = MsgBoxResult.Ok Then
            ' Each row from the selected one onward takes columns 1 to 12 from the row below it,
            ' and column 0 is renumbered to its own row index. Example: with 3 rows and row 2
            ' removed, row 2 takes row 3 and row 3 takes row 4. The array must therefore have a
            ' row at index iDesign_Scraper_Anz + 1.
            For Z As Integer = iDesign_Scraper_Index To iDesign_Scraper_Anz
                sDesign_ScraperField(Z, 0) = Z.ToString
                For S As Integer = 1 To 12
                    sDesign_ScraperField(Z, S) = sDesign_ScraperField(Z + 1, S)
                Next
            Next
            ' Lowering the count hides the last copied row, because Fill_DGV_Scrapers reads only
            ' rows 1 to iDesign_Scraper_Anz.
            iDesign_Scraper_Anz -= 1
            TB_Manager()
            Call Berechnung()
        End If

    End Sub

    ' --------------------------------------------------------------------------------------
    Private Sub Fill_DGV_Scrapers()

        With DGV_Scrapers

            ' Clearing both rows and columns lets the grid be rebuilt from scratch on every call,
            ' so columns are never added twice.
            .RowCount = 0
            .ColumnCount = 0
            .Refresh()

            ' height of rows
            .RowTemplate.Height = 20

            ' Add some Header
            ' ---------------
            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' The hidden ID column holds the array row index Z; DGV_Scrapers_SelectionChanged
            ' reads it back into iDesign_Scraper_Index.
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Pos", sLX_DGV_Scrapers(1))
            .Columns("Pos").MinimumWidth = 40
            .Columns("Pos").Width = 40
            .Columns("Pos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Pos").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Stck", sLX_DGV_Scrapers(2))
            .Columns("Stck").MinimumWidth = 40
            .Columns("Stck").Width = 40
            .Columns("Stck").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Stck").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Herst", sLX_DGV_Scrapers(3))
            .Columns("Herst").MinimumWidth = 40
            .Columns("Herst").Width = 80
            .Columns("Herst").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Herst").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Bez", sLX_DGV_Scrapers(4))
            .Columns("Bez").MinimumWidth = 40
            .Columns("Bez").Width = 120
            .Columns("Bez").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bez").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("FS_spec", sLX_DGV_Scrapers(5))
            .Columns("FS_spec").MinimumWidth = 40
            .Columns("FS_spec").Width = 70
            .Columns("FS_spec").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("FS_spec").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("MyS", sLX_DGV_Scrapers(6))
            .Columns("MyS").MinimumWidth = 40
            .Columns("MyS").Width = 50
            .Columns("MyS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("MyS").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("LS", sLX_DGV_Scrapers(7))
            .Columns("LS").MinimumWidth = 40
            .Columns("LS").Width = 70
            .Columns("LS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("LS").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Warningfeld > LS=0 & B=0
            .Columns.Add("Warning", " ")
            .Columns("Warning").MinimumWidth = 40
            .Columns("Warning").Width = 60
            .Columns("Warning").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Warning").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Warning").Visible = False

            .Columns.Add("FSE", sLX_DGV_Scrapers(8))
            .Columns("FSE").MinimumWidth = 40
            .Columns("FSE").Width = 70
            .Columns("FSE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("FSE").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("FSG", sLX_DGV_Scrapers(9))
            .Columns("FSG").MinimumWidth = 40
            .Columns("FSG").Width = 70
            .Columns("FSG").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("FSG").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Usage", sLX_DGV_Scrapers(10))
            .Columns("Usage").MinimumWidth = 40
            .Columns("Usage").Width = 120
            .Columns("Usage").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Usage").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("Bem", sLX_DGV_Scrapers(11))
            .Columns("Bem").MinimumWidth = 40
            .Columns("Bem").Width = 110
            .Columns("Bem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bem").SortMode = DataGridViewColumnSortMode.NotSortable

            ' --------------------------------------------------------------------------------------
            ' Warning Image Column "pic_Warning" > 
            ' --------------------------------------------------------------------------------------
            Dim col_Warning As New DataGridViewImageColumn
            ' The image column is only inserted after the rows are added below, so the 13 values
            ' of each row fill the 13 text columns in order.
            With col_Warning
                .Name = "pic_Warning"
                .HeaderText = ""
                .MinimumWidth = 20
                .Width = 24
            End With
            ' --------------------------------------------------------------------------------------

            Dim inWarning As Integer = 0
            Dim mySX As String = ""
            Dim mySY As String = ""

            ' Fill
            For Z As Integer = 1 To iDesign_Scraper_Anz
                inWarning = 0
                ' Column 12 (1 or 2) and whether LS in column 7 is zero give the code. Example:
                ' column 12 = 2 and column 7 = "0,0" turns into "0.0", so Val gives 0 and the code
                ' is 3 (warning icon). Any other column 12 value leaves 0.
                Select Case Val(sDesign_ScraperField(Z, 12))
                    Case 1
                        If Val(Replace(sDesign_ScraperField(Z, 7), ",", ".")) = 0 Then
                            inWarning = 1
                        Else
                            inWarning = 2
                        End If
                    Case 2
                        If Val(Replace(sDesign_ScraperField(Z, 7), ",", ".")) = 0 Then
                            inWarning = 3
                        Else
                            inWarning = 4
                        End If
                End Select

                ' Columns 8 and 9 are rounded to iDesign_Dec places, e.g. "1,2345" with 2 places
                ' shows as 1.23. ToString then uses the current culture's separator.
                mySX = Math.Round(Val(Replace(sDesign_ScraperField(Z, 8), ",", ".")), iDesign_Dec).ToString
                mySY = Math.Round(Val(Replace(sDesign_ScraperField(Z, 9), ",", ".")), iDesign_Dec).ToString
                ' The values follow the order of the columns added above, ID first and Bem last.
                ' The Usage text comes from sLX_Scraper_Types, indexed by the number in column 10.
                .Rows.Add(Z.ToString, sDesign_ScraperField(Z, 1), sDesign_ScraperField(Z, 2), sDesign_ScraperField(Z, 3), sDesign_ScraperField(Z, 4), sDesign_ScraperField(Z, 5), sDesign_ScraperField(Z, 6), sDesign_ScraperField(Z, 7), inWarning.ToString, mySX, mySY, sLX_Scraper_Types(CInt(Val(sDesign_ScraperField(Z, 10)))), sDesign_ScraperField(Z, 11))
            Next
            ' Inserting at index 8 moves the hidden Warning text column to index 9 and everything
            ' after it one place right. DGV_Scrapers_CellFormatting depends on the image column
            ' being at index 8.
            .Columns.Insert(8, col_Warning)
        End With

        If iDesign_Scraper_Anz > 0 Then
            ' The panel icon is grey when the list is empty and in colour as soon as one scraper
            ' exists.
            Panel_GFX_Scraper.BackgroundImage = My.Resources.design_scraper_32
        Else
            Panel_GFX_Scraper.BackgroundImage = My.Resources.design_scraper_grey_32
        End If

    End Sub

    Private Sub DGV_Scrapers_SelectionChanged(sender As Object, e As System.EventArgs) Handles DGV_Scrapers.SelectionChanged

        ' While bFillMode is True, selection changes are ignored, so iDesign_Scraper_Index keeps
        ' its value.
        If bFillMode = True Or DGV_Scrapers.CurrentRow Is Nothing Then Exit Sub
        If DGV_Scrapers.Rows(DGV_Scrapers.CurrentRow.Index).Cells("ID").Value = Nothing Then Exit Sub

        Dim Str_ID As String = ""
        ' The index is reset to 0 first, so a failed read leaves 0 rather than the previously
        ' selected row; Val returns 0 for non-numeric text.
        iDesign_Scraper_Index = 0
        Try
            ' ID
            Str_ID = DGV_Scrapers.Rows(DGV_Scrapers.CurrentRow.Index).Cells("ID").Value.ToString
            iDesign_Scraper_Index = CInt(Val(Str_ID))

        Catch ex As Exception
        End Try

    End Sub

    Private Sub DGV_Scrapers_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_Scrapers.CellFormatting

        ' A row index of -1 is the column header, which has no warning code to show.
        If e.RowIndex > -1 Then
            ' Column 8 is the image column inserted by Fill_DGV_Scrapers. Its cell gets its image
            ' here from the code in the hidden Warning column, not from stored data.
            If e.ColumnIndex = 8 Then
                ' Codes 1 and 3 mean LS is zero and show the warning icon, codes 2 and 4 show the
                ' lock icon, and code 0 or any other value shows the empty image with no tooltip.
                Select Case Val(DGV_Scrapers.Rows(e.RowIndex).Cells("Warning").Value)
                    Case 1
                        e.Value = picWarning.Image
                        DGV_Scrapers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "LS = B, B=0"
                    Case 2
                        e.Value = picLock.Image
                        DGV_Scrapers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "LS = B"

                    Case 3
                        e.Value = picWarning.Image
                        DGV_Scrapers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "LS = LT, B=0"
                    Case 4
                        e.Value = picLock.Image
                        DGV_Scrapers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = "LS = LT"
                    Case Else
                        e.Value = picEmpty.Image
                        DGV_Scrapers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = ""
                End Select
            End If
        End If

    End Sub

    Private Sub DGV_Scrapers_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Scrapers.CellDoubleClick

        ' A double-click on the header row is ignored. A double-click on any cell of a data row
        ' opens the editor in edit mode, like the edit button.
        If e.RowIndex = -1 Then Exit Sub

        iScraper_Editor_Mode = 2
        frm_cbc_scraper_editor.ShowDialog()

        If bScraper_Editor_DataChanged = True Then
            TB_Manager()
            Call Berechnung()
        End If

    End Sub

End Class
