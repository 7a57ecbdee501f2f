' Validates the belt inputs typed into the form, computes belt area, belt mass, profile masses and
' hole figures, and shows the rounded results in labels. Berechnung reads the text boxes into
' shared fields and updates the transversal and longitudinal profile arrays, refreshing their
' grids. It then runs a series of checks; each failing check jumps to a single message block that
' focuses the offending box. Show_Results runs only after every check has passed and
' bBelt_CalcSuccess has been set. Both checkbox handlers enable or disable their panels; the
' peeled one then reruns Berechnung, while the holes one seeds the hole counts and calls
' nR_Manager.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    Private Sub Berechnung()
        If bBelt_Start = True And bCBC_Belt_Visited = False Then Exit Sub

        Dim lx_msg As Integer

        ' The flag is cleared first so that any jump to msgbox_caption leaves it False.
        bBelt_CalcSuccess = False

        ' A first belt data entry shorter than 7 characters stops everything with message 75 and
        ' starts Timer1 with a counter of 8.
        If sBelt_BeltData(0).Length < 7 Then
            lx_msg = 1
            GoTo msgbox_caption
        End If

        dBelt_BeltWidth = dCBC_BeltWidth
        ' Commas are replaced because Val only reads a dot as the decimal separator: "12,5" would
        ' otherwise give 12.
        dBelt_BeltLength = Val(Replace(TextBox_BeltLength.Text, ",", "."))
        dBelt_LTol = Val(Replace(TextBox_BeltLength_Tol.Text, ",", "."))

        '##############################
        'GET DATA FROM FORM
        dBelt_bF = Val(Replace(TextBox_Belt_bF.Text, ",", "."))
        dBelt_myT = Val(Replace(TextBox_Belt_myT.Text, ",", "."))
        dBelt_myR = Val(Replace(TextBox_Belt_myR.Text, ",", "."))

        ' The hole counts are parsed without the comma replacement, so "3,5" reads as 3.
        dBelt_Holes_nR = Val(TextBox_BeltHoles_nR.Text)
        dBelt_Holes_nH = Val(TextBox_BeltHoles_nH.Text)
        dBelt_Holes_dH = Val(Replace(TextBox_BeltHoles_dH.Text, ",", "."))


        '###################################
        'CALCULATION BELT (m + Ao + kg)
        dBelt_Ao = dBelt_BeltLength * dBelt_BeltWidth / 1000000
        ' Area is length times width divided by 1,000,000, e.g. 10000 × 800 / 1000000 = 8, and
        ' that is multiplied by the per-square-metre mass in column 11 of the belt data.
        dBelt_kgm2 = Val(Replace(sBelt_BeltData(11), ",", "."))
        dBelt_m = dBelt_Ao * dBelt_kgm2

        '##############################
        'CALCULATION OF TRANSVERSAL PROFILES
        Dim dTemp As Decimal = 0
        dBelt_mTP = 0


        ' Rows run from 1 to iBelt_TP_Anz; each row gets its length columns and adds its mass.
        For i = 1 To iBelt_TP_Anz

            'len each
            sBelt_TransProf(i, 32) = (dBelt_BeltLength / Val(Replace(sBelt_TransProf(i, 31), ",", "."))).ToString

            ' Column 33 subtracts column 31 times column 8 from the length and divides by column
            ' 31, e.g. (10000 − 50 × 20) / 50 = 180, while column 32 for the same row is 10000 /
            ' 50 = 200.
            sBelt_TransProf(i, 33) = ((dBelt_BeltLength - Val(Replace(sBelt_TransProf(i, 31), ",", ".")) * Val(Replace(sBelt_TransProf(i, 8), ",", "."))) / Val(Replace(sBelt_TransProf(i, 31), ",", "."))).ToString

            'mtp
            dTemp = Val(Replace(sBelt_TransProf(i, 40), ",", "."))
            dBelt_mTP = dBelt_mTP + dTemp
        Next


        ' The grid is filled after the loop so it shows the new columns 32 and 33.
        Fill_DGV_TransProf()


        '##############################
        'CALCULATION OF LONGITUDINAL PROFILES

        dBelt_mLP = 0
        Dim dTemp2 As Decimal = 0


        For i = 1 To iBelt_LP_Anz

            ' Only rows flagged in column 22 get their length and mass recomputed; the other rows
            ' still add their stored column 40 mass to the total.
            If CBool(sBelt_LongProf(i, 22)) = True Then
                sBelt_LongProf(i, 21) = dBelt_BeltLength.ToString

                'LenGes
                dTemp2 = dBelt_BeltLength * Val(Replace(sBelt_LongProf(i, 20), ",", ".")) / 1000
                ' Total length is belt length times column 20 divided by 1000, e.g. 10000 × 2 /
                ' 1000 = 20, and the row mass is column 2 times that.
                sBelt_LongProf(i, 23) = dTemp2.ToString

                'Mo des LPs
                sBelt_LongProf(i, 40) = (Val(Replace(sBelt_LongProf(i, 2), ",", ".")) * dTemp2).ToString
            End If

            'LPGes
            dTemp = Val(Replace(sBelt_LongProf(i, 40), ",", "."))
            dBelt_mLP = dBelt_mLP + dTemp
        Next


        Fill_DGV_LongProf()

        'mG
        dBelt_mG = dBelt_m + dBelt_mTP + dBelt_mLP


        ' The width warning is reset on every run; cargo type 2 compares the width against one
        ' minimum, and every other type against a second minimum.
        PictureBox_Warning_B.Visible = False

        Select Case iCBC_CargoTyp
            Case 2
                If dBelt_BeltWidth < dCBC_BM_bmin Then
                    PictureBox_Warning_B.Visible = True
                End If
            Case Else
                If dBelt_BeltWidth < dCBC_GC_bmin Then
                    PictureBox_Warning_B.Visible = True
                End If
        End Select


        'L
        If dBelt_BeltLength = 0 And bBelt_CalcButton_waspressed = True Then
            ' A zero length is rejected only after the calculate button has been pressed;
            ' otherwise the calculation goes on with length 0.
            lx_msg = 2
            GoTo msgbox_caption
        End If


        ' This warning is only hidden here and is not shown anywhere in this method.
        PictureBox_Warning_L.Visible = False


        'foldline
        If dBelt_myT = 0 Or dBelt_myT >= 1 Then
            ' A value of exactly 0, or 1 and above, is rejected.
            lx_msg = 3
            GoTo msgbox_caption
        End If

        If dBelt_myR = 0 Or dBelt_myR >= 1 Then
            lx_msg = 4
            GoTo msgbox_caption
        End If


        'IF COMMAND IS PEELED
        If CheckBox_Belt_Peeled.Checked Then
            ' Twice bF must stay below the belt width, e.g. at width 800 bF must be under 400.
            If dBelt_bF = 0 Or (2 * dBelt_bF >= dBelt_BeltWidth) Then
                lx_msg = 5
                GoTo msgbox_caption
            End If

            PictureBox_Warning_bF.Visible = False
            If dBelt_bF < dCBC_Belt_bF_erf Then PictureBox_Warning_bF.Visible = True
        End If


        'IF COMMAND HAS HOLES
        If CheckBox_Belt_Holes.Checked Then
            'nR
            If dBelt_Holes_nR = 0 Then
                lx_msg = 6
                GoTo msgbox_caption
            End If

            'nH
            If dBelt_Holes_nH = 0 Then
                lx_msg = 7
                GoTo msgbox_caption
            End If

            'dH
            If dBelt_Holes_dH = 0 Then
                lx_msg = 8
                GoTo msgbox_caption
            End If

            ' The checks for holes across and along the belt both report message case 8, the same
            ' as a zero diameter.
            If dBelt_Holes_nH * dBelt_Holes_dH >= dBelt_BeltWidth Then
                lx_msg = 8
                GoTo msgbox_caption
            End If

            If dBelt_Holes_nR * dBelt_Holes_dH >= dBelt_BeltLength Then
                lx_msg = 8
                GoTo msgbox_caption
            End If

            'screening of Aq and iR
            If dBelt_BeltWidth > 0 Then dBelt_Holes_Aq_reduction = dBelt_Holes_nH * dBelt_Holes_dH / dBelt_BeltWidth
            ' Aq_reduction is the fraction of the width taken by holes, e.g. 4 × 50 / 800 = 0.25,
            ' and iR is length per row, e.g. 10000 / 5 = 2000.
            If dBelt_Holes_nR > 0 Then dBelt_Holes_iR = dBelt_BeltLength / dBelt_Holes_nR
        Else
            ' Without holes both values are zeroed so that later totals do not carry stale
            ' figures.
            dBelt_Holes_Aq_reduction = 0
            dBelt_Holes_iR = 0
        End If


        'Toleranz
        dBelt_LTol_zul = dBelt_LTol * dBelt_BeltLength / 100

        bBelt_CalcSuccess = True


        Show_Results()
        Exit Sub

