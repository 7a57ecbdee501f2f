' Localizes the belt form's captions and tooltips from indexed string tables, lays out the two
' toolbar panels, and loads the belt state held in the shared sCBC/dCBC/bCBC/iCBC variables into
' form-local sBelt/dBelt copies and their controls. ShowData_Belt copies the values first, then
' fills the grids, and calls TB_Manager and Show_Results last.
Option Strict On

Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Captions come by fixed index from sLX_General, sLX_Belt and sLX_Main_Extras. Indices 33 to
    ''' 35 serve both the transverse and the longitudinal add/edit/remove buttons, so editing one of
    ''' those texts changes both groups.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1)

        lbl_Head.Text = sLX_Belt(1)

        Label_TB_Sub1.Text = sLX_Belt(2)
        Button_BeltSelect.Text = sLX_Belt(3)
        Label_Belt_Manufacturer.Text = sLX_Belt(4)
        Label_Belt_Type.Text = sLX_Belt(5)

        Label_TB_Sub2.Text = sLX_Main_Extras(2)
        Button_Editor_Belts.Text = sLX_Main_Extras(3)
        Button_Editor_TransPro.Text = sLX_Main_Extras(4)
        Button_Editor_LongPro.Text = sLX_Main_Extras(5)

        Label_Belt.Text = sLX_Belt(6)
        Label_BeltValues.Text = sLX_Belt(13)
        Label_BeltWidth.Text = sLX_Belt(15)
        Label_BeltLength.Text = sLX_Belt(17)
        Label_BeltLength_Tol.Text = sLX_Belt(18)
        Label_Belt_myT.Text = sLX_Belt(19)
        Label_Belt_myR.Text = sLX_Belt(20)
        CheckBox_Belt_Peeled.Text = sLX_Belt(22)
        Label_Belt_bF_erf.Text = sLX_Belt(23)
        Label_Belt_bF.Text = sLX_Belt(24)

        CheckBox_Belt_Holes.Text = sLX_Belt(26)
        Label_BeltHoles_nR.Text = sLX_Belt(27)
        Label_BeltHoles_nH.Text = sLX_Belt(28)
        Label_BeltHoles_dH.Text = sLX_Belt(29)

        RadioButton_B1.Text = sLX_Belt(72)
        RadioButton_B2.Text = sLX_Belt(31)
        Label_BeltFasteners.Text = sLX_Belt(73)

        Label_TransPro.Text = sLX_Belt(32)
        btn_TransPro_Add.Text = sLX_Belt(33)
        btn_TransPro_Edit.Text = sLX_Belt(34)
        btn_TransPro_Remove.Text = sLX_Belt(35)
        Label_TransPro_mTP.Text = sLX_Belt(36)

        Label_LongPro.Text = sLX_Belt(37)
        btn_LongPro_Add.Text = sLX_Belt(33)
        btn_LongPro_Edit.Text = sLX_Belt(34)
        btn_LongPro_Remove.Text = sLX_Belt(35)
        Label_LongPro_mLP.Text = sLX_Belt(38)

        Label_BeltHoles_iR.Text = sLX_Belt(48)

        Label_Results.Text = sLX_Belt(39)
        Label_Belt_Ao.Text = sLX_Belt(40)
        Label_Belt_m.Text = sLX_Belt(41)
        Label_Belt_mG.Text = sLX_Belt(42)
        Label_Belt_LTol_zul.Text = sLX_Belt(43)
        Label_Belt_Holes_Aq_reduction.Text = sLX_Belt(44)

        ToolTip1.SetToolTip(PictureBox_Warning_B, sLX_Belt(45))
        ToolTip1.SetToolTip(PictureBox_Warning_L, sLX_Belt(46))
        ToolTip1.SetToolTip(PictureBox_Warning_bF, sLX_Belt(47))

        Button_Cancel.Text = sLX_General(11)
        Button_Accept.Text = sLX_General(12)
        Button_Calc.Text = sLX_General(32)
        ToolTip1.SetToolTip(Button_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(Button_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(lbl_Dec, sLX_General(35))
    End Sub
    ''' <summary>
    ''' Widths are derived from the Right edges of child controls, so the toolbar follows the
    ''' designer layout. Sub1 must be sized before Sub2 is placed: if Panel_TB_Sub1_BG.Right is 200,
    ''' Sub1 gets width 206 and Sub2 starts at 0 + 206 + 3 = 209.
    ''' </summary>
    Private Sub TB_Init()
        Panel_TB.BackColor = Color.DimGray

        Panel_TB.Left = 2
        Panel_TB.Width = Me.ClientSize.Width - 4

        Panel_TB_Sub1.Left = 0
        Panel_TB_Sub1.Width = Panel_TB_Sub1_BG.Right + 6
        Label_TB_Sub1.Left = Button_BeltSelect.Left - 2
        Label_TB_Sub1.Width = Panel_TB_Sub1_BG.Right - Label_TB_Sub1.Left + 2
        Panel_TB_Sub2.Left = Panel_TB_Sub1.Right + 3
        Panel_TB_Sub2.Width = Button_Editor_LongPro.Right + 6
        Label_TB_Sub2.Left = Button_Editor_Belts.Left - 2
        Label_TB_Sub2.Width = Button_Editor_LongPro.Right - Label_TB_Sub2.Left + 2
        Label_TB_Sub2_Separator.Left = 0
    End Sub
    Private Sub ShowData_Belt()
        Dim iCol As Integer

        ' Columns 0 to 55 are copied. In VB, a String compared with Nothing is also equal when it
        ' is "", so empty entries become "-" as well.
        For iCol = 0 To 55
            sBelt_BeltData(iCol) = sCBC_BeltData(iCol)
            If sBelt_BeltData(iCol) = Nothing Then
                sBelt_BeltData(iCol) = "-"
            End If
        Next

        ' The "-" placeholder has length 1, so a belt with no entry in column 0 takes the Else
        ' branch and shows the empty color image.
        If sBelt_BeltData(0).Length > 1 Then
            Fill_DGV_Belt()
        Else
            PictureBox_BeltColor.Image = My.Resources.empty_16
            Show_Peeling()
        End If

        PictureBox_Warning_B.Visible = False
        ' The width warning shows only when the stored belt width is strictly below the cargo
        ' minimum width.
        If dCBC_BeltWidth < dCBC_Cargo_Bmin Then
            PictureBox_Warning_B.Visible = True
        End If
        ' ToString follows the current culture, so a decimal comma is turned into a dot for
        ' display: 1,25 becomes "1.25".
        Label_Belt_Result_B.Text = Replace(dCBC_BeltWidth.ToString, ",", ".")

        dBelt_BeltLength = dCBC_BeltLength
        Label_Result_BeltHoles_iR.Text = Replace(dCBC_Design_BeltLength_theo.ToString, ",", ".")
        PictureBox_Warning_L.Visible = False
        ' The length warning compares the stored length with the theoretical design length shown
        ' in the label above.
        If dBelt_BeltLength < dCBC_Design_BeltLength_theo Then
            PictureBox_Warning_L.Visible = True
        End If
        TextBox_BeltLength.Text = Replace(dBelt_BeltLength.ToString, ",", ".")

        dBelt_LTol = dCBC_Belt_LTol
        TextBox_BeltLength_Tol.Text = Replace(dBelt_LTol.ToString, ",", ".")

        dBelt_myT = dCBC_Belt_myT
        TextBox_Belt_myT.Text = Replace(dBelt_myT.ToString, ",", ".")

        dBelt_myR = dCBC_Belt_myR
        TextBox_Belt_myR.Text = Replace(dBelt_myR.ToString, ",", ".")

        CheckBox_Belt_Peeled.Checked = bCBC_Belt_Peeled

        Label_Result_Belt_bF_erf.Text = Replace(dCBC_Belt_bF_erf.ToString, ",", ".")
        TextBox_Belt_bF.Text = Replace(dCBC_Belt_bF.ToString, ",", ".")

        CheckBox_Belt_Holes.Checked = bCBC_Belt_Holes

        dBelt_Holes_nR = dCBC_Belt_Holes_nR
        TextBox_BeltHoles_nR.Text = Replace(dBelt_Holes_nR.ToString, ",", ".")

        dBelt_Holes_nH = dCBC_Belt_Holes_nH
        TextBox_BeltHoles_nH.Text = Replace(dBelt_Holes_nH.ToString, ",", ".")

        dBelt_Holes_dH = dCBC_Belt_Holes_dH
        TextBox_BeltHoles_dH.Text = Replace(dBelt_Holes_dH.ToString, ",", ".")

        dBelt_Holes_Aq_reduction = dCBC_Belt_Holes_Aq_reduction

        ' The four hole-input panels are enabled only when the stored holes flag is set, matching
        ' the checkbox.
        Panel_BeltHoles_nR.Enabled = bCBC_Belt_Holes
        Panel_BeltHoles_nH.Enabled = bCBC_Belt_Holes
        Panel_BeltHoles_dH.Enabled = bCBC_Belt_Holes
        Panel_BeltHoles_iR.Enabled = bCBC_Belt_Holes

        dBelt_Holes_iR = dCBC_Belt_Holes_iR

        ' The radio button is set from the stored fasteners flag before BeltCon_Manager runs. The
        ' fastener text is then taken from column 54 of the copied belt data, so it may be "-".
        RadioButton_B2.Checked = bCBC_Belt_Fasteners
        BeltCon_Manager()
        TextBox_BeltFasteners.Text = sBelt_BeltData(54)

        dBelt_mTP = dCBC_Belt_mTP
        Label_TransPro_Result_mTP.Text = Replace(dBelt_mTP.ToString, ",", ".")

        dBelt_mLP = dCBC_Belt_mLP
        Label_LongPro_Result_mLP.Text = Replace(dBelt_mLP.ToString, ",", ".")

        iBelt_TP_Anz = iCBC_Belt_TP_Anz
        ' Only rows 1 to the stored count are copied, each with columns 0 to 45; row 0 is never
        ' copied. With a count of 0 nothing is copied, but Fill_DGV_TransProf is still called.
        If iBelt_TP_Anz > 0 Then
            For iCol_TP As Integer = 1 To iBelt_TP_Anz
                For iCol = 0 To 45
                    sBelt_TransProf(iCol_TP, iCol) = sCBC_Belt_TransProf(iCol_TP, iCol)
                Next
            Next
        End If
        Fill_DGV_TransProf()

        iBelt_LP_Anz = iCBC_Belt_LP_Anz
        ' Same copy rule as the transverse profiles, using the longitudinal count.
        If iBelt_LP_Anz > 0 Then
            For iCol_LP As Integer = 1 To iBelt_LP_Anz
                For iCol = 0 To 45
                    sBelt_LongProf(iCol_LP, iCol) = sCBC_Belt_LongProf(iCol_LP, iCol)
                Next
            Next
        End If
        Fill_DGV_LongProf()

        ' TB_Manager runs after both profile grids are filled.
        TB_Manager()

        ' The result values are copied last, just before Show_Results displays them.
        dBelt_Ao = dCBC_Belt_Ao
        dBelt_m = dCBC_Belt_m
        dBelt_mG = dCBC_Belt_mG
        dBelt_LTol_zul = dCBC_Belt_LTol_zul
        Show_Results()
    End Sub
End Class
