' Sets up and runs a cargo calculation form whose layout, texts and calculation depend on a shared
' view mode (1 to 4). On load it copies settings from shared globals, sizes and positions panels
' and buttons, applies localized texts, sets decimals and unit combos, and shows the stored data
' while bCargo_Start is held True. It then clears the flag, reruns the calculation for modes 2 and
' 4, redraws the dimension drawing and sets the tab order. Pressing Enter later refreshes the
' alpha display and reruns the calculation that matches the current view mode.
Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    Private Sub frm_cbc_cargo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 1 of iASM_Other acts as a switch; only when it equals 1 is the form's
        ' AutoScaleMode replaced by the value stored at index 0.
        If iASM_Other(1) = 1 Then
            Me.AutoScaleMode = iASM_Other(0)
        End If

        'iCBC_CargoViewMode aus ini-File laden
        iCargo_ViewMode = iCBC_CargoViewMode

        'Programmstart für Cargo Calculation
        bCargo_Start = True

        ' Width is the info panel plus 4 pixels and height ends 43 pixels below the top of the
        ' button bar, so the form size follows the designer layout of those two panels.
        Me.ClientSize = New System.Drawing.Size(Panel_GC_plus_Info.Width + 4, Panel_Buttonbar.Top + 43)
        Me.BackColor = Color.DarkOrange
        TB_Init()
        ' Both buttons are placed from the right edge; with a client width of 800, Accept goes to
        ' 551 and Cancel to 673, 122 pixels apart.
        btn_Accept.Left = Me.ClientSize.Width - 123 - 123 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 123 - 1 - 3

        '===== BulkMaterial: LW und LW_Stck auf selbe Höhe stellen ===== 
        Panel_LW.Top = Panel_LW_Stck.Top

        '===== BulkMaterial: Panel_Bem auf richtige Position stellen ===== 
        Panel_Bem.Top = 53

        'TB-Manager
        TB_Manager()

        '===== Sprachen =====
        Language_Set()

        '===== Dezimalstellen =====
        iCargoCalc_GC_Mode_gxdx = 0
        ' The decimal count comes from the ini setting, and DecManager is called right after so
        ' the new value takes effect before any data is shown.
        iCargo_Dec = iCBC_Cargo_Dec
        DecManager()

        '===== ComboBox - Maßeinheiten =====
        Fill_Combo_Unit_LW()
        ' The three unit combos are filled before ShowData_Cargo, so the shown data can be matched
        ' against filled lists.
        Fill_Combo_Unit_LW_Stck()
        Fill_Combo_Unit_Aq()

        '===== Daten anzeigen =====
        ShowData_Cargo()

        '===== Programmstart für die Cargo-Bibliothek beendet =====
        bCargo_Start = False
        'Sub mit der letzten Kalkulation aufrufen
        Select Case iCargo_ViewMode
            ' Only the "plus" modes are recalculated on load; modes 1 and 3 show their stored data
            ' without a calculation. This runs after bCargo_Start is reset, so the calculation
            ' sees the normal running state.
            Case 2
                Berechnung_GC_plus()
            Case 4
                Berechnung_BM_plus()
        End Select

        '===== Haupt-Maßzeichnung =====
        DimDrawing_Manager()

        '//// Letzte Aktion
        Dim sorter As TabStopSorter
        ' The tab order is sorted last, after every panel has been moved; the sorter object itself
        ' is not kept.
        sorter = New TabStopSorter(Me, Nothing)

    End Sub

    Private Sub frm_cbc_cargo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If

        ' Each of the four Enter checks tests one view mode, so a single Enter runs at most one
        ' calculation; other keys and modes outside 1 to 4 do nothing.
        If e.KeyCode = Keys.Enter And iCargo_ViewMode = 1 Then
            'aktuellen Alpha-Wert anzeigen
            Alpha_GFX_Manager()
            ' Alpha_GFX_Manager runs before the calculation in every branch, so the alpha display
            ' is updated first.
            Berechnung_GC()
        End If

        If e.KeyCode = Keys.Enter And iCargo_ViewMode = 2 Then
            'aktuellen Alpha-Wert anzeigen
            Alpha_GFX_Manager()
            Berechnung_GC_plus()
        End If

        If e.KeyCode = Keys.Enter And iCargo_ViewMode = 3 Then
            'aktuellen Alpha-Wert anzeigen
            Alpha_GFX_Manager()
            Berechnung_BM()
        End If

        If e.KeyCode = Keys.Enter And iCargo_ViewMode = 4 Then
            'aktuellen Alpha-Wert anzeigen
            Alpha_GFX_Manager()
            Berechnung_BM_plus()
        End If
    End Sub


    ''' <summary>
    ''' Fills every visible text and tooltip from the language arrays by fixed index. Some indices
    ''' are shared, such as 12 for both wish labels and 34 for both speed labels, so changing one
    ''' entry changes both controls.
    ''' </summary>
    Private Sub Language_Set()
        '===== Sprachen =====
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_Cargo(1)
        Label_TB_Sub1.Text = sLX_Cargo(2)
        Button_GC.Text = sLX_Cargo(3)
        Button_GC_plus.Text = sLX_Cargo(4)
        Button_BM.Text = sLX_Cargo(5)
        Button_BM_plus.Text = sLX_Cargo(6)
        Label_TB_Sub2.Text = sLX_Cargo(7)
        Button_BulkMaterial.Text = sLX_Cargo(8)
        Button_DB_Disconnect.Text = sLX_Cargo(86)


        ToolTip1.SetToolTip(Button_BulkMaterial, sLX_Cargo(87))
        ToolTip1.SetToolTip(Button_DB_Disconnect, sLX_Cargo(88))
        Label_TB_Extras_Sub2.Text = sLX_Main_Extras(7)
        Button_Extras_AlphaCalc.Text = sLX_Main_Extras(8)

        Label_Cargo.Text = sLX_Cargo(9)
        Label_Bez.Text = sLX_Cargo(10)
        Label_Bem.Text = sLX_Cargo(78)
        Label_mL.Text = sLX_Cargo(11)
        Label_Leistung_Wunsch.Text = sLX_Cargo(12)
        Label_Leistung_Wunsch_Stck.Text = sLX_Cargo(12)
        CheckBox_EC.Text = sLX_Cargo(13)
        CheckBox_FDA.Text = sLX_Cargo(14)
        CheckBox_Halal.Text = sLX_Cargo(15)
        Label_Tmin.Text = sLX_Cargo(16)
        Label_Tmax.Text = sLX_Cargo(17)
        '===== Graphic =====
        Label_GC_plus.Text = sLX_Cargo(18)
        Label_GC_me.Text = sLX_Cargo(19)
        Label_GC_l.Text = sLX_Cargo(20)
        Label_GC_w.Text = sLX_Cargo(21)
        Label_GC_gx.Text = sLX_Cargo(22)
        Label_GC_dx.Text = sLX_Cargo(23)
        '===== Results =====
        Label_GC_plus_Results.Text = sLX_Cargo(24)
        Label_GC_n.Text = sLX_Cargo(25)
        Label_GC_n_max.Text = sLX_Cargo(26)
        Label_GC_mL.Text = sLX_Cargo(27)
        Label_GC_mL_max.Text = sLX_Cargo(28)
        CheckBox_MultiLane.Text = sLX_Cargo(29)
        Label_GC_ny.Text = sLX_Cargo(30)
        Label_GC_dy.Text = sLX_Cargo(31)
        Label_GC_b_used.Text = sLX_Cargo(32)
        Label_GC_bmin.Text = sLX_Cargo(33)
        Label_GC_v.Text = sLX_Cargo(34)
        Label_GC_plus_Info.Text = sLX_Cargo(35)
        ToolTip1.SetToolTip(PictureBox_Warning_gx, sLX_Cargo(36))
        ToolTip1.SetToolTip(PictureBox_Warning_dy, sLX_Cargo(37))

        '===== PreDesign =====
        Label_PreDesign.Text = sLX_Cargo(40)
        ToolTip1.SetToolTip(Button_D1, sLX_Cargo(41))
        ToolTip1.SetToolTip(Button_D2, sLX_Cargo(42))
        ToolTip1.SetToolTip(Button_D3, sLX_Cargo(43))
        ToolTip1.SetToolTip(Button_D4, sLX_Cargo(44))

        '===== Graphic =====
        Label_Alpha_max.Text = sLX_Cargo(45)
        Label_BBeff.Text = sLX_Cargo(46)
        Label_TBC_Gamma.Text = sLX_Cargo(47)
        Label_TBC_Ground.Text = sLX_Cargo(48)
        Label_BM_BeltRadius.Text = sLX_Cargo(49)
        ' The language text marks line breaks with "#", which is turned into vbNewLine so the
        ' tooltip shows several lines.
        ToolTip1.SetToolTip(PictureBox_Warning_Alpha_max, Replace(sLX_Cargo(50), "#", vbNewLine))

        Label_BM_plus_BM.Text = sLX_Cargo(51)
        Label_BM_Rho_min.Text = sLX_Cargo(52)
        Label_BM_Rho_max.Text = sLX_Cargo(53)
        Label_BM_Rho.Text = sLX_Cargo(77)
        Label_BM_Height_mid.Text = sLX_Cargo(54)
        Label_BM_Beta.Text = sLX_Cargo(55)

        Label_BM_CargoDim_max.Text = sLX_Cargo(76)

        '===== Results =====
        Label_BM_plus_Results.Text = sLX_Cargo(56)
        Label_BM_Aq.Text = sLX_Cargo(57)
        Label_BM_Aq_Faktor.Text = sLX_Cargo(58)
        Label_BM_mL.Text = sLX_Cargo(59)
        Label_BM_VL.Text = sLX_Cargo(60)
        Label_BM_f.Text = sLX_Cargo(61)
        Label_BM_hs_min.Text = sLX_Cargo(62)
        Label_BM_b_used.Text = sLX_Cargo(63)
        Label_BM_bmin.Text = sLX_Cargo(64)
        Label_BM_h_total.Text = sLX_Cargo(65)
        Label_BM_v.Text = sLX_Cargo(66)
        Label_BM_Epsilon.Text = sLX_Cargo(67)
        Label_BM_b_SideWalls.Text = sLX_Cargo(68)
        Label_BM_plus_Info.Text = sLX_Cargo(69)

        Label_Environment.Text = sLX_Cargo(70)
        Label_BM_plus.Text = sLX_Cargo(71)

        ' Uses the same "#"-to-newline replacement as the alpha warning tooltip.
        ToolTip1.SetToolTip(PictureBox_Warning_Epsilon, Replace(sLX_Cargo(72), "#", vbNewLine))

        Label_Delta_max.Text = sLX_Cargo(73)
        Label_Results.Text = sLX_Cargo(74)
        Label_v.Text = sLX_Cargo(34)


        ToolTip1.SetToolTip(Button_Equate_Rho_min, sLX_Cargo(83))

        ToolTip1.SetToolTip(Button_Equate_Rho_max, sLX_Cargo(84))

        ToolTip1.SetToolTip(Button_Equate_Rho_x_bar, sLX_Cargo(85))
        '===== Main drawing =====
        Button_DimDrawing.Text = sLX_Cargo(75)

        '===== Buttonbar =====
        btn_Cancel.Text = sLX_General(11)
        ' General buttons take their texts from sLX_General rather than the cargo list, so these
        ' indices are independent of the cargo numbering.
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)
        ToolTip1.SetToolTip(btn_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(btn_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(lbl_Dec, sLX_General(35))

    End Sub

End Class
