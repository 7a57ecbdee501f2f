' Checks and normalizes numeric entry on a drive calculation form, and turns control changes into
' updates of shared drive state. Each numeric text box has two handlers. A KeyPress filter lets
' through only digits 1–9, a guarded 0, backspace and one decimal point, and a Leave handler
' rewrites the text as a decimal string with a point. Radio buttons, check boxes, the frequency
' track bar and the step buttons first write fields such as iDrive_DryWet, iDrive_Dec, bDrive_FU,
' dDrive_Frequency and iDrive_nMot_Mode, and only then call Show_MyAT_pzul_DB, DecManager,
' FU_Manager, GearRatio_Manager, AT_Check or Berechnung. While bDrive_Start is True, the radio
' button handlers return at once and change nothing.
Partial Public Class frm_cbc_drive
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters each typed character by its code from Asc: 44 and 46 are comma and point, 48 is the
    ''' digit 0, 49 to 57 are the digits 1 to 9, and 8 is backspace. Setting e.Handled to True drops
    ''' the character before the TextBox inserts it. Leaving it False lets the TextBox insert it as
    ''' usual.
    ''' </summary>
    Private Sub TextBox_BetaAT_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BetaAT.KeyPress

        Dim meineBox As TextBox = Me.TextBox_BetaAT
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            ' Comma and point are both accepted, but the typed key is swallowed and a point is
            ' written instead at the caret.
            Case 44, 46
                sInput = meineBox.Text
                ' Only one point is allowed, so a second comma or point is dropped whenever the
                ' text already holds a point anywhere.
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    ' An empty box becomes "0." rather than ".", so the text never starts with a
                    ' bare point while the user types.
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        ' Writing through SelectedText puts the point at the caret and replaces
                        ' any selected text, as a typed key would.
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                ' A 0 is refused only when the whole text is exactly "0", which stops "00"; with
                ' "10" in the box the key goes through. A digit after a lone 0, giving "05", is
                ' accepted here, and the Leave handler reduces it to "5".
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            ' Digits 1 to 9 and backspace fall through with e.Handled still False, so the TextBox
            ' handles them itself.
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                ' Everything else is dropped, including minus, letters and spaces, so a negative
                ' or signed value cannot be typed.
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Rewrites the text as a plain decimal when focus leaves the box. Empty text, or text whose
    ''' Val is 0, becomes "0". A leading point gets a 0 in front (".5" becomes "0.5"), and a
    ''' trailing point is cut ("12." becomes "12"). The result then goes through Val and CDec, so
    ''' "007.50" gives 7.5 and is written back as "7.5".
    ''' </summary>
    Private Sub TextBox_BetaAT_Leave(sender As Object, e As System.EventArgs) Handles TextBox_BetaAT.Leave

        Dim meineBox As TextBox = Me.TextBox_BetaAT
        Dim sInput As Decimal

        ' Val reads the leading numeric characters, with a point as separator, and returns 0 when
        ' it finds none, so "", "0" and "0." all land here.
        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    ' The Len > 1 check keeps Mid$ from trimming a one-character text. A lone "."
                    ' never reaches this line because its Val is 0.
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        ' Commas are replaced before Val because Val only takes a point as the decimal separator
        ' and stops reading at a comma.
        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        ' Decimal.ToString follows the current culture and may write a comma. The second Replace
        ' turns it back into a point, so the box shows a point in every culture.
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_MyAT_CBC.
    ''' </summary>
    Private Sub TextBox_MyAT_CBC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_MyAT_CBC.KeyPress

        Dim meineBox As TextBox = Me.TextBox_MyAT_CBC
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_MyAT_CBC.
    ''' </summary>
    Private Sub TextBox_MyAT_CBC_Leave(sender As Object, e As System.EventArgs) Handles TextBox_MyAT_CBC.Leave

        Dim meineBox As TextBox = Me.TextBox_MyAT_CBC
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing

    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_pzul_CBC.
    ''' </summary>
    Private Sub TextBox_pzul_CBC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_pzul_CBC.KeyPress

        Dim meineBox As TextBox = Me.TextBox_pzul_CBC
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_pzul_CBC.
    ''' </summary>
    Private Sub TextBox_pzul_CBC_Leave(sender As Object, e As System.EventArgs) Handles TextBox_pzul_CBC.Leave

        Dim meineBox As TextBox = Me.TextBox_pzul_CBC
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on the button that loses its check as well as on the one that gains it.
    ''' The Checked test lets only the newly selected button set iDrive_DryWet, so Show_MyAT_pzul_DB
    ''' runs once per switch.
    ''' </summary>
    Private Sub RadioButton_DW1_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton_DW1.CheckedChanged

        ' While bDrive_Start is True, changing the selection alters neither iDrive_DryWet nor the
        ' display.
        If bDrive_Start = True Then Exit Sub

        If RadioButton_DW1.Checked = True Then
            iDrive_DryWet = 1
            Show_MyAT_pzul_DB()
        End If

    End Sub
    ''' <summary>
    ''' Selecting this button sets iDrive_DryWet to 2 before Show_MyAT_pzul_DB runs.
    ''' </summary>
    Private Sub RadioButton_DW2_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton_DW2.CheckedChanged

        If bDrive_Start = True Then Exit Sub

        If RadioButton_DW2.Checked = True Then
            iDrive_DryWet = 2
            Show_MyAT_pzul_DB()
        End If

    End Sub
    ''' <summary>
    ''' Selecting this button sets iDrive_DryWet to 3 before Show_MyAT_pzul_DB runs.
    ''' </summary>
    Private Sub RadioButton_DW3_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton_DW3.CheckedChanged

        If bDrive_Start = True Then Exit Sub

        If RadioButton_DW3.Checked = True Then
            iDrive_DryWet = 3
            Show_MyAT_pzul_DB()
        End If

    End Sub
    ''' <summary>
    ''' Selecting this button sets iDrive_DryWet to 4 before Show_MyAT_pzul_DB runs.
    ''' </summary>
    Private Sub RadioButton_DW4_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton_DW4.CheckedChanged

        If bDrive_Start = True Then Exit Sub

        If RadioButton_DW4.Checked = True Then
            iDrive_DryWet = 4
            Show_MyAT_pzul_DB()
        End If

    End Sub

    ''' <summary>
    ''' Raises iDrive_Dec by one. DecManager then sets which step buttons are enabled and refreshes
    ''' the label and results.
    ''' </summary>
    Private Sub btn_Dec_Plus_Click(sender As System.Object, e As System.EventArgs) Handles btn_Dec_Plus.Click
        ' Moves keyboard focus to btn_Focus so the clicked button does not keep it.
        btn_Focus.Focus()
        iDrive_Dec = iDrive_Dec + 1
        DecManager()
    End Sub
    ''' <summary>
    ''' Lowers iDrive_Dec by one and hands over to DecManager, in the same order as the plus button.
    ''' </summary>
    Private Sub btn_Dec_Minus_Click(sender As System.Object, e As System.EventArgs) Handles btn_Dec_Minus.Click
        btn_Focus.Focus()
        iDrive_Dec = iDrive_Dec - 1
        DecManager()
    End Sub
    ''' <summary>
    ''' Enables the step buttons from iDrive_Dec, which keeps it in 0 to 6 as far as these two
    ''' buttons change it. At 0 only plus works, at 1 to 5 both work, and at 6 or above only minus
    ''' works. For example, pressing plus at 5 gives 6, which lands in Case Else and disables plus.
    ''' A negative value also falls into Case Else.
    ''' </summary>
    Private Sub DecManager()
        Select Case iDrive_Dec
            Case 0
                btn_Dec_Minus.Enabled = False : btn_Dec_Plus.Enabled = True
            Case 1, 2, 3, 4, 5
                btn_Dec_Minus.Enabled = True : btn_Dec_Plus.Enabled = True
            Case Else
                btn_Dec_Minus.Enabled = True : btn_Dec_Plus.Enabled = False
        End Select

        ' Whichever Case applied, the label and Show_Results follow the new iDrive_Dec after every
        ' step.
        lbl_Dec.Text = iDrive_Dec.ToString
        Show_Results()
    End Sub

#Region ".........: Infos :........."
    ''' <summary>
    ''' Shows entry 2 of message row 65 from sLX_MSG as the body, with entry 1 as the title.
    ''' </summary>
    Private Sub btn_Info_MyAT_Click(sender As System.Object, e As System.EventArgs) Handles btn_Info_MyAT.Click
        btn_Focus.Focus()
        MsgBox(sLX_MSG(65, 2), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, sLX_MSG(65, 1))
    End Sub
    Private Sub btn_Info_pzul_Click(sender As System.Object, e As System.EventArgs) Handles btn_Info_pzul.Click
        btn_Focus.Focus()
        ' Entries 2 to 4 of row 66 become three lines joined by vbCr, with entry 1 as the title.
        MsgBox(sLX_MSG(66, 2) & vbCr & sLX_MSG(66, 3) & vbCr & sLX_MSG(66, 4), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, sLX_MSG(66, 1))
    End Sub
