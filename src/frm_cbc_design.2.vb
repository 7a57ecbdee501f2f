' Keeps the design form's option controls in step with its design flags, and filters and tidies
' typed numbers. Each check box handler copies its box into a flag and then calls a manager
' routine (KnifeEdge_Manager or JamBarrier_Deflector_Manager). That routine rebuilds enabled
' state, check marks and pictures from the flags alone. Two shared flags stop the handlers from
' acting: bDesign_Start during start-up, and bDesign_MK_Check while KnifeEdge_Manager changes
' boxes itself. Plus/Minus buttons step the decimal count used when results are shown. The numeric
' text boxes all use the same key filter and the same clean-up when focus leaves; TextBox_LT also
' stores its value and shows a calculated result.
Partial Public Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the four knife edge boxes, their flags, the pictures and Panel_FS_MK from
    ''' iDesign_DrivePos and the bDesign_RMK/SMK flags. It reads the flags and not the boxes, so
    ''' callers must store the clicked box in its flag first. It may clear flags, so the final state
    ''' can differ from what the user clicked.
    ''' </summary>
    Private Sub KnifeEdge_Manager()
        ' Panel_GFX_MK1 is shown again only in drive position 3 when both slots hold a selection;
        ' otherwise every picture goes into Panel_GFX_MK2.
        Panel_GFX_MK1.Visible = False
        Panel_GFX_MK2.Visible = True

        ' The grey picture is the default for "nothing selected"; a selection below replaces it
        ' with the coloured picture. Position 2 uses the discharging variant.
        Select Case iDesign_DrivePos
            Case 2 'Unterflur mit Austrag
                Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_discharging_grey_32
            Case Else
                Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_grey_32
        End Select

        ' All four boxes start enabled. Each case below then disables the boxes its position does
        ' not allow, or that are blocked by the other box in the same slot.
        CheckBox_RMK1.Enabled = True
        CheckBox_RMK2.Enabled = True
        CheckBox_SMK1.Enabled = True
        CheckBox_SMK2.Enabled = True
        ' Panel_FS_MK stays disabled unless at least one box ends up checked.
        Panel_FS_MK.Enabled = False

        ' While this flag is True the four CheckedChanged handlers return at once. The resets and
        ' Checked assignments below therefore neither re-enter this routine nor copy half-updated
        ' boxes back into the flags.
        bDesign_MK_Check = True

        'SET DEFAULT !!
        CheckBox_RMK1.Checked = False
        CheckBox_RMK2.Checked = False
        CheckBox_SMK1.Checked = False
        CheckBox_SMK2.Checked = False

        ' The position decides which slots may be used: 2 allows only slot 2, 3 allows both, and
        ' any other value allows only slot 1.
        Select Case iDesign_DrivePos

            ' Slot 1 is forced off and its flags are cleared, so a slot 1 selection is lost for
            ' good on switching to position 2.
            Case 2  ' Unterflur mit Austrag
                CheckBox_RMK1.Checked = False
                CheckBox_SMK1.Checked = False
                bDesign_RMK1 = False
                bDesign_SMK1 = False
                CheckBox_RMK1.Enabled = False
                CheckBox_SMK1.Enabled = False
                CheckBox_RMK2.Enabled = True
                CheckBox_SMK2.Enabled = True

                ' The R box is resolved before the S box. If bDesign_RMK2 and bDesign_SMK2 are
                ' both True on entry, the first block clears bDesign_SMK2, the second block is
                ' skipped, and R wins. The other box stays disabled until this one is unchecked.
                If bDesign_RMK2 = True Then
                    CheckBox_RMK2.Checked = True
                    bDesign_SMK2 = False
                    CheckBox_SMK2.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_discharging_32
                    Panel_FS_MK.Enabled = True
                End If
                If bDesign_SMK2 = True Then
                    CheckBox_SMK2.Checked = True
                    bDesign_RMK2 = False
                    CheckBox_RMK2.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_knife_edge_discharging_32
                    Panel_FS_MK.Enabled = True
                End If

            ' Both slots are free here. Slot 2 is resolved first because the slot 1 blocks read
            ' its flags to choose a drawing panel.
            Case 3  ' Unterflur als Zwischenbandaufgabe inkl. Futterboden
                CheckBox_RMK1.Enabled = True
                CheckBox_SMK1.Enabled = True
                CheckBox_RMK2.Enabled = True
                CheckBox_SMK2.Enabled = True

                If bDesign_RMK2 = True Then
                    CheckBox_RMK2.Checked = True
                    bDesign_SMK2 = False
                    CheckBox_SMK2.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_discharging_32
                    Panel_FS_MK.Enabled = True
                End If
                If bDesign_SMK2 = True Then
                    CheckBox_SMK2.Checked = True
                    bDesign_RMK2 = False
                    CheckBox_RMK2.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_knife_edge_discharging_32
                    Panel_FS_MK.Enabled = True
                End If

                If bDesign_RMK1 = True Then
                    CheckBox_RMK1.Checked = True
                    bDesign_SMK1 = False
                    CheckBox_SMK1.Enabled = False
                    ' If slot 2 is also set, slot 1 gets its own picture in Panel_GFX_MK1; if not,
                    ' it reuses Panel_GFX_MK2. Example: RMK1 and SMK2 set gives MK2 the knife edge
                    ' discharging picture and MK1 the rolling knife edge picture, both visible.
                    If bDesign_RMK2 = True Or bDesign_SMK2 = True Then
                        Panel_GFX_MK1.BackgroundImage = My.Resources.design_rolling_knife_edge_32
                        Panel_GFX_MK1.Visible = True
                    Else
                        Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_32
                    End If
                    Panel_FS_MK.Enabled = True
                End If
                If bDesign_SMK1 = True Then
                    CheckBox_SMK1.Checked = True
                    bDesign_RMK1 = False
                    CheckBox_RMK1.Enabled = False
                    ' Same panel choice as for RMK1, with the plain knife edge picture.
                    If bDesign_RMK2 = True Or bDesign_SMK2 = True Then
                        Panel_GFX_MK1.BackgroundImage = My.Resources.design_knife_edge_32
                        Panel_GFX_MK1.Visible = True
                    Else
                        Panel_GFX_MK2.BackgroundImage = My.Resources.design_knife_edge_32
                    End If
                    Panel_FS_MK.Enabled = True
                End If

            ' Covers every position other than 2 and 3, including 0. Slot 2 is cleared and
            ' disabled, so only slot 1 can be chosen.
            Case Else
                CheckBox_RMK2.Checked = False
                CheckBox_SMK2.Checked = False
                bDesign_RMK2 = False
                bDesign_SMK2 = False
                CheckBox_RMK1.Enabled = True
                CheckBox_SMK1.Enabled = True
                CheckBox_RMK2.Enabled = False
                CheckBox_SMK2.Enabled = False
                ' Same rule as slot 2 above: R wins when both flags are set. The picture goes into
                ' Panel_GFX_MK2, the only drawing panel visible in this case.
                If bDesign_RMK1 = True Then
                    CheckBox_RMK1.Checked = True
                    bDesign_SMK1 = False
                    CheckBox_SMK1.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_rolling_knife_edge_32
                    Panel_FS_MK.Enabled = True
                End If
                If bDesign_SMK1 = True Then
                    CheckBox_SMK1.Checked = True
                    bDesign_RMK1 = False
                    CheckBox_RMK1.Enabled = False
                    Panel_GFX_MK2.BackgroundImage = My.Resources.design_knife_edge_32
                    Panel_FS_MK.Enabled = True
                End If

        End Select

        ' Clearing the guard lets the next user click reach the handlers again.
        bDesign_MK_Check = False

    End Sub

    ''' <summary>
    ''' Each knife edge box handler copies one box into its flag and reruns KnifeEdge_Manager. It
    ''' does nothing during start-up, or while the manager itself is changing the boxes.
    ''' </summary>
    Private Sub CheckBox_RMK1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_RMK1.CheckedChanged
        If bDesign_Start = True Or bDesign_MK_Check = True Then
            Exit Sub
        End If

        bDesign_RMK1 = CheckBox_RMK1.Checked

        KnifeEdge_Manager()

    End Sub

    ''' <summary>
    ''' Slot 2 R box: the manager may then uncheck or disable the slot 2 S box.
    ''' </summary>
    Private Sub CheckBox_RMK2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_RMK2.CheckedChanged
        If bDesign_Start = True Or bDesign_MK_Check = True Then
            Exit Sub
        End If

        bDesign_RMK2 = CheckBox_RMK2.Checked

        KnifeEdge_Manager()

    End Sub

    ''' <summary>
    ''' Slot 1 S box: the manager may then disable the slot 1 R box.
    ''' </summary>
    Private Sub CheckBox_SMK1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_SMK1.CheckedChanged
        If bDesign_Start = True Or bDesign_MK_Check = True Then
            Exit Sub
        End If

        bDesign_SMK1 = CheckBox_SMK1.Checked

        KnifeEdge_Manager()

    End Sub

    ''' <summary>
    ''' Slot 2 S box: ignored by the manager's logic only in the sense that positions other than 2
    ''' and 3 clear it again.
    ''' </summary>
    Private Sub CheckBox_SMK2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_SMK2.CheckedChanged
        If bDesign_Start = True Or bDesign_MK_Check = True Then
            Exit Sub
        End If

        bDesign_SMK2 = CheckBox_SMK2.Checked

        KnifeEdge_Manager()

    End Sub

    ''' <summary>
    ''' Sets the count panels and the coloured or grey pictures from bDesign_JamBarrier and
    ''' bDesign_Deflector. It only reads the flags and never changes the check boxes, so it needs no
    ''' re-entry guard.
    ''' </summary>
    Private Sub JamBarrier_Deflector_Manager()
        Panel_Anz_Stausperren.Enabled = bDesign_JamBarrier
        Panel_Stck_pro_Stausperre.Enabled = bDesign_JamBarrier
        Select Case bDesign_JamBarrier
            Case True
                Panel_GFX_JamBarrier.BackgroundImage = My.Resources.design_jam_barrier_32
            Case Else
                Panel_GFX_JamBarrier.BackgroundImage = My.Resources.design_jam_barrier_grey_32
        End Select

        Panel_Anz_Deflector.Enabled = bDesign_Deflector
        Select Case bDesign_Deflector
            Case True
                Panel_GFX_Deflector.BackgroundImage = My.Resources.design_deflector_32
            Case Else
                Panel_GFX_Deflector.BackgroundImage = My.Resources.design_deflector_grey_32
        End Select

        ' The four shared panels need at least one of the options. Example: barrier off and
        ' deflector on disables Panel_Anz_Stausperren, enables Panel_Anz_Deflector and enables all
        ' four shared panels.
        If bDesign_JamBarrier = True Or bDesign_Deflector = True Then
            Panel_GC_me.Enabled = True
            Panel_MyStau_DB.Enabled = True
            Panel_MyStau.Enabled = True
            Panel_FZ1.Enabled = True
        Else
            Panel_GC_me.Enabled = False
            Panel_MyStau_DB.Enabled = False
            Panel_MyStau.Enabled = False
            Panel_FZ1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Stores the flag, refreshes the panels, then calls Berechnung so the results follow the new
    ''' option. Skipped during start-up only.
    ''' </summary>
    Private Sub CheckBox_JamBarrier_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_JamBarrier.CheckedChanged
        If bDesign_Start = True Then
            Exit Sub
        End If

        bDesign_JamBarrier = CheckBox_JamBarrier.Checked

        JamBarrier_Deflector_Manager()
        Berechnung()

    End Sub

    ''' <summary>
    ''' Same order as the jam barrier handler: flag, then panels, then Berechnung.
    ''' </summary>
    Private Sub CheckBox_Deflector_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Deflector.CheckedChanged
        If bDesign_Start = True Then
            Exit Sub
        End If

        bDesign_Deflector = CheckBox_Deflector.Checked
        JamBarrier_Deflector_Manager()
        Berechnung()
    End Sub

    ''' <summary>
    ''' Sets the scraper buttons from iDesign_Scraper_Anz: Add is enabled below 100, and Edit and
    ''' Remove are enabled once at least one exists. Values below 0 or above 100 match no case and
    ''' leave the buttons as they were.
    ''' </summary>
    Private Sub TB_Manager()

        Select Case iDesign_Scraper_Anz
            Case 0
                btn_Scrapers_Add.Enabled = True
                btn_Scrapers_Edit.Enabled = False
                btn_Scrapers_Remove.Enabled = False
            Case 1 To 99
                btn_Scrapers_Add.Enabled = True
                btn_Scrapers_Edit.Enabled = True
                btn_Scrapers_Remove.Enabled = True
            Case 100
                btn_Scrapers_Add.Enabled = False
                btn_Scrapers_Edit.Enabled = True
                btn_Scrapers_Remove.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Moves focus to Button_Focus before DecManager may disable the clicked button. Neither
    ''' handler limits the value; only DecManager disabling a button at the ends does that.
    ''' </summary>
    Private Sub btn_Dec_Plus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Plus.Click
        Button_Focus.Focus()

        iDesign_Dec = iDesign_Dec + 1
        DecManager()
    End Sub

    Private Sub btn_Dec_Minus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Minus.Click
        Button_Focus.Focus()

        iDesign_Dec = iDesign_Dec - 1
        DecManager()
    End Sub

    ''' <summary>
    ''' At 0 Minus is disabled, and from 6 upward Plus is disabled, so the buttons keep the count
    ''' between 0 and 6. Example: at 5, Plus gives 6, Case Else runs and Plus is disabled.
    ''' Afterwards it updates the label and calls Show_Results so shown values use the new count.
    ''' </summary>
    Private Sub DecManager()
        Select Case iDesign_Dec
            Case 0
                btn_Dec_Minus.Enabled = False
                btn_Dec_Plus.Enabled = True
            Case 1, 2, 3, 4, 5
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = True
            Case Else
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = False
        End Select

        lbl_Dec.Text = iDesign_Dec.ToString()

        Show_Results()
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace and one decimal separator; every other key, including minus
    ''' and letters, is swallowed. A typed comma is stored as a point, because Val and the Leave
    ''' handler treat only the point as the decimal separator.
    ''' </summary>
    Private Sub TextBox_BeltWidth_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BeltWidth.KeyPress
        With TextBox_BeltWidth
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    ' The separator goes in at the caret. On empty
                    ' text the separator becomes "0.", so typing "," then "5" gives "0.5".
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            ' SelectedText replaces any selected text. Selecting everything and
                            ' typing "," therefore leaves "." alone, which the Leave handler turns
                            ' into "0".
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                ' A zero is refused only when the text is exactly "0", so "00" cannot be typed.
                ' "0" followed by other digits, such as "05", can, and Leave later turns it into
                ' "5".
                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                ' Digits 1 to 9 and backspace leave e.Handled False, so the TextBox inserts them
                ' as usual.
                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Tidies the text when focus leaves. Empty or zero-valued text becomes "0", a leading "." gets
    ''' a "0" in front, a trailing "." is dropped, and the number is rewritten. Examples: ".5"
    ''' becomes "0.5" and "12." becomes "12".
    ''' </summary>
    Private Sub TextBox_BeltWidth_Leave(sender As Object, e As EventArgs) Handles TextBox_BeltWidth.Leave
        With TextBox_BeltWidth

            ' Val reads up to the first character it cannot parse and takes only "." as the
            ' decimal point, so ".", "0." and "0.0" all count as 0 here.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            ' Going through Decimal removes surplus zeros: "007.50" gives 7.5 and then "7.5".
            ' Decimal.ToString follows the current culture and may write a comma, so the comma is
            ' turned back into a point.
            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as TextBox_BeltWidth: digits, backspace, one point, and no lone repeated
    ''' zero.
    ''' </summary>
    Private Sub TextBox_LT_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_LT.KeyPress
        With TextBox_LT
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Tidies the text like TextBox_BeltWidth_Leave, then stores the value in dDesign_LT and shows
    ''' the Calc_C4 result.
    ''' </summary>
    Private Sub TextBox_LT_Leave(sender As Object, e As EventArgs) Handles TextBox_LT.Leave
        With TextBox_LT

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With

        ' Reads the already tidied text, which holds a point separator, so Val parses the full
        ' number.
        dDesign_LT = Val(Replace(TextBox_LT.Text, ",", "."))

        ' At 0, including empty input turned into "0", Calc_C4 is not called and
        ' Label_C_calc_Result keeps its previous text.
        If dDesign_LT > 0 Then

            dDesign_C4_calc = CDec(Calc_C4(dDesign_LT))
            ' Rounds to iDesign_Dec places and formats with the invariant culture so the separator
            ' is a point. Example: 1.23456 with iDesign_Dec = 2 shows "1.23".
            Label_C_calc_Result.Text = Math.Round(dDesign_C4_calc, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        End If
    End Sub

    ''' <summary>
    ''' Same key filter, for TextBox_Abst_Unterflur.
    ''' </summary>
    Private Sub TextBox_Abst_Unterflur_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Abst_Unterflur.KeyPress
        With TextBox_Abst_Unterflur
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as the other Leave handlers; the value is not stored in any field here.
    ''' </summary>
    Private Sub TextBox_Abst_Unterflur_Leave(sender As Object, e As EventArgs) Handles TextBox_Abst_Unterflur.Leave
        With TextBox_Abst_Unterflur

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter, for TextBox_ST.
    ''' </summary>
    Private Sub TextBox_ST_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_ST.KeyPress
        With TextBox_ST
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up: empty becomes "0", ".25" becomes "0.25", and "3." becomes "3".
    ''' </summary>
    Private Sub TextBox_ST_Leave(sender As Object, e As EventArgs) Handles TextBox_ST.Leave
        With TextBox_ST

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter, for TextBox_TR_Abstand_OT.
    ''' </summary>
    Private Sub TextBox_TR_Abstand_OT_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_TR_Abstand_OT.KeyPress
        With TextBox_TR_Abstand_OT
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up; only the box text changes, and no calculation is started.
    ''' </summary>
    Private Sub TextBox_TR_Abstand_OT_Leave(sender As Object, e As EventArgs) Handles TextBox_TR_Abstand_OT.Leave
        With TextBox_TR_Abstand_OT

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter, for TextBox_MyL.
    ''' </summary>
    Private Sub TextBox_MyL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyL.KeyPress
        With TextBox_MyL
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up; for example, "0.50" leaves as "0.5".
    ''' </summary>
    Private Sub TextBox_MyL_Leave(sender As Object, e As EventArgs) Handles TextBox_MyL.Leave
        With TextBox_MyL

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter, for TextBox_FS_MK.
    ''' </summary>
    Private Sub TextBox_FS_MK_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_FS_MK.KeyPress
        With TextBox_FS_MK
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up, for TextBox_FS_MK.
    ''' </summary>
    Private Sub TextBox_FS_MK_Leave(sender As Object, e As EventArgs) Handles TextBox_FS_MK.Leave
        With TextBox_FS_MK

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter; a decimal point is accepted here as well.
    ''' </summary>
    Private Sub TextBox_Anz_Stausperren_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Anz_Stausperren.KeyPress
        With TextBox_Anz_Stausperren
            Select Case Asc(e.KeyChar)
                Case 44, 46 'KOMMA
                    Dim str As String
                    str = .Text
                    If str.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If str.Length = 0 Then
                            .AppendText("0" & ".")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If

                Case 48 'NULL
                    Dim str As String
                    str = .Text
                    If str.IndexOf("0") = 0 And str.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                Case 49 To 57 'ZiFFERN

                Case 8 'BACK
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up, so "2." leaves as "2" and "04" leaves as "4".
    ''' </summary>
    Private Sub TextBox_Anz_Stausperren_Leave(sender As Object, e As EventArgs) Handles TextBox_Anz_Stausperren.Leave
        With TextBox_Anz_Stausperren

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            Dim d_temp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_temp.ToString(), ",", ".")
        End With
    End Sub

End Class
