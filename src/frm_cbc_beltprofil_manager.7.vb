' Restricts the form's numeric text boxes to plain decimal numbers and fills and owner-draws its
' two item lists. KeyPress handlers filter characters as they are typed. Leave handlers rewrite
' the text into a canonical period-separated form once focus moves away. The colour list carries
' two-digit prefixes, which both its selection handler and its draw handler map to swatch images
' held by frm_cbc_editor_belts, and the chosen index is copied into iBelt_BP_Manager_Color. The
' disconnect button asks for confirmation before overwriting sBeltProf_ID and calling
' DB_LockCheck.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Normalises the box when focus leaves it. Empty or zero text becomes "0", a leading point
    ''' gains a "0" and a trailing point is dropped. The result is then round-tripped through Val
    ''' and Decimal, so leading zeros vanish. Examples: ".5" becomes "0.5", "12." becomes "12" and
    ''' "007" becomes "7".
    ''' </summary>
    Private Sub TextBox_B_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_B.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_B
            ' Val returns 0 for empty text and stops at the first character it cannot read, so
            ' both halves agree on blank input; text such as "." or "0.0" also lands here.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                ' Only reached when the text has no leading point; a lone "." was already caught
                ' above because Val gives 0 for it.
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            ' Val always reads a period as the decimal separator, so any comma is turned into one
            ' first; the Double result is converted to Decimal on assignment.
            p_dbl = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may emit a comma, so it is swapped
            ' back to a period to keep the text readable by Val on the next pass.
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Filters keystrokes before they reach the box. Digits 1 to 9 and backspace pass, and one
    ''' decimal point is allowed. A zero is refused only when the text is exactly "0". Every other
    ''' character is swallowed by setting Handled.
    ''' </summary>
    Private Sub TextBox_H_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_H.KeyPress
        Select Case Asc(e.KeyChar)
            ' Comma and period both insert ".", so the text stays in the format Val parses on any
            ' keyboard layout. The point goes in at the caret.
            Case 44, 46
                With Me.TextBox_H
                    Dim p_str As String
                    p_str = .Text
                    ' A second point is refused wherever the caret is.
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    ' In an empty box the point becomes "0.", so the value never starts with a
                    ' bare point; the key itself is then suppressed because the text is already
                    ' written.
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        ' SelectedText replaces any highlighted text, or inserts at the caret when
                        ' nothing is highlighted, which is why the original keystroke is marked
                        ' handled.
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_H
                    Dim p_str As String
                    p_str = .Text
                    ' Blocks "00" but not "05"; such leading zeros are removed later by the Leave
                    ' handler.
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                Exit Sub
        End Select
        ' Reached for letters, signs, spaces and other control characters, all of which are
        ' discarded.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Applies the same normalisation as the TextBox_B Leave handler; for example ".25" becomes
    ''' "0.25" and "" becomes "0".
    ''' </summary>
    Private Sub TextBox_H_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_H.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_H
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Uses the same filter as TextBox_H. Because a comma key is stored as a period, the comma
    ''' replacement in the Leave handler mainly catches text that did not come through this filter.
    ''' </summary>
    Private Sub TextBox_RAmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_RAmin.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46
                With Me.TextBox_RAmin
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_RAmin
                    Dim p_str As String
                    p_str = .Text
                    ' With text "0" another zero is dropped; with "0." or "10" it is accepted,
                    ' since the text is no longer exactly one zero.
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Normalises this box on leaving; for example "3." becomes "3" and "0.0" becomes "0".
    ''' </summary>
    Private Sub TextBox_RAmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_RAmin.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_RAmin
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Moving focus to Button_Focus first makes any text box being edited lose focus, so its Leave
    ''' handler normalises the value before the prompt appears.
    ''' </summary>
    Private Sub Button_DB_Disconnect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_DB_Disconnect.Click
        Dim MsgBoxResult As MsgBoxResult
        Button_Focus.Focus()
        ' The prompt's message and caption come from entry 153 of sLX_MSG, with index 2 for the
        ' message and index 1 for the title.
        MsgBoxResult = MsgBox(sLX_MSG(153, 2), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(153, 1))
        ' Cancel leaves the id and everything else untouched.
        If MsgBoxResult = MsgBoxResult.Ok Then
            ' The id is overwritten with "XXX" before DB_LockCheck runs, so that call sees this
            ' value rather than the previous one.
            sBeltProf_ID = "XXX"
            DB_LockCheck()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same keystroke filter as the other numeric boxes, bound to TextBox_d2min.
    ''' </summary>
    Private Sub TextBox_d2min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_d2min.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46
                With Me.TextBox_d2min
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_d2min
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                ' Character code 8 is backspace, allowed so the user can delete; the Delete key
                ' does not raise KeyPress at all.
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Normalises TextBox_d2min on leaving, with the same rules and examples as the other Leave
    ''' handlers.
    ''' </summary>
    Private Sub TextBox_d2min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_d2min.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_d2min
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' The codes tested are 44 for comma, 46 for period, 48 for zero, 49 to 57 for the digits 1 to
    ''' 9, and 8 for backspace.
    ''' </summary>
    Private Sub TextBox_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_S.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46
                With Me.TextBox_S
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_S
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Normalises TextBox_S on leaving, so a value like "4." is stored as "4".
    ''' </summary>
    Private Sub TextBox_S_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_S.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_S
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Filters keystrokes for TextBox_T; a first point typed into an empty box appears as "0.".
    ''' </summary>
    Private Sub TextBox_T_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_T.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46
                With Me.TextBox_T
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_T
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Normalises TextBox_T on leaving; a zero value is always written back as the single character
    ''' "0".
    ''' </summary>
    Private Sub TextBox_T_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_T.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_T
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Filters keystrokes for TextBox_P with the same point, zero and digit rules.
    ''' </summary>
    Private Sub TextBox_P_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_P.KeyPress
        Select Case Asc(e.KeyChar)
            Case 44, 46
                With Me.TextBox_P
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    If p_str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                End With
                Exit Sub
            Case 48
                With Me.TextBox_P
                    Dim p_str As String
                    p_str = .Text
                    If p_str.IndexOf("0") = 0 And p_str.Length = 1 Then e.Handled = True : Exit Sub
                End With
                Exit Sub
            Case 49 To 57
                Exit Sub
            Case 8
                Exit Sub
        End Select
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Normalises TextBox_P on leaving; for example "0.50" comes back as "0.5" after the Decimal
    ''' round-trip.
    ''' </summary>
    Private Sub TextBox_P_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_P.Leave
        Dim p_dbl As Decimal

        With Me.TextBox_P
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            p_dbl = Val(Replace(.Text, ",", "."))
            .Text = Replace(p_dbl.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the colour list with one entry per slot from 0 to iBelt_Colors_Count inclusive,
    ''' giving iBelt_Colors_Count + 1 items. Each entry is the slot number padded to two digits,
    ''' then nine spaces, then the colour name; slot 3, for example, gives "03" followed by
    ''' sLX_Belt_Colors(3). The draw and selection handlers rely on that two-digit prefix.
    ''' </summary>
    Private Sub Fill_ComboBoxColor()
        Dim p_Str As String = ""
        ' Slot 0 is forced to "-", so the first entry reads as no colour; it is drawn with the
        ' empty swatch.
        sLX_Belt_Colors(0) = "-"

        With Me.ComboBox_Color
            .Items.Clear()
            For i = 0 To iBelt_Colors_Count
                p_Str = (i).ToString
                Select Case p_Str.Length
                    Case 1
                        p_Str = "0" & p_Str
                End Select
                .Items.Add(p_Str & "         " & sLX_Belt_Colors(i))
            Next
            ' After Clear the selection is -1, so choosing 0 raises SelectedIndexChanged, which
            ' sets the preview image, the label and iBelt_BP_Manager_Color.
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' Updates the preview for the chosen colour. The two-digit key is built from SelectedIndex
    ''' rather than read from the item text; the two match because Fill_ComboBoxColor numbers each
    ''' item by its position.
    ''' </summary>
    Private Sub ComboBox_Color_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Color.SelectedIndexChanged
        Dim p_index As Integer = Me.ComboBox_Color.SelectedIndex
        Dim p_Str As String = ""
        p_Str = (p_index).ToString
        Select Case p_Str.Length
            Case 1
                p_Str = "0" & p_Str
        End Select
        With frm_cbc_editor_belts
            ' Keys 01 to 20 map to picColor_1 to picColor_20 of frm_cbc_editor_belts, while 00 and
            ' any index above 20 fall to the empty swatch. For example, index 7 gives "07" and
            ' picColor_7.
            Select Case p_Str.Substring(0, 2)
                Case "01" : Me.picColor.Image = .picColor_1.Image
                Case "02" : Me.picColor.Image = .picColor_2.Image
                Case "03" : Me.picColor.Image = .picColor_3.Image
                Case "04" : Me.picColor.Image = .picColor_4.Image
                Case "05" : Me.picColor.Image = .picColor_5.Image
                Case "06" : Me.picColor.Image = .picColor_6.Image
                Case "07" : Me.picColor.Image = .picColor_7.Image
                Case "08" : Me.picColor.Image = .picColor_8.Image
                Case "09" : Me.picColor.Image = .picColor_9.Image
                Case "10" : Me.picColor.Image = .picColor_10.Image
                Case "11" : Me.picColor.Image = .picColor_11.Image
                Case "12" : Me.picColor.Image = .picColor_12.Image
                Case "13" : Me.picColor.Image = .picColor_13.Image
                Case "14" : Me.picColor.Image = .picColor_14.Image
                Case "15" : Me.picColor.Image = .picColor_15.Image
                Case "16" : Me.picColor.Image = .picColor_16.Image
                Case "17" : Me.picColor.Image = .picColor_17.Image
                Case "18" : Me.picColor.Image = .picColor_18.Image
                Case "19" : Me.picColor.Image = .picColor_19.Image
                Case "20" : Me.picColor.Image = .picColor_20.Image
                Case Else : Me.picColor.Image = .picEmpty.Image
            End Select
        End With
        ' The label shows the name of the chosen slot after ten leading spaces.
        Me.Label_Combo_Color.Text = "          " & sLX_Belt_Colors(Me.ComboBox_Color.SelectedIndex)
        ' The selected position is kept in iBelt_BP_Manager_Color, where 0 means the "-" entry.
        iBelt_BP_Manager_Color = Me.ComboBox_Color.SelectedIndex
    End Sub

    ''' <summary>
    ''' Owner-draws one list row: first the background, then a 20 by 12 swatch at the left, then the
    ''' item text without its number.
    ''' </summary>
    Private Sub ComboBox_Color_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Color.DrawItem

        ' Index -1 arrives when there is no item to paint, so nothing is drawn.
        If e.Index < 0 Then Exit Sub
        Dim p_str As String = CType(ComboBox_Color.Items.Item(e.Index), String)
        ' The state is a bit field, so each flag is tested by masking; selected or hot-tracked
        ' rows use the system highlight background.
        If System.Windows.Forms.DrawItemState.Selected = (CInt(e.State) And CInt(System.Windows.Forms.DrawItemState.Selected)) Or System.Windows.Forms.DrawItemState.HotLight = (CInt(e.State) And CInt(System.Windows.Forms.DrawItemState.HotLight)) Then
            e.DrawBackground()
        Else
            Dim p_color As System.Drawing.Color
            ' Other rows alternate: even indices get a light grey fill (225, 228, 232) and odd
            ' ones WhiteSmoke, giving striped rows.
            p_color = CType(IIf((e.Index Mod 2 = 0), System.Drawing.Color.FromArgb(225, 228, 232), System.Drawing.Color.WhiteSmoke), System.Drawing.Color)
            Using p_brush As New System.Drawing.SolidBrush(p_color)
                e.Graphics.FillRectangle(p_brush, e.Bounds)
            End Using
        End If

        With frm_cbc_editor_belts
            ' Unlike the selection handler, this key is read from the first two characters of the
            ' item text, so it follows the numbering written by Fill_ComboBoxColor.
            Select Case p_str.Substring(0, 2)
                Case "01" : e.Graphics.DrawImage(.picColor_1.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "02" : e.Graphics.DrawImage(.picColor_2.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "03" : e.Graphics.DrawImage(.picColor_3.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "04" : e.Graphics.DrawImage(.picColor_4.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "05" : e.Graphics.DrawImage(.picColor_5.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "06" : e.Graphics.DrawImage(.picColor_6.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "07" : e.Graphics.DrawImage(.picColor_7.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "08" : e.Graphics.DrawImage(.picColor_8.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "09" : e.Graphics.DrawImage(.picColor_9.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "10" : e.Graphics.DrawImage(.picColor_10.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "11" : e.Graphics.DrawImage(.picColor_11.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "12" : e.Graphics.DrawImage(.picColor_12.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "13" : e.Graphics.DrawImage(.picColor_13.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "14" : e.Graphics.DrawImage(.picColor_14.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "15" : e.Graphics.DrawImage(.picColor_15.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "16" : e.Graphics.DrawImage(.picColor_16.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "17" : e.Graphics.DrawImage(.picColor_17.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "18" : e.Graphics.DrawImage(.picColor_18.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "19" : e.Graphics.DrawImage(.picColor_19.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "20" : e.Graphics.DrawImage(.picColor_20.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case Else : e.Graphics.DrawImage(.picEmpty.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
            End Select
        End With

        ' Dropping the two-digit number leaves the nine spaces in front of the name, which push
        ' the drawn text rightwards, away from the swatch at the left edge.
        p_str = p_str.Substring(2)
        ' For selected rows e.ForeColor already switches to the highlight text colour, matching
        ' the background chosen above.
        Using p_textBrush As New System.Drawing.SolidBrush(e.ForeColor)
            e.Graphics.DrawString(p_str, e.Font, p_textBrush, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Lets a separate button open the colour list; it only ever opens the list, never closes it,
    ''' and then hands focus to Button_Focus.
    ''' </summary>
    Private Sub Button_Combo_Color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Combo_Color.Click
        With ComboBox_Color
            If .DroppedDown = False Then
                .DroppedDown = True
            End If
        End With
        Button_Focus.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the profile-type list. Item i shows sLX_Beltprofil_Types(i + 1), so names are read
    ''' from slot 1 upward while the shown numbers start at 00.
    ''' </summary>
    Private Sub Fill_ComboBox_ProfilType()

        Dim p_Str As String = ""
        Dim p_profile_count As Integer = iBeltprofil_Types_Count
        ' Modes 11 and 12 list one type fewer, which drops the last entry. For example, with
        ' iBeltprofil_Types_Count = 5 the list normally shows 00 to 04 (types 1 to 5), but in mode
        ' 11 it shows 00 to 03 (types 1 to 4).
        Select Case iBelt_BP_Manager_Mode
            Case 11, 12
                p_profile_count = iBeltprofil_Types_Count - 1
        End Select

        With Me.ComboBox_ProfileType
            .Items.Clear()
            For i = 0 To p_profile_count - 1
                p_Str = (i).ToString
                Select Case p_Str.Length
                    Case 1
                        p_Str = "0" & p_Str
                End Select
                .Items.Add(p_Str & "         " & sLX_Beltprofil_Types(i + 1))
            Next
            ' Preselects the first entry; unlike the colour list there is no "-" placeholder, so a
            ' real type starts selected.
            .SelectedIndex = 0
        End With
    End Sub
End Class