#End Region

#Region ".........: Drehzahlen :........."

    ''' <summary>
    ''' With bDrive_FU set, entering the motor speed box sets iDrive_nMot_Mode to 1. The track bar
    ''' and the frequency step buttons set it to 2, so the mode records which of these inputs was
    ''' used last.
    ''' </summary>
    Private Sub TextBox_nM_Enter(sender As Object, e As System.EventArgs) Handles TextBox_nM.Enter
        'FU
        If bDrive_FU = True Then iDrive_nMot_Mode = 1
    End Sub
    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_nM.
    ''' </summary>
    Private Sub TextBox_nM_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_nM.KeyPress

        Dim meineBox As TextBox = Me.TextBox_nM
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Normalizes like TextBox_BetaAT_Leave, then, when bDrive_FU is set, also recalculates in mode
    ''' 1.
    ''' </summary>
    Private Sub TextBox_nM_Leave(sender As Object, e As System.EventArgs) Handles TextBox_nM.Leave

        Dim meineBox As TextBox = Me.TextBox_nM
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing

        'FU
        If bDrive_FU = True Then
            ' Berechnung is called only after the text has been normalized above, and only when
            ' bDrive_FU is set. Otherwise leaving this box starts no calculation.
            iDrive_nMot_Mode = 1
            Berechnung()
        End If
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_Eta.
    ''' </summary>
    Private Sub TextBox_Eta_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Eta.KeyPress

        Dim meineBox As TextBox = Me.TextBox_Eta
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_Eta, with no recalculation
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox_Eta_Leave(sender As Object, e As System.EventArgs) Handles TextBox_Eta.Leave

        Dim meineBox As TextBox = Me.TextBox_Eta
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_nM_Nenn.
    ''' </summary>
    Private Sub TextBox_nM_Nenn_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_nM_Nenn.KeyPress

        Dim meineBox As TextBox = Me.TextBox_nM_Nenn
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_nM_Nenn, with no recalculation
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox_nM_Nenn_Leave(sender As Object, e As System.EventArgs) Handles TextBox_nM_Nenn.Leave

        Dim meineBox As TextBox = Me.TextBox_nM_Nenn
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_nM_min.
    ''' </summary>
    Private Sub TextBox_nM_min_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_nM_min.KeyPress

        Dim meineBox As TextBox = Me.TextBox_nM_min
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_nM_min, with no recalculation
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox_nM_min_Leave(sender As Object, e As System.EventArgs) Handles TextBox_nM_min.Leave

        Dim meineBox As TextBox = Me.TextBox_nM_min
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_nM_max.
    ''' </summary>
    Private Sub TextBox_nM_max_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_nM_max.KeyPress

        Dim meineBox As TextBox = Me.TextBox_nM_max
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_nM_max, with no recalculation
    ''' afterwards.
    ''' </summary>
    Private Sub TextBox_nM_max_Leave(sender As Object, e As System.EventArgs) Handles TextBox_nM_max.Leave

        Dim meineBox As TextBox = Me.TextBox_nM_max
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

