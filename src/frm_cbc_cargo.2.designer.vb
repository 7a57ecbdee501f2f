Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel_TB = New System.Windows.Forms.Panel()
        Me.Panel_TB_Extras_Sub2 = New System.Windows.Forms.Panel()
        Me.Label_TB_Extras_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Button_Extras_AlphaCalc = New System.Windows.Forms.Button()
        Me.Label_TB_Extras_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub2 = New System.Windows.Forms.Panel()
        Me.Label_TB_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Button_BulkMaterial = New System.Windows.Forms.Button()
        Me.Label_TB_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel()
        Me.Button_BM_plus = New System.Windows.Forms.Button()
        Me.Button_BM = New System.Windows.Forms.Button()
        Me.Button_GC_plus = New System.Windows.Forms.Button()
        Me.Button_GC = New System.Windows.Forms.Button()
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Cargo = New System.Windows.Forms.Panel()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Panel_LW_Stck = New System.Windows.Forms.Panel()
        Me.Button_Combo_Unit_LW_Stck = New System.Windows.Forms.Button()
        Me.Label_Unit_LW_Stck = New System.Windows.Forms.Label()
        Me.TextBox_LW_Stck = New System.Windows.Forms.TextBox()
        Me.Label_Leistung_Wunsch_Stck = New System.Windows.Forms.Label()
        Me.ComboBox_Unit_LW_Stck = New System.Windows.Forms.ComboBox()
        Me.Panel_LW = New System.Windows.Forms.Panel()
        Me.Button_Combo_Unit_LW = New System.Windows.Forms.Button()
        Me.Label_Unit_LW = New System.Windows.Forms.Label()
        Me.TextBox_LW = New System.Windows.Forms.TextBox()
        Me.Label_Leistung_Wunsch = New System.Windows.Forms.Label()
        Me.ComboBox_Unit_LW = New System.Windows.Forms.ComboBox()
        Me.Panel_Cargo_2 = New System.Windows.Forms.Panel()
        Me.Label_Unit_mL = New System.Windows.Forms.Label()
        Me.TextBox_mL = New System.Windows.Forms.TextBox()
        Me.Label_mL = New System.Windows.Forms.Label()
        Me.Panel_Cargo_1 = New System.Windows.Forms.Panel()
        Me.Label_Bez_Result = New System.Windows.Forms.Label()
        Me.TextBox_Bez = New System.Windows.Forms.TextBox()
        Me.Label_Bez = New System.Windows.Forms.Label()
        Me.Label_Cargo = New System.Windows.Forms.Label()
        Me.Panel_GC_plus = New System.Windows.Forms.Panel()
        Me.Panel_MultiLane = New System.Windows.Forms.Panel()
        Me.CheckBox_MultiLane = New System.Windows.Forms.CheckBox()
        Me.Panel_GC_MultiLane_dy = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_dy = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_GC_dy = New System.Windows.Forms.Label()
        Me.TextBox_GC_dy = New System.Windows.Forms.TextBox()
        Me.Label_GC_dy = New System.Windows.Forms.Label()
        Me.Panel_GC_MultiLane_ny = New System.Windows.Forms.Panel()
        Me.TextBox_GC_ny = New System.Windows.Forms.TextBox()
        Me.Label_GC_ny = New System.Windows.Forms.Label()
        Me.Panel_GC_dx = New System.Windows.Forms.Panel()
        Me.Label_Unit_GC_dx = New System.Windows.Forms.Label()
        Me.TextBox_GC_dx = New System.Windows.Forms.TextBox()
        Me.Label_GC_dx = New System.Windows.Forms.Label()
        Me.Panel_GC_gx = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_gx = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_GC_gx = New System.Windows.Forms.Label()
        Me.TextBox_GC_gx = New System.Windows.Forms.TextBox()
        Me.Label_GC_gx = New System.Windows.Forms.Label()
        Me.Panel_GC_w = New System.Windows.Forms.Panel()
        Me.Label_Unit_GC_w = New System.Windows.Forms.Label()
        Me.TextBox_GC_w = New System.Windows.Forms.TextBox()
        Me.Label_GC_w = New System.Windows.Forms.Label()
        Me.Panel_GC_l = New System.Windows.Forms.Panel()
        Me.Label_Unit_GC_l = New System.Windows.Forms.Label()
        Me.TextBox_GC_l = New System.Windows.Forms.TextBox()
        Me.Label_GC_l = New System.Windows.Forms.Label()
        Me.Label_GC_plus = New System.Windows.Forms.Label()
        Me.Panel_GC_me = New System.Windows.Forms.Panel()
        Me.Label_Unit_GC_me = New System.Windows.Forms.Label()
        Me.TextBox_GC_me = New System.Windows.Forms.TextBox()
        Me.Label_GC_me = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_BM_plus = New System.Windows.Forms.Panel()
        Me.Label_BM_plus = New System.Windows.Forms.Label()
        Me.Panel_BM_Epsilon = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_Epsilon = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_BM_Epsilon = New System.Windows.Forms.Label()
        Me.TextBox_BM_Epsilon = New System.Windows.Forms.TextBox()
        Me.Label_BM_Epsilon = New System.Windows.Forms.Label()
        Me.Panel_BM_BeltRadius = New System.Windows.Forms.Panel()
        Me.Label_Unit_BM_BeltRadius = New System.Windows.Forms.Label()
        Me.TextBox_BM_BeltRadius = New System.Windows.Forms.TextBox()
        Me.Label_BM_BeltRadius = New System.Windows.Forms.Label()
        Me.Panel_TBC_Ground = New System.Windows.Forms.Panel()
        Me.Label_Unit_TBC_Ground = New System.Windows.Forms.Label()
        Me.TextBox_TBC_Ground = New System.Windows.Forms.TextBox()
        Me.Label_TBC_Ground = New System.Windows.Forms.Label()
        Me.Panel_TBC_Gamma = New System.Windows.Forms.Panel()
        Me.Label_Unit_TBC_Gamma = New System.Windows.Forms.Label()
        Me.TextBox_TBC_Gamma = New System.Windows.Forms.TextBox()
        Me.Label_TBC_Gamma = New System.Windows.Forms.Label()
        Me.Panel_BBeff = New System.Windows.Forms.Panel()
        Me.Label_Unit_BBeff = New System.Windows.Forms.Label()
        Me.TextBox_BBeff = New System.Windows.Forms.TextBox()
        Me.Label_BBeff = New System.Windows.Forms.Label()
        Me.Panel_PreDesign = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Alpha = New System.Windows.Forms.Panel()
        Me.Label_Alpha = New System.Windows.Forms.Label()
        Me.Panel_ButtonBar_PreDesign = New System.Windows.Forms.Panel()
        Me.Button_DimDrawing = New System.Windows.Forms.Button()
        Me.Button_D4 = New System.Windows.Forms.Button()
        Me.Button_D3 = New System.Windows.Forms.Button()
        Me.Button_D2 = New System.Windows.Forms.Button()
        Me.Button_D1 = New System.Windows.Forms.Button()
        Me.Panel_Alpha_max = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_Alpha_max = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_Alpha_max = New System.Windows.Forms.Label()
        Me.TextBox_Alpha_max = New System.Windows.Forms.TextBox()
        Me.Label_Alpha_max = New System.Windows.Forms.Label()
        Me.Panel_PreDesign_Info = New System.Windows.Forms.Panel()
        Me.Label_PreDesign_Info = New System.Windows.Forms.Label()
        Me.Label_PreDesign = New System.Windows.Forms.Label()
        Me.Panel_Environment = New System.Windows.Forms.Panel()
        Me.Panel_GFX_NonFood = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Thermometer = New System.Windows.Forms.Panel()
        Me.Label_TempUnit = New System.Windows.Forms.Label()
        Me.Label_GFX_Tmax = New System.Windows.Forms.Label()
        Me.Label_GFX_Tmin = New System.Windows.Forms.Label()
        Me.Panel_GFX_EC = New System.Windows.Forms.Panel()
        Me.Panel_GFX_FDA = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Halal = New System.Windows.Forms.Panel()
        Me.Label_Environment = New System.Windows.Forms.Label()
        Me.Panel_Tmax = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmax = New System.Windows.Forms.Label()
        Me.TextBox_Tmax = New System.Windows.Forms.TextBox()
        Me.Label_Tmax = New System.Windows.Forms.Label()
        Me.Panel_Tmin = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmin = New System.Windows.Forms.Label()
        Me.TextBox_Tmin = New System.Windows.Forms.TextBox()
        Me.Label_Tmin = New System.Windows.Forms.Label()
        Me.Panel_Halal = New System.Windows.Forms.Panel()
        Me.CheckBox_Halal = New System.Windows.Forms.CheckBox()
        Me.Panel_FDA = New System.Windows.Forms.Panel()
        Me.CheckBox_FDA = New System.Windows.Forms.CheckBox()
        Me.Panel_EC = New System.Windows.Forms.Panel()
        Me.CheckBox_EC = New System.Windows.Forms.CheckBox()
        Me.Panel_GC_plus_Results = New System.Windows.Forms.Panel()
        Me.Panel_GC_b_used = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_b_used = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_b_used = New System.Windows.Forms.Label()
        Me.Label_GC_b_used = New System.Windows.Forms.Label()
        Me.Panel_GC_bmin = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_bmin = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_bmin = New System.Windows.Forms.Label()
        Me.Label_GC_bmin = New System.Windows.Forms.Label()
        Me.Panel_GC_mL_max = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_mL_max = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_mL_max = New System.Windows.Forms.Label()
        Me.Label_GC_mL_max = New System.Windows.Forms.Label()
        Me.Panel_GC_mL = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_mL = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_mL = New System.Windows.Forms.Label()
        Me.Label_GC_mL = New System.Windows.Forms.Label()
        Me.Panel_GC_n_max = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_n_max = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_n_max = New System.Windows.Forms.Label()
        Me.Label_GC_n_max = New System.Windows.Forms.Label()
        Me.Panel_GC_v = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_v = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_v = New System.Windows.Forms.Label()
        Me.Label_GC_v = New System.Windows.Forms.Label()
        Me.Panel_GC_n = New System.Windows.Forms.Panel()
        Me.Label_GC_Result_n = New System.Windows.Forms.Label()
        Me.Label_Unit_GC_n = New System.Windows.Forms.Label()
        Me.Label_GC_n = New System.Windows.Forms.Label()
        Me.Label_GC_plus_Results = New System.Windows.Forms.Label()
        Me.Panel_GC_plus_Info = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_GC_plus_Info = New System.Windows.Forms.Label()
        Me.Panel_BM_plus_BulkMat = New System.Windows.Forms.Panel()
        Me.Panel_BM_Rho = New System.Windows.Forms.Panel()
        Me.Button_Equate_Rho_x_bar = New System.Windows.Forms.Button()
        Me.Button_Equate_Rho_max = New System.Windows.Forms.Button()
        Me.Button_Equate_Rho_min = New System.Windows.Forms.Button()
        Me.Label_Unit_BM_Rho = New System.Windows.Forms.Label()
        Me.TextBox_BM_Rho = New System.Windows.Forms.TextBox()
        Me.Label_BM_Rho = New System.Windows.Forms.Label()
        Me.Panel_BM_CargoDim_max = New System.Windows.Forms.Panel()
        Me.Button_Info_BM_lk = New System.Windows.Forms.Button()
        Me.Label_Unit_BM_CargoDim_max = New System.Windows.Forms.Label()
        Me.TextBox_BM_CargoDim_max = New System.Windows.Forms.TextBox()
        Me.Label_BM_CargoDim_max = New System.Windows.Forms.Label()
        Me.Panel_Delta_max = New System.Windows.Forms.Panel()
        Me.Label_Result_Delta_max = New System.Windows.Forms.Label()
        Me.Label_Unit_Delta_max = New System.Windows.Forms.Label()
        Me.Label_Delta_max = New System.Windows.Forms.Label()
        Me.Panel_BM_Height_mid = New System.Windows.Forms.Panel()
        Me.Label_Unit_BM_Height_mid = New System.Windows.Forms.Label()
        Me.TextBox_BM_Height_mid = New System.Windows.Forms.TextBox()
        Me.Label_BM_Height_mid = New System.Windows.Forms.Label()
        Me.Panel_BM_Beta = New System.Windows.Forms.Panel()
        Me.Label_Unit_BM_Beta = New System.Windows.Forms.Label()
        Me.TextBox_BM_Beta = New System.Windows.Forms.TextBox()
        Me.Label_BM_Beta = New System.Windows.Forms.Label()
        Me.Panel_BM_Rho_max = New System.Windows.Forms.Panel()
        Me.Label_BM_Rho_max_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_Rho_max = New System.Windows.Forms.Label()
        Me.TextBox_BM_Rho_max = New System.Windows.Forms.TextBox()
        Me.Label_BM_Rho_max = New System.Windows.Forms.Label()
        Me.Panel_BM_Rho_min = New System.Windows.Forms.Panel()
        Me.Label_BM_Rho_min_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_Rho_min = New System.Windows.Forms.Label()
        Me.TextBox_BM_Rho_min = New System.Windows.Forms.TextBox()
        Me.Label_BM_Rho_min = New System.Windows.Forms.Label()
        Me.Label_BM_plus_BM = New System.Windows.Forms.Label()
        Me.Panel_BM_plus_Info = New System.Windows.Forms.Panel()
        Me.Label_BM_plus_Info = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel_BM_plus_Results = New System.Windows.Forms.Panel()
        Me.Panel_BM_b_SideWalls = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_b_SideWalls = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_b_SideWalls = New System.Windows.Forms.Label()
        Me.Label_BM_b_SideWalls = New System.Windows.Forms.Label()
        Me.Panel_BM_b_used = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_b_used = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_b_used = New System.Windows.Forms.Label()
        Me.Label_BM_b_used = New System.Windows.Forms.Label()
        Me.Panel_BM_h_total = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_h_total = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_h_total = New System.Windows.Forms.Label()
        Me.Label_BM_h_total = New System.Windows.Forms.Label()
        Me.Panel_BM_bmin = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_bmin = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_bmin = New System.Windows.Forms.Label()
        Me.Label_BM_bmin = New System.Windows.Forms.Label()
        Me.Panel_BM_v = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_v = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_v = New System.Windows.Forms.Label()
        Me.Label_BM_v = New System.Windows.Forms.Label()
        Me.Panel_BM_hs_min = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_hs_min = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_hs_min = New System.Windows.Forms.Label()
        Me.Label_BM_hs_min = New System.Windows.Forms.Label()
        Me.Panel_BM_f = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_f = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_f = New System.Windows.Forms.Label()
        Me.Label_BM_f = New System.Windows.Forms.Label()
        Me.Panel_BM_VL = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_VL = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_VL = New System.Windows.Forms.Label()
        Me.Label_BM_VL = New System.Windows.Forms.Label()
        Me.Panel_BM_mL = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_mL = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_mL = New System.Windows.Forms.Label()
        Me.Label_BM_mL = New System.Windows.Forms.Label()
        Me.Panel_BM_Aq_Faktor = New System.Windows.Forms.Panel()
        Me.Label_BM_Result_Aq_Faktor = New System.Windows.Forms.Label()
        Me.Label_BM_Aq_Faktor = New System.Windows.Forms.Label()
        Me.Panel_BM_Aq = New System.Windows.Forms.Panel()
        Me.Button_Combo_Unit_Aq = New System.Windows.Forms.Button()
        Me.Label_BM_Result_Aq = New System.Windows.Forms.Label()
        Me.Label_Unit_BM_Aq = New System.Windows.Forms.Label()
        Me.Label_BM_Aq = New System.Windows.Forms.Label()
        Me.ComboBox_Unit_Aq = New System.Windows.Forms.ComboBox()
        Me.Label_BM_plus_Results = New System.Windows.Forms.Label()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.Panel_v = New System.Windows.Forms.Panel()
        Me.Label_Result_v = New System.Windows.Forms.Label()
        Me.Label_Unit_v = New System.Windows.Forms.Label()
        Me.Label_v = New System.Windows.Forms.Label()
        Me.Label_Results = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Panel_Dec = New System.Windows.Forms.Panel()
        Me.lbl_Dec = New System.Windows.Forms.Label()
        Me.btn_Dec_Minus = New System.Windows.Forms.Button()
        Me.btn_Dec_Plus = New System.Windows.Forms.Button()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Button_DB_Disconnect = New System.Windows.Forms.Button()
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Extras_Sub2.SuspendLayout()
        Me.Panel_TB_Sub2.SuspendLayout()
        Me.Panel_TB_SubEnd.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        Me.Panel_Cargo.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_LW_Stck.SuspendLayout()
        Me.Panel_LW.SuspendLayout()
        Me.Panel_Cargo_2.SuspendLayout()
        Me.Panel_Cargo_1.SuspendLayout()
        Me.Panel_GC_plus.SuspendLayout()
        Me.Panel_MultiLane.SuspendLayout()
        Me.Panel_GC_MultiLane_dy.SuspendLayout()
        CType(Me.PictureBox_Warning_dy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_GC_MultiLane_ny.SuspendLayout()
        Me.Panel_GC_dx.SuspendLayout()
        Me.Panel_GC_gx.SuspendLayout()
        CType(Me.PictureBox_Warning_gx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_GC_w.SuspendLayout()
        Me.Panel_GC_l.SuspendLayout()
        Me.Panel_GC_me.SuspendLayout()
        Me.Panel_BM_plus.SuspendLayout()
        Me.Panel_BM_Epsilon.SuspendLayout()
        CType(Me.PictureBox_Warning_Epsilon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BM_BeltRadius.SuspendLayout()
        Me.Panel_TBC_Ground.SuspendLayout()
        Me.Panel_TBC_Gamma.SuspendLayout()
        Me.Panel_BBeff.SuspendLayout()
        Me.Panel_PreDesign.SuspendLayout()
        Me.Panel_GFX_Alpha.SuspendLayout()
        Me.Panel_ButtonBar_PreDesign.SuspendLayout()
        Me.Panel_Alpha_max.SuspendLayout()
        CType(Me.PictureBox_Warning_Alpha_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_PreDesign_Info.SuspendLayout()
        Me.Panel_Environment.SuspendLayout()
        Me.Panel_GFX_Thermometer.SuspendLayout()
        Me.Panel_Tmax.SuspendLayout()
        Me.Panel_Tmin.SuspendLayout()
        Me.Panel_Halal.SuspendLayout()
        Me.Panel_FDA.SuspendLayout()
        Me.Panel_EC.SuspendLayout()
        Me.Panel_GC_plus_Results.SuspendLayout()
        Me.Panel_GC_b_used.SuspendLayout()
        Me.Panel_GC_bmin.SuspendLayout()
        Me.Panel_GC_mL_max.SuspendLayout()
        Me.Panel_GC_mL.SuspendLayout()
        Me.Panel_GC_n_max.SuspendLayout()
        Me.Panel_GC_v.SuspendLayout()
        Me.Panel_GC_n.SuspendLayout()
        Me.Panel_GC_plus_Info.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BM_plus_BulkMat.SuspendLayout()
        Me.Panel_BM_Rho.SuspendLayout()
        Me.Panel_BM_CargoDim_max.SuspendLayout()
        Me.Panel_Delta_max.SuspendLayout()
        Me.Panel_BM_Height_mid.SuspendLayout()
        Me.Panel_BM_Beta.SuspendLayout()
        Me.Panel_BM_Rho_max.SuspendLayout()
        Me.Panel_BM_Rho_min.SuspendLayout()
        Me.Panel_BM_plus_Info.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BM_plus_Results.SuspendLayout()
        Me.Panel_BM_b_SideWalls.SuspendLayout()
        Me.Panel_BM_b_used.SuspendLayout()
        Me.Panel_BM_h_total.SuspendLayout()
        Me.Panel_BM_bmin.SuspendLayout()
        Me.Panel_BM_v.SuspendLayout()
        Me.Panel_BM_hs_min.SuspendLayout()
        Me.Panel_BM_f.SuspendLayout()
        Me.Panel_BM_VL.SuspendLayout()
        Me.Panel_BM_mL.SuspendLayout()
        Me.Panel_BM_Aq_Faktor.SuspendLayout()
        Me.Panel_BM_Aq.SuspendLayout()
        Me.Panel_Results.SuspendLayout()
        Me.Panel_v.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        'Panel_TB
        Me.Panel_TB.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Extras_Sub2)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub2)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_SubEnd)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub1)
        Me.Panel_TB.Location = New System.Drawing.Point(2, 39)
        Me.Panel_TB.Name = "Panel_TB"
        Me.Panel_TB.Size = New System.Drawing.Size(1003, 80)
        Me.Panel_TB.TabIndex = 4
        'Panel_TB_Extras_Sub2
        Me.Panel_TB_Extras_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Label_TB_Extras_Sub2_Separator)
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Button_Extras_AlphaCalc)
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Label_TB_Extras_Sub2)
        Me.Panel_TB_Extras_Sub2.Location = New System.Drawing.Point(726, 0)
        Me.Panel_TB_Extras_Sub2.Name = "Panel_TB_Extras_Sub2"
        Me.Panel_TB_Extras_Sub2.Size = New System.Drawing.Size(152, 80)
        Me.Panel_TB_Extras_Sub2.TabIndex = 7
        'Label_TB_Extras_Sub2_Separator
        Me.Label_TB_Extras_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Extras_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Extras_Sub2_Separator.Name = "Label_TB_Extras_Sub2_Separator"
        Me.Label_TB_Extras_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Extras_Sub2_Separator.TabIndex = 3
        'Button_Extras_AlphaCalc
        Me.Button_Extras_AlphaCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Extras_AlphaCalc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Extras_AlphaCalc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_AlphaCalc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_AlphaCalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_AlphaCalc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Extras_AlphaCalc.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_AlphaCalc.Image = My.Resources.Resources.alphacalc_32
        Me.Button_Extras_AlphaCalc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_AlphaCalc.Location = New System.Drawing.Point(10, 6)
        Me.Button_Extras_AlphaCalc.Name = "Button_Extras_AlphaCalc"
        Me.Button_Extras_AlphaCalc.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_AlphaCalc.TabIndex = 2
        Me.Button_Extras_AlphaCalc.TabStop = False
        Me.Button_Extras_AlphaCalc.Text = "_AlphaCalc"
        Me.Button_Extras_AlphaCalc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_AlphaCalc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_AlphaCalc.UseVisualStyleBackColor = False
        'Label_TB_Extras_Sub2
        Me.Label_TB_Extras_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Extras_Sub2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Extras_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Extras_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Extras_Sub2.Name = "Label_TB_Extras_Sub2"
        Me.Label_TB_Extras_Sub2.Size = New System.Drawing.Size(124, 16)
        Me.Label_TB_Extras_Sub2.TabIndex = 1
        Me.Label_TB_Extras_Sub2.Text = "_Tools"
        Me.Label_TB_Extras_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel_TB_Sub2
        Me.Panel_TB_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub2.Controls.Add(Me.Button_DB_Disconnect)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2_Separator)
        Me.Panel_TB_Sub2.Controls.Add(Me.Button_BulkMaterial)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2)
        Me.Panel_TB_Sub2.Location = New System.Drawing.Point(476, 0)
        Me.Panel_TB_Sub2.Name = "Panel_TB_Sub2"
        Me.Panel_TB_Sub2.Size = New System.Drawing.Size(244, 80)
        Me.Panel_TB_Sub2.TabIndex = 3
        'Label_TB_Sub2_Separator
        Me.Label_TB_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Sub2_Separator.Name = "Label_TB_Sub2_Separator"
        Me.Label_TB_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Sub2_Separator.TabIndex = 3
        'Button_BulkMaterial
        Me.Button_BulkMaterial.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_BulkMaterial.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_BulkMaterial.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_BulkMaterial.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_BulkMaterial.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BulkMaterial.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BulkMaterial.ForeColor = System.Drawing.Color.Black
        Me.Button_BulkMaterial.Image = My.Resources.Resources.bulk_material_select_64x32
        Me.Button_BulkMaterial.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_BulkMaterial.Location = New System.Drawing.Point(10, 6)
        Me.Button_BulkMaterial.Name = "Button_BulkMaterial"
        Me.Button_BulkMaterial.Size = New System.Drawing.Size(106, 56)
        Me.Button_BulkMaterial.TabIndex = 2
        Me.Button_BulkMaterial.TabStop = False
        Me.Button_BulkMaterial.Text = "_Schüttgut DB"
        Me.Button_BulkMaterial.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_BulkMaterial.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_BulkMaterial.UseVisualStyleBackColor = False
        'Label_TB_Sub2
        Me.Label_TB_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Sub2.Name = "Label_TB_Sub2"
        Me.Label_TB_Sub2.Size = New System.Drawing.Size(192, 16)
        Me.Label_TB_Sub2.TabIndex = 1
        Me.Label_TB_Sub2.Text = "_Auswahl"
        Me.Label_TB_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Panel_TB_SubEnd
        Me.Panel_TB_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_SubEnd.Controls.Add(Me.Label_TB_SubEnd_Separator)
        Me.Panel_TB_SubEnd.Location = New System.Drawing.Point(900, 0)
        Me.Panel_TB_SubEnd.Name = "Panel_TB_SubEnd"
        Me.Panel_TB_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_SubEnd.TabIndex = 2
        'Label_TB_SubEnd_Separator
        Me.Label_TB_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_SubEnd_Separator.Name = "Label_TB_SubEnd_Separator"
        Me.Label_TB_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_SubEnd_Separator.TabIndex = 3
        'Panel_TB_Sub1
        Me.Panel_TB_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_BM_plus)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_BM)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_GC_plus)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_GC)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(470, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        'Button_BM_plus
        Me.Button_BM_plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_BM_plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_BM_plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_BM_plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_BM_plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BM_plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BM_plus.ForeColor = System.Drawing.Color.Black
        Me.Button_BM_plus.Image = My.Resources.Resources.bulk_material_64x32
        Me.Button_BM_plus.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_BM_plus.Location = New System.Drawing.Point(338, 6)
        Me.Button_BM_plus.Name = "Button_BM_plus"
        Me.Button_BM_plus.Size = New System.Drawing.Size(106, 56)
        Me.Button_BM_plus.TabIndex = 4
        Me.Button_BM_plus.TabStop = False
        Me.Button_BM_plus.Text = "_Schüttgut +"
        Me.Button_BM_plus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_BM_plus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_BM_plus.UseVisualStyleBackColor = False
        'Button_BM
        Me.Button_BM.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_BM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_BM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_BM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_BM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BM.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BM.ForeColor = System.Drawing.Color.Black
        Me.Button_BM.Image = My.Resources.Resources.bulk_material_64x32
        Me.Button_BM.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_BM.Location = New System.Drawing.Point(228, 6)
        Me.Button_BM.Name = "Button_BM"
        Me.Button_BM.Size = New System.Drawing.Size(106, 56)
        Me.Button_BM.TabIndex = 3
        Me.Button_BM.TabStop = False
        Me.Button_BM.Text = "_Schüttgut"
        Me.Button_BM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_BM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_BM.UseVisualStyleBackColor = False
        'Button_GC_plus
        Me.Button_GC_plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_GC_plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_GC_plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_GC_plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_GC_plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_GC_plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GC_plus.ForeColor = System.Drawing.Color.Black
        Me.Button_GC_plus.Image = My.Resources.Resources.general_cargo_64x32
        Me.Button_GC_plus.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_GC_plus.Location = New System.Drawing.Point(118, 6)
        Me.Button_GC_plus.Name = "Button_GC_plus"
        Me.Button_GC_plus.Size = New System.Drawing.Size(106, 56)
        Me.Button_GC_plus.TabIndex = 2
        Me.Button_GC_plus.TabStop = False
        Me.Button_GC_plus.Text = "_Stückgut +"
        Me.Button_GC_plus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_GC_plus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_GC_plus.UseVisualStyleBackColor = False
        'Button_GC
        Me.Button_GC.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_GC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_GC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_GC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_GC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_GC.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_GC.ForeColor = System.Drawing.Color.Black
        Me.Button_GC.Image = My.Resources.Resources.general_cargo_64x32
        Me.Button_GC.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_GC.Location = New System.Drawing.Point(8, 6)
        Me.Button_GC.Name = "Button_GC"
        Me.Button_GC.Size = New System.Drawing.Size(106, 56)
        Me.Button_GC.TabIndex = 1
        Me.Button_GC.TabStop = False
        Me.Button_GC.Text = "_Stückgut"
        Me.Button_GC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_GC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_GC.UseVisualStyleBackColor = False
        'Label_TB_Sub1
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(441, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Fördergut"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button_Focus
        Me.Button_Focus.Location = New System.Drawing.Point(868, 1008)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 7
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        'Panel_Cargo
        Me.Panel_Cargo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Cargo.Controls.Add(Me.Panel_Bem)
        Me.Panel_Cargo.Controls.Add(Me.Panel_LW_Stck)
        Me.Panel_Cargo.Controls.Add(Me.Panel_LW)
        Me.Panel_Cargo.Controls.Add(Me.Panel_Cargo_2)
        Me.Panel_Cargo.Controls.Add(Me.Panel_Cargo_1)
        Me.Panel_Cargo.Controls.Add(Me.Label_Cargo)
        Me.Panel_Cargo.Location = New System.Drawing.Point(2, 121)
        Me.Panel_Cargo.Name = "Panel_Cargo"
        Me.Panel_Cargo.Size = New System.Drawing.Size(419, 108)
        Me.Panel_Cargo.TabIndex = 9
        'Panel_Bem
        Me.Panel_Bem.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bem.Controls.Add(Me.TextBox_Bem)
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(10, 43)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 29
        'TextBox_Bem
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Bem.MaxLength = 42
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Bem.TabIndex = 2
        Me.TextBox_Bem.Text = "-"
        'Label_Bem
        Me.Label_Bem.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bem.ForeColor = System.Drawing.Color.Black
        Me.Label_Bem.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bem.Name = "Label_Bem"
        Me.Label_Bem.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bem.TabIndex = 0
        Me.Label_Bem.Text = "_Bemerkungen:"
        Me.Label_Bem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_LW_Stck
        Me.Panel_LW_Stck.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LW_Stck.Controls.Add(Me.Button_Combo_Unit_LW_Stck)
        Me.Panel_LW_Stck.Controls.Add(Me.Label_Unit_LW_Stck)
        Me.Panel_LW_Stck.Controls.Add(Me.TextBox_LW_Stck)
        Me.Panel_LW_Stck.Controls.Add(Me.Label_Leistung_Wunsch_Stck)
        Me.Panel_LW_Stck.Controls.Add(Me.ComboBox_Unit_LW_Stck)
        Me.Panel_LW_Stck.Location = New System.Drawing.Point(10, 6)
        Me.Panel_LW_Stck.Name = "Panel_LW_Stck"
        Me.Panel_LW_Stck.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LW_Stck.TabIndex = 27
        'Button_Combo_Unit_LW_Stck
        Me.Button_Combo_Unit_LW_Stck.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Unit_LW_Stck.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Unit_LW_Stck.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_LW_Stck.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Unit_LW_Stck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Unit_LW_Stck.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Unit_LW_Stck.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_LW_Stck.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Unit_LW_Stck.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Unit_LW_Stck.Name = "Button_Combo_Unit_LW_Stck"
        Me.Button_Combo_Unit_LW_Stck.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Unit_LW_Stck.TabIndex = 25
        Me.Button_Combo_Unit_LW_Stck.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Unit_LW_Stck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Unit_LW_Stck.UseVisualStyleBackColor = False
        'Label_Unit_LW_Stck
        Me.Label_Unit_LW_Stck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Unit_LW_Stck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_LW_Stck.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LW_Stck.Location = New System.Drawing.Point(326, 1)
        Me.Label_Unit_LW_Stck.Name = "Label_Unit_LW_Stck"
        Me.Label_Unit_LW_Stck.Size = New System.Drawing.Size(56, 20)
        Me.Label_Unit_LW_Stck.TabIndex = 2
        Me.Label_Unit_LW_Stck.Text = "Stück/min"
        Me.Label_Unit_LW_Stck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_LW_Stck
        Me.TextBox_LW_Stck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_LW_Stck.ForeColor = System.Drawing.Color.Black
        Me.TextBox_LW_Stck.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_LW_Stck.MaxLength = 255
        Me.TextBox_LW_Stck.Name = "TextBox_LW_Stck"
        Me.TextBox_LW_Stck.ShortcutsEnabled = False
        Me.TextBox_LW_Stck.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_LW_Stck.TabIndex = 4
        Me.TextBox_LW_Stck.Text = "0"
        Me.TextBox_LW_Stck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Leistung_Wunsch_Stck
        Me.Label_Leistung_Wunsch_Stck.BackColor = System.Drawing.Color.Transparent
        Me.Label_Leistung_Wunsch_Stck.ForeColor = System.Drawing.Color.Black
        Me.Label_Leistung_Wunsch_Stck.Location = New System.Drawing.Point(5, 2)
        Me.Label_Leistung_Wunsch_Stck.Name = "Label_Leistung_Wunsch_Stck"
        Me.Label_Leistung_Wunsch_Stck.Size = New System.Drawing.Size(255, 18)
        Me.Label_Leistung_Wunsch_Stck.TabIndex = 0
        Me.Label_Leistung_Wunsch_Stck.Text = "_Ziel-Förderleistung bei 100% Einschaltdauer:"
        Me.Label_Leistung_Wunsch_Stck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ComboBox_Unit_LW_Stck
        Me.ComboBox_Unit_LW_Stck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Unit_LW_Stck.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Unit_LW_Stck.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Unit_LW_Stck.FormattingEnabled = True
        Me.ComboBox_Unit_LW_Stck.Location = New System.Drawing.Point(325, 1)
        Me.ComboBox_Unit_LW_Stck.Name = "ComboBox_Unit_LW_Stck"
        Me.ComboBox_Unit_LW_Stck.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox_Unit_LW_Stck.TabIndex = 5
        'Panel_LW
        Me.Panel_LW.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LW.Controls.Add(Me.Button_Combo_Unit_LW)
        Me.Panel_LW.Controls.Add(Me.Label_Unit_LW)
        Me.Panel_LW.Controls.Add(Me.TextBox_LW)
        Me.Panel_LW.Controls.Add(Me.Label_Leistung_Wunsch)
        Me.Panel_LW.Controls.Add(Me.ComboBox_Unit_LW)
        Me.Panel_LW.Location = New System.Drawing.Point(10, 76)
        Me.Panel_LW.Name = "Panel_LW"
        Me.Panel_LW.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LW.TabIndex = 28
        'Button_Combo_Unit_LW
        Me.Button_Combo_Unit_LW.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Unit_LW.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Unit_LW.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_LW.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Unit_LW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Unit_LW.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Unit_LW.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_LW.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Unit_LW.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Unit_LW.Name = "Button_Combo_Unit_LW"
        Me.Button_Combo_Unit_LW.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Unit_LW.TabIndex = 24
        Me.Button_Combo_Unit_LW.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Unit_LW.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Unit_LW.UseVisualStyleBackColor = False
        'Label_Unit_LW
        Me.Label_Unit_LW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Unit_LW.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LW.Location = New System.Drawing.Point(326, 1)
        Me.Label_Unit_LW.Name = "Label_Unit_LW"
        Me.Label_Unit_LW.Size = New System.Drawing.Size(56, 20)
        Me.Label_Unit_LW.TabIndex = 2
        Me.Label_Unit_LW.Text = "kg/min"
        Me.Label_Unit_LW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_LW
        Me.TextBox_LW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_LW.ForeColor = System.Drawing.Color.Black
        Me.TextBox_LW.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_LW.MaxLength = 255
        Me.TextBox_LW.Name = "TextBox_LW"
        Me.TextBox_LW.ShortcutsEnabled = False
        Me.TextBox_LW.Size = New System.Drawing.Size(66, 20)
        Me.TextBox_LW.TabIndex = 4
        Me.TextBox_LW.Text = "0"
        Me.TextBox_LW.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Leistung_Wunsch
        Me.Label_Leistung_Wunsch.BackColor = System.Drawing.Color.Transparent
        Me.Label_Leistung_Wunsch.ForeColor = System.Drawing.Color.Black
        Me.Label_Leistung_Wunsch.Location = New System.Drawing.Point(5, 2)
        Me.Label_Leistung_Wunsch.Name = "Label_Leistung_Wunsch"
        Me.Label_Leistung_Wunsch.Size = New System.Drawing.Size(255, 18)
        Me.Label_Leistung_Wunsch.TabIndex = 0
        Me.Label_Leistung_Wunsch.Text = "_Ziel-Förderleistung bei 100% Einschaltdauer:"
        Me.Label_Leistung_Wunsch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ComboBox_Unit_LW
        Me.ComboBox_Unit_LW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Unit_LW.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Unit_LW.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Unit_LW.FormattingEnabled = True
        Me.ComboBox_Unit_LW.Location = New System.Drawing.Point(325, 1)
        Me.ComboBox_Unit_LW.Name = "ComboBox_Unit_LW"
        Me.ComboBox_Unit_LW.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox_Unit_LW.TabIndex = 6
        'Panel_Cargo_2
        Me.Panel_Cargo_2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Cargo_2.Controls.Add(Me.Label_Unit_mL)
        Me.Panel_Cargo_2.Controls.Add(Me.TextBox_mL)
        Me.Panel_Cargo_2.Controls.Add(Me.Label_mL)
        Me.Panel_Cargo_2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_Cargo_2.Name = "Panel_Cargo_2"
        Me.Panel_Cargo_2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Cargo_2.TabIndex = 8
        'Label_Unit_mL
        Me.Label_Unit_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mL.Location = New System.Drawing.Point(326, 2)
        Me.Label_Unit_mL.Name = "Label_Unit_mL"
        Me.Label_Unit_mL.Size = New System.Drawing.Size(56, 18)
        Me.Label_Unit_mL.TabIndex = 2
        Me.Label_Unit_mL.Text = "kg/m"
        Me.Label_Unit_mL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_mL
        Me.TextBox_mL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_mL.ForeColor = System.Drawing.Color.Black
        Me.TextBox_mL.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_mL.MaxLength = 255
        Me.TextBox_mL.Name = "TextBox_mL"
        Me.TextBox_mL.ShortcutsEnabled = False
        Me.TextBox_mL.Size = New System.Drawing.Size(66, 20)
        Me.TextBox_mL.TabIndex = 4
        Me.TextBox_mL.Text = "0"
        Me.TextBox_mL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_mL
        Me.Label_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_mL.Location = New System.Drawing.Point(5, 2)
        Me.Label_mL.Name = "Label_mL"
        Me.Label_mL.Size = New System.Drawing.Size(255, 18)
        Me.Label_mL.TabIndex = 0
        Me.Label_mL.Text = "_mittlere längenbez. Masse des Fördergutes - m':"
        Me.Label_mL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Cargo_1
        Me.Panel_Cargo_1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Cargo_1.Controls.Add(Me.Label_Bez_Result)
        Me.Panel_Cargo_1.Controls.Add(Me.TextBox_Bez)
        Me.Panel_Cargo_1.Controls.Add(Me.Label_Bez)
        Me.Panel_Cargo_1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Cargo_1.Name = "Panel_Cargo_1"
        Me.Panel_Cargo_1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Cargo_1.TabIndex = 7
        'Label_Bez_Result
        Me.Label_Bez_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bez_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_Bez_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Bez_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Bez_Result.Location = New System.Drawing.Point(118, 0)
        Me.Label_Bez_Result.Name = "Label_Bez_Result"
        Me.Label_Bez_Result.Size = New System.Drawing.Size(280, 22)
        Me.Label_Bez_Result.TabIndex = 4
        Me.Label_Bez_Result.Text = "-"
        Me.Label_Bez_Result.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_Bez
        Me.TextBox_Bez.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bez.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bez.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Bez.MaxLength = 255
        Me.TextBox_Bez.Name = "TextBox_Bez"
        Me.TextBox_Bez.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Bez.TabIndex = 2
        Me.TextBox_Bez.Text = "-"
        'Label_Bez
        Me.Label_Bez.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bez.ForeColor = System.Drawing.Color.Black
        Me.Label_Bez.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bez.Name = "Label_Bez"
        Me.Label_Bez.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bez.TabIndex = 0
        Me.Label_Bez.Text = "_Bezeichnung:"
        Me.Label_Bez.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Cargo
        Me.Label_Cargo.AutoSize = True
        Me.Label_Cargo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cargo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Cargo.Location = New System.Drawing.Point(6, 6)
        Me.Label_Cargo.Name = "Label_Cargo"
        Me.Label_Cargo.Size = New System.Drawing.Size(158, 19)
        Me.Label_Cargo.TabIndex = 6
        Me.Label_Cargo.Text = "_Allgemeine Angaben"
        'Panel_GC_plus
        Me.Panel_GC_plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_GC_plus.Controls.Add(Me.Panel_MultiLane)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_MultiLane_dy)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_MultiLane_ny)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_dx)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_gx)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_w)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_l)
        Me.Panel_GC_plus.Controls.Add(Me.Label_GC_plus)
        Me.Panel_GC_plus.Controls.Add(Me.Panel_GC_me)
        Me.Panel_GC_plus.Location = New System.Drawing.Point(2, 399)
        Me.Panel_GC_plus.Name = "Panel_GC_plus"
        Me.Panel_GC_plus.Size = New System.Drawing.Size(419, 232)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
