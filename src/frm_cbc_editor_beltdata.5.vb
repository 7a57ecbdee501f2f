' Restricts and cleans numeric entry in a set of the form's text boxes. Each box has a KeyPress
' handler and a Leave handler, and the two work only through that box's Text. While typing,
' KeyPress lets digits and Backspace through, allows one decimal point, turns a comma key into a
' period and drops every other character. When focus leaves, Leave rewrites the text as a plain
' decimal with a period separator: empty or zero-valued text becomes 0, a leading period gets a 0,
' a trailing period is removed, and the value is written back from a Decimal. Leave also cleans up
' text that did not arrive through KeyPress, such as text set in code.
Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Normalizes TextBox_HT when focus leaves it. Unlike the other Leave handlers here, its zero
    ''' test replaces commas first, so text such as 0,5 counts as nonzero and ends up as 0.5.
    ''' </summary>
    Private Sub TextBox_HT_Leave(sender As Object, e As EventArgs) Handles TextBox_HT.Leave
        Dim x As Decimal
        With TextBox_HT
            ' ###########################################
            If Len(.Text) = 0 Or Val(Replace(.Text, ",", ".")) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                ' Mid is 1-based, so Mid(.Text, 1, 1) is the first character. A value such as .25
                ' becomes 0.25.
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    ' Drops one trailing period, so 12. becomes 12. The Len > 1 guard keeps a
                    ' single character out of this branch, and a lone period has already gone to
                    ' the zero branch because Val(".") is 0.
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' Val always reads the period as the decimal separator, whatever the culture, and
            ' returns a Double that is converted implicitly to Decimal. A value beyond Decimal's
            ' range, such as a 30-digit number, raises OverflowException at this conversion.
            x = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may write a comma. The comma is
            ' swapped back so the text stays in the form Val reads. For example, 007.50 gives Val
            ' 7.5 and is shown as 7.5, so leading and trailing zeros are lost.
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Filters each typed character for TextBox_myT. Setting e.Handled to True discards the
    ''' character; leaving it False lets the TextBox insert it normally.
    ''' </summary>
    Private Sub TextBox_myT_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_myT.KeyPress
        Dim zahlentext As String
        With TextBox_myT
            ' Asc gives the character code: 44 is the comma, 46 the period, 48 the digit 0, 49 to
            ' 57 the digits 1 to 9, and 8 is Backspace.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    ' Only one period is allowed. The check scans the whole text, not just the
                    ' part outside the selection, so a period is refused even when the selection
                    ' covers the existing one.
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' In an empty box, the separator key writes 0. and is then swallowed,
                            ' so typing a separator first never leaves a bare period.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            ' Otherwise a period replaces the current selection at the caret, and
                            ' the key itself is swallowed; this is how a comma key becomes a
                            ' period. With the caret before the 5 in the text 5, the result is .5,
                            ' which Leave later turns into 0.5.
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    ' A 0 is refused only when the whole text is exactly 0, which prevents 00. The
                    ' text 05 can still be typed, for example by typing 5 and then moving the
                    ' caret, and Leave reduces it to 5.
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' Every other character, including the minus sign, letters and spaces, is
                    ' dropped, so a negative value cannot be typed.
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Leave normalization for TextBox_myT. The zero test below runs Val on the raw text, and Val
    ''' stops at a comma, so text such as 0,5 tests as zero and is set to 0.
    ''' </summary>
    Private Sub TextBox_myT_Leave(sender As Object, e As EventArgs) Handles TextBox_myT.Leave
        Dim x As Decimal
        With TextBox_myT
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' Trace: 3.140 passes the checks unchanged, Val gives 3.14, and the box shows 3.14.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_myR, following the same rules: digits, Backspace, one period,
    ''' and a comma converted to a period.
    ''' </summary>
    Private Sub TextBox_myR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_myR.KeyPress
        Dim zahlentext As String
        With TextBox_myR
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    ' With 2.5 already in the box, both the period key and the comma key are
                    ' swallowed here and the text stays 2.5.
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' Appending here instead of inserting at the caret gives the same
                            ' result, because the box is empty.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    ' IndexOf("0") = 0 together with Length = 1 means the text is exactly 0. With
                    ' 10 in the box the test fails, and the new 0 is accepted.
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' Control characters other than Backspace also land here and are discarded.
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Focus-loss normalization for TextBox_myR, with the same steps as the other Leave handlers
    ''' that test Val on the raw text.
    ''' </summary>
    Private Sub TextBox_myR_Leave(sender As Object, e As EventArgs) Handles TextBox_myR.Leave
        Dim x As Decimal
        With TextBox_myR
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 0.750, Val gives 0.75 and the box shows 0.75, because the trailing zero does not
            ' survive the Double and Decimal round trip.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_myStau. It reads the text afresh on every key, so it always
    ''' decides on the current content, including any selection.
    ''' </summary>
    Private Sub TextBox_myStau_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_myStau.KeyPress
        Dim zahlentext As String
        With TextBox_myStau
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    ' If the text already contains a period, both separator keys are ignored.
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' An empty box receives 0., which keeps the caret after the period for
                            ' the following digits.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    ' Backspace passes through further down, so a box holding 0 can be cleared and
                    ' refilled. Only a second 0 typed into a box holding just 0 is blocked.
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' Keys that are neither digits, Backspace nor separators end here without
                    ' changing the text.
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_myStau on focus loss, using the same branch order as the other
    ''' Leave handlers.
    ''' </summary>
    Private Sub TextBox_myStau_Leave(sender As Object, e As EventArgs) Handles TextBox_myStau.Leave
        Dim x As Decimal
        With TextBox_myStau
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 00012, Val gives 12 and the box shows 12.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_k1, following the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_k1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_k1.KeyPress
        Dim zahlentext As String
        With TextBox_k1
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    ' This test only sees the text before the new key is inserted, so typing 0
                    ' into a box holding 5 with the caret at the start still yields 05.
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' Any rejected key leaves the text unchanged.
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_k1 when focus leaves it.
    ''' </summary>
    Private Sub TextBox_k1_Leave(sender As Object, e As EventArgs) Handles TextBox_k1.Leave
        Dim x As Decimal
        With TextBox_k1
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    ' The trailing-period trim only matters for the intermediate text; the Val and
                    ' ToString round trip below would also drop it.
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' Trace for .5: the leading-period branch gives 0.5, Val gives 0.5, and the box shows
            ' 0.5.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_kmax with the same digit, Backspace and single-period rules.
    ''' </summary>
    Private Sub TextBox_kmax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_kmax.KeyPress
        Dim zahlentext As String
        With TextBox_kmax
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' The AppendText result 0. is what the Leave handler later reduces to
                            ' 0 if nothing follows.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        ' Only the exact text 0 blocks another zero, so 0.0 can be typed freely
                        ' after the period.
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_kmax on focus loss.
    ''' </summary>
    Private Sub TextBox_kmax_Leave(sender As Object, e As EventArgs) Handles TextBox_kmax.Leave
        Dim x As Decimal
        With TextBox_kmax
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    ' For 40., this trim gives 40, and the final conversion keeps 40.
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_MyAT1, following the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_MyAT1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyAT1.KeyPress
        Dim zahlentext As String
        With TextBox_MyAT1
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            ' The comma key is swallowed after a period has been inserted, so the
                            ' box never contains a comma from typing.
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' Letters and signs are discarded here.
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_MyAT1 on focus loss.
    ''' </summary>
    Private Sub TextBox_MyAT1_Leave(sender As Object, e As EventArgs) Handles TextBox_MyAT1.Leave
        Dim x As Decimal
        With TextBox_MyAT1
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' Val stops at the first character it cannot read, so text such as 1.5.2 from another
            ' source gives 1.5.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_MyAT2 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_MyAT2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyAT2.KeyPress
        Dim zahlentext As String
        With TextBox_MyAT2
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    ' For the text 0 with the caret at the end, another 0 is refused, but 1 to 9
                    ' and a period are accepted.
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_MyAT2 on focus loss.
    ''' </summary>
    Private Sub TextBox_MyAT2_Leave(sender As Object, e As EventArgs) Handles TextBox_MyAT2.Leave
        Dim x As Decimal
        With TextBox_MyAT2
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 0.05, Val gives 0.05 and the box shows 0.05.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_MyAT3 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_MyAT3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyAT3.KeyPress
        Dim zahlentext As String
        With TextBox_MyAT3
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' In an empty box, the first separator key produces 0. instead of a
                            ' bare period.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_MyAT3 on focus loss.
    ''' </summary>
    Private Sub TextBox_MyAT3_Leave(sender As Object, e As EventArgs) Handles TextBox_MyAT3.Leave
        Dim x As Decimal
        With TextBox_MyAT3
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 1000., the trim gives 1000, Val gives 1000, and the box shows 1000.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_MyAT4 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_MyAT4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_MyAT4.KeyPress
        Dim zahlentext As String
        With TextBox_MyAT4
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        ' Refusing the key only applies to the exact text 0; it does not stop
                        ' leading zeros reached by other edits.
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_MyAT4 on focus loss.
    ''' </summary>
    Private Sub TextBox_MyAT4_Leave(sender As Object, e As EventArgs) Handles TextBox_MyAT4.Leave
        Dim x As Decimal
        With TextBox_MyAT4
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For .125, the leading-period branch gives 0.125, and the box shows 0.125.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_pzul1 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_pzul1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_pzul1.KeyPress
        Dim zahlentext As String
        With TextBox_pzul1
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            ' The inserted period replaces any selected text at the caret.
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_pzul1 on focus loss.
    ''' </summary>
    Private Sub TextBox_pzul1_Leave(sender As Object, e As EventArgs) Handles TextBox_pzul1.Leave
        Dim x As Decimal
        With TextBox_pzul1
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 2.50, Val gives 2.5 and the box shows 2.5.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_pzul2 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_pzul2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_pzul2.KeyPress
        Dim zahlentext As String
        With TextBox_pzul2
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        ' Refusing the key keeps a lone 0 from turning into 00.
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_pzul2 on focus loss.
    ''' </summary>
    Private Sub TextBox_pzul2_Leave(sender As Object, e As EventArgs) Handles TextBox_pzul2.Leave
        Dim x As Decimal
        With TextBox_pzul2
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 0.000, the zero test has already set 0, and the box shows 0.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_pzul3 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_pzul3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_pzul3.KeyPress
        Dim zahlentext As String
        With TextBox_pzul3
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            ' The typed comma or period is swallowed once the period has been
                            ' placed, so the key is never inserted twice.
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalization of TextBox_pzul3 on focus loss.
    ''' </summary>
    Private Sub TextBox_pzul3_Leave(sender As Object, e As EventArgs) Handles TextBox_pzul3.Leave
        Dim x As Decimal
        With TextBox_pzul3
            ' ###########################################
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            ' For 9.9, Val gives 9.9 and the box shows 9.9.
            x = Val(Replace(.Text, ",", "."))
            .Text = Replace(x.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Keystroke filter for TextBox_pzul4 with the same rules as the other boxes.
    ''' </summary>
    Private Sub TextBox_pzul4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_pzul4.KeyPress
        Dim zahlentext As String
        With TextBox_pzul4
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    ' "," "."
                    zahlentext = .Text
                    If zahlentext.IndexOf(".") > -1 Then
                        ' Dezimalpunkt ist bereits vorhanden
                        e.Handled = True
                    Else
                        ' Dezimalpunkt ist noch nicht vorhanden
                        If zahlentext.Length = 0 Then
                            ' ### AM FELD GANZ LINKS
                            .AppendText("0.")
                            ' In an empty box, the separator key produces 0. and then ends the key
                            ' handling.
                            e.Handled = True
                        Else
                            ' ### sonst
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    ' "0"
                    zahlentext = .Text
                    If zahlentext.IndexOf("0") = 0 And zahlentext.Length = 1 Then
                        ' A second 0 after a lone 0 is refused; other digits are accepted.
                        e.Handled = True
                    End If
                Case 49 To 57
                    ' "1"-"9"
                Case 8
                    ' DEL
                Case Else
                    ' All other characters are discarded without changing the box.
                    e.Handled = True
            End Select
        End With
    End Sub

End Class
