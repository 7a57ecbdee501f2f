' Shows and edits one conveyor drive's settings. Language_Set fills every caption from the indexed
' string tables sLX_Drive and sLX_General. ShowData_Drive copies the stored dCBC_Drive_* values
' into the form's working dDrive_* fields and writes them into the controls. It then calls
' Show_MyAT_pzul_DB, GearRatio_Manager, FU_Manager and Show_Results in that order. These routines
' share the working fields and read them rather than the controls, and each enables or greys its
' panels before Berechnung recalculates.
Partial Public Class frm_cbc_drive
    Inherits System.Windows.Forms.Form

#Region "LANGUAGE SELECTIONS"
    ''' <summary>
    ''' Each control's caption is bound to a fixed index in the string tables, so reordering or
    ''' inserting table entries changes which text appears where.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1)

        'Header
        lbl_Head.Text = sLX_Drive(1)

        'AT
        Label_AT.Text = sLX_Drive(2)
        Label_dAT.Text = sLX_Drive(3)
        Label_BetaAT.Text = sLX_Drive(4)
        RadioButton_C1.Text = sLX_Drive(5)
        RadioButton_C2.Text = sLX_Drive(6)
        RadioButton_DW1.Text = sLX_Drive(7)
        RadioButton_DW2.Text = sLX_Drive(8)
        RadioButton_DW3.Text = sLX_Drive(9)
        RadioButton_DW4.Text = sLX_Drive(10)
        Label_MyAT.Text = sLX_Drive(11)
        Label_MyAT_DB.Text = sLX_Drive(12)
        Label_MyAT_CBC.Text = sLX_Drive(13)
        Label_pzul.Text = sLX_Drive(14)
        Label_pzul_DB.Text = sLX_Drive(15)
        Label_pzul_CBC.Text = sLX_Drive(16)
        ToolTip1.SetToolTip(Me.PictureBox_Warning_MyAT, sLX_Drive(17))

        'Drive
        Label_Drive.Text = sLX_Drive(18)
        Label_v_erf.Text = sLX_Drive(19)
        Label_nA_erf.Text = sLX_Drive(20)
        Label_nM_erf.Text = sLX_Drive(21)
        Label_nM.Text = sLX_Drive(22)
        Label_Eta.Text = sLX_Drive(23)
        CheckBox_FU.Text = sLX_Drive(24)
        CheckBox_SpeedRange.Text = sLX_Drive(28)
        Label_nM_Nenn.Text = sLX_Drive(29)
        Label_nM_min.Text = sLX_Drive(30)
        Label_nM_max.Text = sLX_Drive(31)
        Label_Gear_Ratio.Text = sLX_Drive(32)
        CheckBox_gear_ratio.Text = sLX_Drive(33)
        Label_SubHead_gear_ratio.Text = sLX_Drive(34)
        Label_z1.Text = sLX_Drive(35)
        Label_z2.Text = sLX_Drive(36)
        Label_i.Text = sLX_Drive(37)

        'Results
        Label_Results.Text = sLX_Drive(40)
        Label_nA_min.Text = sLX_Drive(41)
        Label_v_min.Text = sLX_Drive(42)
        Label_nA_max.Text = sLX_Drive(43)
        Label_v_max.Text = sLX_Drive(44)
        Label_nA.Text = sLX_Drive(45)
        Label_v.Text = sLX_Drive(46)
        ' A "|" in the stored warning text is turned into a line break, so a multi-line tooltip
        ' can be kept as a single table string.
        ToolTip1.SetToolTip(Me.PictureBox_Warning_v_min, Replace(sLX_Drive(47), "|", vbNewLine))
        ToolTip1.SetToolTip(Me.PictureBox_Warning_v_max, Replace(sLX_Drive(48), "|", vbNewLine))

        'Control
        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)
        ToolTip1.SetToolTip(Me.btn_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(Me.btn_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(Me.lbl_Dec, sLX_General(35))

    End Sub
#End Region

    '*****************************************************************************************************************************************
    'Werte anzeigen
#Region "SHOW VALUES"
    Private Sub ShowData_Drive()

        ' The working fields are loaded before any control is filled because the manager routines
        ' called below read these fields, not the controls.
        dDrive_dAT = dCBC_Drive_dAT
        dDrive_BetaAT = dCBC_Drive_BetaAT
        iDrive_Contact = iCBC_Drive_Contact
        ' Zero counts as unset, so contact and dry/wet mode fall back to case 1. The radio
        ' selection and the database column lookup then always land on a defined case.
        If iDrive_Contact = 0 Then iDrive_Contact = 1
        iDrive_DryWet = iCBC_Drive_DryWet
        If iDrive_DryWet = 0 Then iDrive_DryWet = 1
        dDrive_MyAT_CBC = dCBC_Drive_MyAT_CBC
        dDrive_pzul_CBC = dCBC_Drive_pzul_CBC
        dDrive_Eta = dCBC_Drive_Eta
        dDrive_nAT_erf = dCBC_Drive_nAT_erf
        dDrive_nAT = dCBC_Drive_nAT
        dDrive_nAT_min = dCBC_Drive_nAT_min
        dDrive_nAT_max = dCBC_Drive_nAT_max
        dDrive_nMot_erf = dCBC_Drive_nMot_erf
        dDrive_nMot = dCBC_Drive_nMot
        bDrive_SpeedRange = bCBC_Drive_SpeedRange
        dDrive_nMot_Nenn = dCBC_Drive_nMot_Nenn
        dDrive_nMot_min = dCBC_Drive_nMot_min
        dDrive_nMot_max = dCBC_Drive_nMot_max
        bDrive_FU = bCBC_Drive_FU
        bDrive_GearRatio = bCBC_Drive_GearRatio
        dDrive_v = dCBC_Drive_v
        dDrive_v_min = dCBC_Drive_v_min
        dDrive_v_max = dCBC_Drive_v_max
        dDrive_Frequency = dCBC_Drive_Frequency
        dDrive_Percentage = dCBC_Drive_Percentage

        'AT
        TextBox_dAT.Text = Replace(dDrive_dAT.ToString, ",", ".")
        TextBox_BetaAT.Text = Replace(dDrive_BetaAT.ToString, ",", ".")
        ' Any contact value other than 2 selects C1, and any dry/wet value outside 2 to 4 selects
        ' DW1.
        Select Case iDrive_Contact
            Case 2
                RadioButton_C2.Checked = True
            Case Else
                RadioButton_C1.Checked = True
        End Select
        Select Case iDrive_DryWet
            Case 2
                RadioButton_DW2.Checked = True
            Case 3
                RadioButton_DW3.Checked = True
            Case 4
                RadioButton_DW4.Checked = True
            Case Else
                RadioButton_DW1.Checked = True
        End Select
        TextBox_MyAT_CBC.Text = Replace(dDrive_MyAT_CBC.ToString, ",", ".")
        TextBox_pzul_CBC.Text = Replace(dDrive_pzul_CBC.ToString, ",", ".")
        ' This runs after the CBC text boxes are filled because it may overwrite them with
        ' database values.
        Show_MyAT_pzul_DB()

        'Antrieb
        TextBox_Eta.Text = Replace(dDrive_Eta.ToString, ",", ".")
        TextBox_nM.Text = Replace(dDrive_nMot.ToString, ",", ".")
        TextBox_nM_Nenn.Text = Replace(dDrive_nMot_Nenn.ToString, ",", ".")
        TextBox_nM_min.Text = Replace(dDrive_nMot_min.ToString, ",", ".")
        TextBox_nM_max.Text = Replace(dDrive_nMot_max.ToString, ",", ".")

        'Getriebe
        CheckBox_FU.Checked = bDrive_FU

        CheckBox_gear_ratio.Checked = bDrive_GearRatio
        dDrive_z1 = dCBC_Drive_z1
        dDrive_z2 = dCBC_Drive_z2
        dDrive_i = dCBC_Drive_i
        TextBox_z1.Text = Replace(dDrive_z1.ToString, ",", ".") '  z1 []
        TextBox_z2.Text = Replace(dDrive_z2.ToString, ",", ".") ' z2 []
        ' The ratio is treated as 1 whenever either tooth count is zero.
        If dDrive_z1 = 0 Or dDrive_z2 = 0 Then dDrive_i = 1
        ' GearRatio_Manager may call Berechnung, so the gear fields must be loaded first.
        GearRatio_Manager()

        'FU
        CheckBox_FU.Checked = bDrive_FU
        CheckBox_SpeedRange.Checked = bDrive_SpeedRange
        TextBox_nM_Nenn.Text = Replace(dDrive_nMot_Nenn.ToString, ",", ".")
        TextBox_nM_min.Text = Replace(dDrive_nMot_min.ToString, ",", ".")
        TextBox_nM_max.Text = Replace(dDrive_nMot_max.ToString, ",", ".")
        ' FU_Manager reads bDrive_FU and bDrive_SpeedRange from the fields, not from the check
        ' boxes.
        FU_Manager()

        'Ergebnisse anzeigen
        Show_Results()

    End Sub

    ''' <summary>
    ''' Reads friction and permissible pressure for the current dry/wet mode from sCBC_BeltData.
    ''' Friction sits in columns 29–32 and pressure in 33–36. For example, mode 3 reads 31 and 35.
    ''' Val parses after commas become points, so a non-numeric entry yields 0.
    ''' </summary>
    Private Sub Show_MyAT_pzul_DB()

        'Daten aus Datenbank
        Select Case iDrive_DryWet
            Case 2 ' DW2
                dDrive_MyAT_DB = Val(Replace(sCBC_BeltData(30), ",", "."))
                dDrive_pzul_DB = Val(Replace(sCBC_BeltData(34), ",", "."))
            Case 3 ' DW3
                dDrive_MyAT_DB = Val(Replace(sCBC_BeltData(31), ",", "."))
                dDrive_pzul_DB = Val(Replace(sCBC_BeltData(35), ",", "."))
            Case 4 ' DW4
                dDrive_MyAT_DB = Val(Replace(sCBC_BeltData(32), ",", "."))
                dDrive_pzul_DB = Val(Replace(sCBC_BeltData(36), ",", "."))
            Case Else ' DW1
                dDrive_MyAT_DB = Val(Replace(sCBC_BeltData(29), ",", "."))
                dDrive_pzul_DB = Val(Replace(sCBC_BeltData(33), ",", "."))
        End Select
        PictureBox_Warning_MyAT.Visible = False
        ' The warning icon appears only when the database friction value is zero, for example a
        ' missing or non-numeric entry.
        If dDrive_MyAT_DB = 0 Then PictureBox_Warning_MyAT.Visible = True

        Label_MyAT_DB_Result.Text = Replace(dDrive_MyAT_DB.ToString, ",", ".")
        Label_pzul_DB_Result.Text = Replace(dDrive_pzul_DB.ToString, ",", ".")

        'Überschreiben wenn CBC = 0 und DB > 0
        If dDrive_MyAT_CBC = 0 And dDrive_MyAT_DB > 0 Then TextBox_MyAT_CBC.Text = Replace(dDrive_MyAT_DB.ToString, ",", ".")
        If dDrive_pzul_CBC = 0 And dDrive_pzul_DB > 0 Then TextBox_pzul_CBC.Text = Replace(dDrive_pzul_DB.ToString, ",", ".")

        ' The drum picture follows the same four dry/wet cases as the lookup above.
        Drum_DryWet_Manager()

    End Sub

    'Trommel
    Private Sub Drum_DryWet_Manager()
        Select Case iDrive_DryWet
            Case 2
                Panel_GFX_Drum.BackgroundImage = My.Resources.drive_drum_steel_wet_32
            Case 3
                Panel_GFX_Drum.BackgroundImage = My.Resources.drive_drum_frictionl_dry_32
            Case 4
                Panel_GFX_Drum.BackgroundImage = My.Resources.drive_drum_frictionl_wet_32
            Case Else
                Panel_GFX_Drum.BackgroundImage = My.Resources.drive_drum_steel_dry_32
        End Select
    End Sub

    'Getriebe
    Private Sub GearRatio_Manager()
        ' When the gear ratio is on, the tooth and ratio panels are enabled. When it is off, they
        ' are disabled and dDrive_i is forced to 1, so a switched-off gear leaves a neutral ratio.
        If bDrive_GearRatio = True Then
            Me.Panel_z1.Enabled = True
            Me.Panel_z2.Enabled = True
            Me.Panel_i.Enabled = True
            Me.Panel_GFX_GearRatio.BackgroundImage = My.Resources.drive_gear_ratio_32
        Else
            Me.Panel_z1.Enabled = False
            Me.Panel_z2.Enabled = False
            Me.Panel_i.Enabled = False
            dDrive_i = 1
            Me.Panel_GFX_GearRatio.BackgroundImage = My.Resources.drive_gear_ratio_grey_32
        End If
        ' The calculation is skipped while bDrive_Start is True.
        If bDrive_Start = False Then Call Berechnung()
    End Sub

    'FU
    Private Sub FU_Manager()
        ' With the frequency converter on, speed-range mode enables the min/max motor speed panels
        ' and disables nominal speed; otherwise the reverse. The result panels for min/max output
        ' speed and belt speed are enabled in both modes.
        If bDrive_FU = True Then
            Me.Panel_SpeedRange.Enabled = True
            If bDrive_SpeedRange = True Then
                Me.Panel_nM_Nenn.Enabled = False
                Me.Panel_nM_min.Enabled = True
                Me.Panel_nM_max.Enabled = True
            Else
                Me.Panel_nM_Nenn.Enabled = True
                Me.Panel_nM_min.Enabled = False
                Me.Panel_nM_max.Enabled = False
            End If
            Me.Panel_nA_min.Enabled = True
            Me.Panel_nA_max.Enabled = True
            Me.Panel_v_min.Enabled = True
            Me.Panel_v_max.Enabled = True
            ' When a motor speed exists but neither limit is set, the maximum is seeded from a 50
            ' Hz base as nMot·100/50, that is twice the motor speed. For example, 1400 gives 2800,
            ' shown rounded to iDrive_Dec decimals.
            If dDrive_nMot > 0 Then
                If dDrive_nMot_min = 0 And dDrive_nMot_max = 0 Then
                    dDrive_Frequency = 50
                    dDrive_nMot_max = dDrive_nMot * 100 / dDrive_Frequency
                    Me.TextBox_nM_max.Text = Replace(Math.Round(dDrive_nMot_max, iDrive_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture), ",", ".")
                    ' A zero nominal motor speed takes over the motor speed text.
                    If dDrive_nMot_Nenn = 0 Then TextBox_nM_Nenn.Text = TextBox_nM.Text
                    Call Berechnung()
                End If
                If dDrive_nMot_Nenn = 0 Then TextBox_nM_Nenn.Text = TextBox_nM.Text
                ' Berechnung runs here whenever the motor speed is positive, so in the seeding
                ' case above it runs twice.
                Call Berechnung()
            End If
            Me.Panel_GFX_FC.BackgroundImage = My.Resources.drive_fc_32
            Me.Button_FC_Minus.Enabled = True
            Me.Button_FC_Plus.Enabled = True

            Me.TrackBar1.Visible = True
            Me.Label_Frequency.Visible = True
            Me.Label_Percentage.Visible = True
            Me.Panel_FC_Contol.BackgroundImage = My.Resources.fc_400x123
            Me.Panel_FC_Contol.Refresh()

        Else
            Me.Panel_SpeedRange.Enabled = False
            Me.Panel_nM_Nenn.Enabled = False
            Me.Panel_nM_min.Enabled = False
            Me.Panel_nM_max.Enabled = False
            Me.Panel_nA_min.Enabled = False
            Me.Panel_nA_max.Enabled = False
            Me.Panel_v_min.Enabled = False
            Me.Panel_v_max.Enabled = False
            Me.Panel_GFX_FC.BackgroundImage = My.Resources.drive_fc_grey_32
            Me.Button_FC_Minus.Enabled = False
            Me.Button_FC_Plus.Enabled = False

            Me.TrackBar1.Visible = False
            Me.Label_Frequency.Visible = False
            Me.Label_Percentage.Visible = False
            Me.Panel_FC_Contol.BackgroundImage = My.Resources.fc_400x123_off
            Me.Panel_FC_Contol.Refresh()

        End If
        ' Results are refreshed in both branches, even when no calculation ran.
        Show_Results()
    End Sub
#End Region


    Private Sub btn_Calc_Click(sender As Object, e As System.EventArgs) Handles btn_Calc.Click
        ' Focus is moved off the input boxes before calculating.
        btn_Focus.Focus()
        Call Berechnung()
    End Sub
End Class
