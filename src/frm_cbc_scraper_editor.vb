''' <summary>
''' Edits one scraper record of 13 string fields held in shared arrays. Mode 2 copies an existing
''' row of sDesign_ScraperField; any other mode starts a new row with default values. On load the
''' fields are staged in sScraper_Editor_Data_Temp and shown in the controls, and Berechnung parses
''' the four numeric boxes to compute a per-piece and a total result. Accept reruns Berechnung and,
''' only if it succeeds, writes the staged fields back to the row named in field 0 and sets
''' bScraper_Editor_DataChanged. bScraper_Editor_Start mutes the radio-button handlers while the
''' form is filled, and LS_Manager can copy the length from frm_cbc_design and lock its box.
''' </summary>
Public Class frm_cbc_scraper_editor



    Private Sub frm_cbc_scraper_editor_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The scaling mode is only overridden when element 1 of iASM_Other is 1; element 0 then
        ' holds the mode to use.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)

        ' Raised before ShowData_Scraper sets the radio buttons, so their CheckedChanged handlers
        ' exit at once instead of rewriting iScraper_Editor_LengthLink.
        bScraper_Editor_Start = True

        ' The button bar sits 1 px below Panel_RE, and the client height is the bar top plus 43.
        ' The two buttons keep fixed distances (246 and 124, plus a 3 px margin) from the right
        ' edge.
        Panel_Buttonbar.Top = Panel_RE.Top + Panel_RE.Height + 1
        Me.ClientSize = New Size(Panel_RE.Width + 4, Panel_Buttonbar.Top + 43)
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        Language_Set()
        ShowData_Scraper()

        bScraper_Editor_Start = False
        ' The first calculation fills the result labels from the loaded values. For the new-record
        ' defaults (1 piece, 100, 0.5, 100) it shows 100*0.5*100/1000 = 5 for both results.
        Berechnung()

        ' Reset after the initial calculation so the dialog starts out as unchanged.
        bScraper_Editor_DataChanged = False

        Dim tabsorter = New TabStopSorter(Me, Nothing)
    End Sub

    Private Sub frm_cbc_scraper_editor_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If
        ' Enter recalculates from anywhere on the form while KeyPreview is on. The remarks box
        ' switches KeyPreview off, so Enter there adds a line instead.
        If e.KeyCode = Keys.Enter Then Berechnung()
    End Sub

    Private Sub Language_Set()
        Me.Text = sLX_General(1)


        ' Mode 2 means an existing row is being edited and gets its own header; every other mode
        ' uses the new-record header.
        Select Case iScraper_Editor_Mode
            Case 2
                lbl_Head.Text = sLX_Scraper_Editor(2)
            Case Else
                lbl_Head.Text = sLX_Scraper_Editor(1)
        End Select
        Label_RE.Text = sLX_Scraper_Editor(3)
        Label_Pos.Text = sLX_Scraper_Editor(4)
        Label_Stck.Text = sLX_Scraper_Editor(5)
        Label_Herst.Text = sLX_Scraper_Editor(6)
        Label_Bez.Text = sLX_Scraper_Editor(7)
        Label_FS_spec.Text = sLX_Scraper_Editor(8)
        Label_MyS.Text = sLX_Scraper_Editor(9)
        Label_LS.Text = sLX_Scraper_Editor(10)
        Label_FU_S_add_E.Text = sLX_Scraper_Editor(11)
        Label_FU_S_add_G.Text = sLX_Scraper_Editor(12)
        Label_Usage.Text = sLX_Scraper_Editor(13)
        Label_Bem.Text = sLX_Scraper_Editor(14)
        Label_Result.Text = sLX_Scraper_Editor(15)

        RadioButton_LS1.Text = sLX_Scraper_Editor(16)
        RadioButton_LS2.Text = sLX_Scraper_Editor(17)
        RadioButton_LS3.Text = sLX_Scraper_Editor(18)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)
    End Sub

    Private Sub ShowData_Scraper()

        If iScraper_Editor_Mode = 2 Then
            ' Copies all 13 fields, indices 0 to 12, of the row being edited.
            For intn = 0 To 12
                sScraper_Editor_Data_Temp(intn) = sDesign_ScraperField(iDesign_Scraper_Index, intn)
            Next
        Else
            ' Field 0 is the target row index and field 1 the displayed position; both become
            ' count+1. With 3 scrapers, for example, both are "4", so Accept writes to the next
            ' free row.
            sScraper_Editor_Data_Temp(0) = (iDesign_Scraper_Anz + 1).ToString
            sScraper_Editor_Data_Temp(1) = (iDesign_Scraper_Anz + 1).ToString
            sScraper_Editor_Data_Temp(2) = "1"
            sScraper_Editor_Data_Temp(3) = "-"
            sScraper_Editor_Data_Temp(4) = "-"
            sScraper_Editor_Data_Temp(5) = "100"
            sScraper_Editor_Data_Temp(6) = "0.5"
            sScraper_Editor_Data_Temp(7) = "100"
            sScraper_Editor_Data_Temp(8) = "0"
            sScraper_Editor_Data_Temp(9) = "0"
            sScraper_Editor_Data_Temp(10) = "1"
            sScraper_Editor_Data_Temp(11) = "-"
            sScraper_Editor_Data_Temp(12) = "0"
        End If

        TextBox_Pos.Text = sScraper_Editor_Data_Temp(1)
        TextBox_Stck.Text = sScraper_Editor_Data_Temp(2)
        TextBox_Herst.Text = sScraper_Editor_Data_Temp(3)
        TextBox_Bez.Text = sScraper_Editor_Data_Temp(4)

        ' Stored commas are shown as dots, the only decimal separator the KeyPress filters allow
        ' and the one Val understands.
        Dim sTemp As String = Replace(sScraper_Editor_Data_Temp(5), ",", ".")
        TextBox_FS_spec.Text = sTemp
        sTemp = Replace(sScraper_Editor_Data_Temp(6), ",", ".")
        TextBox_MyS.Text = sTemp
        sTemp = Replace(sScraper_Editor_Data_Temp(7), ",", ".")
        TextBox_LS.Text = sTemp
        Label_Result_F_add_E.Text = sScraper_Editor_Data_Temp(8)
        Label_Result_F_add_G.Text = sScraper_Editor_Data_Temp(9)

        Fill_ComboBox_Usage()

        ' Remarks are stored on one line with " | " between lines; btn_Accept_Click performs the
        ' reverse conversion.
        sTemp = Replace(sScraper_Editor_Data_Temp(11), " | ", vbCrLf)
        TextBox_Bem.Text = sTemp

        ' Field 12 holds the length link mode: 1 and 2 link to values on frm_cbc_design, and any
        ' other value selects free entry.
        iScraper_Editor_LengthLink = Val(sScraper_Editor_Data_Temp(12))

        Select Case iScraper_Editor_LengthLink
            Case 1
                RadioButton_LS2.Checked = True
            Case 2
                RadioButton_LS3.Checked = True
            Case Else
                RadioButton_LS1.Checked = True
        End Select

        ' Applies the lock and copy for the loaded mode, because the radio handlers were muted.
        LS_Manager()
    End Sub

    Private Sub Fill_ComboBox_Usage()
        With ComboBox_Usage

            .Items.Clear()

            ' sLX_Scraper_Types is read from index 1, so combo index 0 is type 1.
            For intn As Integer = 1 To iScraper_Usage_Count
                .Items.Add(sLX_Scraper_Types(intn))
            Next

            ' Field 10 is the 1-based type number, for example "3" selects index 2. "0" gives -1,
            ' which leaves nothing selected.
            .SelectedIndex = Val(sScraper_Editor_Data_Temp(10)) - 1

        End With
    End Sub

    Private Sub ComboBox_Usage_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_Usage.SelectedIndexChanged
        Label_Combo_Usage.Text = sLX_Scraper_Types(ComboBox_Usage.SelectedIndex + 1)
    End Sub

    Private Sub ComboBox_Usage_DrawItem(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.DrawItemEventArgs) _
                                        Handles ComboBox_Usage.DrawItem

        If e.Index < 0 Then Exit Sub
        Dim cmbTest As String = CType(ComboBox_Usage.Items(e.Index), String)

        ' Draw the background of the item.
        If ((e.State And DrawItemState.HotLight) Or (e.State And DrawItemState.Selected)) <> 0 Then
            e.DrawBackground()
        Else
            ' Unselected rows alternate colours: even indices get a light grey-blue, odd ones
            ' WhiteSmoke.
            Dim LiBkGrndColor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color)
            Using oBackBrush As New SolidBrush(LiBkGrndColor)
                e.Graphics.FillRectangle(oBackBrush, e.Bounds)
            End Using
        End If
        Using oForeBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(cmbTest, e.Font, oForeBrush, e.Bounds.X, e.Bounds.Y)
        End Using

    End Sub

    Private Sub Button_Combo_Usage_Click(sender As Object, e As EventArgs) Handles Button_Combo_Usage.Click
        With ComboBox_Usage
            ' The separate button opens the drop-down list, and focus then moves to Button_Focus.
            If .DroppedDown = False Then .DroppedDown = True
        End With

        Button_Focus.Focus()
    End Sub

    ''' <summary>
    ''' Parses the four numeric boxes into shared doubles, checks them in a fixed order, and
    ''' computes the results. bScraper_Editor_CalcSuccess is true only when the results were
    ''' computed and the length check passed, and btn_Accept_Click relies on that flag.
    ''' </summary>
    Private Sub Berechnung()
        'Aktionen vor Berechnung
        bScraper_Editor_CalcSuccess = False

        dScraper_Editor_Stck = Val(Replace(TextBox_Stck.Text, ",", "."))
        dScraper_Editor_FS_spec = Val(Replace(TextBox_FS_spec.Text, ",", "."))
        dScraper_Editor_MyS = Val(Replace(TextBox_MyS.Text, ",", "."))
        dScraper_Editor_LS = Val(Replace(TextBox_LS.Text, ",", "."))

        'Aktionen während Berechnung
        Dim WasAdded As Integer = 0
        ' Only the first failing check counts: pieces, then FS_spec, then MyS. MyS must be above 0
        ' and below 1, so 0.5 passes and 1 is rejected.
        If dScraper_Editor_Stck = 0 Then
            WasAdded = 1
        ElseIf dScraper_Editor_FS_spec = 0 Then
            WasAdded = 2
        ElseIf dScraper_Editor_MyS = 0 Then
            WasAdded = 3
        ElseIf dScraper_Editor_MyS >= 1 Then
            WasAdded = 3
        Else 'Kann gerechnet werden 
            ' In the linked modes a copied length of 0 or less only shows a warning icon, with
            ' tooltip text 19 or 20 depending on the mode. The calculation still goes on.
            Select Case iScraper_Editor_LengthLink
                Case 1, 2
                    If dScraper_Editor_LS > 0 Then
                        PictureBox_Warning_LS.Visible = False
                    Else
                        PictureBox_Warning_LS.Visible = True
                        ToolTip1.SetToolTip(PictureBox_Warning_LS, sLX_Scraper_Editor(18 + iScraper_Editor_LengthLink))
                    End If
                Case Else
                    PictureBox_Warning_LS.Visible = False
            End Select


            ' Per-piece result = FS_spec * MyS * length / 1000, and the total multiplies that by
            ' the piece count. For example 100*0.5*200/1000 = 10, and 3 pieces give 30.
            dScraper_Editor_FU_S_E = dScraper_Editor_FS_spec * dScraper_Editor_MyS * dScraper_Editor_LS / 1000
            dScraper_Editor_FU_S_G = dScraper_Editor_Stck * dScraper_Editor_FU_S_E

            ' Results are rounded to iDesign_Dec decimals and formatted with the invariant
            ' culture, so they always use a dot.
            Label_Result_F_add_E.Text = Math.Round(dScraper_Editor_FU_S_E, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture())
            Label_Result_F_add_G.Text = Math.Round(dScraper_Editor_FU_S_G, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture())

            ' A zero length is an error only in free-entry mode, and only after the results have
            ' been shown; in the linked modes it still counts as success.
            If dScraper_Editor_LS = 0 And iScraper_Editor_LengthLink = 0 Then
                WasAdded = 4
            Else
                bScraper_Editor_CalcSuccess = True
                Exit Sub
            End If


        End If


        'Aktionen nach Berechnung
        Select Case WasAdded
            Case 1
                TextBox_Stck.Focus()
                TextBox_Stck.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 2
                TextBox_FS_spec.Focus()
                TextBox_FS_spec.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 3
                TextBox_MyS.Focus()
                TextBox_MyS.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 4
                TextBox_LS.Focus()
                TextBox_LS.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select
    End Sub

    Private Sub TextBox_Bem_Enter(sender As Object, e As System.EventArgs) Handles TextBox_Bem.Enter
        ' KeyPreview is off while the remarks box has focus, so Enter inserts a line break instead
        ' of starting Berechnung.
        Me.KeyPreview = False
    End Sub

    Private Sub TextBox_Bem_Leave(sender As Object, e As System.EventArgs) Handles TextBox_Bem.Leave
        Me.KeyPreview = True
    End Sub

    Private Sub btn_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cancel.Click
        ' The flag tells the caller that nothing was written to sDesign_ScraperField.
        bScraper_Editor_DataChanged = False
        Me.Close()
    End Sub

    Private Sub btn_Accept_Click(sender As System.Object, e As System.EventArgs) Handles btn_Accept.Click
        Berechnung()
        ' The dialog stays open when validation fails, so the user can correct the highlighted
        ' box.
        If bScraper_Editor_CalcSuccess = False Then Exit Sub

        ' The target row comes from field 0, which for a new record is count+1.
        iDesign_Scraper_Index = Val(sScraper_Editor_Data_Temp(0))

        sScraper_Editor_Data_Temp(1) = TextBox_Pos.Text
        ' Numbers are stored through the parsed doubles, so their format follows the current
        ' culture; ShowData_Scraper turns any commas back into dots on reload.
        sScraper_Editor_Data_Temp(2) = dScraper_Editor_Stck.ToString()
        sScraper_Editor_Data_Temp(3) = TextBox_Herst.Text
        sScraper_Editor_Data_Temp(4) = TextBox_Bez.Text
        sScraper_Editor_Data_Temp(5) = dScraper_Editor_FS_spec.ToString()
        sScraper_Editor_Data_Temp(6) = dScraper_Editor_MyS.ToString()
        sScraper_Editor_Data_Temp(7) = dScraper_Editor_LS.ToString()
        sScraper_Editor_Data_Temp(8) = dScraper_Editor_FU_S_E.ToString()
        sScraper_Editor_Data_Temp(9) = dScraper_Editor_FU_S_G.ToString()
        sScraper_Editor_Data_Temp(10) = (ComboBox_Usage.SelectedIndex + 1).ToString()
        ' LF is dropped and CR becomes " | ", so each CRLF becomes one separator: "a", CRLF, "b"
        ' is stored as "a | b".
        Dim sTemp As String = Replace(TextBox_Bem.Text, vbLf, "")
        sTemp = Replace(sTemp, vbCr, " | ")
        sScraper_Editor_Data_Temp(11) = Trim(sTemp)

        sScraper_Editor_Data_Temp(12) = iScraper_Editor_LengthLink.ToString

        ' Empty text fields 1, 3, 4 and 11 are stored as "-", the same placeholder a new record
        ' starts with.
        For intn As Integer = 0 To 12
            Select Case intn
                Case 1, 3, 4, 11
                    If sScraper_Editor_Data_Temp(intn) = "" Then
                        sScraper_Editor_Data_Temp(intn) = "-"
                    End If
            End Select
            sDesign_ScraperField(iDesign_Scraper_Index, intn) = sScraper_Editor_Data_Temp(intn)
        Next

        bScraper_Editor_DataChanged = True
        Me.Close()
    End Sub

    Private Sub btn_Calc_Click(sender As System.Object, e As System.EventArgs) Handles btn_Calc.Click
        Berechnung()
    End Sub

    ''' <summary>
    ''' Lets through one decimal dot (typed as comma or dot), digits and backspace. In an empty box
    ''' the separator becomes "0.", a second separator is ignored, and 0 is refused when the box
    ''' holds only "0".
    ''' </summary>
    Private Sub TextBox_Stck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Stck.KeyPress
        With TextBox_Stck
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim sText As String = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf sText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        ' Replaces the current selection, so the dot lands at the caret rather
                        ' than at the end.
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim sText As String = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Tidies the text on leaving: empty or zero becomes "0", a leading dot gets a 0 in front, and
    ''' a trailing dot is dropped. The value then goes through Decimal, so "05." becomes "05" and
    ''' finally "5".
    ''' </summary>
    Private Sub TextBox_Stck_Leave(sender As Object, e As EventArgs) Handles TextBox_Stck.Leave
        With TextBox_Stck
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dDummy As Decimal = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture, so any comma it produces is turned
            ' back into a dot.
            .Text = Replace(dDummy.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the piece count box, for FS_spec.
    ''' </summary>
    Private Sub TextBox_FS_spec_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_FS_spec.KeyPress
        With TextBox_FS_spec
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim sText As String = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf sText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim sText As String = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same tidy-up on leaving as the piece count box.
    ''' </summary>
    Private Sub TextBox_FS_spec_Leave(sender As Object, e As EventArgs) Handles TextBox_FS_spec.Leave
        With TextBox_FS_spec
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dDummy As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dDummy.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter for MyS. It cannot stop values of 1 or more; Berechnung rejects those.
    ''' </summary>
    Private Sub TextBox_MyS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_MyS.KeyPress
        With TextBox_MyS
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim sText As String = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf sText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim sText As String = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same tidy-up on leaving, for MyS.
    ''' </summary>
    Private Sub TextBox_MyS_Leave(sender As Object, e As EventArgs) Handles TextBox_MyS.Leave
        With TextBox_MyS
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dDummy As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dDummy.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter for the length box, which only takes effect while the box is enabled in
    ''' free-entry mode.
    ''' </summary>
    Private Sub TextBox_LS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_LS.KeyPress
        With TextBox_LS
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim sText As String = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf sText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim sText As String = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same tidy-up on leaving, for the length box.
    ''' </summary>
    Private Sub TextBox_LS_Leave(sender As Object, e As EventArgs) Handles TextBox_LS.Leave
        With TextBox_LS
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dDummy As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dDummy.ToString, ",", ".")
        End With
    End Sub

    Private Sub RadioButton_LS1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_LS1.CheckedChanged
        ' The mode is set whether the button becomes checked or unchecked, but only a button that
        ' became checked runs LS_Manager.
        If bScraper_Editor_Start = True Then Exit Sub
        iScraper_Editor_LengthLink = 0
        If RadioButton_LS1.Checked = True Then
            LS_Manager()
        End If
    End Sub

    Private Sub RadioButton_LS2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_LS2.CheckedChanged
        If bScraper_Editor_Start = True Then Exit Sub
        iScraper_Editor_LengthLink = 1
        If RadioButton_LS2.Checked = True Then
            LS_Manager()
        End If
    End Sub

    Private Sub RadioButton_LS3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_LS3.CheckedChanged
        If bScraper_Editor_Start = True Then Exit Sub
        iScraper_Editor_LengthLink = 2
        If RadioButton_LS3.Checked = True Then
            LS_Manager()
        End If
    End Sub

    ''' <summary>
    ''' Mode 1 copies frm_cbc_design.TextBox_BeltWidth and locks the length box, and mode 2 does the
    ''' same with TextBox_LT. Free entry unlocks the box and keeps its current text. The text is
    ''' read from the default instance of frm_cbc_design.
    ''' </summary>
    Private Sub LS_Manager()

        Select Case iScraper_Editor_LengthLink
            Case 1
                TextBox_LS.Enabled = False
                TextBox_LS.Text = frm_cbc_design.TextBox_BeltWidth.Text
            Case 2
                TextBox_LS.Enabled = False
                TextBox_LS.Text = frm_cbc_design.TextBox_LT.Text
            Case Else
                TextBox_LS.Enabled = True
        End Select

        ' Recalculates whenever free entry is not selected, so a copied length shows its results
        ' at once. In free mode the user starts the calculation.
        If RadioButton_LS1.Checked <> True Then Berechnung()

    End Sub

End Class
