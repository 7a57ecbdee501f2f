' Draws an owner-drawn color list and filters number entry in several text boxes. Color items are
' strings whose first two characters are a code from "01" to "20", which picks a swatch image on
' frm_cbc_editor_belts; the rest of the string is shown as text. Changing the selection copies the
' swatch for that index into picColor and the matching name from mdl_cbc_dim.sLX_Belt_Colors into
' a label. KeyPress handlers let through only digits, one decimal point, backspace and, for
' TextBox_Tmin and TextBox_Tmax, a leading minus. Leave handlers then rewrite the text as a
' Decimal that uses a point as separator.
Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints one row of the color list: a background, a 20 by 12 swatch chosen by the item's
    ''' two-character code, then the rest of the item string as its label.
    ''' </summary>
    Private Sub ComboBox_Color_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Color.DrawItem
        ' A negative index means there is no item to paint, so nothing is drawn.
        If e.Index < 0 Then Exit Sub
        ' Items carry a color code in their first two characters and the label after it. For
        ' example, "05Blue" gives code "05" and text "Blue".
        Dim s As String = CStr(ComboBox_Color.Items(e.Index))

        ' Draw the background for the item being painted.
        If ((e.State And DrawItemState.HotLight) _
            Or (e.State And DrawItemState.Selected)) Then
            ' The state flags are tested with bitwise And, and any non-zero result counts as True,
            ' so a hot-tracked or selected row gets the system highlight background.
            e.DrawBackground()
        Else
            ' Other rows alternate by index parity: even rows get the fixed RGB 225,228,232 and
            ' odd rows get WhiteSmoke. For example, index 3 gives 3 Mod 2 = 1, so WhiteSmoke. The
            ' brush is disposed after the fill.
            Using bgBrush As New SolidBrush(IIf((e.Index Mod 2) = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke))
                e.Graphics.FillRectangle(bgBrush, e.Bounds)
            End Using
        End If
        'Draw Image For Item
        With frm_cbc_editor_belts
            ' The two-character prefix picks one of twenty swatches on frm_cbc_editor_belts. Any
            ' other prefix, such as "00", draws picEmpty. Each swatch is scaled to 20 by 12 pixels
            ' and inset 2 pixels from the left and 1 pixel from the top of the row.
            Select Case s.Substring(0, 2)
                Case "01"
                    e.Graphics.DrawImage(.picColor_1.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "02"
                    e.Graphics.DrawImage(.picColor_2.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "03"
                    e.Graphics.DrawImage(.picColor_3.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "04"
                    e.Graphics.DrawImage(.picColor_4.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "05"
                    e.Graphics.DrawImage(.picColor_5.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "06"
                    e.Graphics.DrawImage(.picColor_6.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "07"
                    e.Graphics.DrawImage(.picColor_7.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "08"
                    e.Graphics.DrawImage(.picColor_8.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "09"
                    e.Graphics.DrawImage(.picColor_9.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "10"
                    e.Graphics.DrawImage(.picColor_10.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "11"
                    e.Graphics.DrawImage(.picColor_11.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "12"
                    e.Graphics.DrawImage(.picColor_12.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "13"
                    e.Graphics.DrawImage(.picColor_13.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "14"
                    e.Graphics.DrawImage(.picColor_14.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "15"
                    e.Graphics.DrawImage(.picColor_15.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "16"
                    e.Graphics.DrawImage(.picColor_16.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "17"
                    e.Graphics.DrawImage(.picColor_17.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "18"
                    e.Graphics.DrawImage(.picColor_18.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "19"
                    e.Graphics.DrawImage(.picColor_19.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "20"
                    e.Graphics.DrawImage(.picColor_20.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case Else
                    e.Graphics.DrawImage(.picEmpty.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
            End Select
        End With
        'Draw Text For Item
        s = s.Substring(2)
        ' The label is drawn in the state's foreground color from the row's top-left corner, after
        ' the two-character code has been stripped from the string.
        Using textBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(s, _
                e.Font, _
                textBrush, _
                e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Shows the swatch and the name for the chosen entry. The swatch comes from the selected
    ''' index, not from the item's prefix, so it matches the item only when item i carries code i.
    ''' </summary>
    Private Sub ComboBox_Color_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Color.SelectedIndexChanged
        Dim i As Integer = ComboBox_Color.SelectedIndex
        Dim LX_Color_99 As String = ""

        ' The index is padded to two digits to match the codes: 5 becomes "05" and 12 stays "12".
        ' Index 0 gives "00" and no selection (-1) gives "-1", and both fall through to picEmpty.
        LX_Color_99 = i.ToString
        Dim L As Integer = LX_Color_99.Length
        If L = 1 Then
            LX_Color_99 = "0" & LX_Color_99
        End If


        'set image
        With frm_cbc_editor_belts

            Select Case LX_Color_99.Substring(0, 2)
                Case "01"
                    picColor.Image = .picColor_1.Image
                Case "02"
                    picColor.Image = .picColor_2.Image
                Case "03"
                    picColor.Image = .picColor_3.Image
                Case "04"
                    picColor.Image = .picColor_4.Image
                Case "05"
                    picColor.Image = .picColor_5.Image
                Case "06"
                    picColor.Image = .picColor_6.Image
                Case "07"
                    picColor.Image = .picColor_7.Image
                Case "08"
                    picColor.Image = .picColor_8.Image
                Case "09"
                    picColor.Image = .picColor_9.Image
                Case "10"
                    picColor.Image = .picColor_10.Image
                Case "11"
                    picColor.Image = .picColor_11.Image
                Case "12"
                    picColor.Image = .picColor_12.Image
                Case "13"
                    picColor.Image = .picColor_13.Image
                Case "14"
                    picColor.Image = .picColor_14.Image
                Case "15"
                    picColor.Image = .picColor_15.Image
                Case "16"
                    picColor.Image = .picColor_16.Image
                Case "17"
                    picColor.Image = .picColor_17.Image
                Case "18"
                    picColor.Image = .picColor_18.Image
                Case "19"
                    picColor.Image = .picColor_19.Image
                Case "20"
                    picColor.Image = .picColor_20.Image
                Case Else
                    picColor.Image = .picEmpty.Image

            End Select

        End With

        'set text
        Label_Combo_Color.Text = "          " & mdl_cbc_dim.sLX_Belt_Colors(ComboBox_Color.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Filters keystrokes so TextBox_Bmax holds only digits and one decimal point. Any key not
    ''' listed is swallowed by setting Handled. TextBox_Bmax_Leave tidies up what this filter still
    ''' lets through.
    ''' </summary>
    Private Sub TextBox_Bmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Bmax.KeyPress

        With TextBox_Bmax
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                ' Comma and point both insert a point at the caret. A second separator is dropped,
                ' an empty field gets "0.", and the typed key
                ' itself is always swallowed.
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    ' The check covers the whole text, not just the unselected part, so a point is
                    ' refused even when the selection would replace the existing one.
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        ' In an empty field "0." is appended, so a value can't start with a bare
                        ' point.
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        ' SelectedText replaces any selection at the caret with the point, or
                        ' inserts it there. A typed comma therefore also ends up as a point.
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    ' A zero is refused only when the whole text is exactly "0", which blocks
                    ' "00". The caret is not checked, so typing 5 after "0" still gives "05",
                    ' which Leave later reduces to "5".
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                ' Digits 1 to 9 and backspace (8) pass through because Handled stays False.
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                ' Everything else is dropped, including letters, the minus sign and other control
                ' characters.
                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_Bmax

    End Sub

    ''' <summary>
    ''' Normalizes the text when focus leaves into a plain decimal with a point separator.
    ''' </summary>
    Private Sub TextBox_Bmax_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Bmax.Leave

        With TextBox_Bmax
            ' Empty text, or text that Val reads as zero (such as "0", "." or "000"), is reset to
            ' "0". Otherwise a leading point gets a zero (".5" becomes "0.5") and a trailing point
            ' is cut ("3." becomes "3").
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            ' Commas become points first, because Val reads only a point as the decimal separator
            ' and stops at a comma. The round trip through Decimal drops leading and trailing
            ' zeros, so "007.50" gives 7.5 and then "7.5". ToString follows the current culture,
            ' so any comma it produces is replaced with a point again.
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_Bmax

    End Sub

    ''' <summary>
    ''' Applies the TextBox_Bmax_KeyPress rules to TextBox_t: digits, one point, at most one leading
    ''' zero, and backspace.
    ''' </summary>
    Private Sub TextBox_t_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_t.KeyPress

        With TextBox_t
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        ' For example, in "12" with the caret between the digits, typing ","
                        ' inserts a point and gives "1.2".
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_t

    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_Bmax_Leave. For example, "0.250" ends as "0.25" and empty text
    ''' ends as "0".
    ''' </summary>
    Private Sub TextBox_t_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_t.Leave

        With TextBox_t
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_t

    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_kgm2, using the same rules as the other unsigned fields.
    ''' </summary>
    Private Sub TextBox_kgm2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_kgm2.KeyPress

        With TextBox_kgm2
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    ' For example, with text "0" a second zero is swallowed, but with "10" it is
                    ' accepted and gives "100".
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_kgm2


    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_kgm2. For example, ".75" gets its leading zero and stays
    ''' "0.75" after the Decimal round trip.
    ''' </summary>
    Private Sub TextBox_kgm2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kgm2.Leave

        With TextBox_kgm2
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_kgm2


    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_dmin, using the unsigned rules.
    ''' </summary>
    Private Sub TextBox_dmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dmin.KeyPress

        With TextBox_dmin
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        ' For example, typing "." into the empty field shows "0.", and the typed
                        ' key itself is not inserted.
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_dmin

    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_dmin. For example, "40." loses its trailing point and
    ''' becomes "40".
    ''' </summary>
    Private Sub TextBox_dmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dmin.Leave

        With TextBox_dmin
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_dmin


    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_d2min, using the unsigned rules.
    ''' </summary>
    Private Sub TextBox_d2min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_d2min.KeyPress

        With TextBox_d2min
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_d2min

    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_d2min. Text that Val reads as zero, such as "0.0", becomes
    ''' plain "0".
    ''' </summary>
    Private Sub TextBox_d2min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_d2min.Leave

        With TextBox_d2min
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_d2min

    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_Tmin: the unsigned rules plus a minus sign (45), which is
    ''' accepted only as the first character so the field can hold a negative value.
    ''' </summary>
    Private Sub TextBox_Tmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmin.KeyPress

        With TextBox_Tmin
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case 45 '-
                    tmp = .Text
                    ' In an empty field the minus is not handled here, so it is typed normally and
                    ' gives "-".
                    If tmp.Length > 0 Then
                        ' A second sign is refused.
                        If tmp.Substring(0, 1) = "-" Then
                            e.Handled = True
                            Exit Sub
                        End If
                        ' A minus with the caret anywhere but the start is refused, so it can't
                        ' land inside the number.
                        If .SelectionStart > 0 Then
                            e.Handled = True
                            Exit Sub
                        End If
                        If .SelectionStart = 0 And (Not tmp.Substring(0, 1) = "-") Then
                            ' With the caret at the start, the sign is prepended by code rather
                            ' than typed, so any selection there is kept; for example, "12"
                            ' becomes "-12". A lone "0" becomes "-" rather than "-0", so the
                            ' digits can follow it. The caret is then placed just after the sign.
                            .Text = ("-" & .Text)
                            If .Text.Length = 2 And .Text = "-0" Then
                                .Text = "-"
                            End If
                            .SelectionStart = 1
                            e.Handled = True
                            Exit Sub
                        End If
                        If tmp.Length > 1 And (Not tmp.Substring(0, 1) = "-") Then
                            e.Handled = True
                        End If
                    End If

                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_Tmin


    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_Tmin, with an extra case for signed input.
    ''' </summary>
    Private Sub TextBox_Tmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmin.Leave

        With TextBox_Tmin
            ' A lone "-" is read by Val as zero, so it also becomes "0".
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Mid(.Text, 1, 2) = "-." Then
                .Text = Replace(.Text, "-.", "-0.")
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            ' The Decimal round trip keeps the sign: "-12.50" gives -12.5 and then "-12.5".
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_Tmin


    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_Tmax, using the same signed rules as TextBox_Tmin.
    ''' </summary>
    Private Sub TextBox_Tmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmax.KeyPress

        With TextBox_Tmax
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case 45 '-
                    tmp = .Text
                    If tmp.Length > 0 Then
                        If tmp.Substring(0, 1) = "-" Then
                            e.Handled = True
                            Exit Sub
                        End If
                        If .SelectionStart > 0 Then
                            e.Handled = True
                            Exit Sub
                        End If
                        If .SelectionStart = 0 And (Not tmp.Substring(0, 1) = "-") Then
                            ' For example, "25" with the caret at the start becomes "-25", and the
                            ' caret then sits after the sign.
                            .Text = ("-" & .Text)
                            If .Text.Length = 2 And .Text = "-0" Then
                                .Text = "-"
                            End If
                            .SelectionStart = 1
                            e.Handled = True
                            Exit Sub
                        End If
                        If tmp.Length > 1 And (Not tmp.Substring(0, 1) = "-") Then
                            e.Handled = True
                        End If
                    End If

                Case Else
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_Tmax

    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_Tmax, using the signed rules of TextBox_Tmin_Leave. For
    ''' example, "-.25" becomes "-0.25".
    ''' </summary>
    Private Sub TextBox_Tmax_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmax.Leave

        With TextBox_Tmax
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Mid(.Text, 1, 2) = "-." Then
                .Text = Replace(.Text, "-.", "-0.")
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            Dim dTmp As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(dTmp.ToString, ",", ".")
        End With 'of TextBox_Tmax

    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_HT, using the unsigned rules: digits, one point, at most one
    ''' leading zero, and backspace.
    ''' </summary>
    Private Sub TextBox_HT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_HT.KeyPress
        With TextBox_HT
            Dim tmp As String

            Select Case Asc(e.KeyChar)
                Case 44, 46 'recognose komma und punkt
                    tmp = .Text
                    If tmp.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf tmp.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If 'of tmp.IndexOf(".")
                Case 48 ' 0 nur eine null am Anfang.
                    tmp = .Text
                    If tmp.IndexOf("0") = 0 And tmp.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57, 8 'Zahlen 1-9 und backspace
                Case Else
                    ' Any other key is swallowed, including a minus, so this field cannot go
                    ' negative.
                    e.Handled = True
            End Select 'of Asc(e.KeyChar)
        End With 'of TextBox_HT
    End Sub

End Class