msgbox_caption:

        ' Case 1 uses message 75; every other case first focuses and selects the related text box,
        ' then shows message 70.
        Select Case lx_msg
            Case 1
                MsgBox(sLX_MSG(75, 2), MsgBoxStyle.Critical, sLX_MSG(75, 1))
                iBelt_TimeCounter = 8
                Timer1.Enabled = True
            Case 2
                TextBox_BeltLength.Focus()
                TextBox_BeltLength.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 3
                TextBox_Belt_myT.Focus()
                TextBox_Belt_myT.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 4
                TextBox_Belt_myR.Focus()
                TextBox_Belt_myR.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 5
                TextBox_Belt_bF.Focus()
                TextBox_Belt_bF.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 6
                TextBox_BeltHoles_nR.Focus()
                TextBox_BeltHoles_nR.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 7
                TextBox_BeltHoles_nH.Focus()
                TextBox_BeltHoles_nH.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 8
                TextBox_BeltHoles_dH.Focus()
                TextBox_BeltHoles_dH.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select
    End Sub


    Private Sub Show_Results()

        ' Results are rounded to iBeltCalc_Dec places and printed with the invariant culture, so
        ' they use a dot, as the parsing above expects.
        Label_Belt_Result_Ao.Text = Math.Round(dBelt_Ao, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Belt_Result_m.Text = Math.Round(dBelt_m, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Belt_Result_mG.Text = Math.Round(dBelt_mG, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Belt_Result_LTol_zul.Text = Math.Round(dBelt_LTol_zul, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        If CheckBox_Belt_Holes.Checked Then
            ' The stored fraction is multiplied by 100, so 0.25 is shown as 25.
            Label_Belt_Result_Holes_Aq_reduction.Text = Math.Round(dBelt_Holes_Aq_reduction * 100, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            Label_Result_BeltHoles_iR.Text = Math.Round(dBelt_Holes_iR, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Else
            Label_Belt_Result_Holes_Aq_reduction.Text = "0"
            Label_Result_BeltHoles_iR.Text = "0"
        End If

        Label_TransPro_Result_mTP.Text = Math.Round(dBelt_mTP, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_LongPro_Result_mLP.Text = Math.Round(dBelt_mLP, iBeltCalc_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)


    End Sub

    Private Sub CheckBox_Belt_Peeled_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Belt_Peeled.CheckedChanged
        Panel_Belt_bF_erf.Enabled = CheckBox_Belt_Peeled.Checked
        Panel_Belt_bF.Enabled = CheckBox_Belt_Peeled.Checked

        Show_Peeling()

        ' The calculation reruns immediately so the peeled checks apply to the new checkbox state.
        Berechnung()
    End Sub

    Private Sub CheckBox_Belt_Holes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Belt_Holes.CheckedChanged
        Panel_BeltHoles_nR.Enabled = CheckBox_Belt_Holes.Checked
        Panel_BeltHoles_nH.Enabled = CheckBox_Belt_Holes.Checked
        Panel_BeltHoles_dH.Enabled = CheckBox_Belt_Holes.Checked
        Panel_BeltHoles_iR.Enabled = CheckBox_Belt_Holes.Checked

        If CheckBox_Belt_Holes.Checked Then
            Panel_GFX_Holes.BackgroundImage = My.Resources.belt_holes_32
        Else
            Panel_GFX_Holes.BackgroundImage = My.Resources.belt_holes_grey_32
        End If

        ' A zero count is raised to 1 in the fields only; the text boxes are not changed here.
        If CheckBox_Belt_Holes.Checked = True And dBelt_Holes_nR = 0 Then dBelt_Holes_nR = 1
        If CheckBox_Belt_Holes.Checked = True And dBelt_Holes_nH = 0 Then dBelt_Holes_nH = 1

        nR_Manager()

    End Sub
End Class
