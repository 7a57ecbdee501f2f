' Validates and normalises the numeric text boxes of the group-calculation input area, then
' derives conveyor figures from the form's input fields and shared calculation fields. The
' KeyPress handlers filter typing to digits, backspace and one decimal point, and the Leave
' handlers rewrite whatever is left into a canonical point-separated number. btn_Calc_Click first
' moves focus away so the active box's Leave handler normalises its text, then runs one of four
' calculation routines chosen by iCargo_ViewMode. The group and belt routines turn a line load
' into a speed; the group-plus routine turns piece geometry into a piece count, mass flow and
' rounded belt width. Results are kept in form-level fields shared with Show_Results and
' Berechnung_GC_vmin, so the calls must run in the order shown.
Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    '##################################################################
    'GROUPCALC --- LOADCARGO
    '##################################################################

#Region "Textbox_Kernbereich"

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-l
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_l_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_l.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_l
        ' Val reads only the leading numeric part, so empty text, text starting with a letter, and
        ' any value that parses to zero are all reset to "0"; a leading point gets a zero prefixed
        ' (".5" becomes "0.5") and a single trailing point is dropped ("12." becomes "12").
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        ' Commas become points so Val, which only accepts a point, parses the whole number; the
        ' Decimal round trip also strips redundant zeros, e.g. "05" typed in the box ends up as 5.
        my_Value = Val(Replace(tb1.Text, ",", "."))
        ' Decimal.ToString follows the current culture and may print a comma, so the separator is
        ' turned back into a point to keep every box in one format that the calculation routines
        ' read with the same Replace/Val pattern.
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-w
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_w_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_GC_w.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox
        Dim strtemp1 As String
        tb1 = Me.TextBox_GC_w
        ' Comma and point both insert a single point at the caret, and the typed key
        ' itself is suppressed. A second separator is refused, and an empty box gets "0.".
        Select Case Asc(e.KeyChar)
            Case 44, 46
                strtemp1 = tb1.Text
                If strtemp1.IndexOf(".") > -1 Then
                    e.Handled = True
                ElseIf strtemp1.Length = 0 Then
                    tb1.AppendText("0.")
                    e.Handled = True
                Else
                    tb1.SelectedText = "."
                    e.Handled = True
                End If
            ' A zero is refused only when the whole text is already exactly "0", so "00" cannot be
            ' typed; a zero after other digits or after the point is accepted.
            Case 48
                strtemp1 = tb1.Text
                If strtemp1.IndexOf("0") = 0 And strtemp1.Length = 1 Then
                    e.Handled = True
                End If
            ' Digits 1 to 9 and backspace fall through with Handled left False, so the TextBox
            ' inserts or deletes them normally.
            Case 49 To 57
            Case 8
            ' Every other character is swallowed, including letters, a minus sign and control
            ' characters other than backspace, so negative values cannot be typed into this box.
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_w_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_w.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_w
        ' Same normalisation as the l box: empty or zero becomes "0", a leading point gets a zero,
        ' a trailing point is removed, then the value is re-rendered with a point separator.
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        my_Value = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-gx
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_gx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_GC_gx.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox
        Dim strtemp1 As String
        tb1 = Me.TextBox_GC_gx
        ' Same key filter as the w box: one point (comma is converted), no "00", digits and
        ' backspace only.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                strtemp1 = tb1.Text
                If strtemp1.IndexOf(".") > -1 Then
                    e.Handled = True
                ElseIf strtemp1.Length = 0 Then
                    tb1.AppendText("0.")
                    e.Handled = True
                Else
                    tb1.SelectedText = "."
                    e.Handled = True
                End If
            Case 48
                strtemp1 = tb1.Text
                If strtemp1.IndexOf("0") = 0 And strtemp1.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_gx_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_gx.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_gx
        ' Same normalisation as the other Leave handlers, so gx always holds a point-separated
        ' number when Berechnung_GC_plus reads it.
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        my_Value = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-dx
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_dx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_GC_dx.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox
        Dim strtemp1 As String
        tb1 = Me.TextBox_GC_dx
        ' Same key filter as the w box, applied to dx.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                strtemp1 = tb1.Text
                If strtemp1.IndexOf(".") > -1 Then
                    e.Handled = True
                ElseIf strtemp1.Length = 0 Then
                    tb1.AppendText("0.")
                    e.Handled = True
                Else
                    tb1.SelectedText = "."
                    e.Handled = True
                End If
            Case 48
                strtemp1 = tb1.Text
                If strtemp1.IndexOf("0") = 0 And strtemp1.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_dx_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_dx.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_dx
        ' Same normalisation as the other Leave handlers; when dx is later derived from l and gx,
        ' Berechnung_GC_plus overwrites this text directly.
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        my_Value = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_gx_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_GC_gx.Enter
        'Modi setzen je nachdem welche Variable berechnet werden soll (hier: gx)
        iCargoCalc_GC_Mode_gxdx = 1                 'Berechnung von gx da dx bekannt
        ' Entering gx selects mode 1, under which Berechnung_GC_plus treats gx as the input and
        ' derives dx = l + gx; the entered box is lightened and the other one greyed to show which
        ' value is typed.
        TextBox_GC_gx.BackColor = Color.WhiteSmoke  'Berechnungstextbox einfärben
        TextBox_GC_dx.BackColor = Color.FromArgb(225, 228, 232)
    End Sub

    Private Sub TextBox_GC_dx_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_GC_dx.Enter
        'Modi setzen je nachdem welche Variable berechnet werden soll (hier: dx)
        iCargoCalc_GC_Mode_gxdx = 2                 'Berechnung von dx da gx bekannt
        ' Mode 2 makes Berechnung_GC_plus treat dx as the input and derive gx = dx - l, e.g. dx
        ' 250 and l 200 give gx 50; the colours swap accordingly.
        TextBox_GC_dx.BackColor = Color.WhiteSmoke  'Berechnungstextbox einfärben
        TextBox_GC_gx.BackColor = Color.FromArgb(225, 228, 232)
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-ny
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_ny_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_GC_ny.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox
        Dim strtemp1 As String
        tb1 = Me.TextBox_GC_ny
        ' Same key filter as the w box, applied to the lane count ny, which therefore can also be
        ' typed with a decimal point.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                strtemp1 = tb1.Text
                If strtemp1.IndexOf(".") > -1 Then
                    e.Handled = True
                ElseIf strtemp1.Length = 0 Then
                    tb1.AppendText("0.")
                    e.Handled = True
                Else
                    tb1.SelectedText = "."
                    e.Handled = True
                End If
            Case 48
                strtemp1 = tb1.Text
                If strtemp1.IndexOf("0") = 0 And strtemp1.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_ny_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_ny.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_ny
        ' Same normalisation as the other Leave handlers; ny is only used as a multiplier when the
        ' multi-lane check box is ticked.
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        my_Value = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-dy
    '-/------------------------------------------------------------------
    Private Sub TextBox_GC_dy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_GC_dy.KeyPress
        Dim tb1 As System.Windows.Forms.TextBox
        Dim strtemp1 As String
        tb1 = Me.TextBox_GC_dy
        ' Same key filter as the w box, applied to the lane spacing dy.
        Select Case Asc(e.KeyChar)
            Case 44, 46
                strtemp1 = tb1.Text
                If strtemp1.IndexOf(".") > -1 Then
                    e.Handled = True
                ElseIf strtemp1.Length = 0 Then
                    tb1.AppendText("0.")
                    e.Handled = True
                Else
                    tb1.SelectedText = "."
                    e.Handled = True
                End If
            Case 48
                strtemp1 = tb1.Text
                If strtemp1.IndexOf("0") = 0 And strtemp1.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select
        tb1 = Nothing
    End Sub

    Private Sub TextBox_GC_dy_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_GC_dy.Leave
        Dim tb1 As System.Windows.Forms.TextBox
        Dim my_Value As Decimal
        tb1 = Me.TextBox_GC_dy
        ' Same normalisation as the other Leave handlers, so dy reaches the belt-width calculation
        ' as a point-separated number.
        If Len(tb1.Text) = 0 Or Val(tb1.Text) = 0.0# Then
            tb1.Text = "0"
        ElseIf Mid(tb1.Text, 1, 1) = "." Then
            tb1.Text = "0" & tb1.Text
        ElseIf Len(tb1.Text) > 1 Then
            If Mid(tb1.Text, Len(tb1.Text), 1) = "." Then
                tb1.Text = Mid(tb1.Text, 1, Len(tb1.Text) - 1)
            End If
        End If

        my_Value = Val(Replace(tb1.Text, ",", "."))
        tb1.Text = Replace(my_Value.ToString, ",", ".")

        tb1 = Nothing
    End Sub