#End Region

#Region ".........: Übersetzung/z1-z2 :........."

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_z1.
    ''' </summary>
    Private Sub TextBox_z1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_z1.KeyPress

        Dim meineBox As TextBox = Me.TextBox_z1
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_z1, so the box shows "0" when
    ''' left empty.
    ''' </summary>
    Private Sub TextBox_z1_Leave(sender As Object, e As System.EventArgs) Handles TextBox_z1.Leave

        Dim meineBox As TextBox = Me.TextBox_z1
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' Applies the key filter of TextBox_BetaAT_KeyPress to TextBox_z2.
    ''' </summary>
    Private Sub TextBox_z2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_z2.KeyPress

        Dim meineBox As TextBox = Me.TextBox_z2
        Dim sInput As String
        Dim MeinChar As Integer

        MeinChar = Asc(e.KeyChar)
        Select Case MeinChar
            Case 44, 46
                sInput = meineBox.Text
                If sInput.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If sInput.Length = 0 Then
                        meineBox.AppendText("0.")
                        e.Handled = True
                    Else
                        meineBox.SelectedText = "."
                        e.Handled = True
                    End If
                End If
            Case 48
                sInput = meineBox.Text
                If sInput.IndexOf("0") = 0 And sInput.Length = 1 Then
                    e.Handled = True
                End If
            Case 49 To 57
            Case 8
                'BackSpace
            Case Else
                e.Handled = True
        End Select

        meineBox = Nothing
    End Sub
    ''' <summary>
    ''' Applies the normalization of TextBox_BetaAT_Leave to TextBox_z2, so the box shows "0" when
    ''' left empty.
    ''' </summary>
    Private Sub TextBox_z2_Leave(sender As Object, e As System.EventArgs) Handles TextBox_z2.Leave

        Dim meineBox As TextBox = Me.TextBox_z2
        Dim sInput As Decimal

        If Len(meineBox.Text) = 0 Or Val(meineBox.Text) = 0 Then
            meineBox.Text = "0"
        Else
            If Mid$(meineBox.Text, 1, 1) = "." Then
                meineBox.Text = "0" & meineBox.Text
            Else
                If Len(meineBox.Text) > 1 Then
                    If Mid$(meineBox.Text, Len(meineBox.Text), 1) = "." Then meineBox.Text = Mid$(meineBox.Text, 1, Len(meineBox.Text) - 1)
                End If
            End If
        End If

        sInput = CDec(Val(Replace(meineBox.Text, ",", ".")))
        meineBox.Text = Replace(sInput.ToString, ",", ".")

        meineBox = Nothing
    End Sub

    ''' <summary>
    ''' The checked state is copied into bDrive_GearRatio before GearRatio_Manager is called, so the
    ''' call acts on the new state.
    ''' </summary>
    Private Sub CheckBox_gear_ratio_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_gear_ratio.CheckedChanged
        bDrive_GearRatio = CheckBox_gear_ratio.Checked
        GearRatio_Manager()
    End Sub

