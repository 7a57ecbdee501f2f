' Keeps the form's numeric text boxes in a dot-decimal form through paired KeyPress and Leave
' handlers that share nothing but the boxes themselves. KeyPress filters each typed character:
' digits and backspace pass, a point or comma becomes one "." at the caret (or "0." in an empty
' box), a second "0" after a lone "0" is refused, and only Tmin and Tmax take a minus, always
' placed in front. Leave then rewrites whatever the box holds by parsing it with Val and printing
' it back with any culture comma turned into a point. The two Stck boxes are raised to at least 1
' on Leave, while the others fall back to "0" when empty or zero.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads only the leading numeric part, so "3 x" gives 3, and empty or non-numeric text
    ''' gives 0; its Double is implicitly converted to Decimal. Example: "2,5" becomes "2.5", Val
    ''' gives 2.5 and the box shows "2.5", while "0" or "-4" end as "1".
    ''' </summary>
    Private Sub TextBox_Stck_laengs_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Stck_laengs.Leave
        Dim out_value As Decimal

        With Me.TextBox_Stck_laengs
            ' The comma is swapped first because Val only treats "." as a decimal separator and
            ' would stop at a comma, reading "2,5" as 2.
            out_value = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may print a comma, so it is turned
            ' back into a point to keep the text in the form Val reads.
            .Text = Replace(out_value.ToString, ",", ".")
            ' Runs after the reformat, so empty, zero, negative and fractional values below one,
            ' such as "0.5", all end as "1".
            If Val(.Text) < 1 Then .Text = "1"
        End With
    End Sub

    ''' <summary>
    ''' Stck_quer takes whole numbers only as typed: digits and backspace pass untouched, every
    ''' other character, including point, comma and minus, is swallowed by setting Handled. Leading
    ''' zeros are not blocked here; Val drops them on Leave.
    ''' </summary>
    Private Sub TextBox_Stck_quer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Stck_quer.KeyPress
        Dim eingabe As Integer

        With Me.TextBox_Stck_quer
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case Asc("0") To Asc("9")
                ' Keys.Back is 8, the code Asc returns for the backspace character, so deleting
                ' still works.
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as the Stck_laengs Leave handler: parse the leading number after turning
    ''' commas into points, print it back with a point, and raise anything below 1 to "1".
    ''' </summary>
    Private Sub TextBox_Stck_quer_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Stck_quer.Leave
        Dim out_value As Decimal

        With Me.TextBox_Stck_quer
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
            ' With typing limited to digits, only empty text or zeros such as "000" reach this
            ' branch from the keyboard; both become "1".
            If Val(.Text) < 1 Then .Text = "1"
        End With
    End Sub

    ''' <summary>
    ''' Filters typing into an unsigned decimal with at most one point: digits and backspace pass, a
    ''' point or comma is replaced as described below, and anything else, including minus, is
    ''' swallowed.
    ''' </summary>
    Private Sub TextBox_kgm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_kgm.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_kgm
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                ' The typed character is always swallowed and a "." inserted instead, so a ","
                ' never reaches the text. The point goes in at the caret.
                Case (Asc(".")), (Asc(","))
                    ' The whole text is checked, not only the unselected part, so a second point
                    ' is refused even when the selection covers the existing one.
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        ' An empty box gets "0." so the value never starts with a bare point; in
                        ' an empty box the end is also the caret.
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' Assigning SelectedText replaces any selection with the point and
                            ' leaves the caret after it; Handled is still set so the original key,
                            ' possibly a comma, is not inserted as well.
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                ' Only blocks "00": when the text is exactly "0" another zero is refused. After
                ' "0." the length is 2, so "0.0" can still be typed, and "05" passes and is
                ' reduced on Leave.
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Empty text or text whose leading number is zero, such as "0." or "0.000", becomes "0";
    ''' otherwise a leading point gets a 0 in front and a trailing point is cut before the final Val
    ''' round trip. Example: ".75" becomes "0.75" and Val gives 0.75; "12." becomes "12".
    ''' </summary>
    Private Sub TextBox_kgm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kgm.Leave
        Dim out_value As Decimal

        With Me.TextBox_kgm
            ' Val stops at the first character it cannot read, so ".", "0." and "00" all count as
            ' zero here.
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

            ' Val also settles leading zeros and trailing decimal zeros, so "007.50" ends as "7.5"
            ' whatever the string fixes above did.
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same filter as the kgm box: unsigned digits, one point, no "00" and no minus. Example:
    ''' typing "," then "5" into an empty box gives "0.5".
    ''' </summary>
    Private Sub TextBox_LE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_LE.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_LE
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                ' Point and comma share this branch; the key itself is always discarded and, at
                ' most once per text, a "." is written in its place.
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                ' With text "0" a further zero is refused; with "10" it is accepted because the
                ' zero is not at position 0.
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalises like the kgm Leave handler. Example: "3." loses its trailing point and shows "3";
    ''' ".2" becomes "0.2"; "0.0" is zero by Val and becomes "0".
    ''' </summary>
    Private Sub TextBox_LE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_LE.Leave
        Dim out_value As Decimal

        With Me.TextBox_LE
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                ' Mid is 1-based, so this reads the first character.
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        ' Mid(.Text, Len(.Text), 1) reads the last character; Mid(.Text, 1, Len -
                        ' 1) keeps everything before it.
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            ' The comma replace only matters for text that did not come through KeyPress, since
            ' typed commas are already points.
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Identical filter to kgm and LE. The point goes in at the caret, so it can land before
    ''' existing digits: caret at 0 in "25" gives ".25", which Leave turns into "0.25".
    ''' </summary>
    Private Sub TextBox_mE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_mE.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_mE
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        ' Checking Length rather than the caret means an empty box always gets the
                        ' leading zero.
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                ' Everything else, including letters, spaces and minus, is discarded.
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as kgm and LE. Example: "4.50" passes the string checks unchanged, then Val
    ''' gives 4.5 and the box shows "4.5".
    ''' </summary>
    Private Sub TextBox_mE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mE.Leave
        Dim out_value As Decimal

        With Me.TextBox_mE
            ' A zero value is written as plain "0" at once; the final parse below leaves it
            ' unchanged.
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

            ' Val's Double is implicitly converted to Decimal, which is only used to produce the
            ' display text.
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub
    ''' <summary>
    ''' Same unsigned decimal filter as kgm, LE and mE; a minus is swallowed by Case Else here, as
    ''' only Tmin and Tmax accept one.
    ''' </summary>
    Private Sub TextBox_dT_min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dT_min.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_dT_min
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        ' Example: "," into an empty box gives "0."; "," into "7" with the caret
                        ' at the end gives "7.".
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                ' Digits 1 to 9 are always accepted, so "0" then "3" gives "03"; Leave later
                ' reduces it to "3".
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as the other unsigned boxes; the result has no leading or trailing point.
    ''' Example: "03." is cut to "03", Val gives 3 and the box shows "3".
    ''' </summary>
    Private Sub TextBox_dT_min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dT_min.Leave
        Dim out_value As Decimal

        With Me.TextBox_dT_min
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

            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub
    ''' <summary>
    ''' Same unsigned decimal filter as dT_min. Example sequence "0", "0", ",", "5": the second zero
    ''' is refused, the comma gives "0.", and the result is "0.5".
    ''' </summary>
    Private Sub TextBox_dL_min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dL_min.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_dL_min
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    ' Once a point exists every further point or comma is dropped, so typing
                    ' leaves at most one separator.
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as dT_min. Example: "0.0" is zero by Val and becomes "0"; "1.25" passes
    ''' unchanged.
    ''' </summary>
    Private Sub TextBox_dL_min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dL_min.Leave
        Dim out_value As Decimal

        With Me.TextBox_dL_min
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    ' For a single character the trailing-point check is skipped; a lone "." is
                    ' zero by Val and has already become "0" above.
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then
                            .Text = Mid(.Text, 1, Len(.Text) - 1)
                        End If
                    End If
                End If
            End If

            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same unsigned decimal filter as the boxes above; minus and letters are rejected.
    ''' </summary>
    Private Sub TextBox_amin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_amin.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_amin
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as the other unsigned boxes. Example: ".5" becomes "0.5", and "5." becomes
    ''' "5".
    ''' </summary>
    Private Sub TextBox_amin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_amin.Leave
        Dim out_value As Decimal

        With Me.TextBox_amin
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

            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub
    ''' <summary>
    ''' Accepts what the unsigned boxes accept plus one leading minus. The minus never goes in at
    ''' the caret: an empty box takes it as typed, giving "-"; otherwise it is only taken when the
    ''' caret is at position 0 and no minus exists, and then it is prepended by rewriting Text.
    ''' Example: caret at 0 in "12" gives "-12" with the caret after the sign.
    ''' </summary>
    Private Sub TextBox_Tmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmin.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_Tmin
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        ' Example: after "-" the box is not empty, so a point goes in at the caret
                        ' giving "-.", which Leave expands to "-0.".
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                ' The zero rule only looks at text "0", so "-0" followed by "0" is accepted as
                ' "-00"; Leave reduces it to "0".
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case (Asc("-"))
                    'Negativ markiert?
                    'Wenn nein -> Prüfung Cursorposition (nach Ganz links),wenn ja Minus vorneweg setzen
                    'Wenn ja -> Prüfung auf weitere Minuszeichen
                    txt = .Text
                    ' An empty box skips every check and Handled stays False, so the minus is
                    ' inserted as an ordinary character.
                    If txt.Length > 0 Then
                        If txt.Substring(0, 1) = "-" Then
                            'Wenn bereits ein Minuszeichen vorhanden ist handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        ' SelectionStart is the caret or the start of a selection, so a selection
                        ' beginning after position 0 also blocks the sign.
                        If .SelectionStart > 0 Then
                            'Wenn Cursorposition nicht ganz links ist, handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        ' Prepending ignores SelectionLength: with "5" fully selected, the text
                        ' becomes "-5" rather than "-".
                        If .SelectionStart = 0 And txt.Substring(0, 1) <> "-" Then
                            'Wenn Cursor ganz links an Stelle 0 steht, ein Minus vorneanstellen
                            .Text = "-" & .Text
                            'Wenn Textlänge gleich 2 und .text = "-0" dann wandle um in "-"
                            If .Text.Length = 2 And .Text = "-0" Then .Text = "-"
                            'Cursor muß nach hinten versetzt werden, da das Minuszeichen an Stelle 0 itzt vorhanden ist
                            .SelectionStart = 1
                            'handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        If txt.Length > 1 And txt.Substring(0, 1) <> "-" Then e.Handled = True

                    End If
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Like the unsigned Leave handlers, with one extra case for a sign right before the point.
    ''' Empty text, "-", "-." and "-0" all read as zero by Val and become "0". Example: "-.5"
    ''' becomes "-0.5", Val gives -0.5; "-3." is cut to "-3".
    ''' </summary>
    Private Sub TextBox_Tmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmin.Leave
        Dim out_value As Decimal

        With Me.TextBox_Tmin
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"

            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Mid(.Text, 1, 2) = "-." Then
                        ' Replace rewrites every "-." in the text; typed input has only one, at
                        ' the start.
                        .Text = Replace(.Text, "-.", "-0.")
                    Else
                        If Len(.Text) > 1 Then
                            If Mid(.Text, Len(.Text), 1) = "." Then
                                .Text = Mid(.Text, 1, Len(.Text) - 1)
                            End If
                        End If
                    End If
                End If
            End If

            ' The final round trip also removes leading zeros behind the sign, e.g. "-007" becomes
            ' "-7".
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub
    ''' <summary>
    ''' Same filter as Tmin, including the leading-minus rule. Example: caret at 0 in "0" and "-"
    ''' pressed gives "-0", collapsed to "-" with the caret at 1, so the number can be typed after
    ''' the sign.
    ''' </summary>
    Private Sub TextBox_Tmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmax.KeyPress
        Dim eingabe As Integer
        Dim txt As String

        With Me.TextBox_Tmax
            eingabe = Asc(e.KeyChar)
            Select Case eingabe
                Case (Asc(".")), (Asc(","))
                    txt = .Text
                    If txt.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    Else
                        If txt.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case (Asc("0"))
                    txt = .Text
                    If txt.IndexOf("0") = 0 And txt.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case Asc("1") To Asc("9")
                Case (Keys.Back)
                Case (Asc("-"))
                    'Negativ markiert?
                    'Wenn nein -> Prüfung Cursorposition (nach Ganz links),wenn ja Minus vorneweg setzen
                    'Wenn ja -> Prüfung auf weitere Minuszeichen
                    txt = .Text
                    If txt.Length > 0 Then
                        If txt.Substring(0, 1) = "-" Then
                            'Wenn bereits ein Minuszeichen vorhanden ist handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        ' Example: "25" with the caret between 2 and 5 refuses the sign rather
                        ' than producing "2-5".
                        If .SelectionStart > 0 Then
                            'Wenn Cursorposition nicht ganz links ist, handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        If .SelectionStart = 0 And txt.Substring(0, 1) <> "-" Then
                            'Wenn Cursor ganz links an Stelle 0 steht, ein Minus vorneanstellen
                            .Text = "-" & .Text
                            'Wenn Textlänge gleich 2 und .text = "-0" dann wandle um in "-"
                            If .Text.Length = 2 And .Text = "-0" Then .Text = "-"
                            'Cursor muß nach hinten versetzt werden, da das Minuszeichen an Stelle 0 itzt vorhanden ist
                            .SelectionStart = 1
                            'handled setzen
                            e.Handled = True
                            Exit Sub
                        End If
                        If txt.Length > 1 And txt.Substring(0, 1) <> "-" Then e.Handled = True

                    End If
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same clean-up as Tmin. Example: "." alone reads as zero and becomes "0"; "-.25" becomes
    ''' "-0.25"; "40." becomes "40".
    ''' </summary>
    Private Sub TextBox_Tmax_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmax.Leave
        Dim out_value As Decimal

        With Me.TextBox_Tmax
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"

            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    ' Checked before the trailing-point rule; "-." alone never gets here, as Val
                    ' reads it as 0 and it already became "0".
                    If Mid(.Text, 1, 2) = "-." Then
                        .Text = Replace(.Text, "-.", "-0.")
                    Else
                        If Len(.Text) > 1 Then
                            If Mid(.Text, Len(.Text), 1) = "." Then
                                .Text = Mid(.Text, 1, Len(.Text) - 1)
                            End If
                        End If
                    End If
                End If
            End If

            ' Keeps "." in the stored text whatever separator the current culture prints.
            out_value = Val(Replace(.Text, ",", "."))
            .Text = Replace(out_value.ToString, ",", ".")
        End With
    End Sub


End Class
