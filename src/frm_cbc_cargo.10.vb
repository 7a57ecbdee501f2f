' Handles the cargo form's controls for the number of decimals, the group cover multi-lane option,
' picking a bulk material from the catalogue, a set of numeric text boxes and the four design
' styles. Click and change handlers write shared fields such as iCargo_Dec,
' iCargoCalc_Design_Style and the sCargoCalc_/dCargoCalc_ bulk-material values. They then hand off
' to manager or calculation routines that redraw panels and results. Numeric boxes are filtered on
' KeyPress so that only digits, one dot and backspace get through. On Leave they are rewritten as
' plain dot-decimal text. The bulk-material dialog reports back through bCargoCalc_BM_Changed,
' iBulkMat_ViewMode and iBulkMat_Index, which are read once ShowDialog returns.
Partial Public Class frm_cbc_cargo
    Inherits Form

    '=================================================================
    '=== Decimals
    '=================================================================
    Private Sub btn_Dec_Plus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Plus.Click

        ' Focus moves to Button_Focus before anything changes; the other button handlers here
        ' start the same way.
        Button_Focus.Focus()
        ' No bound is checked here. DecManager disables Plus once the count reaches 6 and Minus at
        ' 0, so if the count starts within 0 to 6, clicks keep it in that range.
        iCargo_Dec += 1
        DecManager()

    End Sub

    Private Sub btn_Dec_Minus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Minus.Click

        Button_Focus.Focus()
        iCargo_Dec -= 1
        DecManager()

    End Sub

    ''' <summary>
    ''' Sets the two button states from iCargo_Dec, shows the count in lbl_Dec and then calls
    ''' Show_Results. Example: at 5, Plus makes 6, which falls to Case Else and disables Plus, so 6
    ''' is the highest count the buttons can reach.
    ''' </summary>
    Private Sub DecManager()

        Select Case iCargo_Dec
            Case 0
                btn_Dec_Minus.Enabled = False
                btn_Dec_Plus.Enabled = True
            Case 1, 2, 3, 4, 5
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = True
            ' Catches every value outside 0 to 5: 6 and above, and also any negative value.
            Case Else
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = False
        End Select
        lbl_Dec.Text = iCargo_Dec.ToString

        ' Show_Results is re-run after every change to the count, whichever button made it.
        Show_Results()

    End Sub

    '=================================================================
    '=== Groupcover
    '=================================================================
    Private Sub CheckBox_MultiLane_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_MultiLane.CheckedChanged

        ' Both multi-lane panels follow the checkbox. Berechnung_GC_plus runs on both checking and
        ' unchecking, after the panels are switched.
        Panel_GC_MultiLane_ny.Enabled = CheckBox_MultiLane.Checked
        Panel_GC_MultiLane_dy.Enabled = CheckBox_MultiLane.Checked
        Berechnung_GC_plus()

    End Sub

    '=================================================================
    '=== Bulkmat
    '=================================================================
    Private Sub Button_BulkMaterial_Click(sender As Object, e As EventArgs) Handles Button_BulkMaterial.Click

        Button_Focus.Focus()

        ' The info window is closed, and bCargoInfo_Show is set False to match, before the drawing
        ' update and the modal dialog.
        frm_cbc_cargo_info.Close()
        bCargoInfo_Show = False

        DimDrawing_Manager()


        ' iBulkMat_Mode gets 2 before the dialog opens. ShowDialog blocks until the dialog closes,
        ' so the checks below see whatever it left in bCargoCalc_BM_Changed, iBulkMat_ViewMode and
        ' iBulkMat_Index.
        iBulkMat_Mode = 2
        frm_cbc_bulkmat.ShowDialog()
        ' If the flag is not True, nothing is copied and the previous bulk-material values and
        ' link stay as they were.
        If bCargoCalc_BM_Changed = True Then
            ' View mode 2 reads row iBulkMat_Index of sC_BulkMat, and every other mode reads the
            ' same row of sS_BulkMat. Both tables use one column layout: 0 is the ID, 2 and 3 are
            ' names, and 6 to 9 are rho min, rho max, beta and delta max.
            Select Case iBulkMat_ViewMode
                Case 2
                    sCargoCalc_BM_ID = sC_BulkMat(iBulkMat_Index, 0)
                    ' Only "en" takes the name from column 3. Every other language code takes
                    ' column 2.
                    Select Case sLanguage
                        Case "en"
                            sCargoCalc_Cargo_Bez = sC_BulkMat(iBulkMat_Index, 3)
                        Case Else
                            sCargoCalc_Cargo_Bez = sC_BulkMat(iBulkMat_Index, 2)
                    End Select
                    ' ToCatalogueDecimal reads a comma or a dot as decimal separator and throws if a
                    ' cell is not numeric, so columns 6 to 9 must hold numbers.
                    dCargoCalc_BM_Rho_min = ToCatalogueDecimal(sC_BulkMat(iBulkMat_Index, 6))
                    dCargoCalc_BM_Rho_max = ToCatalogueDecimal(sC_BulkMat(iBulkMat_Index, 7))
                    dCargoCalc_BM_Beta = ToCatalogueDecimal(sC_BulkMat(iBulkMat_Index, 8))
                    dCargoCalc_BM_Delta_max = ToCatalogueDecimal(sC_BulkMat(iBulkMat_Index, 9))
                Case Else
                    sCargoCalc_BM_ID = sS_BulkMat(iBulkMat_Index, 0)
                    Select Case sLanguage
                        Case "en"
                            sCargoCalc_Cargo_Bez = sS_BulkMat(iBulkMat_Index, 3)
                        Case Else
                            sCargoCalc_Cargo_Bez = sS_BulkMat(iBulkMat_Index, 2)
                    End Select
                    dCargoCalc_BM_Rho_min = ToCatalogueDecimal(sS_BulkMat(iBulkMat_Index, 6))
                    dCargoCalc_BM_Rho_max = ToCatalogueDecimal(sS_BulkMat(iBulkMat_Index, 7))
                    dCargoCalc_BM_Beta = ToCatalogueDecimal(sS_BulkMat(iBulkMat_Index, 8))
                    dCargoCalc_BM_Delta_max = ToCatalogueDecimal(sS_BulkMat(iBulkMat_Index, 9))
            End Select
            ' The link manager runs only after a row has been copied into the
            ' sCargoCalc_/dCargoCalc_ fields.
            BM_Cargo_DB_Link_Manager()
        End If


    End Sub
    Private Sub Button_DB_Disconnect_Click(sender As Object, e As EventArgs) Handles Button_DB_Disconnect.Click

        Button_Focus.Focus()

        ' "-" is written as the bulk-material ID, and the same link manager is called as after a
        ' catalogue pick.
        sCargoCalc_BM_ID = "-"
        BM_Cargo_DB_Link_Manager()
    End Sub

    ''' <summary>
    ''' Of the filters here, this one alone also handles the minus key. The key codes are 44 comma,
    ''' 46 period, 48 zero, 49 to 57 the digits one to nine, 8 backspace and 45 minus.
    ''' </summary>
    Private Sub TextBox_Alpha_max_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Alpha_max.KeyPress
        With TextBox_Alpha_max
            ' Comma and period both become a period, and it is inserted at the caret. Only one
            ' period is ever allowed, and on an empty box
            ' "0." is written instead.
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                ' A second zero is rejected only when the box holds exactly "0", so "00" cannot be
                ' typed while "10" and "0.0" can.
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                ' Digits one to nine and backspace go through unchanged, because Handled stays
                ' False.
                Case 49 To 57
                Case 8
                ' On an empty box nothing sets Handled, so the minus is typed normally and the box
                ' reads "-".
                Case 45
                    Dim value As String = .Text
                    If value.Length > 0 Then
                        If value.Substring(0, 1) = "-" Then
                            e.Handled = True
                        Else
                            ' A minus is rejected anywhere but in front of the text.
                            If .SelectionStart > 0 Then
                                e.Handled = True
                            Else
                                If .SelectionStart = 0 And value.Substring(0, 1) <> "-" Then
                                    ' The sign is put in front of the existing text, and the key
                                    ' itself is suppressed. Example: "12" with the caret at 0
                                    ' becomes "-12".
                                    .Text = "-" & .Text
                                    ' "0" would become "-0", so it is cut back to "-" and the next
                                    ' digit can follow the sign.
                                    If .Text.Length = 2 And .Text = "-0" Then
                                        .Text = "-"
                                    End If
                                    ' The caret goes just after the sign, so typing continues
                                    ' behind it.
                                    .SelectionStart = 1
                                    e.Handled = True
                                Else
                                    If value.Length > 1 And value.Substring(0, 1) <> "-" Then
                                        e.Handled = True
                                    End If
                                End If
                            End If
                        End If
                    End If

                ' Letters, spaces and every other key are dropped.
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Tidies the text once the box loses focus, then calls Alpha_GFX_Manager, which none of the
    ''' other Leave handlers here call.
    ''' </summary>
    Private Sub TextBox_Alpha_max_Leave(sender As Object, e As EventArgs) Handles TextBox_Alpha_max.Leave

        With TextBox_Alpha_max
            ' Val reads only the leading numeric part, with "." as separator, so "-", "." and
            ' "0.0" all count as zero and become "0".
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                ' A leading dot gets a zero in front: ".5" becomes "0.5".
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    ' "-.5" becomes "-0.5".
                    If Mid(.Text, 1, 2) = "-." Then
                        .Text = Replace(.Text, "-.", "-0.")
                    Else
                        If Len(.Text) > 1 Then
                            ' A trailing dot is removed: "12." becomes "12".
                            If Mid(.Text, Len(.Text), 1) = "." Then
                                .Text = Mid(.Text, 1, Len(.Text) - 1)
                            End If
                        End If
                    End If
                End If
            End If
            ' Val gives a Double that is stored as Decimal. Decimal.ToString follows the current
            ' culture and may write a comma, so commas are turned back into dots. Example:
            ' "007.50" gives 7.5, shown as "7.5".
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

        ' Runs only after the text has been rewritten, so it sees the tidied value.
        Alpha_GFX_Manager()

    End Sub
    ''' <summary>
    ''' The same filter as for Alpha_max, but with no minus case: "-" falls to Case Else and is
    ''' rejected, so this box takes only non-negative numbers.
    ''' </summary>
    Private Sub TextBox_BBeff_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BBeff.KeyPress
        With TextBox_BBeff
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' SelectedText puts the dot at the caret, replacing any selection, and
                            ' the original key is suppressed. A typed comma is therefore never
                            ' stored.
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same tidy-up as Alpha_max without the "-." step, which this box cannot receive. No
    ''' follow-up routine is called.
    ''' </summary>
    Private Sub TextBox_BBeff_Leave(sender As Object, e As EventArgs) Handles TextBox_BBeff.Leave

        With TextBox_BBeff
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' A non-negative number filter: one dot at most, no leading "00", and no other keys but digits
    ''' and backspace.
    ''' </summary>
    Private Sub TextBox_TBC_Gamma_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_TBC_Gamma.KeyPress
        With TextBox_TBC_Gamma
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Empty or zero text becomes "0", a leading or trailing dot is fixed, and the value is
    ''' rewritten as dot-decimal text.
    ''' </summary>
    Private Sub TextBox_TBC_Gamma_Leave(sender As Object, e As EventArgs) Handles TextBox_TBC_Gamma.Leave

        With TextBox_TBC_Gamma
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The same non-negative filter. On an empty box a comma or dot writes "0." instead.
    ''' </summary>
    Private Sub TextBox_TBC_Ground_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_TBC_Ground.KeyPress
        With TextBox_TBC_Ground
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same Leave tidy-up. Example: "3." becomes "3", and ".25" becomes "0.25".
    ''' </summary>
    Private Sub TextBox_TBC_Ground_Leave(sender As Object, e As EventArgs) Handles TextBox_TBC_Ground.Leave

        With TextBox_TBC_Ground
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The same non-negative number filter for the minimum rho box.
    ''' </summary>
    Private Sub TextBox_BM_Rho_min_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BM_Rho_min.KeyPress
        With TextBox_BM_Rho_min
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same Leave tidy-up. Nothing here compares this value with the maximum rho box.
    ''' </summary>
    Private Sub TextBox_BM_Rho_min_Leave(sender As Object, e As EventArgs) Handles TextBox_BM_Rho_min.Leave

        With TextBox_BM_Rho_min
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The same non-negative number filter for the maximum rho box.
    ''' </summary>
    Private Sub TextBox_BM_Rho_max_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BM_Rho_max.KeyPress
        With TextBox_BM_Rho_max
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same Leave tidy-up. Like the others, it only rewrites the text and starts no
    ''' recalculation.
    ''' </summary>
    Private Sub TextBox_BM_Rho_max_Leave(sender As Object, e As EventArgs) Handles TextBox_BM_Rho_max.Leave

        With TextBox_BM_Rho_max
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The same non-negative number filter for the mid height box.
    ''' </summary>
    Private Sub TextBox_BM_Height_mid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BM_Height_mid.KeyPress
        With TextBox_BM_Height_mid
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same Leave tidy-up. Example: "0." gives Val 0, so the box shows "0".
    ''' </summary>
    Private Sub TextBox_BM_Height_mid_Leave(sender As Object, e As EventArgs) Handles TextBox_BM_Height_mid.Leave

        With TextBox_BM_Height_mid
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The same non-negative number filter for the beta box.
    ''' </summary>
    Private Sub TextBox_BM_Beta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BM_Beta.KeyPress
        With TextBox_BM_Beta
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    Dim value As String = .Text
                    If value.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If value.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    Dim value As String = .Text
                    If value.IndexOf("0") = 0 And value.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    ''' <summary>
    ''' The same Leave tidy-up. The culture comma is swapped back to a dot, so the box always ends
    ''' with dot-decimal text.
    ''' </summary>
    Private Sub TextBox_BM_Beta_Leave(sender As Object, e As EventArgs) Handles TextBox_BM_Beta.Leave

        With TextBox_BM_Beta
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
            Dim d_value As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d_value.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' D1 to D4 store styles 1 to 4 and share BM_Design_Style_Manager for the layout.
    ''' </summary>
    Private Sub Button_D1_Click(sender As Object, e As EventArgs) Handles Button_D1.Click

        Button_Focus.Focus()
        iCargoCalc_Design_Style = 1
        BM_Design_Style_Manager()

    End Sub

    Private Sub Button_D2_Click(sender As Object, e As EventArgs) Handles Button_D2.Click

        Button_Focus.Focus()
        iCargoCalc_Design_Style = 2
        BM_Design_Style_Manager()

    End Sub

    Private Sub Button_D3_Click(sender As Object, e As EventArgs) Handles Button_D3.Click

        Button_Focus.Focus()
        iCargoCalc_Design_Style = 3
        BM_Design_Style_Manager()

    End Sub

    Private Sub Button_D4_Click(sender As Object, e As EventArgs) Handles Button_D4.Click

        Button_Focus.Focus()
        iCargoCalc_Design_Style = 4
        BM_Design_Style_Manager()

    End Sub

    ''' <summary>
    ''' Greys all four style buttons, highlights the chosen one and shows or hides the parameter
    ''' panels for that style. It then updates the info window graphic and, in view mode 4,
    ''' recalculates.
    ''' </summary>
    Private Sub BM_Design_Style_Manager()

        ' All four buttons are reset first, and each case then sets only its own button to
        ' Gainsboro, so just one button is highlighted.
        Button_D1.BackColor = Color.FromArgb(158, 158, 158)
        Button_D2.BackColor = Color.FromArgb(158, 158, 158)
        Button_D3.BackColor = Color.FromArgb(158, 158, 158)
        Button_D4.BackColor = Color.FromArgb(158, 158, 158)

        ' The text index is 40 plus the style: style 3 reads sLX_Cargo(43).
        Label_PreDesign_Info.Text = sLX_Cargo(40 + iCargoCalc_Design_Style)
        Select Case iCargoCalc_Design_Style
            ' Style 2 shows the effective width and side-wall panels, and puts Epsilon in the
            ' first row. It hides the gamma, belt radius and ground panels.
            Case 2
                Button_D2.BackColor = Color.Gainsboro
                Panel_BBeff.Visible = True
                ' Tops 30, 53 and 76 are stacked rows 23 pixels apart. A panel is moved into its
                ' row each time it is shown.
                Panel_BBeff.Top = 53

                Panel_TBC_Gamma.Visible = False
                Panel_BM_BeltRadius.Visible = False
                Panel_TBC_Ground.Visible = False

                Panel_BM_hs_min.Visible = True
                Panel_BM_b_used.Visible = False
                Panel_BM_h_total.Visible = False
                Panel_BM_Epsilon.Top = 30
                Panel_BM_Epsilon.Visible = True

                Panel_BM_b_SideWalls.Visible = True
            ' Style 3 stacks gamma at 30 and belt radius at 53, and shows the used-width and
            ' total-height panels.
            Case 3
                Button_D3.BackColor = Color.Gainsboro
                Panel_BBeff.Visible = False

                Panel_TBC_Gamma.Top = 30
                Panel_TBC_Gamma.Visible = True
                Panel_BM_BeltRadius.Top = 53
                Panel_BM_BeltRadius.Visible = True
                Panel_TBC_Ground.Visible = False

                Panel_BM_hs_min.Visible = False
                Panel_BM_b_used.Visible = True
                Panel_BM_h_total.Visible = True
                Panel_BM_Epsilon.Visible = False

                Panel_BM_b_SideWalls.Visible = False
            ' Style 4 is style 3 plus the ground panel at 76, with the total-height panel hidden.
            Case 4
                Button_D4.BackColor = Color.Gainsboro
                Panel_BBeff.Visible = False

                Panel_TBC_Gamma.Top = 30
                Panel_TBC_Gamma.Visible = True
                Panel_BM_BeltRadius.Top = 53
                Panel_BM_BeltRadius.Visible = True
                Panel_TBC_Ground.Top = 76
                Panel_TBC_Ground.Visible = True

                Panel_BM_hs_min.Visible = False
                Panel_BM_b_used.Visible = True
                Panel_BM_h_total.Visible = False
                Panel_BM_Epsilon.Visible = False

                Panel_BM_b_SideWalls.Visible = False

            ' Handles style 1 and any other value, which all get the style 1 layout with every
            ' optional panel hidden.
            Case Else
                Button_D1.BackColor = Color.Gainsboro
                Panel_BBeff.Visible = False

                Panel_TBC_Gamma.Visible = False
                Panel_BM_BeltRadius.Visible = False
                Panel_TBC_Ground.Visible = False

                Panel_BM_hs_min.Visible = False
                Panel_BM_b_used.Visible = False
                Panel_BM_h_total.Visible = False
                Panel_BM_Epsilon.Visible = False

                Panel_BM_b_SideWalls.Visible = False
        End Select
        ' The sorter is built with the form after every Visible and Top change. Only its
        ' constructor is used, and the object is not kept.
        Dim oTabStopSorter As New TabStopSorter(Me, Nothing)

        Info_GFX_Manager()

        ' Berechnung_BM_plus runs only while iCargo_ViewMode is 4. In other view modes the style
        ' change alters only the layout.
        If iCargo_ViewMode = 4 Then Berechnung_BM_plus()

    End Sub

    ''' <summary>
    ''' Shows one of four graphic panels on frm_cbc_cargo_info to match iCargoCalc_Design_Style. A
    ''' style outside 1 to 4 matches no case and leaves the panels as they were, unlike the style 1
    ''' fallback above.
    ''' </summary>
    Private Sub Info_GFX_Manager()

        With frm_cbc_cargo_info
            Select Case iCargoCalc_Design_Style
                Case 1
                    .Panel_GFX_FB.Visible = True
                    .Panel_GFX_FBS.Visible = False
                    .Panel_GFX_MB2.Visible = False
                    .Panel_GFX_MB3.Visible = False
                Case 2
                    .Panel_GFX_FB.Visible = False
                    .Panel_GFX_FBS.Visible = True
                    .Panel_GFX_MB2.Visible = False
                    .Panel_GFX_MB3.Visible = False
                Case 3
                    .Panel_GFX_FB.Visible = False
                    .Panel_GFX_FBS.Visible = False
                    .Panel_GFX_MB2.Visible = True
                    .Panel_GFX_MB3.Visible = False
                Case 4
                    .Panel_GFX_FB.Visible = False
                    .Panel_GFX_FBS.Visible = False
                    .Panel_GFX_MB2.Visible = False
                    .Panel_GFX_MB3.Visible = True
            End Select
        End With

    End Sub

End Class
