' Handlers for a belt input dialog: numeric text boxes, decimal-place buttons, a Calc button and
' an Accept button. Each numeric box has a KeyPress filter that limits what can be typed and a
' Leave handler that rewrites the text into a plain number with a period as decimal separator.
' Calc and Accept both set bBelt_CalcButton_waspressed and call Berechnung. Accept continues only
' if bBelt_CalcSuccess is true afterwards. It then copies the Belt_ globals and several control
' states into the matching CBC_ globals, flags the belt data as visited and changed, and closes
' the form. The decimal buttons change iBeltCalc_Dec and redisplay results through DecManager and
' Show_Results.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    Private Sub btn_Accept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' If a text box still holds focus, moving focus to Button_Focus raises that box's Leave
        ' handler first. Its text is then normalized before Berechnung runs.
        Button_Focus.Focus()

        ' The flag is set before Berechnung is called, exactly as btn_Calc_Click does, so both
        ' buttons enter the calculation the same way.
        bBelt_CalcButton_waspressed = True
        Berechnung()

        ' Nothing is copied or closed when the calculation did not succeed, so the CBC_ values
        ' keep their previous state and the form stays open.
        If Not bBelt_CalcSuccess Then Exit Sub

        ' The fasteners text is stored in slot 54 before the copy below, so it travels into
        ' sCBC_BeltData with the rest.
        sBelt_BeltData(54) = TextBox_BeltFasteners.Text

        'Daten aus Belt_ nach CBC_ schieben
        For i = 0 To 54 + 1
            ' Copies indices 0 through 55, i.e. 56 entries, one past the fasteners slot.
            sCBC_BeltData(i) = sBelt_BeltData(i)
        Next

        dCBC_BeltLength = dBelt_BeltLength
        dCBC_Belt_LTol = dBelt_LTol
        dCBC_Belt_myT = dBelt_myT
        dCBC_Belt_myR = dBelt_myR
        ' The peeled setting is taken straight from the check box rather than from a Belt_
        ' variable.
        bCBC_Belt_Peeled = CheckBox_Belt_Peeled.Checked
        dCBC_Belt_bF = dBelt_bF

        ' Like the peeled flag, the holes flag comes straight from the check box.
        bCBC_Belt_Holes = CheckBox_Belt_Holes.Checked

        dCBC_Belt_Holes_nR = dBelt_Holes_nR
        dCBC_Belt_Holes_nH = dBelt_Holes_nH
        dCBC_Belt_Holes_dH = dBelt_Holes_dH
        dCBC_Belt_Holes_iR = dBelt_Holes_iR

        ' The fasteners flag is true only when RadioButton_B2 is the selected option.
        bCBC_Belt_Fasteners = RadioButton_B2.Checked

        dCBC_Belt_Ao = dBelt_Ao
        dCBC_Belt_m = dBelt_m
        dCBC_Belt_mG = dBelt_mG
        dCBC_Belt_LTol_zul = dBelt_LTol_zul
        dCBC_Belt_Holes_Aq_reduction = dBelt_Holes_Aq_reduction

        dCBC_Belt_mTP = dBelt_mTP
        dCBC_Belt_mLP = dBelt_mLP

        iCBC_Belt_TP_Anz = iBelt_TP_Anz

        If iBelt_TP_Anz > 0 Then
            ' ReDim without Preserve discards the old contents. The first dimension runs 0..count
            ' and the copy starts at row 1, so row 0 of the new array stays Nothing. Columns run
            ' 0..45, i.e. 46 per profile.
            ReDim sCBC_Belt_TransProf(iBelt_TP_Anz, 45)

            For i = 1 To iBelt_TP_Anz
                For j = 0 To 45
                    sCBC_Belt_TransProf(i, j) = sBelt_TransProf(i, j)
                Next
            Next
        End If

        ' Longitudinal profiles follow the same pattern as the transverse ones: resize only when
        ' the count is positive, then copy rows 1..count.
        iCBC_Belt_LP_Anz = iBelt_LP_Anz

        If iBelt_LP_Anz > 0 Then
            ReDim sCBC_Belt_LongProf(iBelt_LP_Anz, 45)

            For i = 1 To iBelt_LP_Anz
                For j = 0 To 45
                    sCBC_Belt_LongProf(i, j) = sBelt_LongProf(i, j)
                Next
            Next
        End If

        ' The chosen number of decimal places is carried over with the belt data.
        iCBC_Belt_Dec = iBeltCalc_Dec

        bCBC_Belt_Visited = True
        bCBC_BeltChanged = True

        ' The main form's save button is enabled only when the current file is not write
        ' protected.
        If Not bCBC_Write_Protected Then frm_cbc_main.Button_SaveFile.Enabled = True

        Me.Close()
    End Sub

    ''' <summary>
    ''' Accepts only digits, backspace, and comma or period. Any other key, including minus, is
    ''' swallowed, so only non-negative numbers can be typed.
    ''' </summary>
    Private Sub TextBox_BeltLength_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BeltLength.KeyPress
        With TextBox_BeltLength
            Dim sText As String

            Select Case Asc(e.KeyChar)
                ' Both comma and period produce a period, inserted at the caret; the typed key
                ' itself is swallowed.
                Case 44, 46
                    sText = .Text
                    ' Only one decimal point is allowed: once the text contains a period, a
                    ' further comma or period is dropped.
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            ' On an empty box a leading zero is added, so typing "," gives "0.".
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' SelectedText replaces the current selection, or inserts at the caret
                            ' when nothing is selected. The period lands where the user typed.
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    ' A zero is blocked only when the text is exactly "0", preventing "00". "0"
                    ' followed by "5" still gives "05", which the Leave handler turns into "5".
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_BeltLength_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BeltLength.Leave
        With TextBox_BeltLength
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                ' Empty text, or text that Val reads as zero (e.g. "0.00"), becomes "0".
                .Text = "0"
            Else
                ' A leading period gets a zero in front: ".5" becomes "0.5".
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        ' A trailing period is dropped: "12." becomes "12".
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            ' Commas, e.g. from pasted text, are turned into periods because Val only treats a
            ' period as the decimal separator and stops at the first character it cannot read.
            ' "1,5" becomes 1.5, and "3abc" becomes 3.
            myVal = Val(Replace(.Text, ",", "."))
            ' Decimal.ToString follows the current culture and may produce a comma, so it is
            ' replaced again. 0.5 is shown as "0.5" under any culture.
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as TextBox_BeltLength: digits, one period (comma is converted), no "00",
    ''' backspace.
    ''' </summary>
    Private Sub TextBox_BeltLength_Tol_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BeltLength_Tol.KeyPress
        With TextBox_BeltLength_Tol
            Dim sText As String

            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sText = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_BeltLength_Leave: empty or zero becomes "0", leading and
    ''' trailing periods are fixed, and the value is rewritten with a period separator.
    ''' </summary>
    Private Sub TextBox_BeltLength_Tol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BeltLength_Tol.Leave
        With TextBox_BeltLength_Tol
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the belt length box.
    ''' </summary>
    Private Sub TextBox_Belt_myR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Belt_myR.KeyPress
        With TextBox_Belt_myR
            Dim sText As String

            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sText = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as the belt length box; e.g. "0.40" leaves as "0.4" once parsed and
    ''' formatted.
    ''' </summary>
    Private Sub TextBox_Belt_myR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Belt_myR.Leave
        With TextBox_Belt_myR
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the belt length box.
    ''' </summary>
    Private Sub TextBox_Belt_myT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Belt_myT.KeyPress
        With TextBox_Belt_myT
            Dim sText As String

            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sText = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as the belt length box.
    ''' </summary>
    Private Sub TextBox_Belt_myT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Belt_myT.Leave
        With TextBox_Belt_myT
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the belt length box.
    ''' </summary>
    Private Sub TextBox_Belt_bF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Belt_bF.KeyPress
        With TextBox_Belt_bF
            Dim sText As String

            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sText = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as the belt length box.
    ''' </summary>
    Private Sub TextBox_Belt_bF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Belt_bF.Leave
        With TextBox_Belt_bF
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted here. With no decimal point or minus, only whole
    ''' non-negative numbers can be typed.
    ''' </summary>
    Private Sub TextBox_BeltHoles_nR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BeltHoles_nR.KeyPress
        With TextBox_BeltHoles_nR
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_BeltHoles_nR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BeltHoles_nR.Leave
        With TextBox_BeltHoles_nR
            Dim myVal As Decimal
            'Check for correct Input
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
            ' The value is clamped to at least 1. Empty text gives Val 0, shown as "0", then "1".
            ' "007" becomes "7" and stays.
            If Val(.Text) < 1 Then .Text = "1"
        End With
    End Sub

    ''' <summary>
    ''' Same whole-number filter as TextBox_BeltHoles_nR.
    ''' </summary>
    Private Sub TextBox_BeltHoles_nH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BeltHoles_nH.KeyPress
        With TextBox_BeltHoles_nH
            Select Case Asc(e.KeyChar)
                Case 48 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_BeltHoles_nH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BeltHoles_nH.Leave
        With TextBox_BeltHoles_nH
            Dim myVal As Decimal
            'Check for correct Input
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
            ' As for nR, anything below 1, including empty text, is replaced by "1".
            If Val(.Text) < 1 Then .Text = "1"
        End With
    End Sub

    ''' <summary>
    ''' Decimal key filter identical to the belt length box, unlike the whole-number filters of nR
    ''' and nH.
    ''' </summary>
    Private Sub TextBox_BeltHoles_dH_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_BeltHoles_dH.KeyPress
        With TextBox_BeltHoles_dH
            Dim sText As String
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sText = .Text
                    If sText.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sText.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sText = .Text
                    If sText.IndexOf("0") = 0 And sText.Length = 1 Then e.Handled = True
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as the belt length box, so this value may be zero, unlike nR and nH.
    ''' </summary>
    Private Sub TextBox_BeltHoles_dH_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_BeltHoles_dH.Leave
        With TextBox_BeltHoles_dH
            Dim myVal As Decimal
            'Check for correct Input
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                Else
                    If Len(.Text) > 1 Then
                        If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If
            myVal = Val(Replace(.Text, ",", "."))
            .Text = Replace(myVal.ToString, ",", ".")
        End With
    End Sub

    Private Sub btn_Dec_Plus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Dec_Plus.Click
        Button_Focus.Focus()

        ' There is no range check here. DecManager disables this button once the value leaves
        ' 0..5, which stops further increments.
        iBeltCalc_Dec += 1

        DecManager()
    End Sub

    Private Sub btn_Dec_Minus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Dec_Minus.Click
        Button_Focus.Focus()

        iBeltCalc_Dec -= 1

        DecManager()
    End Sub

    ''' <summary>
    ''' Sets which decimal buttons are usable, shows the count and redraws results. At 0 only plus
    ''' works. From 1 to 5 both work. Any other value (6 after pressing plus at 5, or a negative
    ''' value) leaves only minus enabled. Example: 5 plus 1 gives 6, which disables plus; minus
    ''' returns to 5 and re-enables it.
    ''' </summary>
    Private Sub DecManager()
        Select Case iBeltCalc_Dec

            Case 0
                Button_Dec_Minus.Enabled = False
                Button_Dec_Plus.Enabled = True

            Case 1 To 5
                Button_Dec_Minus.Enabled = True
                Button_Dec_Plus.Enabled = True

            Case Else
                Button_Dec_Minus.Enabled = True
                Button_Dec_Plus.Enabled = False

        End Select

        lbl_Dec.Text = iBeltCalc_Dec.ToString

        ' Results are redrawn with the new count without running Berechnung again.
        Show_Results()
    End Sub

    ''' <summary>
    ''' Runs the calculation without copying anything to the CBC_ globals or closing the form. Only
    ''' Accept does that.
    ''' </summary>
    Private Sub btn_Calc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Calc.Click
        Button_Focus.Focus()

        bBelt_CalcButton_waspressed = True

        Berechnung()

    End Sub

End Class
