' Handles input and display for a cargo form. Four numeric text boxes each pair a KeyPress filter
' with a Leave handler: the filter lets through only digits, backspace and one period, and the
' Leave handler rewrites the text as a plain period-separated number. Checkboxes, buttons and the
' area-unit combo read and write shared module-level state (bCargo_Start, the bCargoCalc_* flags,
' iCargo_ViewMode, bCargoInfo_Show and the dCargoCalc_* values). They then call the layout and
' display routines, which rebuild panels and labels from that state. The unit combo must be filled
' before a selection can set the unit code that Show_Aq reads.
Imports System.Math

Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keyboard filter for the epsilon field. Setting e.Handled to True swallows the key, and
    ''' leaving it False lets the TextBox insert the character itself.
    ''' </summary>
    Private Sub TextBox_BM_Epsilon_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BM_Epsilon.KeyPress

        ' Note: Text can not be selected with the keyboard only with the mouse !!

        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_Epsilon
        ' Asc gives the character code: 44 is comma, 46 is period, 48 is "0", 49 to 57 are "1" to
        ' "9", and 8 is backspace. Every other key, including the minus sign, is swallowed below,
        ' so only non-negative values can be typed.
        Dim KeyCheck As Integer : KeyCheck = Asc(e.KeyChar)
        Dim sKeyCheck As String

        ' A comma is never inserted: either separator key inserts a period, so the field only
        ' holds "." as decimal mark. The period goes in at the caret.
        If KeyCheck = 44 Or KeyCheck = 46 Then ' "," or "." 
            'Test on Text in Textbox and word 	'False
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf(".") > -1 Then ' to avoid duplikation
                e.Handled = True
                Exit Sub
            Else
                ' On an empty field the separator becomes "0.", so typing "," into "" leaves "0."
                ' and the value never starts with a bare period from this path.
                If sKeyCheck.Length = 0 Then  'Text = "" -> "0."
                    MastTextBox.AppendText("0.")
                    e.Handled = True
                Else
                    ' SelectedText replaces any selection, or inserts at the caret when nothing is
                    ' selected. Setting Handled afterwards stops the typed comma or period from
                    ' being inserted a second time.
                    MastTextBox.SelectedText = "."
                    e.Handled = True
                End If
            End If
        ElseIf KeyCheck = 48 Then '"0"-char on first pos
            sKeyCheck = MastTextBox.Text  ' cast to string
            ' A zero is refused only when the whole text is exactly "0", which blocks "00". With
            ' "10" or "" the zero is accepted, and the caret position is not checked.
            If sKeyCheck.IndexOf("0") = 0 And sKeyCheck.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If
        ElseIf KeyCheck >= 49 And KeyCheck <= 57 Then
            ' Nothing
        ElseIf KeyCheck <> 8 Then '"BACK_SPACE" (<-)
            ' Letters, minus, spaces and other control keys land here and are discarded. Backspace
            ' alone falls through unhandled so deletion still works.
            e.Handled = True
        End If
        MastTextBox = Nothing
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the epsilon field. It normalises the text so later Val calls and
    ''' display see a canonical number.
    ''' </summary>
    Private Sub TextBox_BM_Epsilon_Leave(sender As Object, e As System.EventArgs) Handles TextBox_BM_Epsilon.Leave
        ' Template Catia 1.1 (24.01.2011)
        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_Epsilon
        Dim dWert As Decimal
        ' Val reads the leading numeric part with "." as separator whatever the culture. Empty
        ' text, "0", "0." and "0.000" all give 0 and are reset to "0".
        If Len(MastTextBox.Text) = 0 Or Val(MastTextBox.Text) = 0 Then
            MastTextBox.Text = "0"
        Else
            ' A leading period gets a zero in front: ".5" becomes "0.5". This happens when the
            ' period was typed with the caret at the start of existing digits.
            If Mid(MastTextBox.Text, 1, 1) = "." Then
                MastTextBox.Text = "0" & MastTextBox.Text
            ElseIf Len(MastTextBox.Text) > 1 Then
                ' A trailing period is dropped: "12." becomes "12". The length test keeps a lone
                ' "." out of this branch, although Val already sent that case to "0".
                If Mid(MastTextBox.Text, Len(MastTextBox.Text), 1) = "." Then
                    MastTextBox.Text = Mid(MastTextBox.Text, 1, Len(MastTextBox.Text) - 1)
                End If
            End If
        End If
        ' The round trip through Decimal strips padding: "007" gives "7" and "0.50" gives "0.5".
        ' ToString may use the current culture's comma, which Replace turns back into a period.
        dWert = Val(Replace(MastTextBox.Text, ",", "."))
        MastTextBox.Text = Replace(dWert.ToString(), ",", ".")
        MastTextBox = Nothing
    End Sub

    ''' <summary>
    ''' Same keyboard filter as the epsilon field, applied to the belt radius box.
    ''' </summary>
    Private Sub TextBox_BM_BeltRadius_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BM_BeltRadius.KeyPress

        ' Note: Text can not be selected with the keyboard only with the mouse !!

        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_BeltRadius
        Dim KeyCheck As Integer : KeyCheck = Asc(e.KeyChar)
        Dim sKeyCheck As String

        If KeyCheck = 44 Or KeyCheck = 46 Then ' "," or "." 
            'Test on Text in Textbox and word 	'False
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf(".") > -1 Then ' to avoid duplikation
                e.Handled = True
                Exit Sub
            Else
                If sKeyCheck.Length = 0 Then  'Text = "" -> "0."
                    MastTextBox.AppendText("0.")
                    e.Handled = True
                Else
                    MastTextBox.SelectedText = "."
                    e.Handled = True
                End If
            End If
        ElseIf KeyCheck = 48 Then '"0"-char on first pos
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf("0") = 0 And sKeyCheck.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If
        ElseIf KeyCheck >= 49 And KeyCheck <= 57 Then
            ' Nothing
        ElseIf KeyCheck <> 8 Then '"BACK_SPACE" (<-)
            e.Handled = True
        End If
        MastTextBox = Nothing
    End Sub

    ''' <summary>
    ''' Same normalisation on leave as the epsilon field. For example, "3." becomes "3" and ".25"
    ''' becomes "0.25".
    ''' </summary>
    Private Sub TextBox_BM_BeltRadius_Leave(sender As Object, e As System.EventArgs) Handles TextBox_BM_BeltRadius.Leave
        ' Template Catia 1.1 (24.01.2011)
        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_BeltRadius
        Dim dWert As Decimal
        If Len(MastTextBox.Text) = 0 Or Val(MastTextBox.Text) = 0 Then
            MastTextBox.Text = "0"
        Else
            If Mid(MastTextBox.Text, 1, 1) = "." Then
                MastTextBox.Text = "0" & MastTextBox.Text
            ElseIf Len(MastTextBox.Text) > 1 Then
                If Mid(MastTextBox.Text, Len(MastTextBox.Text), 1) = "." Then
                    MastTextBox.Text = Mid(MastTextBox.Text, 1, Len(MastTextBox.Text) - 1)
                End If
            End If
        End If
        dWert = Val(Replace(MastTextBox.Text, ",", "."))
        MastTextBox.Text = Replace(dWert.ToString(), ",", ".")
        MastTextBox = Nothing
    End Sub

    Private Sub CheckBox_EC_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_EC.CheckedChanged
        ' While bCargo_Start is True the change is ignored, so ticking the box from code in that
        ' phase leaves bCargoCalc_EC and the icons untouched.
        If bCargo_Start Then
            Exit Sub
        End If
        bCargoCalc_EC = CheckBox_EC.Checked
        Food_GFX_Manager()
    End Sub
    Private Sub CheckBox_FDA_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_FDA.CheckedChanged
        ' Same start-up guard as the EC checkbox. After it, the FDA flag is copied and the icon
        ' row is re-laid out.
        If bCargo_Start Then
            Exit Sub
        End If
        bCargoCalc_FDA = CheckBox_FDA.Checked
        Food_GFX_Manager()
    End Sub
    Private Sub CheckBox_Halal_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_Halal.CheckedChanged
        ' Same start-up guard. The Halal flag feeds the icon layout below.
        If bCargo_Start Then
            Exit Sub
        End If
        bCargoCalc_Halal = CheckBox_Halal.Checked
        Food_GFX_Manager()
    End Sub
    ''' <summary>
    ''' Lays out the certification icons from right to left, starting at x=364 with 40 pixels per
    ''' step, in the order Halal, FDA, EC. With all three checked they sit at 364, 324 and 284. With
    ''' only FDA and EC checked they sit at 364 and 324. The non-food icon shows only when no flag
    ''' is set, and a hidden panel keeps its last Left value.
    ''' </summary>
    Private Sub Food_GFX_Manager()
        ' Manage Food Graphics

        Dim iLeft_NextGFX As Integer
        ' 364 is the x position of the rightmost icon slot. Each checked icon after it moves 40
        ' pixels further left.
        Dim iLeft_Start As Integer : iLeft_Start = 364 + 0 '404 +40
        iLeft_NextGFX = iLeft_Start

        Panel_GFX_NonFood.Visible = True

        If bCargoCalc_Halal Then
            Panel_GFX_NonFood.Visible = False
            Panel_GFX_Halal.Left = iLeft_NextGFX
            iLeft_NextGFX -= 40
        End If
        Panel_GFX_Halal.Visible = bCargoCalc_Halal

        If bCargoCalc_FDA Then
            Panel_GFX_NonFood.Visible = False
            Panel_GFX_FDA.Left = iLeft_NextGFX
            iLeft_NextGFX -= 40
        End If
        Panel_GFX_FDA.Visible = bCargoCalc_FDA

        If bCargoCalc_EC Then
            Panel_GFX_NonFood.Visible = False
            Panel_GFX_EC.Left = iLeft_NextGFX
            iLeft_NextGFX -= 40
        End If
        Panel_GFX_EC.Visible = bCargoCalc_EC

    End Sub

    ''' <summary>
    ''' Validates the temperature pair and, on success, copies it into the graphic labels. Only the
    ''' first failing test is reported.
    ''' </summary>
    Private Sub Temp_GFX_Manager()
        ' Manage Temperatur Graphics
        'Orgininal Source: frm_conveyor_main.vb
        'Adjust to short version

        Dim iMsg_Error As Integer : iMsg_Error = 0
        '------------
        ' Test of Temperatur 
        If Val(TextBox_Tmin.Text) < -273.15 Then ' >= -273.15
            ' Values below absolute zero in °C are rejected. Exactly -273.15 passes.
            iMsg_Error = 1
        ElseIf Val(TextBox_Tmax.Text) < Val(TextBox_Tmin.Text) Then
            ' Tmax equal to Tmin is accepted; only a smaller Tmax fails.
            iMsg_Error = 2
        Else
            ' OK Tesults
            Label_TempUnit.Text = "°C"
            ' Int rounds down, not toward zero: 20.9 shows 20 and -5.5 shows -6. The Double is
            ' converted implicitly to the label text.
            Label_GFX_Tmin.Text = Int(Val(TextBox_Tmin.Text))
            Label_GFX_Tmax.Text = Int(Val(TextBox_Tmax.Text))
            Exit Sub
        End If '----

        ' Both errors put focus and a full selection on the offending box, so the user can retype
        ' at once. Both show the same message pair 70.
        Select Case iMsg_Error

            Case 1
                TextBox_Tmin.Focus()
                TextBox_Tmin.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 2
                TextBox_Tmax.Focus()
                TextBox_Tmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select
    End Sub

    ''' <summary>
    ''' Validates the maximum angle, which is accepted from -90 to 90 inclusive. On success it
    ''' updates the angle label, the icon and the warning marker.
    ''' </summary>
    Private Sub Alpha_GFX_Manager()
        ' Manage Alpha Graphics

        Dim iMsg_Error As Integer : iMsg_Error = 0
        '------------
        ' Test of Alpha 
        If Val(TextBox_Alpha_max.Text) > 90 Or Val(TextBox_Alpha_max.Text) < -90 Then ' <= 90
            ' Only one error code exists here; it is reported by the Select Case below with focus
            ' returned to the angle box.
            iMsg_Error = 1
        Else
            ' OK Ergebnisse
            Label_Alpha.Text = Math.Round(Val(TextBox_Alpha_max.Text), 1).ToString("G", Globalization.CultureInfo.InvariantCulture) & "°"

            ' Negative angles get the minus icon; zero and positive get the plus icon.
            If Val(TextBox_Alpha_max.Text) < 0 Then
                Panel_GFX_Alpha.BackgroundImage = My.Resources.cargo_alpha_minus_32
            Else
                Panel_GFX_Alpha.BackgroundImage = My.Resources.cargo_alpha_plus_32
            End If
            ' The warning marker is hidden only in view modes 1 and 2. In other modes its
            ' visibility is left as it was.
            Select Case iCargo_ViewMode
                Case 1, 2
                    PictureBox_Warning_Alpha_max.Visible = False
            End Select
            Exit Sub
        End If '----

        Select Case iMsg_Error

            Case 1
                TextBox_Alpha_max.Focus()
                TextBox_Alpha_max.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

        End Select

    End Sub


    ''' <summary>
    ''' Closes the info window and clears its flag, refreshes the drawing button, then opens the
    ''' angle calculator modally.
    ''' </summary>
    Private Sub Button_Extras_AlphaCalc_Click(sender As Object, e As System.EventArgs) Handles Button_Extras_AlphaCalc.Click

        Button_Focus.Focus()

        frm_cbc_cargo_info.Close()    ' Close Button
        bCargoInfo_Show = False
        DimDrawing_Manager() ' 2.3.10

        ' The flag is set True before the modal dialog. The result is copied into the angle box
        ' only if the flag is still True once ShowDialog returns.
        bAlphaCalc_Apply = True
        frm_cbc_alphacalc.ShowDialog()
        If bAlphaCalc_Apply Then
            ' The comma-to-period swap keeps the box in the same format that the Leave handlers
            ' and Val expect. Setting Text here does not run Alpha_GFX_Manager.
            TextBox_Alpha_max.Text = Replace(dAlphaCalc_Alpha.ToString(), ",", ".")
        End If

    End Sub
    ''' <summary>
    ''' Toggles the info window and then redraws the button colour to match the new state.
    ''' </summary>
    Private Sub Button_DimDrawing_Click(sender As System.Object, e As System.EventArgs) Handles Button_DimDrawing.Click
        Dim bClose_CargoInfo As Boolean : bClose_CargoInfo = True
        Button_Focus.Focus()

        ' bClose_CargoInfo was just set to True, so the second Case acts as Case True and closes
        ' an open window.
        Select Case bCargoInfo_Show
            Case False
                bCargoInfo_Show = True
                frm_cbc_cargo_info.Show()
            Case bClose_CargoInfo
                bCargoInfo_Show = False
                frm_cbc_cargo_info.Close()    ' Close Button
        End Select


        DimDrawing_Manager() ' 2.3.10

    End Sub

    ''' <summary>
    ''' The drawing button appears only in view mode 4, where the button bar grows from 44 to 74
    ''' pixels. Its colour is light while the info window is shown and grey otherwise.
    ''' </summary>
    Private Sub DimDrawing_Manager()
        Select Case iCargo_ViewMode
            Case 4
                Button_DimDrawing.Visible = True
                Panel_ButtonBar_PreDesign.Height = 74
            Case Else
                Button_DimDrawing.Visible = False
                Panel_ButtonBar_PreDesign.Height = 44
        End Select
        Select Case bCargoInfo_Show
            Case True
                Button_DimDrawing.BackColor = Color.Gainsboro
            Case Else
                Button_DimDrawing.BackColor = Color.FromArgb(158, 158, 158) ' Color.DimGray
        End Select
    End Sub

    Private Sub Button_Info_BM_lk_Click(sender As System.Object, e As System.EventArgs) Handles Button_Info_BM_lk.Click
        Button_Focus.Focus()

        ' The title comes from entry 1 of message 67, and entries 2 to 5 form four body lines.
        MsgBox(sLX_MSG(67, 2) & vbCrLf & sLX_MSG(67, 3) & vbCrLf & sLX_MSG(67, 4) & vbCrLf & sLX_MSG(67, 5), MsgBoxStyle.Information, sLX_MSG(67, 1))

    End Sub

    Private Sub TextBox_BM_CargoDim_max_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BM_CargoDim_max.KeyPress
        ' Note: Text can not be selected with the keyboard only with the mouse !!

        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_CargoDim_max
        Dim KeyCheck As Integer : KeyCheck = Asc(e.KeyChar)
        Dim sKeyCheck As String

        If KeyCheck = 44 Or KeyCheck = 46 Then ' "," or "." 
            'Test on Text in Textbox and word 	'False
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf(".") > -1 Then ' to avoid duplikation
                e.Handled = True
                Exit Sub
            Else
                If sKeyCheck.Length = 0 Then  'Text = "" -> "0."
                    MastTextBox.AppendText("0.")
                    e.Handled = True
                Else
                    MastTextBox.SelectedText = "."
                    e.Handled = True
                End If
            End If
        ElseIf KeyCheck = 48 Then '"0"-char on first pos
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf("0") = 0 And sKeyCheck.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If
        ElseIf KeyCheck >= 49 And KeyCheck <= 57 Then
            ' Nothing
        ElseIf KeyCheck <> 8 Then '"BACK_SPACE" (<-)
            e.Handled = True
        End If
        MastTextBox = Nothing

    End Sub

    Private Sub TextBox_BM_CargoDim_max_Leave(sender As Object, e As System.EventArgs) Handles TextBox_BM_CargoDim_max.Leave
        ' Template Catia 1.1 (24.01.2011)
        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_CargoDim_max
        Dim dWert As Decimal
        If Len(MastTextBox.Text) = 0 Or Val(MastTextBox.Text) = 0 Then
            MastTextBox.Text = "0"
        Else
            If Mid(MastTextBox.Text, 1, 1) = "." Then
                MastTextBox.Text = "0" & MastTextBox.Text
            ElseIf Len(MastTextBox.Text) > 1 Then
                If Mid(MastTextBox.Text, Len(MastTextBox.Text), 1) = "." Then
                    MastTextBox.Text = Mid(MastTextBox.Text, 1, Len(MastTextBox.Text) - 1)
                End If
            End If
        End If
        dWert = Val(Replace(MastTextBox.Text, ",", "."))
        MastTextBox.Text = Replace(dWert.ToString(), ",", ".")
        MastTextBox = Nothing
    End Sub

    Private Sub TextBox_BM_Rho_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BM_Rho.KeyPress
        ' Note: Text can not be selected with the keyboard only with the mouse !!

        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_Rho
        Dim KeyCheck As Integer : KeyCheck = Asc(e.KeyChar)
        Dim sKeyCheck As String

        If KeyCheck = 44 Or KeyCheck = 46 Then ' "," or "." 
            'Test on Text in Textbox and word 	'False
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf(".") > -1 Then ' to avoid duplikation
                e.Handled = True
                Exit Sub
            Else
                If sKeyCheck.Length = 0 Then  'Text = "" -> "0."
                    MastTextBox.AppendText("0.")
                    e.Handled = True
                Else
                    MastTextBox.SelectedText = "."
                    e.Handled = True
                End If
            End If
        ElseIf KeyCheck = 48 Then '"0"-char on first pos
            sKeyCheck = MastTextBox.Text  ' cast to string
            If sKeyCheck.IndexOf("0") = 0 And sKeyCheck.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If
        ElseIf KeyCheck >= 49 And KeyCheck <= 57 Then
            ' Nothing
        ElseIf KeyCheck <> 8 Then '"BACK_SPACE" (<-)
            e.Handled = True
        End If
        MastTextBox = Nothing

    End Sub

    Private Sub TextBox_BM_Rho_Leave(sender As Object, e As System.EventArgs) Handles TextBox_BM_Rho.Leave
        ' Template Catia 1.1 (24.01.2011)
        Dim MastTextBox As TextBox : MastTextBox = TextBox_BM_Rho
        Dim dWert As Decimal
        If Len(MastTextBox.Text) = 0 Or Val(MastTextBox.Text) = 0 Then
            MastTextBox.Text = "0"
        Else
            If Mid(MastTextBox.Text, 1, 1) = "." Then
                MastTextBox.Text = "0" & MastTextBox.Text
            ElseIf Len(MastTextBox.Text) > 1 Then
                If Mid(MastTextBox.Text, Len(MastTextBox.Text), 1) = "." Then
                    MastTextBox.Text = Mid(MastTextBox.Text, 1, Len(MastTextBox.Text) - 1)
                End If
            End If
        End If
        dWert = Val(Replace(MastTextBox.Text, ",", "."))
        MastTextBox.Text = Replace(dWert.ToString(), ",", ".")
        MastTextBox = Nothing
    End Sub
    ''' <summary>
    ''' sCargoCalc_BM_ID "-" means no database entry is linked. The name and density range stay
    ''' editable, the delta panel is hidden and disconnect is disabled. Any other ID copies the
    ''' linked values into the boxes and labels, shows read-only labels in place of the boxes, and
    ''' enables disconnect.
    ''' </summary>
    Private Sub BM_Cargo_DB_Link_Manager()


        Select Case sCargoCalc_BM_ID
            ' This branch only switches visibility. The existing text in the boxes is kept.
            Case "-"
                TextBox_Bez.Visible = True
                Label_Bez_Result.Visible = False

                TextBox_BM_Rho_min.Visible = True
                TextBox_BM_Rho_max.Visible = True
                Label_BM_Rho_min_Result.Visible = False
                Label_BM_Rho_max_Result.Visible = False
                Panel_Delta_max.Visible = False

                Button_DB_Disconnect.Enabled = False
            Case Else
                TextBox_Bez.Text = sCargoCalc_Cargo_Bez
                Label_Bez_Result.Text = " " & sCargoCalc_Cargo_Bez
                ' Decimal values are formatted with the current culture and then forced to a
                ' period separator, matching what the typed fields hold.
                TextBox_BM_Rho_min.Text = Replace(dCargoCalc_BM_Rho_min.ToString(), ",", ".")
                TextBox_BM_Rho_max.Text = Replace(dCargoCalc_BM_Rho_max.ToString(), ",", ".")
                Label_BM_Rho_min_Result.Text = Replace(dCargoCalc_BM_Rho_min.ToString(), ",", ".")
                Label_BM_Rho_max_Result.Text = Replace(dCargoCalc_BM_Rho_max.ToString(), ",", ".")

                TextBox_BM_Beta.Text = Replace(dCargoCalc_BM_Beta.ToString(), ",", ".")
                Label_Result_Delta_max.Text = Replace(dCargoCalc_BM_Delta_max.ToString(), ",", ".")

                TextBox_Bez.Visible = False
                Label_Bez_Result.Visible = True


                TextBox_BM_Rho_min.Visible = False
                TextBox_BM_Rho_max.Visible = False
                Label_BM_Rho_min_Result.Visible = True
                Label_BM_Rho_max_Result.Visible = True
                Panel_Delta_max.Visible = True

                Button_DB_Disconnect.Enabled = True

        End Select


    End Sub

    Private Sub Button_Equate_Rho_min_Click(sender As Object, e As System.EventArgs) Handles Button_Equate_Rho_min.Click

        ' Moving focus first fires the Leave handler of any field being edited before the density
        ' box is overwritten.
        Button_Focus.Focus()

        ' The shared density value and its box are set together. The box's Leave handler is not
        ' run for this assignment.
        dCargoCalc_BM_Rho = dCargoCalc_BM_Rho_min
        TextBox_BM_Rho.Text = Replace(dCargoCalc_BM_Rho.ToString(), ",", ".")
        btn_Calc.Focus()

    End Sub

    Private Sub Button_Equate_Rho_max_Click(sender As Object, e As System.EventArgs) Handles Button_Equate_Rho_max.Click

        Button_Focus.Focus()

        dCargoCalc_BM_Rho = dCargoCalc_BM_Rho_max
        TextBox_BM_Rho.Text = Replace(dCargoCalc_BM_Rho.ToString(), ",", ".")
        btn_Calc.Focus()

    End Sub

    Private Sub Button_Equate_Rho_x_bar_Click(sender As Object, e As System.EventArgs) Handles Button_Equate_Rho_x_bar.Click
        Button_Focus.Focus()
        ' Decimal midpoint of the range: a minimum of 1.2 and a maximum of 1.8 give 1.5.
        dCargoCalc_BM_Rho = (dCargoCalc_BM_Rho_min + dCargoCalc_BM_Rho_max) / 2
        TextBox_BM_Rho.Text = Replace(dCargoCalc_BM_Rho.ToString(), ",", ".")
        btn_Calc.Focus()

    End Sub


    ''' <summary>
    ''' Adds the four unit names, indices 1 to 4, so that list position i maps to unit code i + 1 in
    ''' SelectedIndexChanged.
    ''' </summary>
    Private Sub Fill_Combo_Unit_Aq()
        With ComboBox_Unit_Aq
            Dim i As Integer

            .Items.Clear()

            For i = 1 To 4
                .Items.Add(sLX_Cargo_Unit_Aq(i))
            Next

            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Owner-draw for the unit combo. Selected and hot-tracked rows use the system highlight; other
    ''' rows alternate between a grey-blue (even index) and WhiteSmoke (odd index). The text is
    ''' drawn at the row's top-left.
    ''' </summary>
    Private Sub ComboBox_Unit_Aq_DrawItem(sender As Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Unit_Aq.DrawItem
        ' Template (Stand  22.12.2010)


        Dim sItemText As String
        ' The index is -1 when there is no item to draw, and reading Items with it would throw.
        If e.Index < 0 Then Exit Sub
        sItemText = ComboBox_Unit_Aq.Items(e.Index)
        Dim itemBackColor As Color
        ' And on the state flags gives a non-zero value when the bit is set, which VB treats as
        ' True.
        If (e.State And DrawItemState.HotLight) Or (e.State And DrawItemState.Selected) Then
            e.DrawBackground()
        Else
            itemBackColor = IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke)
            Using oBackBrush As New SolidBrush(itemBackColor)
                e.Graphics.FillRectangle(oBackBrush, e.Bounds)
            End Using
        End If

        Using oForeBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(sItemText, e.Font, oForeBrush, e.Bounds.X, e.Bounds.Y)
        End Using

    End Sub

    Private Sub ComboBox_Unit_Aq_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ComboBox_Unit_Aq.SelectedIndexChanged
        With ComboBox_Unit_Aq
            ' The zero-based SelectedIndex becomes unit code 1 to 4. A cleared selection gives 0,
            ' which Show_Aq's Case Else shows as mm².
            iCargoCalc_Cargo_Unit_Aq = .SelectedIndex + 1

            Label_Unit_BM_Aq.Text = sLX_Cargo_Unit_Aq(iCargoCalc_Cargo_Unit_Aq)
        End With


        Show_Aq()

    End Sub

    Private Sub Button_Combo_Unit_Aq_Click(sender As Object, e As System.EventArgs) Handles Button_Combo_Unit_Aq.Click
        With ComboBox_Unit_Aq
            ' Opens the drop-down only when it is closed, then moves focus off the button.
            If .DroppedDown = False Then
                .DroppedDown = True
            End If
        End With
        Button_Focus.Focus()
    End Sub

    ''' <summary>
    ''' Converts the stored area in mm² to the chosen unit and shows it rounded to iCargo_Dec
    ''' places. For example, 25000 mm² gives 250 cm², 2.5 dm² or 0.025 m².
    ''' </summary>
    Private Sub Show_Aq()

        Dim dAq As Decimal : dAq = 0
        Select Case iCargoCalc_Cargo_Unit_Aq
            Case 2 '"cm²"
                dAq = dCargoCalc_BM_Aq_mm2 / 100
            Case 3 '"dm²"
                dAq = dCargoCalc_BM_Aq_mm2 / 10000
            Case 4 '"m²"
                dAq = dCargoCalc_BM_Aq_mm2 / 1000000

            Case Else ' mm² 
                dAq = dCargoCalc_BM_Aq_mm2

        End Select


        Label_Unit_BM_Aq.Text = sLX_Cargo_Unit_Aq(iCargoCalc_Cargo_Unit_Aq)
        ' The invariant culture gives a period separator no matter the system settings. Decimal
        ' Math.Round sends midpoints to the even digit.
        Label_BM_Result_Aq.Text = Math.Round(dAq, iCargo_Dec).ToString("G", Globalization.CultureInfo.InvariantCulture)

    End Sub


End Class