#End Region

#Region "Berechnung_und_Ausgabe_der_Kernwerte"

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-Berechnung starten
    '-/------------------------------------------------------------------
    Private Sub btn_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calc.Click  'Berechnen
        ' Moving focus off the box being edited raises its Leave handler before any value is read,
        ' so a half-typed entry such as "12." is normalised first.
        Button_Focus.Focus()    'Umwege sind notwendig, um Text "position_in_die_textbox/Textbox zu speichern" aktuell zu halten

        Alpha_GFX_Manager()         'Alpha-GFX aktuell halten
        '---------------------------
        Select Case iCargo_ViewMode
            ' Only view modes 1 to 4 start a calculation; any other value of iCargo_ViewMode
            ' leaves all result fields untouched.
            Case 1
                Berechnung_GC()
            Case 2
                Berechnung_GC_plus()
            Case 3
                Berechnung_BM()
            Case 4
                Berechnung_BM_plus()
        End Select
        '---------------------------
    End Sub

    '-/------------------------------------------------------------------
    'Berechnung - GROUP

    Private Sub Berechnung_GC()
        ' While bCargo_Start is set nothing is read or calculated, and Show_Results is not called
        ' either.
        If bCargo_Start = True Then Exit Sub
        '---------------------------
        dCargoCalc_GC_mL = Val(TextBox_mL.Text)                                     'Kernwerte einlesen
        dCargoCalc_Cargo_LW = Val(TextBox_LW.Text)                                  'Kernwerte einlesen
        dCargoCalc_Alpha_max = Val(Replace(TextBox_Alpha_max.Text, ",", "."))   'Schüttwinkel einlesen

        'Kernwert_Cargo_LW_Unit_calc ----------------------------------------------------

        Select Case iCargoCalc_Cargo_Unit_LW
            ' Each case scales the entered load by a fixed factor into dCargoCalc_BM_LW_kgs; for
            ' example 36 in unit 9 gives 36 * 1000 / 3600 = 10, and 60000 in unit 2 gives 1. An
            ' unit number outside 1 to 9 matches no case and keeps the previous value of the
            ' shared field.
            Case 1      'Cargo-LW_kg/sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 1000
            Case 2      'Cargo-LW_kg/min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60000
            Case 3      'Cargo-LW_kg/hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600000
            Case 4      'Cargo-LW_kg/m_sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW
            Case 5      'Cargo-LW_kg/m_min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60
            Case 6      'Cargo-LW_kg/m_hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600

            Case 7      'Cargo-LW_t/sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000
            Case 8      'Cargo-LW_t/min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 60
            Case 9      'Cargo-LW_t/hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 3600
        End Select
        'Ende-Kernwert-Berechnung_Cargo_LW_Unit_calc ------------------------------------


        If dCargoCalc_GC_mL > 0 Then
            ' Speed is the converted load divided by the line mass, e.g. 10 / 5 = 2; a zero or
            ' negative line mass yields 0 instead of a division by zero.
            dCargoCalc_v_ms = dCargoCalc_BM_LW_kgs / dCargoCalc_GC_mL    'Fördergeschwindigkeit errechnen
        Else
            dCargoCalc_v_ms = 0
        End If

        Show_Results()  'Ausgabe der Kernwerte
    End Sub

    '----------------------------------------------------------------------------------------
    Private Sub Berechnung_BM()
        ' Same start guard as Berechnung_GC; this routine differs only in storing the line mass in
        ' dCargoCalc_BM_mL instead of dCargoCalc_GC_mL.
        If bCargo_Start = True Then Exit Sub
        '---------------------------
        dCargoCalc_BM_mL = Val(TextBox_mL.Text)                                  'Kernwerte einlesen
        dCargoCalc_Cargo_LW = Val(TextBox_LW.Text)                                          'Kernwerte einlesen
        dCargoCalc_Alpha_max = Val(Replace(TextBox_Alpha_max.Text, ",", "."))           'Schüttwinkel einlesen

        'Kernwert_Cargo_LW_Unit_calc ----------------------------------------------------

        Select Case iCargoCalc_Cargo_Unit_LW
            Case 1      'Cargo-LW_kg/sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 1000
            Case 2      'Cargo-LW_kg/min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60000
            Case 3      'Cargo-LW_kg/hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600000
            Case 4      'Cargo-LW_kg/m_sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW
            Case 5      'Cargo-LW_kg/m_min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60
            Case 6      'Cargo-LW_kg/m_hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600

            Case 7      'Cargo-LW_t/sec
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000
            Case 8      'Cargo-LW_t/min
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 60
            Case 9      'Cargo-LW_t/hour
                dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 3600
        End Select
        'Ende-Kernwert-Berechnung_Cargo_LW_Unit_calc ------------------------------------


        If dCargoCalc_BM_mL > 0 Then
            ' Same guarded division as the group routine: a non-positive belt line mass gives
            ' speed 0.
            dCargoCalc_v_ms = dCargoCalc_BM_LW_kgs / dCargoCalc_BM_mL    'Fördergeschwindigkeit errechnen
        Else
            dCargoCalc_v_ms = 0
        End If

        Show_Results()  'Ausgabe der Kernwerte
    End Sub

    '------------------------------------------------------------------------------------------------
    'Berechnung - GROUP+

    Private Sub Berechnung_GC_plus()
        ' Same start guard as the other routines; every value below is re-read from its box, so
        ' results never use stale field values for these inputs.
        If bCargo_Start = True Then Exit Sub
        '---------------------------
        dCargoCalc_Cargo_LW_Stck = Val(TextBox_LW_Stck.Text)                        'Kernwerte einlesen
        dCargoCalc_Alpha_max = Val(Replace(TextBox_Alpha_max.Text, ",", "."))   'Schüttwinkel einlesen
        dCargoCalc_GC_me_kg = Val(Replace(TextBox_GC_me.Text, ",", "."))        'Kernwerte einlesen
        dCargoCalc_GC_l = Val(Replace(TextBox_GC_l.Text, ",", "."))             'Kernwerte einlesen
        dCargoCalc_GC_w = Val(Replace(TextBox_GC_w.Text, ",", "."))             'Kernwerte einlesen
        dCargoCalc_GC_gx = Val(Replace(TextBox_GC_gx.Text, ",", "."))           'Kernwerte einlesen
        dCargoCalc_GC_dx = Val(Replace(TextBox_GC_dx.Text, ",", "."))           'Kernwerte einlesen
        bCargoCalc_GC_MultiLane = CheckBox_MultiLane.Checked                    'Kernwerte einlesen
        dCargoCalc_GC_ny = Val(Replace(TextBox_GC_ny.Text, ",", "."))           'Kernwerte einlesen
        dCargoCalc_GC_dy = Val(Replace(TextBox_GC_dy.Text, ",", "."))           'Kernwerte einlesen
        '---------------------------

        'Unterscheidung - SingleLane oder MultiLane
        dTemp_Lanes = 1
        ' Lanes default to 1; only with the multi-lane box ticked does ny scale the piece counts,
        ' so ny is ignored for single-lane runs.
        If bCargoCalc_GC_MultiLane = True Then
            dTemp_Lanes = dCargoCalc_GC_ny
        End If

        'Zwischenrechnung - dx bzw. gx
        Select Case iCargoCalc_GC_Mode_gxdx
            ' Mode 0 (no box entered yet) behaves like mode 1: dx is derived from l + gx and
            ' written back, e.g. l 200 and gx 50 give dx 250.
            Case 0, 1   'gx ist gesucht
                dCargoCalc_GC_dx = dCargoCalc_GC_l + dCargoCalc_GC_gx   'dx errechnen
                TextBox_GC_dx.Text = Replace(dCargoCalc_GC_dx.ToString, ",", ".")
            Case Else   'dx ist gesucht
                ' In mode 2 the gap is derived and written back, and it can turn negative when dx
                ' is smaller than l, which is handled further down by the gx < 0 rule.
                dCargoCalc_GC_gx = dCargoCalc_GC_dx - dCargoCalc_GC_l   'gx errechnen
                TextBox_GC_gx.Text = Replace(dCargoCalc_GC_gx.ToString, ",", ".")
        End Select

        'Errechnung der Kernwerte
        Dim iTemp_Error As Integer
        ' Select Case True takes the first true test, so only one error is reported per click,
        ' checked in the order piece mass, length, width, then angle.
        Select Case True
            Case dCargoCalc_GC_me_kg = 0
                iTemp_Error = 1
            Case dCargoCalc_GC_l = 0
                iTemp_Error = 2
            Case dCargoCalc_GC_w = 0
                iTemp_Error = 3
            ' The angle must lie between -90 and 90 inclusive; 90 itself passes and 90.5 raises
            ' error 21.
            Case dCargoCalc_Alpha_max > 90 Or dCargoCalc_Alpha_max < -90
                iTemp_Error = 21

            ' This branch always ends with Exit Sub, so the error handling below only runs for
            ' codes 1, 2, 3 and 21.
            Case Else
                'calc => n - Stückzahl pro Schütttrichter -------------------------------------------------
                If dCargoCalc_GC_dx > 0 Then
                    ' n is pieces per 1000 length units times lanes; with dx 250 and one lane n =
                    ' 4. A dx of zero or less sets both counts to 0 instead.
                    dCargoCalc_GC_n = (1000 / dCargoCalc_GC_dx) * dTemp_Lanes
                    dCargoCalc_GC_n_max = 0

                    '-- Stückzahl bei m_gx = 0 (als Reichweitengrenze))-----------------
                    If dCargoCalc_GC_l >= 1000 Then
                        ' A piece at least 1000 long counts as exactly one piece per lane for the
                        ' maximum.
                        dCargoCalc_GC_n_max = 1 * dTemp_Lanes
                    Else
                        'n_max
                        Dim my_length As Decimal = 0
                        ' The loop adds one pitch (l + gx) per piece until the running length
                        ' passes 1000, so it always overshoots by one piece; with l 300 and gx 50
                        ' it stops at 1050 with a count of 3.
                        Dim iTemp_Stck As Integer = 0
                        While my_length <= 1000
                            my_length = my_length + dCargoCalc_GC_l + dCargoCalc_GC_gx
                            iTemp_Stck += 1
                        End While
                        '-n_max_Ausnahme? --------------------------------------------
                        If my_length - dCargoCalc_GC_gx <= 1000 Then
                            ' If the last piece fits once its trailing gap is removed (1050 - 50 =
                            ' 1000), it is counted whole, so l 300 and gx 50 give n_max 3.
                            dCargoCalc_GC_n_max = iTemp_Stck
                        Else
                            'n_max_Rest errechnen
                            iTemp_Stck -= 1
                            ' Otherwise the overshooting piece is removed and the leftover length
                            ' is measured: l 300 and gx 100 stop at 1200 with count 3, drop to 2,
                            ' leaving 1000 - 2 * 400 = 200.
                            my_length = 1000 - ((iTemp_Stck) * (dCargoCalc_GC_l + dCargoCalc_GC_gx))
                            ' The leftover counts as a fraction of a piece, so the example gives 2
                            ' + 200 / 300 = 2.667 pieces before the lane multiplication.
                            dCargoCalc_GC_n_max = iTemp_Stck + (my_length / dCargoCalc_GC_l)
                        End If
                        '-n_max_Ausnahme? --------------------------------------------

                        dCargoCalc_GC_n_max = dCargoCalc_GC_n_max * dTemp_Lanes
                    End If
                    '-- Stückzahl bei m_gx = 0 (als Reichweitengrenze))-----------------
                Else
                    ' Without a positive pitch no piece count can be formed, so both flows
                    ' computed below also become 0.
                    dCargoCalc_GC_n = 0
                    dCargoCalc_GC_n_max = 0
                End If

                ' With a negative gap the maximum is set equal to the nominal count, so the
                ' maximum flow then matches the nominal flow.
                If dCargoCalc_GC_gx < 0 Then dCargoCalc_GC_n_max = dCargoCalc_GC_n
                'calc => n - Stückzahl pro Schütttrichter -------------------------------------------------

                dCargoCalc_GC_mL = dCargoCalc_GC_n * dCargoCalc_GC_me_kg            'Massenstrom berechnen
                ' Both flows scale the counts by the piece mass, e.g. n 4 and 2 kg per piece give
                ' mL 8, and n_max 2.667 gives about 5.33.
                dCargoCalc_GC_mL_max = dCargoCalc_GC_n_max * dCargoCalc_GC_me_kg    'Massenstrom_maximal berechnen
                ' The belt width must be computed before Berechnung_GC_vmin runs, as both read the
                ' shared fields filled above.
                Berechnung_GC_bmin()    'Bandbreite
                Berechnung_GC_vmin()    'Geschwindigkeit
                Exit Sub

        End Select

        'Fehlermeldung - fehlende oder ungültige Eingabe
        Select Case iTemp_Error
            ' Each error case puts the caret in the offending box and selects its text before
            ' showing the same message from sLX_MSG entry 70, so the user can retype at once.
            Case 1
                TextBox_GC_me.Focus()
                TextBox_GC_me.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 2
                TextBox_GC_l.Focus()
                TextBox_GC_l.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 3
                TextBox_GC_w.Focus()
                TextBox_GC_w.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 21
                TextBox_Alpha_max.Focus()
                TextBox_Alpha_max.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select

    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Bandbreite
    '-/------------------------------------------------------------------
    Private Sub Berechnung_GC_bmin()

        'boolean für multi_lane
        If bCargoCalc_GC_MultiLane = True Then
            ' The used width spans every lane: the centre spacing between the first and last lane
            ' plus one piece width, e.g. ny 3, dy 150, w 100 give 2 * 150 + 100 = 400.
            dCargoCalc_GC_b_used = ((dCargoCalc_GC_ny - 1) * dCargoCalc_GC_dy) + dCargoCalc_GC_w
        Else
            dCargoCalc_GC_b_used = dCargoCalc_GC_w
        End If

        'b_min
        dCargoCalc_GC_bmin = OptimizedBeltWidth(dCargoCalc_GC_b_used)
    End Sub

    '-/------------------------------------------------------------------
    '-/------------------------------------------------------------------ Textbox-aufrunden
    '-/------------------------------------------------------------------
    Function OptimizedBeltWidth(ByVal dBW As Decimal)
        ' Widths are rounded up to the next step of 10 below 100, of 50 from 100 to below 1000,
        ' and of 100 from 1000 upwards; adding 1 before Int makes an exact multiple move up a full
        ' step, so 400 becomes 450, not 400.
        If dBW < 100 Then
            dBW = (dBW / 10) + 1
            ' Example below 100: 37 gives 3.7 + 1 = 4.7, Int gives 4, result 40.
            dBW = Int(dBW) * 10
        ElseIf dBW >= 100 And dBW < 1000 Then
            ' Example in the middle band: 400 gives 8 + 1 = 9, result 450; 420 gives 9.4, Int 9,
            ' also 450.
            dBW = (dBW / 50) + 1
            dBW = Int(dBW) * 50
        Else
            ' Example from 1000 up: 1234 gives 12.34 + 1 = 13.34, Int 13, result 1300.
            dBW = (dBW / 100) + 1
            dBW = Int(dBW) * 100
        End If
        ' The function has no declared return type, so the rounded Decimal is returned as Object
        ' and converted again when stored in dCargoCalc_GC_bmin.
        Return dBW
    End Function

#End Region

End Class
