' Keeps the form in step with the type picked in ComboBox_ProfileType and restricts its numeric
' text boxes to plain decimal input. A pick swaps the preview image, enables or disables Panel_S,
' Panel_T and Panel_P, shows one of Panel_GFX_00 to 06 and sets a caption from
' sLX_Beltprofil_Types. The owner-drawn list paints each item with a matching icon, and every
' image is read from picture boxes on My.Forms.frm_cbc_beltprofil. Each numeric box pairs a
' KeyPress filter, which passes only digits, one period and Backspace, with a Leave handler that
' rewrites the entry as a number with a period separator.
Partial Public Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the layout from the list position, not from the item text, while DrawItem reads the
    ''' code from the text. The two agree only while the item at index n starts with n written as
    ''' two digits.
    ''' </summary>
    Private Sub ComboBox_ProfileType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_ProfileType.SelectedIndexChanged
        Dim iIndex As Integer = ComboBox_ProfileType.SelectedIndex
        Dim sProfileType As String = ""
        sProfileType = iIndex.ToString
        Dim iDigits As Integer = sProfileType.Length()
        ' Pads a single-digit index with a leading zero to match the two-character Case labels, so
        ' index 3 becomes "03". Index -1 (no selection) is already two characters ("-1") and falls
        ' to Case Else, as "00" does.
        If iDigits = 1 Then
            sProfileType = "0" & sProfileType
        End If
        ' My.Forms returns the project's default instance of that form and creates it on first
        ' access if needed, so its picture boxes can serve as the image store here.
        With My.Forms.frm_cbc_beltprofil
            ' Only the first two characters are compared, so index 10 gives "10" and index 123
            ' gives "12". Both reach Case Else, which shows picProfile_00, enables all three
            ' parameter panels and shows Panel_GFX_00.
            Select Case sProfileType.Substring(0, 2)
                Case "01"
                    ' Each branch enables its own subset of Panel_S, Panel_T and Panel_P and sets
                    ' exactly one Panel_GFX_nn visible while hiding the other six. Type 01
                    ' disables all three panels.
                    Me.picProfileType.Image = .picProfile_01.Image
                    Me.Panel_S.Enabled = False
                    Me.Panel_T.Enabled = False
                    Me.Panel_P.Enabled = False
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = True
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = False
                Case "02"
                    Me.picProfileType.Image = .picProfile_02.Image
                    Me.Panel_S.Enabled = True
                    Me.Panel_T.Enabled = False
                    Me.Panel_P.Enabled = False
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = True
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = False
                Case "03"
                    Me.picProfileType.Image = .picProfile_03.Image
                    Me.Panel_S.Enabled = False
                    Me.Panel_T.Enabled = True
                    Me.Panel_P.Enabled = False
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = True
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = False
                Case "04"
                    Me.picProfileType.Image = .picProfile_04.Image
                    Me.Panel_S.Enabled = False
                    Me.Panel_T.Enabled = True
                    Me.Panel_P.Enabled = False
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = True
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = False
                Case "05"
                    Me.picProfileType.Image = .picProfile_05.Image
                    Me.Panel_S.Enabled = False
                    Me.Panel_T.Enabled = True
                    Me.Panel_P.Enabled = False
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = True
                    Me.Panel_GFX_06.Visible = False
                Case "06"
                    Me.picProfileType.Image = .picProfile_06.Image
                    Me.Panel_S.Enabled = False
                    Me.Panel_T.Enabled = True
                    ' Among the numbered types only 06 enables Panel_P, together with Panel_T.
                    ' Panel_S is enabled only by 02 and by Case Else.
                    Me.Panel_P.Enabled = True
                    Me.Panel_GFX_00.Visible = False
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = True
                Case Else
                    Me.picProfileType.Image = .picProfile_00.Image
                    Me.Panel_S.Enabled = True
                    Me.Panel_T.Enabled = True
                    Me.Panel_P.Enabled = True
                    Me.Panel_GFX_00.Visible = True
                    Me.Panel_GFX_01.Visible = False
                    Me.Panel_GFX_02.Visible = False
                    Me.Panel_GFX_03.Visible = False
                    Me.Panel_GFX_04.Visible = False
                    Me.Panel_GFX_05.Visible = False
                    Me.Panel_GFX_06.Visible = False
            End Select
        End With
        ' Reads sLX_Beltprofil_Types one slot past the list index, so item 0 maps to slot 1 and no
        ' selection (-1) maps to slot 0. The array must therefore hold at least Items.Count + 1
        ' entries. Ten spaces are prepended to the caption.
        Me.Label_Combo_ProfileType.Text = "          " & sLX_Beltprofil_Types(Me.ComboBox_ProfileType.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Paints one row of the type list: the background, then a 16 by 16 icon chosen by the first
    ''' two characters of the item text, then the rest of that text. Every item needs at least two
    ''' characters, because Substring raises an exception otherwise.
    ''' </summary>
    Private Sub ComboBox_ProfileType_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_ProfileType.DrawItem

        Dim bgColor As Color
        ' A negative index carries no item, so only the background is painted and Items is not
        ' read.
        If e.Index < 0 Then
            e.DrawBackground()
            Exit Sub
        End If
        Dim sItemText As String = Me.ComboBox_ProfileType.Items(e.Index)
        ' Each flag is masked out of e.State and the two results are combined with Or, so a row
        ' that is either hot-tracked or selected gets the system highlight from DrawBackground.
        If (e.State And DrawItemState.HotLight) Or (e.State And DrawItemState.Selected) Then
            e.DrawBackground()
        Else
            ' Other rows alternate by index: even rows get RGB(225, 228, 232) and odd rows get
            ' WhiteSmoke, so item 4 takes the RGB shade and item 5 WhiteSmoke.
            bgColor = IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke)
            Using bgBrush As New SolidBrush(bgColor)
                e.Graphics.FillRectangle(bgBrush, e.Bounds)
            End Using
        End If
        With My.Forms.frm_cbc_beltprofil
            ' Uses the same codes as SelectedIndexChanged, but reads them from the item text. Any
            ' other prefix draws picProfile_00.
            Select Case sItemText.Substring(0, 2)
                Case "01"
                    ' The icon is scaled to 16 by 16 pixels and placed 2 pixels in from the row's
                    ' left edge and 1 pixel down from its top.
                    e.Graphics.DrawImage(.picProfile_01.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case "02"
                    e.Graphics.DrawImage(.picProfile_02.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case "03"
                    e.Graphics.DrawImage(.picProfile_03.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case "04"
                    e.Graphics.DrawImage(.picProfile_04.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case "05"
                    e.Graphics.DrawImage(.picProfile_05.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case "06"
                    e.Graphics.DrawImage(.picProfile_06.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
                Case Else
                    e.Graphics.DrawImage(.picProfile_00.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 16, 16)
            End Select
        End With
        ' Drops the two-character code before drawing, so "03 Text" is drawn as " Text".
        sItemText = sItemText.Substring(2)
        Using textBrush As New SolidBrush(e.ForeColor)
            ' The text starts at the row's left edge, where the icon is also drawn, and 3 pixels
            ' below the top. e.ForeColor follows the row's selected or normal state.
            e.Graphics.DrawString(sItemText, e.Font, textBrush, e.Bounds.X, e.Bounds.Y + 3)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the list from a separate button. DroppedDown is set only while the list is closed, so
    ''' an open list is left as it is.
    ''' </summary>
    Private Sub Button_Combo_ProfilType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Combo_ProfilType.Click
        With ComboBox_ProfileType
            If Not .DroppedDown Then
                .DroppedDown = True
            End If
        End With
        ' Focus moves to Button_Focus whether or not the list was opened, so
        ' Button_Combo_ProfilType does not keep focus after a click.
        Button_Focus.Focus()
    End Sub

    ''' <summary>
    ''' The same filter is repeated below for every numeric box. The Select tests the character code
    ''' of the key pressed.
    ''' </summary>
    Private Sub TextBox_B_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_B.KeyPress
        Dim strText As String
        With Me.TextBox_B
            Select Case Asc(e.KeyChar)
                ' Comma and period both add "." and the typed key itself is always suppressed, so
                ' a comma never reaches the box. The period goes in at the caret, replacing any
                ' selected text. An empty box gets "0." instead.
                Case 44, 46
                    strText = .Text
                    ' A box that already holds a period gets no second one, even when that period
                    ' lies inside the selection about to be replaced. "1.5" therefore stays as it
                    ' is.
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    ' Drops a zero only when the whole text is exactly "0", which stops "00". "10"
                    ' and "0.0" can still be typed, and "0" followed by "5" gives "05", which
                    ' Leave turns into "5".
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                ' These empty Case arms let the digits 1 to 9 and Backspace through unchanged.
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                ' Every other character is dropped, including letters, spaces, the minus sign and
                ' control characters such as Ctrl+V (22), so no sign can be typed.
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalizes the text when focus leaves the box, in two steps. The If chain fixes empty, zero,
    ''' leading-period and trailing-period forms, then a numeric round trip rewrites the value.
    ''' </summary>
    Private Sub TextBox_B_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_B.Leave
        With Me.TextBox_B

            ' Val reads leading digits and a period in any culture, so "", ".", "0." and "0.000"
            ' all give 0 and become "0". Or does not short-circuit here, but Val("") is 0, so an
            ' empty box raises no error.
            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                ' A trailing period is cut off, so "12." becomes "12".
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            ' Commas are turned into periods because Val only treats a period as a decimal
            ' separator. The Double that Val returns is converted to Decimal, and a value beyond
            ' Decimal's range (about 7.9E28) makes that conversion throw OverflowException.
            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may write a comma, so the comma is
            ' swapped back to a period. For example, "007.50" gives Val 7.5 and the text "7.5":
            ' leading zeros and trailing zeros both disappear.
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the TextBox_B filter to TextBox_H: digits 1 to 9, Backspace, one period from either
    ''' comma or period, and zero except as a second leading zero.
    ''' </summary>
    Private Sub TextBox_H_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_H.KeyPress
        Dim strText As String
        With Me.TextBox_H
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the TextBox_B normalization to TextBox_H, so "0.250" ends as "0.25" and ".75" ends
    ''' as "0.75".
    ''' </summary>
    Private Sub TextBox_H_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_H.Leave
        With Me.TextBox_H

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_RAmin. With "3" in the box and the caret before it, a
    ''' typed comma inserts a period there, giving ".3", and Leave later turns that into "0.3".
    ''' </summary>
    Private Sub TextBox_RAmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_RAmin.KeyPress
        Dim strText As String
        With Me.TextBox_RAmin
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_RAmin, so "12." becomes "12" and an empty box
    ''' becomes "0".
    ''' </summary>
    Private Sub TextBox_RAmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_RAmin.Leave
        With Me.TextBox_RAmin

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_kgm. With "0" in the box, a typed "0" is dropped, but "7"
    ''' passes and gives "07".
    ''' </summary>
    Private Sub TextBox_kgm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_kgm.KeyPress
        Dim strText As String
        With Me.TextBox_kgm
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_kgm, so "07" passes the If chain unchanged and the
    ''' round trip through Val makes it "7".
    ''' </summary>
    Private Sub TextBox_kgm_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_kgm.Leave
        With Me.TextBox_kgm

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_mE. Once "1.2" is in the box, every further comma or
    ''' period is dropped.
    ''' </summary>
    Private Sub TextBox_mE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_mE.KeyPress
        Dim strText As String
        With Me.TextBox_mE
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_mE, so "5" stays "5" and "5.0" becomes "5" because
    ''' the Decimal built from the Double carries no trailing zero.
    ''' </summary>
    Private Sub TextBox_mE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_mE.Leave
        With Me.TextBox_mE

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_amin_TP, so letters and "-" never reach the box by
    ''' typing.
    ''' </summary>
    Private Sub TextBox_amin_TP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_amin_TP.KeyPress
        Dim strText As String
        With Me.TextBox_amin_TP
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_amin_TP, so "000" gives Val 0 and becomes "0" in
    ''' the first branch.
    ''' </summary>
    Private Sub TextBox_amin_TP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_amin_TP.Leave
        With Me.TextBox_amin_TP

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_dT_min_TP. If "12" is fully selected, a typed period
    ''' replaces it with ".", because SelectedText overwrites the selection.
    ''' </summary>
    Private Sub TextBox_dT_min_TP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dT_min_TP.KeyPress
        Dim strText As String
        With Me.TextBox_dT_min_TP
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_dT_min_TP, so a lone "." gives Val 0 and becomes
    ''' "0".
    ''' </summary>
    Private Sub TextBox_dT_min_TP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dT_min_TP.Leave
        With Me.TextBox_dT_min_TP

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_amin_LP. Backspace passes, so deleting the period lets a
    ''' new one be typed.
    ''' </summary>
    Private Sub TextBox_amin_LP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_amin_LP.KeyPress
        Dim strText As String
        With Me.TextBox_amin_LP
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_amin_LP, so "1.25" stays "1.25" and "01.5" becomes
    ''' "1.5".
    ''' </summary>
    Private Sub TextBox_amin_LP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_amin_LP.Leave
        With Me.TextBox_amin_LP

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_dT_min_LP. A comma typed into an empty box gives "0.",
    ''' and the next digit completes the number.
    ''' </summary>
    Private Sub TextBox_dT_min_LP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dT_min_LP.KeyPress
        Dim strText As String
        With Me.TextBox_dT_min_LP
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_dT_min_LP, so "0." becomes "0" in the first
    ''' branch, before the trailing-period rule is reached.
    ''' </summary>
    Private Sub TextBox_dT_min_LP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dT_min_LP.Leave
        With Me.TextBox_dT_min_LP

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

    ''' <summary>
    ''' Applies the same filter to TextBox_dL_min_LP. Digits typed after a single "0" pass, while a
    ''' second zero does not.
    ''' </summary>
    Private Sub TextBox_dL_min_LP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_dL_min_LP.KeyPress
        Dim strText As String
        With Me.TextBox_dL_min_LP
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    strText = .Text
                    If strText.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf strText.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 ' is "0"
                    strText = .Text
                    If (strText.IndexOf("0") = 0 And strText.Length = 1) Then
                        e.Handled = True
                    End If
                Case 49 To 57 ' is "1" to "9"
                Case 8 ' Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Applies the same normalization to TextBox_dL_min_LP, so "3." becomes "3" and ".05" becomes
    ''' "0.05".
    ''' </summary>
    Private Sub TextBox_dL_min_LP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_dL_min_LP.Leave
        With Me.TextBox_dL_min_LP

            If Len(.Text) = 0 Or Val(.Text) = 0.0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim dTemp As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dTemp.ToString, ",", ".")

        End With
    End Sub

End Class
