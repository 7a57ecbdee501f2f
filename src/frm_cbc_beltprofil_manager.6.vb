' Loads a chosen belt profile record into the form and computes how the profiles are laid out on
' the belt: edge margin, gaps across and along the belt, total piece count and total weight. The
' database button opens the profile dialog and, when data changed, copies one row from
' sC_BeltProfiles or sS_BeltProfiles into the controls. It then runs DB_LockCheck, sets the combo
' boxes and radio buttons, and calls Berechnung. The equate checkbox and the calculate button also
' end in Berechnung, which reads its inputs back from the text boxes and keeps its results in the
' shared dBP_Manager_* fields. The enter handlers recolour the weight, length and piece-weight
' boxes to show which of them is being typed, and a key filter limits TextBox_B to digits and one
' decimal point.
Imports System.Globalization

Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form


#Region "Belt Profile Manager"


#Region "DB Button"


    Private Sub Button_DB_Select_Click(sender As Object, e As EventArgs) Handles Button_DB_Select.Click

        ' Moving focus to Button_Focus first makes any focused text box raise its Leave event, so
        ' TextBox_Bem_Leave restores KeyPreview before the dialog opens.
        Button_Focus.Focus()

        ' Datenbank anzeigen
        frm_cbc_beltprofil.ShowDialog()

        'Datenbank nutzen und ins Datenblatt übertragen
        If bBeltProfile_DataChanged = True Then

            ' View mode 2 reads the row from sC_BeltProfiles and any other mode reads
            ' sS_BeltProfiles. Both branches use the same column layout, so a column change must
            ' be made in both.
            Select Case iBeltProfilData_ViewMode

                Case 2
                    sBeltProf_ID = sC_BeltProfiles(iBeltProfiles_Index, 0)
                    TextBox_Herst.Text = sC_BeltProfiles(iBeltProfiles_Index, 4)
                    ' For English the name, unit and remark come from the column just after the
                    ' German one (6, 12, 33 instead of 5, 11, 32).
                    Select Case sLanguage
                        Case "en"
                            TextBox_Bez.Text = sC_BeltProfiles(iBeltProfiles_Index, 6) 'Bez
                            TextBox_Abm.Text = sC_BeltProfiles(iBeltProfiles_Index, 12) 'Maßeinheit
                            TextBox_Bem.Text = sC_BeltProfiles(iBeltProfiles_Index, 33) 'Bemerkung
                        Case Else
                            TextBox_Bez.Text = sC_BeltProfiles(iBeltProfiles_Index, 5) 'Bez
                            TextBox_Abm.Text = sC_BeltProfiles(iBeltProfiles_Index, 11) 'Maßeinheit
                            TextBox_Bem.Text = sC_BeltProfiles(iBeltProfiles_Index, 32) 'Bemerkung
                    End Select
                    iBelt_BP_Manager_Type = Val(sC_BeltProfiles(iBeltProfiles_Index, 31)) 'Bandtyp
                    ' Profile types 3 to 6 force position 1. For other types
                    ' iBelt_BP_Manager_ProfPos keeps whatever value it held before, and that value
                    ' decides the radio button below.
                    Select Case iBelt_BP_Manager_Type
                        Case 3, 4, 5, 6
                            iBelt_BP_Manager_ProfPos = 1
                    End Select
                    ' The colour code is later used directly as ComboBox_Color.SelectedIndex, so
                    ' it must lie inside that combo's item range.
                    iBelt_BP_Manager_Color = Val(sC_BeltProfiles(iBeltProfiles_Index, 17))
                    TextBox_B.Text = sC_BeltProfiles(iBeltProfiles_Index, 9) 'Bandbreite
                    TextBox_H.Text = sC_BeltProfiles(iBeltProfiles_Index, 10) 'Profilhöhe
                    TextBox_S.Text = sC_BeltProfiles(iBeltProfiles_Index, 36) 'Dicke
                    TextBox_T.Text = sC_BeltProfiles(iBeltProfiles_Index, 37) 'Teilung
                    TextBox_P.Text = sC_BeltProfiles(iBeltProfiles_Index, 38) 'Pitch
                    TextBox_RAmin.Text = sC_BeltProfiles(iBeltProfiles_Index, 15) 'min Rand re li
                    TextBox_kgm.Text = sC_BeltProfiles(iBeltProfiles_Index, 18) 'Profilgewicht
                    TextBox_mE.Text = sC_BeltProfiles(iBeltProfiles_Index, 19) 'Stückgewiccht
                    'Fix Länge aktivieren /deaktivieren
                    Select Case Val(sC_BeltProfiles(iBeltProfiles_Index, 40))
                        ' A value of 1 in column 40 marks a fixed profile length taken from column
                        ' 41. Otherwise the length box is set to "0" and bBP_Manager_Lfix is
                        ' False, which lets Berechnung derive the piece weight from the weight per
                        ' metre.
                        Case 1
                            bBP_Manager_Lfix = True
                            TextBox_LE.Text = sC_BeltProfiles(iBeltProfiles_Index, 41)
                        Case Else
                            bBP_Manager_Lfix = False
                            TextBox_LE.Text = "0"
                    End Select

                    ' Modes 11 and 12 take spacing limits from columns 20 and 21 and leave
                    ' TextBox_dL_min as it was; all other modes take columns 22 to 24.
                    Select Case iBelt_BP_Manager_Mode
                        Case 11, 12
                            TextBox_amin.Text = sC_BeltProfiles(iBeltProfiles_Index, 20) 'fMin Abstand
                            TextBox_dT_min.Text = sC_BeltProfiles(iBeltProfiles_Index, 21) 'dT_min bzw dS_min
                        Case Else
                            TextBox_amin.Text = sC_BeltProfiles(iBeltProfiles_Index, 22) 'fMin Abstand
                            TextBox_dT_min.Text = sC_BeltProfiles(iBeltProfiles_Index, 23) 'dT_min bzw dS_min
                            TextBox_dL_min.Text = sC_BeltProfiles(iBeltProfiles_Index, 24) 'dL_min bzw dS_min
                    End Select

                    TextBox_d2min.Text = sC_BeltProfiles(iBeltProfiles_Index, 39) 'D2_min
                    TextBox_Tmin.Text = sC_BeltProfiles(iBeltProfiles_Index, 25) 'Tmin
                    TextBox_Tmax.Text = sC_BeltProfiles(iBeltProfiles_Index, 26) 'Tmax
                    ' Val gives 0 for "0" or an empty cell, which unchecks the box; any nonzero
                    ' number checks it.
                    CheckBox_EC.Checked = Val(sC_BeltProfiles(iBeltProfiles_Index, 28)) 'EC
                    CheckBox_FDA.Checked = Val(sC_BeltProfiles(iBeltProfiles_Index, 29)) 'FDA
                    CheckBox_Halal.Checked = Val(sC_BeltProfiles(iBeltProfiles_Index, 30)) 'Halal

                Case Else
                    sBeltProf_ID = sS_BeltProfiles(iBeltProfiles_Index, 0)
                    TextBox_Herst.Text = sS_BeltProfiles(iBeltProfiles_Index, 4)
                    Select Case sLanguage
                        Case "en"
                            TextBox_Bez.Text = sS_BeltProfiles(iBeltProfiles_Index, 6) 'Bez
                            TextBox_Abm.Text = sS_BeltProfiles(iBeltProfiles_Index, 12) 'Maßeinheit
                            TextBox_Bem.Text = sS_BeltProfiles(iBeltProfiles_Index, 33) 'Bemerkung
                        Case Else
                            TextBox_Bez.Text = sS_BeltProfiles(iBeltProfiles_Index, 5) 'Bez
                            TextBox_Abm.Text = sS_BeltProfiles(iBeltProfiles_Index, 11) 'Maßeinheit
                            TextBox_Bem.Text = sS_BeltProfiles(iBeltProfiles_Index, 32) 'Bemerkung
                    End Select
                    iBelt_BP_Manager_Type = Val(sS_BeltProfiles(iBeltProfiles_Index, 31)) 'Bandtyp

                    Select Case iBelt_BP_Manager_Type
                        Case 3, 4, 5, 6
                            iBelt_BP_Manager_ProfPos = 1
                    End Select

                    iBelt_BP_Manager_Color = Val(sS_BeltProfiles(iBeltProfiles_Index, 17))
                    TextBox_B.Text = sS_BeltProfiles(iBeltProfiles_Index, 9) 'Bandbreite
                    TextBox_H.Text = sS_BeltProfiles(iBeltProfiles_Index, 10) 'Profilhöhe
                    TextBox_S.Text = sS_BeltProfiles(iBeltProfiles_Index, 36) 'Dicke
                    TextBox_T.Text = sS_BeltProfiles(iBeltProfiles_Index, 37) 'Teilung
                    TextBox_P.Text = sS_BeltProfiles(iBeltProfiles_Index, 38) 'Pitch
                    TextBox_RAmin.Text = sS_BeltProfiles(iBeltProfiles_Index, 15) 'min Rand re li
                    TextBox_kgm.Text = sS_BeltProfiles(iBeltProfiles_Index, 18) 'Profilgewicht
                    TextBox_mE.Text = sS_BeltProfiles(iBeltProfiles_Index, 19) 'Stückgewiccht
                    'Fix Länge aktivieren /deaktivieren
                    Select Case Val(sS_BeltProfiles(iBeltProfiles_Index, 40))
                        Case 1
                            bBP_Manager_Lfix = True
                            TextBox_LE.Text = sS_BeltProfiles(iBeltProfiles_Index, 41)
                        Case Else
                            bBP_Manager_Lfix = False
                            TextBox_LE.Text = "0"
                    End Select

                    Select Case iBelt_BP_Manager_Mode
                        Case 11, 12
                            TextBox_amin.Text = sS_BeltProfiles(iBeltProfiles_Index, 20) 'fMin Abstand
                            TextBox_dT_min.Text = sS_BeltProfiles(iBeltProfiles_Index, 21) 'dT_min bzw dS_min
                        Case Else
                            TextBox_amin.Text = sS_BeltProfiles(iBeltProfiles_Index, 22) 'fMin Abstand
                            TextBox_dT_min.Text = sS_BeltProfiles(iBeltProfiles_Index, 23) 'dT_min bzw dS_min
                            TextBox_dL_min.Text = sS_BeltProfiles(iBeltProfiles_Index, 24) 'dL_min bzw dS_min
                    End Select

                    TextBox_d2min.Text = sS_BeltProfiles(iBeltProfiles_Index, 39) 'D2_min
                    TextBox_Tmin.Text = sS_BeltProfiles(iBeltProfiles_Index, 25) 'Tmin
                    TextBox_Tmax.Text = sS_BeltProfiles(iBeltProfiles_Index, 26) 'Tmax
                    CheckBox_EC.Checked = Val(sS_BeltProfiles(iBeltProfiles_Index, 28)) 'EC
                    CheckBox_FDA.Checked = Val(sS_BeltProfiles(iBeltProfiles_Index, 29)) 'FDA
                    CheckBox_Halal.Checked = Val(sS_BeltProfiles(iBeltProfiles_Index, 30)) 'Halal

            End Select

            ' Beleg mit Daten füllen

            ' Check Field Locking #####################################################
            DB_LockCheck()

            ' Combo Daten füllen ######################################################

            ComboBox_ProfileType.SelectedIndex = iBelt_BP_Manager_Type
            ' The stored type and colour codes are used unchanged as item indexes, so the combo
            ' item order must match the codes in the profile table.
            ComboBox_Color.SelectedIndex = iBelt_BP_Manager_Color

            ' Radio Buttons ######################################################

            Select Case iBelt_BP_Manager_ProfPos
                ' Only position 1 selects RadioButton_P1; every other value, including 0, selects
                ' RadioButton_P2.
                Case 1
                    RadioButton_P1.Checked = True
                Case Else
                    RadioButton_P2.Checked = True
            End Select


            '*********Eigene Module aufrufen !!! Richtige Reihenfolge !!! *********
            Berechnung()

        End If

    End Sub