#End Region

#Region ".........: Frequenzumrichter :........."
    ''' <summary>
    ''' bDrive_FU is set from the check box before FU_Manager runs, in the same order as the gear
    ''' ratio box.
    ''' </summary>
    Private Sub CheckBox_FU_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_FU.CheckedChanged
        bDrive_FU = CheckBox_FU.Checked
        FU_Manager()
    End Sub
    ''' <summary>
    ''' dDrive_Frequency takes the track bar's integer Value, and mode 2 marks the frequency as the
    ''' input in use before Berechnung runs.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        dDrive_Frequency = TrackBar1.Value
        iDrive_nMot_Mode = 2
        Berechnung()
    End Sub
    ''' <summary>
    ''' bDrive_SpeedRange is copied first and then also passed through FU_Manager, like the FU check
    ''' box.
    ''' </summary>
    Private Sub CheckBox_SpeedRange_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_SpeedRange.CheckedChanged
        bDrive_SpeedRange = CheckBox_SpeedRange.Checked
        FU_Manager()
    End Sub

#End Region

#Region ".........: AT Wandler :........."
    ''' <summary>
    ''' Unlike the DW buttons, these handlers have no Checked test. Switching between C1 and C2
    ''' therefore calls AT_Check once for each button, twice in all.
    ''' </summary>
    Private Sub RadioButton_C1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_C1.CheckedChanged
        If bDrive_Start = True Then Exit Sub
        AT_Check()
    End Sub
    ''' <summary>
    ''' Shares the bDrive_Start guard and the AT_Check call with RadioButton_C1.
    ''' </summary>
    Private Sub RadioButton_C2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton_C2.CheckedChanged
        If bDrive_Start = True Then Exit Sub
        AT_Check()
    End Sub
#End Region

#Region ".........: mdl_cbc_drive :........."

    ''' <summary>
    ''' Setting TrackBar1.Value in code does not raise Scroll, so this handler repeats the steps of
    ''' the Scroll handler itself. TrackBar rejects a Value outside Minimum to Maximum with
    ''' ArgumentOutOfRangeException, so a click when the bar is already at Minimum raises that
    ''' exception.
    ''' </summary>
    Private Sub Button_FC_Minus_Click(sender As System.Object, e As System.EventArgs) Handles Button_FC_Minus.Click
        btn_Focus.Focus()
        TrackBar1.Value = TrackBar1.Value - 1
        dDrive_Frequency = TrackBar1.Value
        iDrive_nMot_Mode = 2
        Berechnung()
    End Sub
    ''' <summary>
    ''' Mirrors the minus button one step upward. At Maximum, the Value assignment raises
    ''' ArgumentOutOfRangeException in the same way.
    ''' </summary>
    Private Sub Button_FC_Plus_Click(sender As System.Object, e As System.EventArgs) Handles Button_FC_Plus.Click
        btn_Focus.Focus()
        TrackBar1.Value = TrackBar1.Value + 1
        dDrive_Frequency = TrackBar1.Value
        iDrive_nMot_Mode = 2
        Berechnung()
    End Sub
    ''' <summary>
    ''' Copies the label text straight into the box. Assigning Text raises no Leave, so the value
    ''' skips normalization until the box itself gains and loses focus.
    ''' </summary>
    Private Sub Button_Equate_MyAT_Click(sender As System.Object, e As System.EventArgs) Handles Button_Equate_MyAT.Click
        btn_Focus.Focus()
        TextBox_MyAT_CBC.Text = Label_MyAT_DB_Result.Text
    End Sub
    ''' <summary>
    ''' Copies Label_pzul_DB_Result into TextBox_pzul_CBC as it stands, again without the Leave
    ''' normalization.
    ''' </summary>
    Private Sub Button_Equate_pzul_Click(sender As System.Object, e As System.EventArgs) Handles Button_Equate_pzul.Click
        btn_Focus.Focus()
        TextBox_pzul_CBC.Text = Label_pzul_DB_Result.Text
    End Sub

#End Region

End Class
