' Drives the belt-profile manager form's controls: the profile-type combo, the profile-position
' and transverse-layout radio buttons, the numeric box TextBox_ax and the belt-length change
' dialog. Choosing a profile type pads the combo index to a two-digit code and uses it to pick an
' image from frm_cbc_beltprofil, show one of seven Panel_GFX panels and open dimension boxes. The
' owner-drawn combo reads the same kind of code from the first two characters of each item's text.
' State is shared through iBelt_BP_Manager_* and dBP_Manager_* variables and the forms
' frm_cbc_belt and frm_cbc_change_beltlength. Layout and belt-length changes each end by calling
' Berechnung.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox_ProfileType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_ProfileType.SelectedIndexChanged

        ' The index becomes a two-digit code: index 3 gives "3", padded to "03"; index 12 gives
        ' "12" and falls to Case Else; no selection (-1) gives "-1", also Case Else.
        Dim isel As Integer = ComboBox_ProfileType.SelectedIndex
        Dim strsel As String = ""

        strsel = isel.ToString
        If strsel.Length = 1 Then strsel = "0" & strsel

        ' Modes 11 and 12 lock the position to P1, but this runs before the type switch, so
        ' branches that set the radio buttons afterwards override it; only types 01 and 02 leave
        ' it in place.
        Select Case iBelt_BP_Manager_Mode
            Case 11, 12 ' Metallplatte 
                RadioButton_P1.Checked = True
                RadioButton_P1.Enabled = False
                RadioButton_P2.Enabled = False
            Case Else
                RadioButton_P1.Enabled = True
                RadioButton_P2.Enabled = True
        End Select

        With frm_cbc_beltprofil

            ' Each branch picks an image from frm_cbc_beltprofil, shows exactly one Panel_GFX
            ' panel and sets which of S, T and P are editable. Boxes are enabled only when
            ' sBeltProf_ID is "XXX"; otherwise they keep their earlier Enabled state, while the
            ' explicit False lines disable them.
            Select Case strsel.Substring(0, 2)

                Case "01"

                    picProfileType.Image = .picProfile_01.Image

                    TextBox_S.Enabled = False
                    TextBox_T.Enabled = False
                    TextBox_P.Enabled = False

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = True
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = False

                Case "02"

                    picProfileType.Image = .picProfile_02.Image

                    If sBeltProf_ID = "XXX" Then TextBox_S.Enabled = True
                    TextBox_T.Enabled = False
                    TextBox_P.Enabled = False

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = True
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = False

                Case "03"

                    picProfileType.Image = .picProfile_03.Image

                    TextBox_S.Enabled = False
                    If sBeltProf_ID = "XXX" Then TextBox_T.Enabled = True
                    TextBox_P.Enabled = False

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = True
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = False

                    ' Types 03 to 06 fix the position at P1 and lock both buttons; checking P1
                    ' raises its CheckedChanged, which sets iBelt_BP_Manager_ProfPos to 1.
                    RadioButton_P1.Checked = True
                    RadioButton_P1.Enabled = False
                    RadioButton_P2.Enabled = False

                Case "04"

                    picProfileType.Image = .picProfile_04.Image

                    TextBox_S.Enabled = False
                    If sBeltProf_ID = "XXX" Then TextBox_T.Enabled = True
                    TextBox_P.Enabled = False

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = True
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = False

                    RadioButton_P1.Checked = True
                    RadioButton_P1.Enabled = False
                    RadioButton_P2.Enabled = False

                Case "05"

                    picProfileType.Image = .picProfile_05.Image

                    TextBox_S.Enabled = False
                    If sBeltProf_ID = "XXX" Then TextBox_T.Enabled = True
                    TextBox_P.Enabled = False

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = True
                    Panel_GFX_06.Visible = False

                    RadioButton_P1.Checked = True
                    RadioButton_P1.Enabled = False
                    RadioButton_P2.Enabled = False

                Case "06"

                    picProfileType.Image = .picProfile_06.Image

                    TextBox_S.Enabled = False
                    If sBeltProf_ID = "XXX" Then
                        TextBox_T.Enabled = True
                        TextBox_P.Enabled = True
                    End If

                    Panel_GFX_00.Visible = False
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = True

                    RadioButton_P1.Checked = True
                    RadioButton_P1.Enabled = False
                    RadioButton_P2.Enabled = False

                    RadioButton_P1.Checked = True
                    RadioButton_P1.Enabled = False
                    RadioButton_P2.Enabled = False

                ' Type 00 and every unmatched code, such as "07" or "-1", land here; both radio
                ' buttons are re-enabled whatever the mode step above set.
                Case Else

                    picProfileType.Image = .picProfile_00.Image

                    If sBeltProf_ID = "XXX" Then
                        TextBox_S.Enabled = True
                        TextBox_T.Enabled = True
                        TextBox_P.Enabled = True
                    End If

                    Panel_GFX_00.Visible = True
                    Panel_GFX_01.Visible = False
                    Panel_GFX_02.Visible = False
                    Panel_GFX_03.Visible = False
                    Panel_GFX_04.Visible = False
                    Panel_GFX_05.Visible = False
                    Panel_GFX_06.Visible = False

                    RadioButton_P1.Enabled = True
                    RadioButton_P2.Enabled = True

            End Select

        End With

        ' The type-name table is read one place above the index, so index 0 reads element 1; the
        ' leading spaces pad the label text.
        Label_Combo_ProfileType.Text = "          " & sLX_Beltprofil_Types(ComboBox_ProfileType.SelectedIndex + 1)
        ' The raw index is stored, not the two-digit code.
        iBelt_BP_Manager_Type = ComboBox_ProfileType.SelectedIndex

    End Sub

    Private Sub ComboBox_ProfileType_DrawItem(sender As System.Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_ProfileType.DrawItem

        ' DrawItem can arrive with index -1 when there is no item, and then nothing is drawn.
        If e.Index < 0 Then Return
        ' Each item holds a two-character type code followed by display text; an item shorter than
        ' two characters would make Substring throw.
        Dim strTyp As String = CStr(ComboBox_ProfileType.Items.Item(e.Index))
        Dim sRGB_backcolor As Color

        ' And binds tighter than Or, so this tests for hot-light or selected; such rows get the
        ' system highlight background.
        If (CInt(e.State) And CInt(DrawItemState.HotLight) Or CInt(e.State) And CInt(DrawItemState.Selected)) <> 0 Then
            e.DrawBackground()
        Else
            ' Other rows alternate: even indexes light blue-grey, odd ones WhiteSmoke. IIf returns
            ' Object, hence the CType.
            sRGB_backcolor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color)
            Using brBack As New SolidBrush(sRGB_backcolor)
                e.Graphics.FillRectangle(brBack, e.Bounds)
            End Using
        End If

        With frm_cbc_beltprofil
            ' Here the code comes from the item text, while SelectedIndexChanged derives it from
            ' the index; the two agree only when item N's text starts with N written as two
            ' digits.
            Select Case strTyp.Substring(0, 2)
                Case "01"
                    ' Icons are drawn at 16 by 16 pixels, 2 pixels in from the left and 1 down.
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

        ' Dropping the code leaves the display text, drawn from the item's left edge 3 pixels down
        ' in the control's fore colour.
        strTyp = strTyp.Substring(2)

        Using brText As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(strTyp, e.Font, brText, e.Bounds.X, e.Bounds.Y + 3)
        End Using

    End Sub

    Private Sub Button_Combo_ProfilType_Click(sender As System.Object, e As System.EventArgs) Handles Button_Combo_ProfilType.Click

        With ComboBox_ProfileType

            ' The list is only ever opened here, so a click while it is open leaves it open.
            If .DroppedDown = False Then
                .DroppedDown = True
            End If

        End With

        ' Focus moves to Button_Focus after each click, so the clicked button does not keep it.
        Button_Focus.Focus()

    End Sub

    Private Sub RadioButton_P1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_P1.CheckedChanged

        ' CheckedChanged fires on unchecking too, so position 2 is recorded whenever P1 loses its
        ' check, with no separate P2 handler needed.
        If RadioButton_P1.Checked = True Then
            iBelt_BP_Manager_ProfPos = 1
        Else
            iBelt_BP_Manager_ProfPos = 2
        End If

    End Sub

    Private Sub TextBox_ax_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_ax.KeyPress

        Dim strText As String ' Quelltext

        With TextBox_ax

            Select Case Asc(e.KeyChar)

                ' Both comma (44) and period (46) insert a period, and only one is allowed. An
                ' empty box gets "0." instead. The period goes in at the caret, and the key itself
                ' is always swallowed.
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

                ' Zero is refused only when the box holds exactly "0", which blocks "00"; "0" then
                ' "5" still gives "05", which Leave turns into "5".
                Case 48 'Null
                    strText = .Text
                    If strText.IndexOf("0") = 0 And strText.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                    'Gültige Eingabe (Nur Zahlen von 1 - 9)
                Case 8
                    'Backspace
                Case Else
                    ' Every other key, including minus, letters and Enter, is swallowed.
                    e.Handled = True
            End Select

        End With

    End Sub

    Private Sub TextBox_ax_Leave(sender As Object, e As System.EventArgs) Handles TextBox_ax.Leave

        With TextBox_ax

            ' On leaving, empty text or a zero value becomes "0"; Val reads only a leading number,
            ' so "abc" also becomes "0". A leading period gets a zero (".5" to "0.5"), and a
            ' trailing one is dropped ("3." to "3").
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If

            ' Val always reads a period as the decimal separator, but Decimal.ToString follows the
            ' current culture and may write a comma, so it is swapped back. Example: "007.50"
            ' gives 7.5, shown as "7.5".
            Dim dummy As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(dummy.ToString, ",", ".")

        End With

    End Sub

    Private Sub RadioButton_PQ1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PQ1.CheckedChanged

        ' Each of the three layout handlers ignores the uncheck event, so Berechnung runs once per
        ' switch, for the newly checked button.
        If RadioButton_PQ1.Checked = True Then

            ' Layout 1 fixes the count at "1" and locks both boxes before Berechnung runs.
            iBelt_BP_Manager_ProfQuer = 1
            TextBox_Stck_quer.Text = "1"
            TextBox_Stck_quer.Enabled = False
            TextBox_ax.Enabled = False

            Berechnung()

        End If

    End Sub

    Private Sub RadioButton_PQ2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PQ2.CheckedChanged

        If RadioButton_PQ2.Checked = True Then

            ' Layout 2 opens both the count and TextBox_ax.
            iBelt_BP_Manager_ProfQuer = 2
            TextBox_Stck_quer.Enabled = True
            TextBox_ax.Enabled = True

            Berechnung()

        End If

    End Sub

    Private Sub RadioButton_PQ3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_PQ3.CheckedChanged

        If RadioButton_PQ3.Checked = True Then

            ' Layout 3 opens the count but keeps TextBox_ax locked.
            iBelt_BP_Manager_ProfQuer = 3
            TextBox_Stck_quer.Enabled = True
            TextBox_ax.Enabled = False

            Berechnung()

        End If

    End Sub

    Private Sub Button_Warning_L_Click(sender As Object, e As System.EventArgs) Handles Button_Warning_L.Click

        Button_Focus.Focus()

        ' The flag is cleared before the modal dialog opens, so a true value left from an earlier
        ' session cannot trigger an update; it and iBP_Manager_CBL_selected are read only after
        ' ShowDialog returns.
        bBP_Manager_CBL_changed = False
        Dim frm_cbc_change_beltlength_Point As New Point

        ' The form's Location is in screen coordinates, and the panel tops are offsets within
        ' their parents, so the dialog opens 7 pixels right of this form's left edge and 57 pixels
        ' below the summed panel offsets.
        With frm_cbc_change_beltlength_Point
            .X = Me.Location.X + 7
            .Y = Me.Location.Y + Panel_BP_Results.Top + Panel_BeltLength.Top + 57
        End With

        frm_cbc_change_beltlength.Location = frm_cbc_change_beltlength_Point
        frm_cbc_change_beltlength.ShowDialog()

        If bBP_Manager_CBL_changed = True Then

            ' A selection of 1 takes L1; any other value, including 0, takes L2.
            Select Case iBP_Manager_CBL_selected
                Case 1
                    dBP_Manager_BeltLength = dBP_Manager_L1
                Case Else
                    dBP_Manager_BeltLength = dBP_Manager_L2
            End Select

            ' The length is turned into text in the current culture, and commas become periods so
            ' the belt form's box uses a period; the label then mirrors that text.
            frm_cbc_belt.TextBox_BeltLength.Text = Replace(dBP_Manager_BeltLength, ",", ".")
            Label_Belt_Result_L.Text = frm_cbc_belt.TextBox_BeltLength.Text

            ' Equate_Manager runs before Berechnung, so the recalculation follows whatever it has
            ' updated.
            Equate_Manager()
            Berechnung()

        End If
    End Sub

End Class