#End Region

#Region "Check Button"

    Private Sub CheckBox_Equate_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Equate.CheckedChanged
        ' Every check or uncheck reapplies the field states and, outside modes 11 and 12,
        ' recalculates.
        Equate_Manager()
    End Sub

    ''' <summary>
    ''' In modes 11 and 12 the routine only enables the longitudinal count box and returns without a
    ''' lock check or recalculation. In other modes checking the box makes one profile span the
    ''' whole belt: the length is copied from the belt form, length and piece weight are locked, and
    ''' the count along the belt is forced to 1. Unchecking unlocks them. DB_LockCheck runs
    ''' afterwards and may disable fields again.
    ''' </summary>
    Private Sub Equate_Manager()

        Select Case iBelt_BP_Manager_Mode

            Case 11, 12 ' Längsfugen Quersteg

                ' Fixieren der Stückzahl
                TextBox_Stck_laengs.Enabled = True
                Exit Select
            Case Else

                Select Case CheckBox_Equate.Checked

                    Case True
                        TextBox_LE.Enabled = False

                        ' The belt length is copied as text, and Berechnung parses it again. With
                        ' a belt of 5000 the length becomes 5000, the count 1, and the gap along
                        ' the belt is (5000 - 1 × 5000) / 1 = 0.
                        TextBox_LE.Text = frm_cbc_belt.TextBox_BeltLength.Text

                        TextBox_mE.Enabled = False
                        'ajustieren der Stückzahl
                        TextBox_Stck_laengs.Text = "1"
                        TextBox_Stck_laengs.Enabled = False

                    Case False
                        TextBox_LE.Enabled = True
                        TextBox_mE.Enabled = True
                        TextBox_Stck_laengs.Enabled = True
                End Select

                ' Check Field Locking #####################################################
                DB_LockCheck()

                ' ##########################################################
                '*********Eigene Module aufrufen !!! Richtige Reihenfolge !!! *********
                Berechnung()

        End Select

    End Sub

    ''' <summary>
    ''' Focus moves away first so any pending edit in a text box is finished before the values are
    ''' read.
    ''' </summary>
    Private Sub btn_Calc_Click(sender As Object, e As EventArgs) Handles btn_Calc.Click

        Button_Focus.Focus()

        Berechnung()

    End Sub

#End Region

    ''' <summary>
    ''' Reads every input from the text boxes, so it can be called at any time after the controls
    ''' are filled. Commas become dots because Val only reads a dot as the decimal point; "1,5"
    ''' would otherwise give 1. A count that parses to 0, including non-numeric text, is replaced by
    ''' 1 and written back. This keeps the divisions by the longitudinal count from dividing by
    ''' zero.
    ''' </summary>
    Private Sub Berechnung()

        '************manuelle Eingabe***********
        dBP_Manager_Stck_laengs = Val(Replace(TextBox_Stck_laengs.Text, ",", "."))
        ' 0 ausschliessen!!
        If dBP_Manager_Stck_laengs = 0 Then
            dBP_Manager_Stck_laengs = 1
            TextBox_Stck_laengs.Text = "1"
        End If

        dBP_Manager_Stck_quer = Val(Replace(TextBox_Stck_quer.Text, ",", "."))
        ' 0 ausschliessen!!
        If dBP_Manager_Stck_quer = 0 Then
            dBP_Manager_Stck_quer = 1
            TextBox_Stck_quer.Text = "1"
        End If
        dBP_Manager_kgm = Val(Replace(TextBox_kgm.Text, ",", "."))
        dBP_Manager_pl = Val(Replace(TextBox_LE.Text, ",", "."))
        dBP_Manager_mE = Val(Replace(TextBox_mE.Text, ",", "."))
        ' The belt length comes from the belt form's text box, while the belt width comes from the
        ' shared value dCBC_BeltWidth.
        dBP_Manager_BeltLength = Val(Replace(frm_cbc_belt.TextBox_BeltLength.Text, ",", "."))
        dBP_Manager_BeltWidth = dCBC_BeltWidth
        dBP_Manager_w = Val(Replace(TextBox_B.Text, ",", "."))

        dBP_Manager_emin = Val(Replace(TextBox_RAmin.Text, ",", "."))
        dBP_Manager_amin = Val(Replace(TextBox_amin.Text, ",", "."))

        dBP_Manager_ax = Val(Replace(TextBox_ax.Text, ",", "."))
        dBP_Manager_p = Val(Replace(TextBox_P.Text, ",", "."))

        'Fixe Profillänge
        If bBP_Manager_Lfix = False And dBP_Manager_kgm <> 0 Then
            ' With no fixed length, the piece weight is derived from weight per metre times length
            ' / 1000. For example, 0.5 × 2000 / 1000 = 1. A value typed into TextBox_mE is
            ' overwritten here unless the weight per metre is 0.
            dBP_Manager_mE = ((dBP_Manager_kgm * dBP_Manager_pl) / 1000) 'kg/m
            ' Rounding to iBeltCalc_Dec and formatting with the invariant culture writes a dot,
            ' which Val reads back correctly on the next run.
            TextBox_mE.Text = Math.Round(dBP_Manager_mE, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)

        End If

        ' All warnings are hidden first, so after each run only those raised by the current inputs
        ' are visible.
        Button_Warning_L.Visible = False
        PictureBox_Warning_e.Visible = False
        PictureBox_Warning_ax.Visible = False
        PictureBox_Warning_ay.Visible = False

        ' Modes 11 and 12 lay profiles lengthwise, so their length pl takes up belt width and
        ' their width w takes up belt length. Other modes use w across the belt and pl along it.
        Select Case iBelt_BP_Manager_Mode

            Case 11, 12

                ' Längsfugen
                Select Case iBelt_BP_Manager_ProfQuer
                    ' Only profile arrangements 1 and 2 compute the edge margin and the gap
                    ' across; other values set the margin and gap along to 0 and do not set wx.
                    Case 1, 2 ' 1-4 als Übergang

                        dBP_Manager_e = 0
                        dBP_Manager_wy = 0
                        ' The margin is half of what remains after the pitch span and one profile.
                        ' For example, width 1000, 3 profiles, pitch 300 and length 200 give (1000
                        ' - (2 × 300 + 200)) / 2 = 100.
                        dBP_Manager_e = (dBP_Manager_BeltWidth - (((dBP_Manager_Stck_quer - 1) * dBP_Manager_ax) + (dBP_Manager_pl))) / 2
                        If dBP_Manager_e < dBP_Manager_emin Then
                            PictureBox_Warning_e.Visible = True
                        End If

                        ' The count is a Double, so Case 2 matches exactly 2 and a fractional
                        ' count such as 2.5 falls into Is > 2. With the example above the gap is
                        ' (1000 - 100 - 100 - 3 × 200) / 2 = 100. A single profile has no gap, so
                        ' wx is 0.
                        Select Case dBP_Manager_Stck_quer

                            Case 2
                                dBP_Manager_wx = dBP_Manager_BeltWidth - dBP_Manager_e - dBP_Manager_e - (dBP_Manager_Stck_quer * dBP_Manager_pl)

                            Case Is > 2
                                dBP_Manager_wx = (dBP_Manager_BeltWidth - dBP_Manager_e - dBP_Manager_e - (dBP_Manager_Stck_quer * dBP_Manager_pl)) / (dBP_Manager_Stck_quer - 1)

                            Case Else
                                dBP_Manager_wx = 0

                        End Select

                    Case Else

                        dBP_Manager_e = 0
                        dBP_Manager_wy = 0

                End Select

                ' The pitch along the belt is the belt length shared equally. A length of 6000
                ' with 4 pieces gives 1500, and with a width of 100 the gap is (6000 - 4 × 100) /
                ' 4 = 1400.
                dBP_Manager_ay = dBP_Manager_BeltLength / dBP_Manager_Stck_laengs

                ' Stückzahl in Bandlängsrichtung
                dBP_Manager_wy = (dBP_Manager_BeltLength - (dBP_Manager_Stck_laengs * dBP_Manager_w)) / dBP_Manager_Stck_laengs

            Case Else

                ' Normale Querfugen
                Select Case iBelt_BP_Manager_ProfQuer
                    Case 1, 2 ' 1-4 als Übergang

                        dBP_Manager_e = 0
                        dBP_Manager_wy = 0
                        dBP_Manager_e = (dBP_Manager_BeltWidth - (((dBP_Manager_Stck_quer - 1) * dBP_Manager_ax) + (dBP_Manager_w))) / 2
                        If dBP_Manager_e < dBP_Manager_emin Then
                            PictureBox_Warning_e.Visible = True
                        End If
                        ' The pitch-across warning is only checked in this branch and only when
                        ' more than one profile sits across the belt.
                        If dBP_Manager_Stck_quer > 1 And dBP_Manager_ax < dBP_Manager_amin Then
                            PictureBox_Warning_ax.Visible = True
                        End If

                        Select Case dBP_Manager_Stck_quer

                            Case 2
                                dBP_Manager_wx = dBP_Manager_BeltWidth - dBP_Manager_e - dBP_Manager_e - (dBP_Manager_Stck_quer * dBP_Manager_w)
                            Case Is > 2
                                dBP_Manager_wx = (dBP_Manager_BeltWidth - dBP_Manager_e - dBP_Manager_e - (dBP_Manager_Stck_quer * dBP_Manager_w)) / (dBP_Manager_Stck_quer - 1)
                            Case Else
                                dBP_Manager_wx = 0

                        End Select

                    Case Else

                        dBP_Manager_e = 0
                        dBP_Manager_wy = 0

                End Select

                dBP_Manager_ay = dBP_Manager_BeltLength / dBP_Manager_Stck_laengs

                ' Stückzahl in Bandlängsrichtung
                dBP_Manager_wy = (dBP_Manager_BeltLength - (dBP_Manager_Stck_laengs * dBP_Manager_pl)) / dBP_Manager_Stck_laengs

                'freier Überstand?
                If iBelt_BP_Manager_Type = 6 And CheckBox_Equate.Checked Then
                    ' For type 6 in equate mode the belt length must be a whole number of pitches.
                    ' For example, 5000 / 300 = 16.67 is not whole, so L1 = 16 × 300 = 4800 and L2
                    ' = 4800 + 300 = 5100 are stored as the nearest lengths below and above, and
                    ' the length warning button is shown.
                    dBP_Manager_pAnz = dBP_Manager_BeltLength / dBP_Manager_p
                    If dBP_Manager_pAnz = Int(dBP_Manager_BeltLength / dBP_Manager_p) Then

                    Else
                        dBP_Manager_L1 = Int(dBP_Manager_pAnz) * dBP_Manager_p
                        dBP_Manager_L2 = dBP_Manager_L1 + dBP_Manager_p
                        Button_Warning_L.Visible = True
                    End If
                End If

        End Select

        ' An amin of 0 switches off the longitudinal pitch check in both modes.
        If dBP_Manager_amin > 0 Then
            If dBP_Manager_ay < dBP_Manager_amin Then
                PictureBox_Warning_ay.Visible = True
            End If
        End If

        ' The total count is the product of both directions, and the total weight is that count
        ' times the piece weight; for example 4 × 3 = 12 pieces at 1 kg each gives 12.
        dBP_Manager_Stck_Ges = dBP_Manager_Stck_laengs * dBP_Manager_Stck_quer
        dBP_Manager_mP = dBP_Manager_Stck_Ges * dBP_Manager_mE

        ' Ausgabe der Ergebnisse
        Label_Result_wx.Text = Math.Round(dBP_Manager_wx, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)
        ' Each result is rounded to iBeltCalc_Dec places and shown with a dot decimal, whatever
        ' the system culture.
        Label_Result_e.Text = Math.Round(dBP_Manager_e, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)
        Label_Result_ay.Text = Math.Round(dBP_Manager_ay, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_Result_wy.Text = Math.Round(dBP_Manager_wy, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_Result_Stck_Ges.Text = Math.Round(dBP_Manager_Stck_Ges, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)

        Label_Result_mP.Text = Math.Round(dBP_Manager_mP, iBeltCalc_Dec).ToString("G", CultureInfo.InvariantCulture)

    End Sub

#Region "Input Values"

#Region "Einheiten"

    Private Sub TextBox_kgm_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_kgm.Enter
        'umgekehrte Abhängigkeit: kgm --> mm

        TextBox_kgm.BackColor = Color.WhiteSmoke
        ' Entering the weight per metre marks it and the length as inputs and greys the piece
        ' weight, which Berechnung then derives from them.
        TextBox_LE.BackColor = Color.WhiteSmoke
        TextBox_mE.BackColor = Color.FromArgb(225, 228, 232)

    End Sub

    ''' <summary>
    ''' Only in modes 11, 12, 21 and 22, and only for the profile ID "XXX", does entering the length
    ''' give the same colouring as the weight box; in all other cases the colours stay as they are.
    ''' </summary>
    Private Sub TextBox_LE_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_LE.Enter

        'Einheit Meter

        Select Case iBelt_BP_Manager_Mode

            ' Längsfugen
            Case 11, 12
                'se system as XXX.000 lengthy joint type
                If sBeltProf_ID = "XXX" Then
                    TextBox_kgm.BackColor = Color.WhiteSmoke
                    TextBox_LE.BackColor = Color.WhiteSmoke
                    TextBox_mE.BackColor = Color.FromArgb(225, 228, 232)
                End If

            Case 21, 22

                If sBeltProf_ID = "XXX" Then
                    TextBox_kgm.BackColor = Color.WhiteSmoke
                    TextBox_LE.BackColor = Color.WhiteSmoke
                    TextBox_mE.BackColor = Color.FromArgb(225, 228, 232)
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Entering the piece weight marks it as the input and sets the weight per metre to "0". With a
    ''' weight per metre of 0, Berechnung skips its derivation, so the typed piece weight is kept.
    ''' </summary>
    Private Sub TextBox_mE_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_mE.Enter
        TextBox_mE.BackColor = Color.WhiteSmoke
        TextBox_LE.BackColor = Color.FromArgb(225, 228, 232)
        TextBox_kgm.BackColor = Color.FromArgb(225, 228, 232)
        TextBox_kgm.Text = "0"
    End Sub

#End Region

#Region "Bemerkung"

    Private Sub TextBox_Bem_Enter(sender As Object, e As EventArgs) Handles TextBox_Bem.Enter
        ' KeyPreview is off while the remark box has focus, so the form does not see keystrokes
        ' before the free text box gets them.
        KeyPreview = False
    End Sub

    Private Sub TextBox_Bem_Leave(sender As Object, e As EventArgs) Handles TextBox_Bem.Leave
        ' Turned back on when focus leaves the remark box, which the focus move in the database
        ' and calculate buttons also triggers.
        KeyPreview = True
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Lets through digits, backspace and one decimal point, and discards every other key. A comma
    ''' is turned into a dot, so the stored text always uses a dot.
    ''' </summary>
    Private Sub TextBox_B_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_B.KeyPress
        ' number and "." input validation

        Select Case Asc(e.KeyChar)
            Case 44, 46 'comma and full point
                Dim teststr As String = TextBox_B.Text
                ' A point is already present, so a second one is refused whether it was typed as
                ' comma or dot.
                If teststr.IndexOf(".") > -1 Then
                    'just one comma
                    e.Handled = True
                Else
                    'add leading zero if comma in position 1
                    If teststr.Length = 0 Then
                        ' On an empty box the separator becomes "0." so the value never starts
                        ' with a bare point.
                        TextBox_B.AppendText("0.")
                        e.Handled = True
                    Else
                        ' Writing through SelectedText puts the dot at the caret and replaces any
                        ' selected text.
                        TextBox_B.SelectedText = "."
                        e.Handled = True
                    End If

                End If
            Case 48
                Dim teststr As String = TextBox_B.Text
                'not allow 0 at first position
                If teststr.IndexOf("0") = 0 And teststr.Length = 1 Then
                    e.Handled = True
                Else
                End If
            Case 49 To 57
                'do nothing
            Case 8
                'do nothing
            Case Else
                'else discard
                e.Handled = True
        End Select

    End Sub


#End Region

End Class
