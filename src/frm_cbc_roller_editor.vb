''' <summary>
''' Edits one roller record held as 15 string fields in shared arrays: on load it lays out the form,
''' sets captions, and fills the controls from sRollers_Editor_Data_Temp, which is copied from the
''' selected row of sRollers_RollerField in edit mode or filled with defaults for a new row.
''' Berechnung parses and validates the four numeric boxes, computes speed, maximum speed and total
''' mass into shared fields, and sets bRollers_Editor_CalcSuccess. Accept runs Berechnung and, only
''' when it succeeds, writes the fields back into sRollers_RollerField at iRollers_Roller_Index and
''' sets bRollers_Editor_DataChanged for the caller. The four numeric text boxes share identical
''' keystroke filters and leave handlers that keep their text in a dot-decimal form that Val can
''' read.
''' </summary>
Public Class frm_cbc_roller_editor

    Private Sub frm_cbc_roller_editor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The scaling mode is replaced only when element 1 of iASM_Other is 1, and the new mode
        ' comes from element 0.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)

        ' The button bar sits 1 pixel below Panel_RE, and the client area is sized to fit it, e.g.
        ' a panel with Top 40 and Height 300 puts the bar at 341 and makes the client height 384.
        Panel_Buttonbar.Top = Panel_RE.Top + Panel_RE.Height + 1
        Me.ClientSize = New Size(Panel_RE.Width + 4, Panel_Buttonbar.Top + 43)
        ' Both buttons are right-aligned from the client width, e.g. a width of 604 puts Accept at
        ' 355 and Cancel at 477.
        btn_Accept.Left = Me.ClientSize.Width - 123 * 2 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 * 1 - 3


        Language_Set()
        ShowData_RE()
        ' Cleared after the controls are filled so that only a successful Accept reports a change.
        bRollers_Editor_DataChanged = False

        Dim TSS As New TabStopSorter(Me, Nothing)
    End Sub

    Private Sub frm_cbc_roller_editor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If
        ' Enter recalculates without closing; this only reaches the form while KeyPreview is on,
        ' which the remarks box switches off.
        If e.KeyCode = Keys.Enter Then
            Berechnung()
        End If
    End Sub

    Private Sub Language_Set()
        Text = sLX_General(1)

        ' Mode 2 is edit; any other value is treated as a new record, matching ShowData_RE.
        Select Case iRollers_Editor_Mode
            Case 2
                lbl_Head.Text = sLX_Roller_Editor(2)
            Case Else
                lbl_Head.Text = sLX_Roller_Editor(1)
        End Select

        Label_RE.Text = sLX_Roller_Editor(3)
        Label_Pos.Text = sLX_Roller_Editor(4)
        Label_Stck.Text = sLX_Roller_Editor(5)
        Label_Herst.Text = sLX_Roller_Editor(6)
        Label_Bez.Text = sLX_Roller_Editor(7)
        Label_dR.Text = sLX_Roller_Editor(8)
        Label_Beta.Text = sLX_Roller_Editor(9)
        Label_mE.Text = sLX_Roller_Editor(10)
        Label_mG.Text = sLX_Roller_Editor(11)
        RadioButton_C1.Text = sLX_Roller_Editor(12)
        RadioButton_C2.Text = sLX_Roller_Editor(13)
        Label_Usage.Text = sLX_Roller_Editor(14)
        Label_Bem.Text = sLX_Roller_Editor(15)
        Label_Result.Text = sLX_Roller_Editor(16)
        Label_RPM.Text = sLX_Roller_Editor(17)
        Label_RPM_max.Text = sLX_Roller_Editor(18)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)

    End Sub

    Private Sub ShowData_RE()
        Select Case iRollers_Editor_Mode
            Case 2 'Edit
                ' Edit mode copies all 15 columns of the selected row into the working array, so
                ' Cancel leaves the row itself untouched.
                For i = 0 To 14
                    sRollers_Editor_Data_Temp(i) = sRollers_RollerField(iRollers_Roller_Index, i)
                Next

            Case Else 'New
                ' A new record takes the slot after the last one, e.g. with 3 rollers it gets
                ' index 4 and position "4"; the roller count itself is not changed here.
                iRollers_Roller_Index = iRollers_Roller_Anz + 1

                sRollers_Editor_Data_Temp(0) = iRollers_Roller_Index.ToString
                sRollers_Editor_Data_Temp(1) = (iRollers_Roller_Anz + 1).ToString
                sRollers_Editor_Data_Temp(2) = "1"
                sRollers_Editor_Data_Temp(3) = "-"
                sRollers_Editor_Data_Temp(4) = "-"
                sRollers_Editor_Data_Temp(5) = "0"
                sRollers_Editor_Data_Temp(6) = "0"
                sRollers_Editor_Data_Temp(7) = "0"
                sRollers_Editor_Data_Temp(8) = "0"
                ' The new record defaults to the first radio option and to usage 1, the first
                ' combo entry.
                sRollers_Editor_Data_Temp(9) = "true"
                sRollers_Editor_Data_Temp(10) = "false"
                sRollers_Editor_Data_Temp(11) = "1"
                sRollers_Editor_Data_Temp(12) = "0"
                sRollers_Editor_Data_Temp(13) = "0"
                sRollers_Editor_Data_Temp(14) = "-"
        End Select

        TextBox_Pos.Text = sRollers_Editor_Data_Temp(1)
        TextBox_Stck.Text = sRollers_Editor_Data_Temp(2)
        TextBox_Herst.Text = sRollers_Editor_Data_Temp(3)
        TextBox_Bez.Text = sRollers_Editor_Data_Temp(4)
        ' Stored numbers may carry a comma decimal separator, and they are shown with a dot so
        ' that the keystroke filters and Val treat them alike.
        TextBox_dR.Text = Replace(sRollers_Editor_Data_Temp(5), ",", ".")
        TextBox_Beta.Text = Replace(sRollers_Editor_Data_Temp(6), ",", ".")
        TextBox_mE.Text = Replace(sRollers_Editor_Data_Temp(7), ",", ".")

        ' Val reads only a dot as the decimal point, so "12,5" becomes "12.5" and then 12.5,
        ' whereas without the Replace it would give 12.
        dRollers_Editor_mG = Val(Replace(sRollers_Editor_Data_Temp(8), ",", "."))
        ' Results are rounded to iRollers_Dec places and formatted with the invariant culture, so
        ' they always show a dot.
        Label_Result_mG.Text = Math.Round(dRollers_Editor_mG, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        ' Only field 9 is read; when it is false the second option is checked and field 10 is
        ' ignored.
        If CBool(sRollers_Editor_Data_Temp(9)) = True Then
            RadioButton_C1.Checked = True
        Else
            RadioButton_C2.Checked = True
        End If

        ' Setting SelectedIndex inside raises SelectedIndexChanged, which fills Label_Combo_Usage.
        Fill_ComboBox_Usage()

        dRollers_Editor_RPM = Val(Replace(sRollers_Editor_Data_Temp(12), ",", "."))
        Label_Result_RPM.Text = Math.Round(dRollers_Editor_RPM, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        dRollers_Editor_RPM_max = Val(Replace(sRollers_Editor_Data_Temp(13), ",", "."))
        Label_Result_RPM_max.Text = Math.Round(dRollers_Editor_RPM_max, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        ' Remarks are stored on one line with " | " between lines; this reverses the joining done
        ' in btn_Accept_Click.
        Dim s As String = Replace(sRollers_Editor_Data_Temp(14), " | ", vbCrLf)
        TextBox_Bem.Text = s
    End Sub

    Private Sub Fill_ComboBox_Usage()
        With ComboBox_Usage
            .Items.Clear()

            ' Item i is type text i, so the stored usage is 1-based: usage 1 selects index 0, and
            ' a stored 0 gives -1, which leaves nothing selected.
            For i = 1 To iRollers_Usage_Count
                .Items.Add(sLX_Roller_Types(i))
            Next

            .SelectedIndex = Val(sRollers_Editor_Data_Temp(11)) - 1
        End With
    End Sub

    Private Sub ComboBox_Usage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Usage.SelectedIndexChanged
        ' Reads the same 1-based text table as the items, so a selection of -1 reads element 0.
        Label_Combo_Usage.Text = sLX_Roller_Types(ComboBox_Usage.SelectedIndex + 1)
    End Sub

    Private Sub ComboBox_Usage_DrawItem(sender As Object, e As Windows.Forms.DrawItemEventArgs) Handles ComboBox_Usage.DrawItem
        ' An index of -1 comes when there is no item to draw, such as for the edit portion with
        ' nothing selected.
        If e.Index < 0 Then Exit Sub
        Dim ComboText As String = ComboBox_Usage.Items(e.Index)
        Dim BackColor, ForeColor As Color

        If CBool(e.State And DrawItemState.HotLight) Or CBool(e.State And DrawItemState.Selected) Then
            e.DrawBackground()
        Else
            ' Unselected rows are striped: even indices get a grey-blue fill and odd indices
            ' WhiteSmoke, while hot or selected rows use the system highlight from DrawBackground.
            BackColor = IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke)
            Using oBackBrush As New SolidBrush(BackColor)
                e.Graphics.FillRectangle(oBackBrush, e.Bounds)
            End Using
        End If

        Using oForeBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(ComboText, e.Font, oForeBrush, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    Private Sub Button_Combo_Usage_Click(sender As Object, e As EventArgs) Handles Button_Combo_Usage.Click
        With ComboBox_Usage
            ' Opens the list only when it is closed, then moves focus to Button_Focus.
            If .DroppedDown = False Then .DroppedDown = True
        End With

        Button_Focus.Focus()
    End Sub


    Private Sub Berechnung()
        ' Reset first, so any exit through InputError leaves the flag false for btn_Accept_Click.
        bRollers_Editor_CalcSuccess = False

        ' Val returns 0 for empty or non-numeric text, so a blank box fails the zero checks below.
        dRollers_Editor_Stck = Val(Replace(TextBox_Stck.Text, ",", "."))
        dRollers_Editor_dR = Val(Replace(TextBox_dR.Text, ",", "."))
        dRollers_Editor_Beta = Val(Replace(TextBox_Beta.Text, ",", "."))
        dRollers_Editor_mE = Val(Replace(TextBox_mE.Text, ",", "."))

        Dim iFehler As Integer = 0

        ' Checks run in a fixed order (quantity, dR, mE, Beta), and only the first failure is
        ' reported.
        If dRollers_Editor_Stck = 0 Then
            iFehler = 1
            GoTo InputError
        End If

        If dRollers_Editor_dR = 0 Then
            iFehler = 3
            GoTo InputError
        End If

        If dRollers_Editor_mE = 0 Then
            iFehler = 2
            GoTo InputError
        End If

        ' For Beta only the upper bound is checked, so 0 is accepted.
        If dRollers_Editor_Beta >= 360 Then
            iFehler = 4
            GoTo InputError
        End If


        ' When no maximum drive speed is set (zero), the maximum speed is simply the normal speed.
        dRollers_Editor_RPM = dRollerCalc_RPM(dRollers_Editor_dR, dCBC_Drive_v)
        If dCBC_Drive_v_max = 0 Then
            dRollers_Editor_RPM_max = dRollers_Editor_RPM
        Else
            dRollers_Editor_RPM_max = dRollerCalc_RPM(dRollers_Editor_dR, dCBC_Drive_v_max)
        End If

        ' Total mass is quantity times unit mass, e.g. 4 × 2.5 = 10.
        dRollers_Editor_mG = dRollers_Editor_Stck * dRollers_Editor_mE

        Label_Result_RPM.Text = Math.Round(dRollers_Editor_RPM, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_RPM_max.Text = Math.Round(dRollers_Editor_RPM_max, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_mG.Text = Math.Round(dRollers_Editor_mG, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        bRollers_Editor_CalcSuccess = True

        Exit Sub

' Each error code focuses and selects its own box so the user can retype it at once; code 2 is mE
' and code 3 is dR, which is not their checking order.
InputError:

        Select Case iFehler
            Case 1
                TextBox_Stck.Focus()
                TextBox_Stck.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 2
                TextBox_mE.Focus()
                TextBox_mE.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 3
                TextBox_dR.Focus()
                TextBox_dR.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 4
                TextBox_Beta.Focus()
                TextBox_Beta.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select
    End Sub

    Private Sub TextBox_Bem_Enter(sender As Object, e As EventArgs) Handles TextBox_Bem.Enter
        ' While the remarks box has focus, Enter inserts a line break instead of triggering
        ' Berechnung; the Leave handler restores the preview.
        Me.KeyPreview = False
    End Sub

    Private Sub TextBox_Bem_Leave(sender As Object, e As EventArgs) Handles TextBox_Bem.Leave
        Me.KeyPreview = True
    End Sub

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ' Nothing is copied back, so the shared row keeps its previous values.
        bRollers_Editor_DataChanged = False
        Me.Close()
    End Sub

    Private Sub btn_Accept_Click(sender As Object, e As EventArgs) Handles btn_Accept.Click
        Berechnung()

        ' On invalid input the form stays open, and the message box from Berechnung has already
        ' been shown.
        If bRollers_Editor_CalcSuccess = False Then Exit Sub

        sRollers_Editor_Data_Temp(1) = TextBox_Pos.Text
        ' Double.ToString uses the current culture and may produce a comma, which ShowData_RE
        ' converts back when the record is shown again.
        sRollers_Editor_Data_Temp(2) = dRollers_Editor_Stck.ToString
        sRollers_Editor_Data_Temp(3) = TextBox_Herst.Text
        sRollers_Editor_Data_Temp(4) = TextBox_Bez.Text
        sRollers_Editor_Data_Temp(5) = dRollers_Editor_dR.ToString
        sRollers_Editor_Data_Temp(6) = dRollers_Editor_Beta.ToString
        sRollers_Editor_Data_Temp(7) = dRollers_Editor_mE.ToString
        sRollers_Editor_Data_Temp(8) = dRollers_Editor_mG.ToString
        ' CStr gives "True" or "False", which CBool in ShowData_RE reads back.
        sRollers_Editor_Data_Temp(9) = CStr(RadioButton_C1.Checked)
        sRollers_Editor_Data_Temp(10) = CStr(RadioButton_C2.Checked)
        ' Stored 1-based; with no selection this stores "0".
        sRollers_Editor_Data_Temp(11) = (ComboBox_Usage.SelectedIndex + 1).ToString
        sRollers_Editor_Data_Temp(12) = dRollers_Editor_RPM.ToString
        sRollers_Editor_Data_Temp(13) = dRollers_Editor_RPM_max.ToString

        ' Line feeds are dropped and carriage returns become " | ", so "a" CR LF "b" becomes "a |
        ' b".
        Dim s As String = Replace(TextBox_Bem.Text, vbLf, "")
        s = Replace(s, vbCr, " | ")              ' TrennZeichen: " | "
        sRollers_Editor_Data_Temp(14) = Trim(s)

        ' Field 0 (the index) is copied back unchanged; empty text in fields 1, 3, 4 and 14
        ' becomes "-", the same placeholder a new record starts with.
        For i = 0 To 14
            Select Case i
                Case 1, 3, 4, 14
                    If sRollers_Editor_Data_Temp(i) = "" Then sRollers_Editor_Data_Temp(i) = "-"
            End Select

            sRollers_RollerField(iRollers_Roller_Index, i) = sRollers_Editor_Data_Temp(i)
        Next

        ' Tells the caller that the row at iRollers_Roller_Index was written.
        bRollers_Editor_DataChanged = True

        Me.Close()
    End Sub

    Private Sub btn_Calc_Click(sender As Object, e As EventArgs) Handles btn_Calc.Click
        Berechnung()
    End Sub

    Private Sub TextBox_Stck_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Stck.KeyPress
        With TextBox_Stck
            ' Character codes: 44 and 46 (comma and period) both insert a single ".", a second one
            ' is dropped, and an empty box gets "0."; 48 ("0") is refused when the text is exactly
            ' "0"; digits 1 to 9 and backspace (8) pass, and every other key is swallowed.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim s As String = .Text
                    If s.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                    If s.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim s As String = .Text
                    If s.IndexOf("0") = 0 And s.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57    ' Numerische Eingabe (1 bis 9)
                    'Akzeptieren
                Case 8
                    'Akzeptieren
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_Stck_Leave(sender As Object, e As EventArgs) Handles TextBox_Stck.Leave
        With TextBox_Stck
            ' Empty or zero text becomes "0", a leading dot gains a "0", and a trailing dot is cut
            ' off.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If

            Dim dWert As Decimal
            ' Round-trips through a number to drop redundant digits, e.g. "007.50" becomes 7.5 and
            ' then "7.5"; the Replace turns a culture comma back into a dot.
            dWert = Val(Replace(.Text, ",", "."))
            .Text = Replace(dWert.ToString, ",", ".")
        End With
    End Sub

    Private Sub TextBox_dR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_dR.KeyPress
        With TextBox_dR
            ' Same keystroke filter as TextBox_Stck_KeyPress.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim s As String = .Text
                    If s.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                    If s.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim s As String = .Text
                    If s.IndexOf("0") = 0 And s.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57    ' Numerische Eingabe (1 bis 9)
                    'Akzeptieren
                Case 8
                    'Akzeptieren
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_dR_Leave(sender As Object, e As EventArgs) Handles TextBox_dR.Leave
        With TextBox_dR
            ' Same normalisation as TextBox_Stck_Leave.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If

            Dim dWert As Decimal
            dWert = Val(Replace(.Text, ",", "."))
            .Text = Replace(dWert.ToString, ",", ".")
        End With
    End Sub

    Private Sub TextBox_Beta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Beta.KeyPress
        With TextBox_Beta
            ' Same keystroke filter as TextBox_Stck_KeyPress.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim s As String = .Text
                    If s.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                    If s.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim s As String = .Text
                    If s.IndexOf("0") = 0 And s.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57    ' Numerische Eingabe (1 bis 9)
                    'Akzeptieren
                Case 8
                    'Akzeptieren
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_Beta_Leave(sender As Object, e As EventArgs) Handles TextBox_Beta.Leave
        With TextBox_Beta
            ' Same normalisation as TextBox_Stck_Leave.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If

            Dim dWert As Decimal
            dWert = Val(Replace(.Text, ",", "."))
            .Text = Replace(dWert.ToString, ",", ".")
        End With
    End Sub

    Private Sub TextBox_mE_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_mE.KeyPress
        With TextBox_mE
            ' Same keystroke filter as TextBox_Stck_KeyPress.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim s As String = .Text
                    If s.IndexOf(".") > -1 Then
                        e.Handled = True
                        Exit Sub
                    End If

                    If s.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    Dim s As String = .Text
                    If s.IndexOf("0") = 0 And s.Length = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57    ' Numerische Eingabe (1 bis 9)
                    'Akzeptieren
                Case 8
                    'Akzeptieren
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_mE_Leave(sender As Object, e As EventArgs) Handles TextBox_mE.Leave
        With TextBox_mE
            ' Same normalisation as TextBox_Stck_Leave.
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If

            Dim dWert As Decimal
            dWert = Val(Replace(.Text, ",", "."))
            .Text = Replace(dWert.ToString, ",", ".")
        End With
    End Sub

End Class
