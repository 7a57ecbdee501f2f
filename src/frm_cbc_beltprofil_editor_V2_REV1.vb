Option Explicit On

Partial Public Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Key filter for the minimum temperature: digits, backspace, one decimal point and a single
    ''' leading minus. Every other key is swallowed, other control keys included. Key codes: 44 ",",
    ''' 46 ".", 48 "0", 49 to 57 "1" to "9", 8 backspace, 45 "-".
    ''' </summary>
    Private Sub TextBox_Tmin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmin.KeyPress

        Dim tb As TextBox = TextBox_Tmin
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            ' Both "," and "." insert a "." at the caret, replacing any selected text. The
            ' pressed key itself is suppressed, so the field only ever holds a point. An empty
            ' field gets "0." so the value never starts with the separator.
            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                ' This only blocks a second zero when the text is exactly "0". "05" can still be
                ' typed and is reduced to "5" on Leave.
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                ' *************************
                ' minus
                If ml = 45 Then

                    ' get the actual field text
                    s1 = tb.Text
                    ' On an empty field the minus is not handled here, so the typed "-" goes in as
                    ' a normal character.
                    If s1.Length > 0 Then

                        ' is a minus sign already inserted?
                        If s1.Substring(0, 1) = "-" Then
                            e.Handled = True
                            Exit Sub
                        End If

                        ' the cursor/selection MUST be at position 0
                        ' otherwise a minus sign can not be added
                        If tb.SelectionStart > 0 Then
                            ' The sign may only go in front, so a minus typed with the caret past
                            ' position 0 is dropped.
                            e.Handled = True
                            Exit Sub

                        ElseIf tb.SelectionStart = 0 And s1.Substring(0, 1) <> "-" Then
                            ' insert minus sign because cursor/selectionstart is at position 0
                            tb.Text = "-" & tb.Text
                            'remove the 0 after the - if necessary
                            If tb.Text.Length = 2 And tb.Text = "-0" Then
                                ' A field holding just "0" would become "-0". Dropping the zero
                                ' lets the user type "-5" rather than "-05". A bare "-" left
                                ' behind becomes "0" on Leave.
                                tb.Text = "-"
                            End If
                            ' Assigning Text puts the caret back at the start. Moving it past the
                            ' sign makes the next digit land after the minus, not in front of it.
                            tb.SelectionStart = 1
                            e.Handled = True
                            Exit Sub

                        ElseIf s1.Length > 1 And s1.Substring(0, 1) <> "-" Then
                            e.Handled = True
                        End If
                    End If
                Else
                    'any other character > reject
                    e.Handled = True
                End If

            End If
        End If

        tb = Nothing

    End Sub

    ''' <summary>
    ''' Tidies the text when focus leaves. Afterwards the field holds a plain number with "." as
    ''' separator, with no leading or trailing separator.
    ''' </summary>
    Private Sub TextBox_Tmin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmin.Leave

        Dim tb As TextBox = TextBox_Tmin
        Dim CN1 As Decimal

        ' *************************
        ' prevent errors
        If Len(tb.Text) = 0 Or Val(tb.Text) = 0 Then
            ' Val reads a lone "-" or "." as 0, so these end up as "0", like an empty field.
            tb.Text = "0"

            ' *************************
            ' add 0. to a starting comma
        ElseIf Mid(tb.Text, 1, 1) = "." Then
            tb.Text = "0" & tb.Text

        ElseIf Mid(tb.Text, 1, 2) = "-." Then
            ' Only the temperature fields can start with a minus, so only their Leave handlers
            ' need this case: "-.5" becomes "-0.5".
            tb.Text = Replace(tb.Text, "-.", "-0.")

            ' *************************
            ' remove last char if it is a comma
        ElseIf Len(tb.Text) > 1 Then
            If Mid(tb.Text, Len(tb.Text), 1) = "." Then
                ' A trailing separator is cut off: "12." becomes "12".
                tb.Text = Mid(tb.Text, 1, (Len(tb.Text) - 1))
            End If
        End If

        ' *************************
        ' normalize the number
        CN1 = CDec(Val(Replace(tb.Text, ",", ".")))
        ' Val only reads "." as a decimal point, so a comma is swapped first. CN1.ToString follows
        ' the current culture and may write a comma, which is turned back into a point. Example:
        ' "07.50" reads as 7.5 and is shown as "7.5".
        tb.Text = Replace(CN1.ToString, ",", ".")
        tb = Nothing

    End Sub

    ''' <summary>
    ''' Same filter as TextBox_Tmin_KeyPress, for the maximum temperature.
    ''' </summary>
    Private Sub TextBox_Tmax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Tmax.KeyPress

        Dim tb As TextBox = TextBox_Tmax
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                ' *************************
                ' minus
                If ml = 45 Then

                    ' get the actual field text
                    s1 = tb.Text
                    If s1.Length > 0 Then

                        ' is a minus sign already inserted?
                        If s1.Substring(0, 1) = "-" Then
                            e.Handled = True
                            Exit Sub
                        End If

                        ' the cursor/selection MUST be at position 0
                        ' otherwise a minus sign can not be added
                        If tb.SelectionStart > 0 Then
                            e.Handled = True
                            Exit Sub

                        ElseIf tb.SelectionStart = 0 And s1.Substring(0, 1) <> "-" Then
                            ' insert minus sign because cursor/selectionstart is at position 0
                            tb.Text = "-" & tb.Text
                            'remove the 0 after the - if necessary
                            If tb.Text.Length = 2 And tb.Text = "-0" Then
                                tb.Text = "-"
                            End If
                            tb.SelectionStart = 1
                            e.Handled = True
                            Exit Sub

                        ElseIf s1.Length > 1 And s1.Substring(0, 1) <> "-" Then
                            e.Handled = True
                        End If
                    End If
                Else
                    'any other character > reject
                    e.Handled = True
                End If

            End If
        End If

        tb = Nothing

    End Sub

    ''' <summary>
    ''' Same clean-up as TextBox_Tmin_Leave, for the maximum temperature.
    ''' </summary>
    Private Sub TextBox_Tmax_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Tmax.Leave

        Dim tb As TextBox = TextBox_Tmax
        Dim CN1 As Decimal

        ' *************************
        ' prevent errors
        If Len(tb.Text) = 0 Or Val(tb.Text) = 0 Then
            tb.Text = "0"

            ' *************************
            ' add 0. to a starting comma
        ElseIf Mid(tb.Text, 1, 1) = "." Then
            tb.Text = "0" & tb.Text

        ElseIf Mid(tb.Text, 1, 2) = "-." Then
            tb.Text = Replace(tb.Text, "-.", "-0.")

            ' *************************
            ' remove last char if it is a comma
        ElseIf Len(tb.Text) > 1 Then
            If Mid(tb.Text, Len(tb.Text), 1) = "." Then
                tb.Text = Mid(tb.Text, 1, (Len(tb.Text) - 1))
            End If
        End If

        ' *************************
        ' normalize the number
        CN1 = CDec(Val(Replace(tb.Text, ",", ".")))
        tb.Text = Replace(CN1.ToString, ",", ".")
        tb = Nothing

    End Sub

    ''' <summary>
    ''' Same filter as the temperature fields but without the minus branch, so this value cannot be
    ''' negative.
    ''' </summary>
    Private Sub TextBox_HT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_HT.KeyPress
        Dim tb As TextBox = TextBox_HT
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                'any other character > reject
                e.Handled = True

            End If
        End If

        tb = Nothing
    End Sub

    ''' <summary>
    ''' Same clean-up as the temperature fields, without the "-." case.
    ''' </summary>
    Private Sub TextBox_HT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_HT.Leave
        Dim tb As TextBox = TextBox_HT
        Dim CN1 As Decimal

        ' *************************
        ' prevent errors
        If Len(tb.Text) = 0 Or Val(tb.Text) = 0 Then
            tb.Text = "0"

            ' *************************
            ' add 0. to a starting comma
        ElseIf Mid(tb.Text, 1, 1) = "." Then
            tb.Text = "0" & tb.Text

            ' *************************
            ' remove last char if it is a comma
        ElseIf Len(tb.Text) > 1 Then
            If Mid(tb.Text, Len(tb.Text), 1) = "." Then
                tb.Text = Mid(tb.Text, 1, (Len(tb.Text) - 1))
            End If
        End If

        ' *************************
        ' normalize the number
        CN1 = CDec(Val(Replace(tb.Text, ",", ".")))
        tb.Text = Replace(CN1.ToString, ",", ".")
        tb = Nothing

    End Sub

    ''' <summary>
    ''' Cancel writes nothing to sBP_Editor_Data_Temp, so the record keeps its previous values.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        bBP_Editor_Data_Changed = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure. Nothing is written to
    ''' sBP_Editor_Data_Temp until all of them pass. Val treats empty or unreadable text as 0, so "=
    ''' 0" also catches blank fields.
    ''' </summary>
    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click
        Dim iFehler As Integer = 0
        Dim sTemp As String = ""

        iFehler = 0

        ' **************************************************
        ' CHECK DATA
        ' **************************************************
        If Me.TextBox_Herst.Text.Length = 0 Then
            iFehler = 4
            GoTo Err_CONTROL
        End If

        If Me.TextBox_Bez.Text.Length = 0 Then
            iFehler = 5
            GoTo Err_CONTROL
        ElseIf Me.TextBox_Bez.Text = "-" Then
            iFehler = 5
            GoTo Err_CONTROL
        End If

        If Me.CheckBox_TP.Checked = True Then
            ' The value is only required while CheckBox_TP is ticked. Unticked, it may stay 0.
            If Val(Me.TextBox_dT_min_TP.Text) = 0 Then
                iFehler = 21
                GoTo Err_CONTROL
            End If
        End If

        If Me.CheckBox_LP.Checked = True Then
            If Val(Me.TextBox_dT_min_LP.Text) = 0 Then
                iFehler = 23
                GoTo Err_CONTROL
            End If
        End If

        If Val(Me.TextBox_d2min.Text) = 0 Then
            iFehler = 39
            GoTo Err_CONTROL
        End If

        ' RadioButton_P0 requires TextBox_kgm, and RadioButton_P1 requires both TextBox_mE and
        ' TextBox_L. The fields of the other choice are not checked.
        If Me.RadioButton_P0.Checked = True Then
            If Val(Me.TextBox_kgm.Text) = 0 Then
                iFehler = 18
                GoTo Err_CONTROL
            End If
        End If

        If Me.RadioButton_P1.Checked = True Then
            If Val(Me.TextBox_mE.Text) = 0 Then
                iFehler = 19
                GoTo Err_CONTROL
            End If

            If Val(Me.TextBox_L.Text) = 0 Then
                iFehler = 41
                GoTo Err_CONTROL
            End If
        End If

        ' Only an upper limit is needed here, because the key filter for TextBox_HT allows no
        ' minus sign.
        If Val(Me.TextBox_HT.Text) > 100 Then
            iFehler = 27
            GoTo Err_CONTROL
        End If

        ' Nothing below absolute zero (-273.15 °C) is accepted.
        If Val(Me.TextBox_Tmin.Text) < -273.15 Then
            iFehler = 25
            GoTo Err_CONTROL
        End If


        ' Equal limits pass. Only a Tmax below Tmin is refused.
        If Val(Me.TextBox_Tmax.Text) < Val(Me.TextBox_Tmin.Text) Then
            iFehler = 26
            GoTo Err_CONTROL
        End If


        ' **************************************************
        ' SAVE DATA
        ' **************************************************
        If Me.CheckBox_TP.Checked = True Then
            sBP_Editor_Data_Temp(2) = "1"
        Else
            sBP_Editor_Data_Temp(2) = "0"
        End If

        If Me.CheckBox_LP.Checked = True Then
            sBP_Editor_Data_Temp(3) = "1"
        Else
            sBP_Editor_Data_Temp(3) = "0"
        End If

        sBP_Editor_Data_Temp(4) = Me.TextBox_Herst.Text

        ' Name, dimension and remark go to separate slots per language. "en" fills 6, 12 and 33;
        ' any other language fills 5, 11 and 32. The slots of the other language are left as they
        ' were.
        Select Case sLanguage
            Case "en"
                sBP_Editor_Data_Temp(6) = Me.TextBox_Bez.Text
                sBP_Editor_Data_Temp(12) = Replace(Me.TextBox_Abm.Text, ".", ",")

                'FEHLER 1.02: CRLF LÖSCHEN VON MULTI_LINE
                sTemp = Replace(Me.TextBox_Bem.Text, vbLf, "") 'LÖSCHEN - LINE FEED
                ' The remark is flattened to one line. LF is dropped and each CR becomes " | ", so
                ' "a" CR LF "b" is stored as "a | b".
                sTemp = Replace(sTemp, vbCr, " | ") 'ERSETZEN - CARRIAGE RETURN
                ' Trim removes the padding that a trailing line break leaves, e.g. "a | " becomes
                ' "a |".
                sBP_Editor_Data_Temp(33) = Trim(sTemp)

            Case Else
                sBP_Editor_Data_Temp(5) = Me.TextBox_Bez.Text
                sBP_Editor_Data_Temp(11) = Replace(Me.TextBox_Abm.Text, ".", ",")

                'FEHLER 1.02: CRLF LÖSCHEN VON MULTI_LINE
                sTemp = Replace(Me.TextBox_Bem.Text, vbLf, "") 'LÖSCHEN - LINE FEED
                sTemp = Replace(sTemp, vbCr, " | ") 'ERSETZEN - CARRIAGE RETURN
                sBP_Editor_Data_Temp(32) = Trim(sTemp)

        End Select

        ' Slots 7, 8, 13, 14, 34, 35 and 42 to 45 are not edited here and are always reset to "-".
        sBP_Editor_Data_Temp(7) = "-"
        sBP_Editor_Data_Temp(8) = "-"
        ' The record holds numbers with a comma as decimal separator, while the fields show a
        ' point.
        sBP_Editor_Data_Temp(9) = Replace(Me.TextBox_B.Text, ".", ",")
        sBP_Editor_Data_Temp(10) = Replace(Me.TextBox_H.Text, ".", ",")
        sBP_Editor_Data_Temp(13) = "-"
        sBP_Editor_Data_Temp(14) = "-"
        sBP_Editor_Data_Temp(15) = Replace(Me.TextBox_RAmin.Text, ".", ",")
        sBP_Editor_Data_Temp(16) = Me.Label_Combo_Color.Text
        ' SelectedIndex is stored as a number and is -1 when nothing is selected. Slot 16 keeps
        ' the label text beside it.
        sBP_Editor_Data_Temp(17) = CStr(Me.ComboBox_Color.SelectedIndex)
        sBP_Editor_Data_Temp(18) = Replace(Me.TextBox_kgm.Text, ".", ",")
        sBP_Editor_Data_Temp(19) = Replace(Me.TextBox_mE.Text, ".", ",")
        sBP_Editor_Data_Temp(20) = Replace(Me.TextBox_amin_TP.Text, ".", ",")
        sBP_Editor_Data_Temp(21) = Replace(Me.TextBox_dT_min_TP.Text, ".", ",")
        sBP_Editor_Data_Temp(22) = Replace(Me.TextBox_amin_LP.Text, ".", ",")
        sBP_Editor_Data_Temp(23) = Replace(Me.TextBox_dT_min_LP.Text, ".", ",")
        sBP_Editor_Data_Temp(24) = Replace(Me.TextBox_dL_min_LP.Text, ".", ",")
        sBP_Editor_Data_Temp(25) = Replace(Me.TextBox_Tmin.Text, ".", ",")
        sBP_Editor_Data_Temp(26) = Replace(Me.TextBox_Tmax.Text, ".", ",")
        sBP_Editor_Data_Temp(27) = Replace(Me.TextBox_HT.Text, ".", ",")

        If Me.CheckBox_EC.Checked = True Then
            sBP_Editor_Data_Temp(28) = "1"
        Else
            sBP_Editor_Data_Temp(28) = "0"
        End If

        If Me.CheckBox_FDA.Checked = True Then
            sBP_Editor_Data_Temp(29) = "1"
        Else
            sBP_Editor_Data_Temp(29) = "0"
        End If

        If Me.CheckBox_Halal.Checked = True Then
            sBP_Editor_Data_Temp(30) = "1"
        Else
            sBP_Editor_Data_Temp(30) = "0"
        End If

        sBP_Editor_Data_Temp(31) = Me.ComboBox_ProfileType.SelectedIndex.ToString
        sBP_Editor_Data_Temp(34) = "-"
        sBP_Editor_Data_Temp(35) = "-"
        sBP_Editor_Data_Temp(36) = Replace(Me.TextBox_S.Text, ".", ",")
        sBP_Editor_Data_Temp(37) = Replace(Me.TextBox_T.Text, ".", ",")
        sBP_Editor_Data_Temp(38) = Replace(Me.TextBox_P.Text, ".", ",")
        sBP_Editor_Data_Temp(39) = Replace(Me.TextBox_d2min.Text, ".", ",")
        ' Any state other than RadioButton_P0 checked is stored as "1".
        If Me.RadioButton_P0.Checked = True Then
            sBP_Editor_Data_Temp(40) = "0"
        Else
            sBP_Editor_Data_Temp(40) = "1"
        End If
        sBP_Editor_Data_Temp(41) = Replace(Me.TextBox_L.Text, ".", ",")
        sBP_Editor_Data_Temp(42) = "-"
        sBP_Editor_Data_Temp(43) = "-"
        sBP_Editor_Data_Temp(44) = "-"
        sBP_Editor_Data_Temp(45) = "-"

        ' This is set only after every slot is written.
        bBP_Editor_Data_Changed = True '; CLOSE EDITOR


        ' Close does not leave this method. Execution runs on into Err_CONTROL, where iFehler is
        ' still 0 and matches no case, so no message follows a successful save. Every check must
        ' set a nonzero code before jumping there.
        Me.Close()


        ' **************************************************
        ' ERROR HANDLING
        ' **************************************************
Err_CONTROL:

        ' Each code equals the record slot of the field it blames (18 is TextBox_kgm, 39 is
        ' TextBox_d2min, 5 is the non-English name slot). The field gets focus and its text is
        ' selected before the message, so the user can retype straight after closing it.
        ' sLX_MSG(n, 2) is the prompt and sLX_MSG(n, 1) the title.
        Select Case iFehler
            Case 4  ' MSG 71: HERSTELLER MUSS VORHANDEN SEIN
                Me.TextBox_Herst.Focus()
                Me.TextBox_Herst.SelectAll()
                MsgBox(sLX_MSG(71, 2), MsgBoxStyle.Critical, sLX_MSG(71, 1))

            Case 5  ' MSG 72: PROFIL_BEZEICHNUNG MUSS VORHANDEN SEIN
                Me.TextBox_Bez.Focus()
                Me.TextBox_Bez.SelectAll()
                MsgBox(sLX_MSG(72, 2), MsgBoxStyle.Critical, sLX_MSG(72, 1))

            Case 18 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_kgm.Focus()
                Me.TextBox_kgm.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 19 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_mE.Focus()
                Me.TextBox_mE.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 21 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_dT_min_TP.Focus()
                Me.TextBox_dT_min_TP.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 23 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_dT_min_LP.Focus()
                Me.TextBox_dT_min_LP.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 25 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_Tmin.Focus()
                Me.TextBox_Tmin.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 26 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_Tmax.Focus()
                Me.TextBox_Tmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 27 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_HT.Focus()
                Me.TextBox_HT.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 39 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_d2min.Focus()
                Me.TextBox_d2min.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

            Case 41 ' MSG 70: UNGUELTIGER WERT
                Me.TextBox_L.Focus()
                Me.TextBox_L.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

        End Select

    End Sub

    ''' <summary>
    ''' Same filter as TextBox_HT_KeyPress. No minus is accepted.
    ''' </summary>
    Private Sub TextBox_d2min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_d2min.KeyPress
        Dim tb As TextBox = TextBox_d2min
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                'any other character > reject
                e.Handled = True

            End If
        End If

        tb = Nothing
    End Sub

    ''' <summary>
    ''' Same clean-up as TextBox_HT_Leave.
    ''' </summary>
    Private Sub TextBox_d2min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_d2min.Leave
        Dim tb As TextBox = TextBox_d2min
        Dim CN1 As Decimal

        ' *************************
        ' prevent errors
        If Len(tb.Text) = 0 Or Val(tb.Text) = 0 Then
            tb.Text = "0"

            ' *************************
            ' add 0. to a starting comma
        ElseIf Mid(tb.Text, 1, 1) = "." Then
            tb.Text = "0" & tb.Text

            ' *************************
            ' remove last char if it is a comma
        ElseIf Len(tb.Text) > 1 Then
            If Mid(tb.Text, Len(tb.Text), 1) = "." Then
                tb.Text = Mid(tb.Text, 1, (Len(tb.Text) - 1))
            End If
        End If

        ' *************************
        ' normalize the number
        CN1 = CDec(Val(Replace(tb.Text, ",", ".")))
        tb.Text = Replace(CN1.ToString, ",", ".")
        tb = Nothing

    End Sub

    ''' <summary>
    ''' Same filter as TextBox_HT_KeyPress. No minus is accepted.
    ''' </summary>
    Private Sub TextBox_S_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_S.KeyPress
        Dim tb As TextBox = TextBox_S
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                'any other character > reject
                e.Handled = True

            End If
        End If

        tb = Nothing
    End Sub

    ''' <summary>
    ''' Same clean-up as TextBox_HT_Leave.
    ''' </summary>
    Private Sub TextBox_S_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_S.Leave
        Dim tb As TextBox = TextBox_S
        Dim CN1 As Decimal

        ' *************************
        ' prevent errors
        If Len(tb.Text) = 0 Or Val(tb.Text) = 0 Then
            tb.Text = "0"

            ' *************************
            ' add 0. to a starting comma
        ElseIf Mid(tb.Text, 1, 1) = "." Then
            tb.Text = "0" & tb.Text

            ' *************************
            ' remove last char if it is a comma
        ElseIf Len(tb.Text) > 1 Then
            If Mid(tb.Text, Len(tb.Text), 1) = "." Then
                tb.Text = Mid(tb.Text, 1, (Len(tb.Text) - 1))
            End If
        End If

        ' *************************
        ' normalize the number
        CN1 = CDec(Val(Replace(tb.Text, ",", ".")))
        tb.Text = Replace(CN1.ToString, ",", ".")
        tb = Nothing

    End Sub

    ''' <summary>
    ''' Same filter as TextBox_HT_KeyPress. No minus is accepted.
    ''' </summary>
    Private Sub TextBox_T_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_T.KeyPress
        Dim tb As TextBox = TextBox_T
        Dim ml As Integer = Asc(e.KeyChar)
        Dim s1 As String

        ' *************************
        ' COMMA
        If ml = 44 Or ml = 46 Then

            ' get the actual field text
            s1 = tb.Text

            'set only one comma
            If s1.IndexOf(".") > -1 Then
                e.Handled = True
                Exit Sub
            End If

            If s1.Length = 0 Then
                'insert 0. if the first character is a comma
                tb.AppendText("0.")
                e.Handled = True
            Else
                tb.SelectedText = "."
                e.Handled = True
            End If

        ElseIf ml = 48 Then

            ' get the actual field text
            s1 = tb.Text

            'check if the first entered character is a zero
            If s1.IndexOf("0") = 0 And s1.Length = 1 Then
                e.Handled = True
                Exit Sub
            End If

            ' *************************
            ' digits 1 to 9
        ElseIf ml < 49 Or ml > 57 Then

            ' *************************
            ' backspace
            If ml <> 8 Then

                'any other character > reject
                e.Handled = True

            End If
        End If

        tb = Nothing
    End Sub


End Class
