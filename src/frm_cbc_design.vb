' A settings form for a belt design's technical options: drive position, FDTS and reversing, belt
' support, knife edges, barriers, scrapers and the C factor. Load copies the committed
' dCBC/bCBC/iCBC values into the dDesign/bDesign/iDesign working variables and shows them in the
' controls. While it does so, bDesign_Start is True, so every CheckedChanged handler exits at once
' instead of writing back. After loading, each radio button or checkbox handler stores its choice
' in a working variable and calls a *_Manager routine. That routine enables or disables the
' dependent panels, swaps the preview image and sometimes forces related values.
Partial Public Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    ' --------------------------------------------------------------------------
    ' Private
    ' --------------------------------------------------------------------------
    Private Sub frm_cbc_design_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Built only at the end of Load, after every control is laid out and shown, so it sees the
        ' final layout.
        Dim oTSS As TabStopSorter

        ' Initialize form state to hide working area
        If (iASM_Other(1) = 1) Then
            ' The first entry of iASM_Other is applied as the scale mode only when the second
            ' entry is 1; otherwise the designer's setting stays.
            Me.AutoScaleMode = iASM_Other(0)
        End If

        ' Stays True until ShowData_Design has filled every control, so control changes made while
        ' loading do not run the handlers' write-back and manager calls.
        bDesign_Start = True

        ' The client area is sized from the design panel's width and the button bar's top. For
        ' example, a 800-wide panel gives a client width of 804.
        Me.ClientSize = New System.Drawing.Size(Panel_Design.Width + 4, Panel_Buttonbar.Top + 43)
        Me.BackColor = Color.DarkOrange
        ' Both buttons are placed from the right edge: with a client width of 804, Accept sits at
        ' 555 and Cancel at 677, leaving 122 pixels between their left edges.
        btn_Accept.Left = (Me.ClientSize.Width - 246) - 3
        btn_Cancel.Left = (Me.ClientSize.Width - 124) - 3

        ' Work initialisation
        iDesign_Dec = iCBC_Design_Dec

        ' Decplaces - Manager
        DecManager()

        ' Runs after DecManager and before ShowData_Design, so labels and the style image are set
        ' before values are filled in.
        Language_Set()

        ' Get Data from cbc_data
        ShowData_Design()

        ' Initialize form state to show working area
        bDesign_Start = False
        ' Cleared after loading, so control changes made while filling the form do not count as
        ' user edits.
        bDesign_Data_Changed = False

        ' Sort TabOrder
        oTSS = New TabStopSorter(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Enter runs Berechnung from anywhere on the form; the F1 branch does nothing.
    ''' </summary>
    Private Sub frm_cbc_design_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Windows.Forms.Keys.F1) Then
        End If

        If (e.KeyCode = Windows.Forms.Keys.Enter) Then
            Berechnung()
        End If
    End Sub

    ''' <summary>
    ''' Every caption comes from the sLX_* text tables by fixed index, so the index positions in
    ''' those tables must not shift.
    ''' </summary>
    Private Sub Language_Set()
        ' LANGUAGE - Specific
        Me.Text = sLX_General(1)                            ' FORM HEAD

        ' 70  Design
        lbl_Head.Text = sLX_Design(1)
        Label_Head_TecSpec.Text = sLX_Design(2)
        ' Style 1 and any unknown value fall to the flat image and caption; 2 to 4 pick the other
        ' three styles.
        Select Case iCBC_Design_Style
            Case 2  ' Flat with side walls
                PictureBox_DesignStyle.Image = My.Resources.bc_flat_sidewalls_64x32
                Label_DesignStyle.Text = sLX_Design(4)
            Case 3  ' troughed two roller
                PictureBox_DesignStyle.Image = My.Resources.bc_troughed_2_64x32
                Label_DesignStyle.Text = sLX_Design(5)
            Case 4  ' troughed three roller
                PictureBox_DesignStyle.Image = My.Resources.bc_troughed_3_64x32
                Label_DesignStyle.Text = sLX_Design(6)
            Case Else ' flat
                PictureBox_DesignStyle.Image = My.Resources.bc_flat_64x32
                Label_DesignStyle.Text = sLX_Design(3)
        End Select
        Label_LT.Text = sLX_Design(7)
        Label_C_calc.Text = sLX_Design(49)
        Label_C.Text = sLX_Design(50)
        Label_Alpha_max.Text = sLX_Design(8)
        Label_Head_DriveSpec.Text = sLX_Design(9)
        RadioButton_DP1.Text = sLX_Design(10)
        RadioButton_DP2.Text = sLX_Design(11)
        RadioButton_DP3.Text = sLX_Design(12)
        Label_Abst_Unterflur.Text = sLX_Design(13)
        CheckBox_FDTS.Text = sLX_Design(14)
        CheckBox_Reversing.Text = sLX_Design(15)
        Label_Head_BeltSupport.Text = sLX_Design(16)
        RadioButton_BS1.Text = sLX_Design(17)
        RadioButton_BS2.Text = sLX_Design(18)
        RadioButton_BS3.Text = sLX_Design(19)
        Label_Bmin.Text = sLX_Design(20)
        Label_BeltWidth.Text = sLX_Design(21)
        Label_ST.Text = sLX_Design(22)
        Label_ST_proz.Text = sLX_Design(23)
        Label_TR_Abstand_OT.Text = sLX_Design(24)
        Label_MyL.Text = sLX_Design(25)
        Label_Head_KnifeEdge.Text = sLX_Design(26)
        CheckBox_RMK1.Text = sLX_Design(27)
        CheckBox_RMK2.Text = sLX_Design(28)
        CheckBox_SMK1.Text = sLX_Design(29)
        CheckBox_SMK2.Text = sLX_Design(30)
        Label_FS_MK.Text = sLX_Design(31)
        Label_Head_Barriers.Text = sLX_Design(32)
        CheckBox_JamBarrier.Text = sLX_Design(33)
        Label_Anz_Stausperren.Text = sLX_Design(34)
        Label_Stck_pro_Stausperre.Text = sLX_Design(35)
        Label_Head_Deflector.Text = sLX_Design(36)
        CheckBox_Deflector.Text = sLX_Design(37)
        Label_Anz_Deflector.Text = sLX_Design(38)
        Label_GC_me.Text = sLX_Design(39)
        Label_MyStau_DB.Text = sLX_Design(40)
        Label_MyStau.Text = sLX_Design(41)
        Label_Head_Results.Text = sLX_Design(42)
        Label_FZ1.Text = sLX_Design(43)
        Label_Head_Scrapers.Text = sLX_Design(44)
        Label_FZ2.Text = sLX_Design(45)
        RadioButton_ST1.Text = sLX_Design(46)
        RadioButton_ST2.Text = sLX_Design(47)
        btn_Scrapers_Add.Text = sLX_General(39)
        btn_Scrapers_Edit.Text = sLX_General(40)
        btn_Scrapers_Remove.Text = sLX_General(41)

        ' BUTTONBAR TEXT
        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)

        ' TOOLTIP
        ToolTip1.SetToolTip(btn_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(btn_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(lbl_Dec, sLX_General(35))
        ' A "#" in the text table becomes a line break, giving a multi-line tooltip.
        ToolTip1.SetToolTip(PictureBox_Warning_Alpha_max, Replace(sLX_Cargo(50), "#", ControlChars.CrLf))
        ToolTip1.SetToolTip(PictureBox_Warning_B, sLX_Belt(45))
        ToolTip1.SetToolTip(Button_Equate_C, sLX_Design(51))
    End Sub

    ''' <summary>
    ''' Copies the committed values into the working variables first, then pushes them to the
    ''' controls and calls each manager. The managers must run here because the handlers skip them
    ''' while bDesign_Start is True.
    ''' </summary>
    Private Sub ShowData_Design()
        Dim iPro As Integer
        Dim iSpalte As Integer

        ' Übergabe der Inhalte aus Data
        dDesign_BeltWidth = dCBC_BeltWidth

        dDesign_LT = dCBC_Design_LT
        dDesign_C4 = dCBC_Design_C4
        iDesign_DrivePos = iCBC_Design_DrivePos
        dDesign_Abst_Unterflur = dCBC_Design_Abst_Unterflur
        bDesign_FDTS = bCBC_Design_FDTS
        bDesign_Reversing = bCBC_Design_Reversing
        iDesign_BeltSupport = iCBC_Design_BeltSupport
        iDesign_ST_Mode = iCBC_Design_ST_Mode
        dDesign_ST = dCBC_Design_ST
        dDesign_ST_proz = dCBC_Design_ST_proz
        dDesign_TR_Abstand_OT = dCBC_Design_TR_Abstand_OT
        dDesign_f = dCBC_Design_f
        bDesign_RMK1 = bCBC_Design_RMK1
        bDesign_RMK2 = bCBC_Design_RMK2
        bDesign_SMK1 = bCBC_Design_SMK1
        bDesign_SMK2 = bCBC_Design_SMK2
        dDesign_FS_MK = dCBC_Design_FS_MK
        bDesign_JamBarrier = bCBC_Design_JamBarrier
        dDesign_Anz_Stausperren = dCBC_Design_Anz_Stausperren
        dDesign_Stck_pro_Stausperre = dCBC_Design_Stck_pro_Stausperre
        bDesign_Deflector = bCBC_Design_Deflector
        dDesign_Anz_Deflector = dCBC_Design_Anz_Deflector
        dDesign_MyStau = dCBC_Design_MyStau
        dDesign_FS_JB_Deflector = dCBC_Design_FS_JB_Deflector

        iDesign_Scraper_Anz = iCBC_Design_Scraper_Anz
        dDesign_FS_Scraper = dCBC_Design_FS_Scraper

        ' Scraper rows are copied from 1 up to the count, 13 columns each (0 to 12); row 0 is
        ' never copied, and a count of 0 copies nothing.
        For iPro = 1 To iDesign_Scraper_Anz
            For iSpalte = 0 To 12
                sDesign_ScraperField(iPro, iSpalte) = sCBC_Design_ScraperField(iPro, iSpalte)
            Next
        Next

        ' C4 Faktor
        Select Case iCBC_CargoTyp
            ' For cargo type 1 the C factor panels and the equate button are hidden, and no
            ' calculated value is made.
            Case 1
                Panel_C_calc.Visible = False
                Panel_C.Visible = False
                Button_Equate_C.Visible = False
            Case Else
                ' Without a positive LT value, the calculated factor defaults to 1 instead of
                ' calling Calc_C4.
                If (dDesign_LT > 0) Then
                    dDesign_C4_calc = CDec(Calc_C4(dDesign_LT))
                Else
                    dDesign_C4_calc = 1
                End If
                ' Rounded to the chosen number of decimal places and formatted with the invariant
                ' culture, so it always shows a dot: 1.23456 with 2 places shows 1.23.
                Label_C_calc_Result.Text = Math.Round(dDesign_C4_calc, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                ' ToString follows the current culture; replacing the comma keeps the display in
                ' dot notation, so 1,25 shows as 1.25.
                TextBox_C.Text = Replace(dDesign_C4.ToString, ",", ".")
                Panel_C_calc.Visible = True
                Panel_C.Visible = True
                Button_Equate_C.Visible = True
        End Select

        Label_Result_Bmin.Text = Replace(dCBC_Cargo_Bmin.ToString, ",", ".")

        ' Bandbreite
        TextBox_BeltWidth.Text = Replace(dDesign_BeltWidth.ToString, ",", ".")

        ' Design LT-Wert
        TextBox_LT.Text = Replace(dDesign_LT.ToString, ",", ".")

        Label_Result_Alpha_max.Text = Replace(dCBC_Design_Alpha_max.ToString, ",", ".")

        ' Antriebslage
        Select Case iDesign_DrivePos
            ' Drive position 1 and any unknown value check DP1.
            Case 2
                RadioButton_DP2.Checked = True
            Case 3
                RadioButton_DP3.Checked = True
            Case Else
                RadioButton_DP1.Checked = True
        End Select
        ' Must be called directly: checking the radio button above did not run its handler during
        ' loading.
        DrivePos_Manager()

        ' Underfloor Bend Distance
        TextBox_Abst_Unterflur.Text = Replace(dDesign_Abst_Unterflur.ToString, ",", ".")

        ' FDTS
        CheckBox_FDTS.Checked = bDesign_FDTS
        ' Called before the reversing checkbox is set from the data, so the reversing image
        ' reflects bDesign_Reversing as stored.
        FDTS_Manager()

        ' Reversing
        CheckBox_Reversing.Checked = bDesign_Reversing

        ' Belt Support Manager
        Select Case iDesign_BeltSupport
            ' Belt support 1 and any unknown value check BS1.
            Case 2
                RadioButton_BS2.Checked = True
            Case 3
                RadioButton_BS3.Checked = True
            Case Else
                RadioButton_BS1.Checked = True
        End Select

        Select Case iDesign_ST_Mode
            ' Any mode other than 2 is shown as mode 1.
            Case 2
                RadioButton_ST2.Checked = True
            Case Else
                RadioButton_ST1.Checked = True
        End Select
        ' Sets the panels for the support type and, for types 1 and 2, overwrites dDesign_ST_proz
        ' before it is shown as a percentage.
        BeltSupport_Manager()

        ' Schleppanteil ST
        TextBox_ST.Text = Replace(dDesign_ST.ToString, ",", ".")

        ' Schleppanteil in Prozent
        Label_Result_ST_proz.Text = Math.Round(dDesign_ST_proz * 100, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        ' Trag/Rückrollenabstand oben/unten
        TextBox_TR_Abstand_OT.Text = Replace(dDesign_TR_Abstand_OT.ToString, ",", ".")

        ' Reibwert
        TextBox_MyL.Text = Replace(dDesign_f.ToString, ",", ".")

        ' Knife Edge
        TextBox_FS_MK.Text = Replace(dDesign_FS_MK.ToString, ",", ".")
        ' Called again here, after the knife-edge force text is filled in.
        KnifeEdge_Manager()

        ' Barriers
        Select Case iCBC_CargoViewMode
            ' Only view mode 2 enables the barrier panels; the covering panel is moved far to the
            ' right, out of view.
            Case 2
                Panel_JamBarrier.Enabled = True
                Panel_Deflector.Enabled = True
                Panel_Hide_Barriers.Left = 1000
            Case Else
                ' In every other mode, a covering panel is laid over the barrier area, reaching 2
                ' pixels higher. Both barrier options are switched off in the working variables
                ' before their checkboxes are set below.
                Panel_Hide_Barriers.Height = Panel_Barriers.Height + 2
                Panel_Hide_Barriers.Width = Panel_Barriers.Width
                Panel_Hide_Barriers.Left = Panel_Barriers.Left
                Panel_Hide_Barriers.Top = Panel_Barriers.Top - 2
                Panel_JamBarrier.Enabled = False
                bDesign_JamBarrier = False
                Panel_Deflector.Enabled = False
                bDesign_Deflector = False
        End Select

        CheckBox_JamBarrier.Checked = bDesign_JamBarrier

        ' Anzahl Stausperren
        TextBox_Anz_Stausperren.Text = Replace(dDesign_Anz_Stausperren.ToString, ",", ".")

        ' Stück pro Stausperre
        TextBox_Stck_pro_Stausperre.Text = Replace(dDesign_Stck_pro_Stausperre.ToString, ",", ".")

        CheckBox_Deflector.Checked = bDesign_Deflector

        ' Anzahl Deflector
        TextBox_Anz_Deflector.Text = Replace(dDesign_Anz_Deflector.ToString, ",", ".")

        ' GCmeKg
        Label_Result_GC_me.Text = Replace(dCBC_GC_me_kg.ToString, ",", ".")

        ' Stauwinkel
        ' aus DB laden
        Label_Result_MyStau_DB.Text = CStr(Val(Replace(sCBC_BeltData(26), ",", ".")))
        ' Wenn Default leer, dann ersetzen
        If (dDesign_MyStau = 0) Then
            ' A stored angle of 0 is treated as unset and replaced by field 26 of the belt data.
            ' Val reads only the leading number, so an empty or non-numeric field gives 0.
            dDesign_MyStau = CDec(Val(Replace(sCBC_BeltData(26), ",", ".")))
        End If
        ' Sichtbar machen
        TextBox_MyStau.Text = Replace(dDesign_MyStau.ToString, ",", ".")

        ' Jam Barrier und Deflector
        Label_Result_FZ1.Text = Replace(dDesign_FS_JB_Deflector.ToString, ",", ".")
        ' Called after both barrier checkboxes and counts are set, since it works from those
        ' working values.
        JamBarrier_Deflector_Manager()

        ' Runs after all inputs above are loaded.
        Show_Results()

        ' Übergabe schleppmesserskraft
        Label_Result_FZ2.Text = Replace(dDesign_FS_Scraper.ToString, ",", ".")

        ' Scrapers - Manager
        TB_Manager()
    End Sub

    ''' <summary>
    ''' Only the underfloor position (3) enables the underfloor distance input; the head and rear
    ''' positions disable it. KnifeEdge_Manager always follows, so knife-edge options track the
    ''' drive position.
    ''' </summary>
    Private Sub DrivePos_Manager()
        Select Case iDesign_DrivePos
            Case 2
                Panel_Abst_Unterflur.Enabled = False
                Panel_GFX_DrivePos.BackgroundImage = My.Resources.design_rear_drive_32
            Case 3
                Panel_Abst_Unterflur.Enabled = True
                Panel_GFX_DrivePos.BackgroundImage = My.Resources.design_underfloor_drive_32
            Case Else
                Panel_Abst_Unterflur.Enabled = False
                Panel_GFX_DrivePos.BackgroundImage = My.Resources.design_head_drive_32
        End Select

        ' KE-Manager
        KnifeEdge_Manager()
    End Sub

    ''' <summary>
    ''' The handler does not test Checked, so it also runs when this button is being unchecked; it
    ''' always writes its own position value.
    ''' </summary>
    Private Sub RadioButton_DP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DP1.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_DrivePos = 1
        DrivePos_Manager()
    End Sub

    Private Sub RadioButton_DP2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DP2.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_DrivePos = 2
        DrivePos_Manager()
    End Sub

    Private Sub RadioButton_DP3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_DP3.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_DrivePos = 3
        DrivePos_Manager()
    End Sub


    ''' <summary>
    ''' FDTS and reversing exclude each other: with FDTS on, reversing is unchecked, disabled and
    ''' greyed. With FDTS off, the reversing image follows bDesign_Reversing.
    ''' </summary>
    Private Sub FDTS_Manager()
        If (bDesign_FDTS) Then
            Panel_GFX_FDTS.BackgroundImage = My.Resources.design_fdts_32
            ' Outside loading, this fires the reversing handler, which clears bDesign_Reversing
            ' and re-enters this routine. The second pass changes nothing, so the recursion stops
            ' there.
            CheckBox_Reversing.Checked = False
            Panel_Reversing.Enabled = False
            Panel_GFX_Reversing.BackgroundImage = My.Resources.design_reversible_grey_32
        Else
            Panel_GFX_FDTS.BackgroundImage = My.Resources.design_fdts_grey_32
            Panel_Reversing.Enabled = True
            If (bDesign_Reversing) Then
                Panel_GFX_Reversing.BackgroundImage = My.Resources.design_reversible_32
            Else
                Panel_GFX_Reversing.BackgroundImage = My.Resources.design_reversible_grey_32
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the checkbox state instead of toggling, so repeated events cannot drift from the
    ''' control.
    ''' </summary>
    Private Sub CheckBox_FDTS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_FDTS.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If
        bDesign_FDTS = CheckBox_FDTS.Checked
        FDTS_Manager()
    End Sub

    ''' <summary>
    ''' Reversing runs through FDTS_Manager as well, since the reversing image is set only there.
    ''' </summary>
    Private Sub CheckBox_Reversing_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox_Reversing.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If
        bDesign_Reversing = CheckBox_Reversing.Checked
        FDTS_Manager()
    End Sub

    ''' <summary>
    ''' Support type 2 forces the share to 0 and type 1 forces it to 1. The share is kept as a
    ''' fraction: 1 is shown as "100". Type 3 leaves the stored share as is and enables its inputs.
    ''' </summary>
    Private Sub BeltSupport_Manager()
        Select Case iDesign_BeltSupport
            Case 2
                Panel_ST_Mode.Enabled = False

                Panel_ST.Enabled = False

                Panel_ST_proz.Enabled = False
                ' Label text and stored fraction are set together here, so they stay matched
                ' without the times-100 formatting used in ShowData_Design.
                Label_Result_ST_proz.Text = "0"
                dDesign_ST_proz = 0

                Panel_TR_Abstand_OT.Enabled = True
                Panel_MyL.Enabled = True

                Panel_GFX_BeltSupport.BackgroundImage = My.Resources.design_support_rollers_32
            ' Only this mixed type enables the mode, share and percentage panels.
            Case 3
                Panel_ST_Mode.Enabled = True

                Panel_ST.Enabled = True
                Panel_ST_proz.Enabled = True
                Panel_TR_Abstand_OT.Enabled = True
                Panel_MyL.Enabled = True

                Panel_GFX_BeltSupport.BackgroundImage = My.Resources.design_mixed_support_32
            Case Else
                Panel_ST_Mode.Enabled = False

                Panel_ST.Enabled = False

                ' Full share: the value 1 is shown as 100 percent.
                Label_Result_ST_proz.Text = "100"
                dDesign_ST_proz = 1

                Panel_ST_proz.Enabled = False
                ' With support type 1, the roller spacing and friction inputs are disabled as
                ' well.
                Panel_TR_Abstand_OT.Enabled = False
                Panel_MyL.Enabled = False

                Panel_GFX_BeltSupport.BackgroundImage = My.Resources.design_sliding_table_32
        End Select
    End Sub

    Private Sub RadioButton_BS1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_BS1.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_BeltSupport = 1
        BeltSupport_Manager()
    End Sub

    Private Sub RadioButton_BS2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_BS2.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_BeltSupport = 2
        BeltSupport_Manager()
    End Sub

    Private Sub RadioButton_BS3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_BS3.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_BeltSupport = 3
        BeltSupport_Manager()
    End Sub

    ''' <summary>
    ''' The mode change only re-runs BeltSupport_Manager to refresh the panels; the stored share
    ''' depends only on the support type.
    ''' </summary>
    Private Sub RadioButton_ST1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_ST1.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_ST_Mode = 1
        BeltSupport_Manager()
    End Sub

    Private Sub RadioButton_ST2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_ST2.CheckedChanged
        If (bDesign_Start) Then
            Exit Sub
        End If

        iDesign_ST_Mode = 2
        BeltSupport_Manager()
    End Sub

End Class
