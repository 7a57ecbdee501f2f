' Reads the drive inputs from the form into shared dDrive_ fields, derives the required drum and
' motor speeds from the cargo speed, checks the inputs and then computes the gear ratio, the motor
' and drum speed limits, the frequency and the belt speeds. Berechnung is the central path: parse,
' compute and show the required speeds, validate, call AT_Check for the diameter warning, derive
' the remaining values and finally call Show_Results. btn_Accept_Click runs Berechnung and copies
' the dDrive_ fields into the dCBC_Drive_ fields only when bDrive_CalcSuccess ends up True. The
' dAT text box handlers limit typing to digits and one dot, and tidy the text when focus leaves.
Imports System.Globalization

Partial Public Class frm_cbc_drive
    Inherits System.Windows.Forms.Form

    Private Sub Berechnung()
        Dim iError As Integer
        '---------------------------------------------------------------------------------------------------------
        'Calculations
        'Grunddaten:
        bDrive_CalcSuccess = False                  'Calculation not successful
        ' The comma is swapped for a dot because Val only treats the dot as a decimal separator,
        ' so "12,5" becomes "12.5" and gives 12.5. Text that Val cannot read gives 0, which the
        ' checks further down reject for the required fields.
        dDrive_dAT = CDec(Val(Replace(TextBox_dAT.Text, ",", ".")))
        dDrive_BetaAT = CDec(Val(Replace(TextBox_BetaAT.Text, ",", ".")))
        ' If none of the four buttons is checked, iDrive_DryWet keeps its earlier value.
        If RadioButton_DW1.Checked Then iDrive_DryWet = 1
        If RadioButton_DW2.Checked Then iDrive_DryWet = 2
        If RadioButton_DW3.Checked Then iDrive_DryWet = 3
        If RadioButton_DW4.Checked Then iDrive_DryWet = 4
        dDrive_MyAT_CBC = CDec(Val(Replace(TextBox_MyAT_CBC.Text, ",", ".")))
        dDrive_pzul_CBC = CDec(Val(Replace(TextBox_pzul_CBC.Text, ",", ".")))
        dDrive_Eta = CDec(Val(Replace(TextBox_Eta.Text, ",", ".")))
        dDrive_nMot = CDec(Val(Replace(TextBox_nM.Text, ",", ".")))
        dDrive_nMot_Nenn = CDec(Val(Replace(TextBox_nM_Nenn.Text, ",", ".")))
        dDrive_nMot_min = CDec(Val(Replace(TextBox_nM_min.Text, ",", ".")))
        dDrive_nMot_max = CDec(Val(Replace(TextBox_nM_max.Text, ",", ".")))
        dDrive_z1 = CDec(Val(Replace(TextBox_z1.Text, ",", ".")))
        dDrive_z2 = CDec(Val(Replace(TextBox_z2.Text, ",", ".")))
        ' Reset so that a code left over from an earlier run cannot trigger a message.
        iError = 0
        If dDrive_dAT > 0 Then                      'check if dAT = 0 mm
            ' Required drum speed n = v / (π·d), with d in mm turned into metres (×1000) and per
            ' second turned into per minute (×60). For example, v = 1 m/s and d = 200 mm give
            ' 60000 / (200π) ≈ 95.49 1/min.
            dDrive_nAT_erf = dCBC_Cargo_v_ms / Math.PI / dDrive_dAT * 1000 * 60
        Else
            ' A zero diameter would divide by zero, so the required speed simply shows as 0 until
            ' a diameter is entered.
            dDrive_nAT_erf = 0
        End If
        ' Without a gear the motor turns at drum speed. With a gear the drum speed is multiplied
        ' by z2/z1, so 95.49 with z1 = 15 and z2 = 30 gives 190.99 1/min.
        If Not bDrive_GearRatio Then
            dDrive_nMot_erf = dDrive_nAT_erf
        ElseIf dDrive_z1 > 0 Then
            dDrive_nMot_erf = dDrive_nAT_erf * dDrive_z2 / dDrive_z1
        Else
            dDrive_nMot_erf = 0
        End If
        '---------------------------------------------------------------------------------------------------------
        'Show_results
        Label_v_erf_Result.Text = Math.Round(dCBC_Cargo_v_ms, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        ' The required speeds are shown before validation, so they update even while other fields
        ' are still invalid.
        Label_nA_erf_Result.Text = Math.Round(dDrive_nAT_erf, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_nM_erf_Result.Text = Math.Round(dDrive_nMot_erf, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        '---------------------------------------------------------------------------------------------------------
        'Check_Parameters
        If bDrive_Start Then Exit Sub            'takeover initialization
        ' Reached only when bDrive_Start is False. During start-up the method has already returned
        ' with bDrive_CalcSuccess still False. The checks run in order and only the first failing
        ' one sets iError, so the user is led to one field at a time.
        If dDrive_dAT = 0 Then                      'check if dAT = 0 mm
            iError = 1
        ElseIf dDrive_BetaAT = 0 Or dDrive_BetaAT >= 360 Then   'check if BetaAT = 0° or BetaAT >= 360°
            iError = 2
        ElseIf dDrive_MyAT_CBC = 0 Or dDrive_MyAT_CBC >= 1 Then 'check if MyAT = 0 or MyAT >= 1
            iError = 3
        ElseIf dDrive_pzul_CBC = 0 Then             'check if pzul = 0 N/cm²
            iError = 4
        ElseIf Not bDrive_FU And dDrive_nMot = 0 Then       'check if nM = 0 1/min
            iError = 5
        ElseIf dDrive_Eta = 0 Or dDrive_Eta >= 1 Then  'check if Eta not in limits
            iError = 6
        ElseIf bDrive_GearRatio And dDrive_z1 = 0 Then
            iError = 10
        ElseIf bDrive_GearRatio And dDrive_z2 = 0 Then
            iError = 11
        ElseIf bDrive_FU Then
            If bDrive_SpeedRange Then
                If dDrive_nMot_max <= dDrive_nMot_min Then
                    iError = 20
                End If
            ElseIf dDrive_nMot_Nenn = 0 Then
                iError = 21
            End If
        End If

        '--------------------------------------------------------------------------------------------------------------
        'Show_Error_Message
        If iError > 0 Then
            ' Every case focuses and selects the matching text box and shows the same message pair
            ' from sLX_Msg. Only the field differs.
            Select Case iError
                Case 1
                    TextBox_dAT.Focus()
                    TextBox_dAT.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                    '-------------------------------------------------------------------------------------
                Case 2
                    TextBox_BetaAT.Focus()
                    TextBox_BetaAT.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 3
                    TextBox_MyAT_CBC.Focus()
                    TextBox_MyAT_CBC.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 4
                    TextBox_pzul_CBC.Focus()
                    TextBox_pzul_CBC.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 5
                    TextBox_nM.Focus()
                    TextBox_nM.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 6
                    TextBox_Eta.Focus()
                    TextBox_Eta.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 10
                    TextBox_z1.Focus()
                    TextBox_z1.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 11
                    TextBox_z2.Focus()
                    TextBox_z2.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                    '--------------------------------------------------------------------------------------------------------------
                Case 20
                    TextBox_nM_max.Focus()
                    TextBox_nM_max.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Case 21
                    TextBox_nM_Nenn.Focus()
                    TextBox_nM_Nenn.SelectAll()
                    MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
            End Select
            ' Leaves bDrive_CalcSuccess False, which stops btn_Accept_Click from transferring
            ' data.
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------------------
        'Calculate own parameters
        Call AT_Check()
        ' AT_Check, called just above, only shows or hides a warning icon and never stops the
        ' calculation. z1 is known to be non-zero here, so z1 = 15 and z2 = 30 give i = 2.
        If bDrive_GearRatio Then
            dDrive_i = dDrive_z2 / dDrive_z1
        Else
            dDrive_i = 1
        End If
        If bDrive_FU Then
            ' With a speed range the nominal speed is half of max (max 3000 gives 1500). Otherwise
            ' max = 2 × nominal and min = max / 10, so a nominal 1400 gives 2800 and 280.
            If bDrive_SpeedRange Then
                dDrive_nMot_Nenn = dDrive_nMot_max / 2
            Else
                dDrive_nMot_max = 2 * dDrive_nMot_Nenn
                dDrive_nMot_min = dDrive_nMot_max / 10
            End If
            ' The fields derived just above have already been overwritten, but the method leaves
            ' bDrive_CalcSuccess False and skips Show_Results.
            If dDrive_nMot > dDrive_nMot_max Then       'Check for errors coming from parameter range
                TextBox_nM.Focus()
                TextBox_nM.SelectAll()
                MsgBox(sLX_Msg(70, 2), MsgBoxStyle.Critical, sLX_Msg(70, 1))
                Exit Sub
                '-----------------------------------------------------------------------------------------------------------
            Else
                ' Scales 0–100 frequency steps onto 0..max motor speed. With max 2800 each step is
                ' 28, so nMot 1400 gives frequency 50 in mode 1. In other modes the frequency
                ' drives nMot instead: 50 × 28 = 1400.
                dDrive_min_pro_Hz = dDrive_nMot_max / 100
                Select Case iDrive_nMot_Mode
                    Case 1
                        ' When the step is 0, dDrive_Frequency keeps its previous value.
                        If dDrive_min_pro_Hz > 0 Then dDrive_Frequency = dDrive_nMot / dDrive_min_pro_Hz
                    Case Else
                        dDrive_nMot = dDrive_Frequency * dDrive_min_pro_Hz
                End Select
            End If
        End If
        '-------------------------------------------------------------------------------------------------
        dDrive_nAT_min = dDrive_nMot_min / dDrive_i
        ' Drum limits are the motor limits divided by the ratio (min is handled the same way on
        ' the line above). Without bDrive_FU, nMot_min and nMot_max are the values parsed from
        ' their text boxes, unchanged.
        dDrive_nAT_max = dDrive_nMot_max / dDrive_i
        ' This is the inverse of the required-speed formula: 95.49 1/min on a 200 mm drum gives
        ' π·200·95.49/1000/60 ≈ 1 m/s.
        dDrive_v_min = dDrive_nAT_min * Math.PI * dDrive_dAT / 1000 / 60
        dDrive_v_max = dDrive_nAT_max * Math.PI * dDrive_dAT / 1000 / 60

        ' Doubles the frequency, so 50 gives 100 and the top of the 0–100 range gives 200.
        dDrive_Percentage = dDrive_Frequency * 2

        ' Actual drum speed and belt speed follow from the motor speed that is current after the
        ' frequency branch.
        dDrive_nAT = dDrive_nMot / dDrive_i
        dDrive_v = dDrive_nAT * Math.PI * dDrive_dAT / 1000 / 60
        '--------------------------------------------------------------------------------------------------------------
        'Calc succeeded - Output on form
        bDrive_CalcSuccess = True                                   'Calculation successful
        ' Show_Results runs only on this successful path, so the labels always reflect a validated
        ' set of inputs.
        Call Show_Results()
    End Sub


    ''' <summary>
    ''' Sets the contact type and re-reads the diameter. It then shows a warning icon with a tooltip
    ''' when the diameter is below the minimum from sCBC_BeltData (index 12 for contact 1, index 13
    ''' otherwise). It sets no error code, so it never stops Berechnung.
    ''' </summary>
    Private Sub AT_Check()
        Dim sErrorText As String = ""
        'Check Kontaktart
        If RadioButton_C1.Checked Then iDrive_Contact = 1
        If RadioButton_C2.Checked Then iDrive_Contact = 2
        '-----------------------------------------------------
        'Check dAT
        dDrive_dAT = CDec(Val(Replace(TextBox_dAT.Text, ",", ".")))
        ' With no diameter there is nothing to compare, so the warning is hidden. The zero case is
        ' reported by Berechnung as error 1 instead.
        If dDrive_dAT = 0 Then
            PictureBox_Warning_dAT.Visible = False
            Exit Sub
        End If
        Select Case iDrive_Contact
            Case 1                                  'check Crowning
                If dDrive_dAT < Val(Replace(sCBC_BeltData(12), ",", ".")) Then
                    PictureBox_Warning_dAT.Visible = True
                    ' "#1" in the language text is replaced by the minimum, and "|" is turned into
                    ' line breaks for the tooltip.
                    sErrorText = Replace(sLX_Drive(49), "#1", "(D min = " & sCBC_BeltData(12) & " mm)")
                    sErrorText = Replace(sErrorText, "|", vbNewLine)
                    ToolTip1.SetToolTip(PictureBox_Warning_dAT, sErrorText)
                Else
                    PictureBox_Warning_dAT.Visible = False
                End If
            Case Else                               'check Vshape
                If dDrive_dAT < Val(Replace(sCBC_BeltData(13), ",", ".")) Then
                    PictureBox_Warning_dAT.Visible = True
                    sErrorText = Replace(sLX_Drive(50), "#1", "(D2 min = " & sCBC_BeltData(13) & " mm)")
                    sErrorText = Replace(sErrorText, "|", vbNewLine)
                    ToolTip1.SetToolTip(PictureBox_Warning_dAT, sErrorText)
                Else
                    PictureBox_Warning_dAT.Visible = False
                End If
        End Select
        '--------------------------------------------------------------
    End Sub


    ''' <summary>
    ''' Writes the results into labels and writes derived motor limits back into their text boxes.
    ''' It then syncs either the trackbar or the motor speed box, colours the frequency display and
    ''' the step buttons by trackbar position, and flags speed limits that cannot reach the required
    ''' cargo speed.
    ''' </summary>
    Private Sub Show_Results()
        Label_nA_erf_Result.Text = Math.Round(dDrive_nAT_erf, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_nM_erf_Result.Text = Math.Round(dDrive_nMot_erf, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_i_Result.Text = Math.Round(dDrive_i, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_nA_Result.Text = Math.Round(dDrive_nAT, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_nA_min_Result.Text = Math.Round(dDrive_nAT_min, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_nA_max_Result.Text = Math.Round(dDrive_nAT_max, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_v_Result.Text = Math.Round(dDrive_v, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_v_min_Result.Text = Math.Round(dDrive_v_min, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_v_max_Result.Text = Math.Round(dDrive_v_max, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        '------------------------------------------------------
        If bDrive_SpeedRange Then
            ' Only the fields that Berechnung derived are written back: the nominal speed with a
            ' range, otherwise min and max.
            TextBox_nM_Nenn.Text = Math.Round(dDrive_nMot_Nenn, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        Else
            TextBox_nM_min.Text = Math.Round(dDrive_nMot_min, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
            TextBox_nM_max.Text = Math.Round(dDrive_nMot_max, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        End If
        '------------------------------------------------------
        Select Case iDrive_nMot_Mode
            Case 1
                ' The frequency is capped at 100 and truncated by Int, so 49.7 moves the bar to
                ' 49. The cap also stays in dDrive_Frequency.
                If dDrive_Frequency > 100 Then dDrive_Frequency = 100
                TrackBar1.Value = CInt(Int(dDrive_Frequency))
            Case Else
                ' In the other mode nMot was computed from the frequency, so the box is refreshed
                ' with it.
                TextBox_nM.Text = Math.Round(dDrive_nMot, iDrive_Dec).ToString("G", CultureInfo.InvariantCulture)
        End Select

        If bDrive_FU Then
            Label_Frequency.Text = Math.Round(dDrive_Frequency, 1).ToString("G", CultureInfo.InvariantCulture)
            Label_Percentage.Text = Math.Round(dDrive_Percentage, 1).ToString("G", CultureInfo.InvariantCulture)
            ' Positions 0–4 show red, 5–9 orange, and the rest normal. At 0 the minus button is
            ' disabled and at 100 the plus button. In modes other than 1 the bar keeps whatever
            ' position it already had.
            Select Case TrackBar1.Value
                Case 0
                    Label_Frequency.ForeColor = Color.Red
                    Label_Percentage.ForeColor = Color.Red
                    Button_FC_Minus.Enabled = False
                    Button_FC_Plus.Enabled = True
                Case 1 To 4
                    Label_Frequency.ForeColor = Color.Red
                    Label_Percentage.ForeColor = Color.Red
                    Button_FC_Minus.Enabled = True
                    Button_FC_Plus.Enabled = True
                Case 5 To 9
                    Label_Frequency.ForeColor = Color.DarkOrange
                    Label_Percentage.ForeColor = Color.DarkOrange
                    Button_FC_Minus.Enabled = True
                    Button_FC_Plus.Enabled = True
                Case 100
                    Label_Frequency.ForeColor = Color.WhiteSmoke
                    Label_Percentage.ForeColor = Color.WhiteSmoke
                    Button_FC_Minus.Enabled = True
                    Button_FC_Plus.Enabled = False
                Case Else
                    Label_Frequency.ForeColor = Color.WhiteSmoke
                    Label_Percentage.ForeColor = Color.WhiteSmoke
                    Button_FC_Minus.Enabled = True
                    Button_FC_Plus.Enabled = True
            End Select
        End If
        '------------------------------------------------------
        If Not Button_FC_Minus.Enabled Then
            ' Disabled buttons get a dark grey background and enabled ones black. This also runs
            ' when bDrive_FU is off, reflecting the buttons' existing state.
            Button_FC_Minus.BackColor = Color.FromArgb(64, 64, 64)
        Else
            Button_FC_Minus.BackColor = Color.Black
        End If
        '------------------------------------------------------
        If Not Button_FC_Plus.Enabled Then
            Button_FC_Plus.BackColor = Color.FromArgb(64, 64, 64)
        Else
            Button_FC_Plus.BackColor = Color.Black
        End If
        '------------------------------------------------------
        If bDrive_FU And dDrive_v_min > dCBC_Cargo_v_ms Then
            PictureBox_Warning_v_min.Visible = True
        Else
            PictureBox_Warning_v_min.Visible = False
        End If
        ' The warning shows when the highest belt speed cannot reach the required cargo speed.
        If bDrive_FU And dDrive_v_max < dCBC_Cargo_v_ms Then
            PictureBox_Warning_v_max.Visible = True
        Else
            PictureBox_Warning_v_max.Visible = False
        End If
    End Sub


    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ' Nothing is copied to the dCBC_Drive_ fields, so closing discards the edits.
        bDrive_Data_Changed = False
        Me.Close()
    End Sub


    Private Sub btn_Accept_Click(sender As Object, e As EventArgs) Handles btn_Accept.Click
        ' The transfer below runs only if this calculation passes all checks.
        Call Berechnung()

        If Not bDrive_CalcSuccess Then Exit Sub '------>Check parameters were correct -> yes
        'Check erfolgreiche Berechnung
        'Transfer data from FORM to MAIN
        dCBC_Drive_dAT = dDrive_dAT
        dCBC_Drive_BetaAT = dDrive_BetaAT
        iCBC_Drive_Contact = iDrive_Contact
        iCBC_Drive_DryWet = iDrive_DryWet
        dCBC_Drive_MyAT_CBC = dDrive_MyAT_CBC
        dCBC_Drive_pzul_CBC = dDrive_pzul_CBC
        dCBC_Drive_nAT_erf = dDrive_nAT_erf
        dCBC_Drive_nMot_erf = dDrive_nMot_erf
        dCBC_Drive_nMot = dDrive_nMot
        dCBC_Drive_Eta = dDrive_Eta
        ' These two flags come straight from the check boxes, while the other values come from the
        ' dDrive_ fields.
        bCBC_Drive_FU = CheckBox_FU.Checked
        bCBC_Drive_SpeedRange = CheckBox_SpeedRange.Checked
        dCBC_Drive_nMot_Nenn = dDrive_nMot_Nenn
        dCBC_Drive_nMot_min = dDrive_nMot_min
        dCBC_Drive_nMot_max = dDrive_nMot_max
        bCBC_Drive_GearRatio = bDrive_GearRatio
        dCBC_Drive_z1 = dDrive_z1
        dCBC_Drive_z2 = dDrive_z2
        dCBC_Drive_i = dDrive_i
        dCBC_Drive_nAT = dDrive_nAT
        dCBC_Drive_nAT_min = dDrive_nAT_min
        dCBC_Drive_nAT_max = dDrive_nAT_max
        dCBC_Drive_v = dDrive_v
        dCBC_Drive_v_min = dDrive_v_min
        dCBC_Drive_v_max = dDrive_v_max
        dCBC_Drive_Frequency = dDrive_Frequency
        dCBC_Drive_Percentage = dDrive_Percentage
        iCBC_Drive_Dec = iDrive_Dec
        bCBC_Drive_Visited = True                   'Tab visited
        bDrive_Data_Changed = True
        ' Saving is offered only when the data is not write-protected.
        If Not bCBC_Write_Protected Then frm_cbc_main.Button_SaveFile.Enabled = True

        Me.Close()
    End Sub


    Private Sub TextBox_dAT_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_dAT.KeyPress
        With TextBox_dAT
            ' Allows digits, backspace and a single decimal point. A comma is turned into a dot,
            ' and a leading separator becomes "0.". The separator goes in at the caret and replaces
            ' any selected text.
            Select Case Asc(e.KeyChar)
                Case 44, 46                 'Comma, dot
                    ' A second separator is swallowed, so at most one dot can be present.
                    If .Text.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        ' This is true for an empty box or a fully selected one (length 0 equals
                        ' selection length 0), so the separator arrives as "0.". A dot typed at
                        ' the front of existing text stays bare, and the Leave handler adds the
                        ' zero.
                        If .Text.Length = .SelectionLength Then
                            .SelectedText = "0."
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48                     '0
                    ' Only a second 0 after a lone "0" is blocked. "05" can still be typed, and
                    ' the Leave handler reduces it to "5".
                    If .Text.IndexOf("0") = 0 And .Text.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57               '1..9
                ' Backspace passes through unchanged.
                Case 8
                    'zurück
                Case Else
                    ' Any other key, including a minus sign or letters, is discarded.
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_dAT_Leave(sender As Object, e As EventArgs) Handles TextBox_dAT.Leave
        With TextBox_dAT
            ' Empty text and values that read as zero are stored as "0".
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                ' ".5" becomes "0.5".
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                ' A trailing dot is dropped, so "12." becomes "12". A lone "." has already been
                ' caught by the zero check above.
                If Mid(.Text, Len(.Text), 1) = "." Then .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            ' Reparsing removes leading zeros, so "012.50" becomes 12.5. Decimal.ToString follows
            ' the current culture, so any comma it produces is turned back into a dot.
            Dim value As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(value.ToString, ",", ".")
        End With
    End Sub

End Class
