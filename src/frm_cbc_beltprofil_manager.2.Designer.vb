Partial Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_beltprofil_manager))
        Me.Panel_BP = New System.Windows.Forms.Panel
        Me.Panel_GFX_00 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.TextBox_Bem = New System.Windows.Forms.TextBox
        Me.Label_BP = New System.Windows.Forms.Label
        Me.Button_Focus = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_BP_Results = New System.Windows.Forms.Panel
        Me.Label_Result = New System.Windows.Forms.Label
        Me.Panel_Stck_Ges = New System.Windows.Forms.Panel
        Me.Label_Result_Stck_Ges = New System.Windows.Forms.Label
        Me.Label_Stck_Ges = New System.Windows.Forms.Label
        Me.Panel_wy = New System.Windows.Forms.Panel
        Me.CheckBox_wy = New System.Windows.Forms.CheckBox
        Me.Label_Result_wy = New System.Windows.Forms.Label
        Me.Label_Unit_wy = New System.Windows.Forms.Label
        Me.Label_wy = New System.Windows.Forms.Label
        Me.Panel_Stck_laengs = New System.Windows.Forms.Panel
        Me.CheckBox_ny = New System.Windows.Forms.CheckBox
        Me.TextBox_Stck_laengs = New System.Windows.Forms.TextBox
        Me.Label_Stck_laengs = New System.Windows.Forms.Label
        Me.Panel_mP = New System.Windows.Forms.Panel
        Me.CheckBox_mP = New System.Windows.Forms.CheckBox
        Me.Label_Result_mP = New System.Windows.Forms.Label
        Me.Label_Unit_mP = New System.Windows.Forms.Label
        Me.Label_mP = New System.Windows.Forms.Label
        Me.Panel_Stck_quer = New System.Windows.Forms.Panel
        Me.CheckBox_nx = New System.Windows.Forms.CheckBox
        Me.TextBox_Stck_quer = New System.Windows.Forms.TextBox
        Me.Label_Stck_quer = New System.Windows.Forms.Label
        Me.Panel_wx = New System.Windows.Forms.Panel
        Me.CheckBox_wx = New System.Windows.Forms.CheckBox
        Me.Label_Result_wx = New System.Windows.Forms.Label
        Me.Label_Unit_wx = New System.Windows.Forms.Label
        Me.Label_wx = New System.Windows.Forms.Label
        Me.Panel_e = New System.Windows.Forms.Panel
        Me.PictureBox_Warning_e = New System.Windows.Forms.PictureBox
        Me.CheckBox_e = New System.Windows.Forms.CheckBox
        Me.Label_Result_e = New System.Windows.Forms.Label
        Me.Label_Unit_e = New System.Windows.Forms.Label
        Me.Label_e = New System.Windows.Forms.Label
        Me.Panel_ax = New System.Windows.Forms.Panel
        Me.PictureBox_Warning_ax = New System.Windows.Forms.PictureBox
        Me.CheckBox_ax = New System.Windows.Forms.CheckBox
        Me.Label_Unit_ax = New System.Windows.Forms.Label
        Me.TextBox_ax = New System.Windows.Forms.TextBox
        Me.Label_ax = New System.Windows.Forms.Label
        Me.Panel_Pos_quer = New System.Windows.Forms.Panel
        Me.picCrossArrangement_03 = New System.Windows.Forms.PictureBox
        Me.picCrossArrangement_02 = New System.Windows.Forms.PictureBox
        Me.picCrossArrangement_01 = New System.Windows.Forms.PictureBox
        Me.CheckBox_Pos_quer = New System.Windows.Forms.CheckBox
        Me.RadioButton_PQ3 = New System.Windows.Forms.RadioButton
        Me.RadioButton_PQ2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_PQ1 = New System.Windows.Forms.RadioButton
        Me.Panel_BeltWidth = New System.Windows.Forms.Panel
        Me.Label_Belt_Result_B = New System.Windows.Forms.Label
        Me.Label_Unit_BeltWidth = New System.Windows.Forms.Label
        Me.Label_BeltWidth = New System.Windows.Forms.Label
        Me.Panel_BeltLength = New System.Windows.Forms.Panel
        Me.Button_Warning_L = New System.Windows.Forms.Button
        Me.Label_Belt_Result_L = New System.Windows.Forms.Label
        Me.Label_Unit_BeltLength = New System.Windows.Forms.Label
        Me.Label_BeltLength = New System.Windows.Forms.Label
        Me.Panel_Equate = New System.Windows.Forms.Panel
        Me.picLock = New System.Windows.Forms.PictureBox
        Me.CheckBox_L_equate = New System.Windows.Forms.CheckBox
        Me.CheckBox_Equate = New System.Windows.Forms.CheckBox
        Me.Panel_mE = New System.Windows.Forms.Panel
        Me.CheckBox_mE = New System.Windows.Forms.CheckBox
        Me.Label_Unit_mE = New System.Windows.Forms.Label
        Me.TextBox_mE = New System.Windows.Forms.TextBox
        Me.Label_mE = New System.Windows.Forms.Label
        Me.Panel_LE = New System.Windows.Forms.Panel
        Me.CheckBox_LE = New System.Windows.Forms.CheckBox
        Me.Label_Unit_LE = New System.Windows.Forms.Label
        Me.TextBox_LE = New System.Windows.Forms.TextBox
        Me.Label_LE = New System.Windows.Forms.Label
        Me.Panel_kgm = New System.Windows.Forms.Panel
        Me.CheckBox_kgm = New System.Windows.Forms.CheckBox
        Me.Label_Unit_kgm = New System.Windows.Forms.Label
        Me.TextBox_kgm = New System.Windows.Forms.TextBox
        Me.Label_kgm = New System.Windows.Forms.Label
        Me.Panel_ProfPos = New System.Windows.Forms.Panel
        Me.picRunningSide = New System.Windows.Forms.PictureBox
        Me.picCarryingSide = New System.Windows.Forms.PictureBox
        Me.CheckBox_ProfPos = New System.Windows.Forms.CheckBox
        Me.RadioButton_P2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_P1 = New System.Windows.Forms.RadioButton
        Me.Panel_ay = New System.Windows.Forms.Panel
        Me.PictureBox_Warning_ay = New System.Windows.Forms.PictureBox
        Me.CheckBox_ay = New System.Windows.Forms.CheckBox
        Me.Label_Result_ay = New System.Windows.Forms.Label
        Me.Label_Unit_ay = New System.Windows.Forms.Label
        Me.Label_ay = New System.Windows.Forms.Label
        Me.Panel_GFX_LP_Pos = New System.Windows.Forms.Panel
        Me.Label_LP_e = New System.Windows.Forms.Label
        Me.Label_LP_w = New System.Windows.Forms.Label
        Me.Label_LP_wx = New System.Windows.Forms.Label
        Me.Label_LP_ax = New System.Windows.Forms.Label
        Me.Label_LP_B = New System.Windows.Forms.Label
        Me.Panel_GFX_TP_Pos = New System.Windows.Forms.Panel
        Me.Label_TP_ax = New System.Windows.Forms.Label
        Me.Label_TP_ay = New System.Windows.Forms.Label
        Me.Label_TP_w = New System.Windows.Forms.Label
        Me.Label_TP_wy = New System.Windows.Forms.Label
        Me.Label_TP_B = New System.Windows.Forms.Label
        Me.Label_TP_wx = New System.Windows.Forms.Label
        Me.Label_TP_e = New System.Windows.Forms.Label
        Me.Label_TP_pl = New System.Windows.Forms.Label
        Me.Panel_GFX_04 = New System.Windows.Forms.Panel
        Me.Label_04_t = New System.Windows.Forms.Label
        Me.Label_04_h = New System.Windows.Forms.Label
        Me.Label_04_w = New System.Windows.Forms.Label
        Me.Panel_GFX_05 = New System.Windows.Forms.Panel
        Me.Label_05_t = New System.Windows.Forms.Label
        Me.Label_05_h = New System.Windows.Forms.Label
        Me.Label_05_w = New System.Windows.Forms.Label
        Me.Panel_GFX_02 = New System.Windows.Forms.Panel
        Me.Label_02_s = New System.Windows.Forms.Label
        Me.Label_02_h = New System.Windows.Forms.Label
        Me.Label_02_w = New System.Windows.Forms.Label
        Me.Panel_GFX_03 = New System.Windows.Forms.Panel
        Me.Label_03_t = New System.Windows.Forms.Label
        Me.Label_03_h = New System.Windows.Forms.Label
        Me.Label_03_w = New System.Windows.Forms.Label
        Me.Panel_GFX_01 = New System.Windows.Forms.Panel
        Me.Label_01_h = New System.Windows.Forms.Label
        Me.Label_01_w = New System.Windows.Forms.Label
        Me.Panel_GFX_06 = New System.Windows.Forms.Panel
        Me.Label_06_h = New System.Windows.Forms.Label
        Me.Label_06_t = New System.Windows.Forms.Label
        Me.Label_06_p = New System.Windows.Forms.Label
        Me.Label_06_w = New System.Windows.Forms.Label
        Me.Panel_d2min = New System.Windows.Forms.Panel
        Me.CheckBox_d2min = New System.Windows.Forms.CheckBox
        Me.Label_Unit_d2min = New System.Windows.Forms.Label
        Me.TextBox_d2min = New System.Windows.Forms.TextBox
        Me.Label_d2min = New System.Windows.Forms.Label
        Me.Panel_P = New System.Windows.Forms.Panel
        Me.CheckBox_P = New System.Windows.Forms.CheckBox
        Me.Label_Unit_P = New System.Windows.Forms.Label
        Me.TextBox_P = New System.Windows.Forms.TextBox
        Me.Label_P = New System.Windows.Forms.Label
        Me.Panel_T = New System.Windows.Forms.Panel
        Me.CheckBox_T = New System.Windows.Forms.CheckBox
        Me.Label_Unit_T = New System.Windows.Forms.Label
        Me.TextBox_T = New System.Windows.Forms.TextBox
        Me.Label_T = New System.Windows.Forms.Label
        Me.Panel_S = New System.Windows.Forms.Panel
        Me.CheckBox_S = New System.Windows.Forms.CheckBox
        Me.Label_Unit_S = New System.Windows.Forms.Label
        Me.TextBox_S = New System.Windows.Forms.TextBox
        Me.Label_S = New System.Windows.Forms.Label
        Me.Panel_ProfileType = New System.Windows.Forms.Panel
        Me.CheckBox_Type = New System.Windows.Forms.CheckBox
        Me.Button_Combo_ProfilType = New System.Windows.Forms.Button
        Me.picProfileType = New System.Windows.Forms.PictureBox
        Me.Label_Combo_ProfileType = New System.Windows.Forms.Label
        Me.ComboBox_ProfileType = New System.Windows.Forms.ComboBox
        Me.Label_ProfileType = New System.Windows.Forms.Label
        Me.Panel_Color = New System.Windows.Forms.Panel
        Me.CheckBox_Color = New System.Windows.Forms.CheckBox
        Me.Button_Combo_Color = New System.Windows.Forms.Button
        Me.picColor = New System.Windows.Forms.PictureBox
        Me.Label_Combo_Color = New System.Windows.Forms.Label
        Me.ComboBox_Color = New System.Windows.Forms.ComboBox
        Me.Label_Color = New System.Windows.Forms.Label
        Me.Panel_RAmin = New System.Windows.Forms.Panel
        Me.CheckBox_e_min = New System.Windows.Forms.CheckBox
        Me.Label_Unit_RAmin = New System.Windows.Forms.Label
        Me.TextBox_RAmin = New System.Windows.Forms.TextBox
        Me.Label_RAmin = New System.Windows.Forms.Label
        Me.Panel_H = New System.Windows.Forms.Panel
        Me.CheckBox_H = New System.Windows.Forms.CheckBox
        Me.Label_Unit_H = New System.Windows.Forms.Label
        Me.TextBox_H = New System.Windows.Forms.TextBox
        Me.Label_H = New System.Windows.Forms.Label
        Me.Panel_B = New System.Windows.Forms.Panel
        Me.CheckBox_w = New System.Windows.Forms.CheckBox
        Me.Label_Unit_B = New System.Windows.Forms.Label
        Me.TextBox_B = New System.Windows.Forms.TextBox
        Me.Label_B = New System.Windows.Forms.Label
        Me.Panel_Halal = New System.Windows.Forms.Panel
        Me.CheckBox_DGV_Halal = New System.Windows.Forms.CheckBox
        Me.CheckBox_Halal = New System.Windows.Forms.CheckBox
        Me.Panel_FDA = New System.Windows.Forms.Panel
        Me.CheckBox_DGV_FDA = New System.Windows.Forms.CheckBox
        Me.CheckBox_FDA = New System.Windows.Forms.CheckBox
        Me.Panel_EC = New System.Windows.Forms.Panel
        Me.CheckBox_DGV_EC = New System.Windows.Forms.CheckBox
        Me.CheckBox_EC = New System.Windows.Forms.CheckBox
        Me.Panel_General_10 = New System.Windows.Forms.Panel
        Me.CheckBox_Tmax = New System.Windows.Forms.CheckBox
        Me.Label_Unit_Tmax = New System.Windows.Forms.Label
        Me.TextBox_Tmax = New System.Windows.Forms.TextBox
        Me.Label_Tmax = New System.Windows.Forms.Label
        Me.Panel_General_9 = New System.Windows.Forms.Panel
        Me.CheckBox_Tmin = New System.Windows.Forms.CheckBox
        Me.Label_Unit_Tmin = New System.Windows.Forms.Label
        Me.TextBox_Tmin = New System.Windows.Forms.TextBox
        Me.Label_Tmin = New System.Windows.Forms.Label
        Me.Button_DB_Disconnect = New System.Windows.Forms.Button
        Me.Button_DB_Select = New System.Windows.Forms.Button
        Me.Panel_Bem = New System.Windows.Forms.Panel
        Me.CheckBox_Bem = New System.Windows.Forms.CheckBox
        Me.Label_Bem = New System.Windows.Forms.Label
        Me.Panel_amin = New System.Windows.Forms.Panel
        Me.CheckBox_a_min = New System.Windows.Forms.CheckBox
        Me.Label_Unit_amin = New System.Windows.Forms.Label
        Me.TextBox_amin = New System.Windows.Forms.TextBox
        Me.Label_amin = New System.Windows.Forms.Label
        Me.Panel_dL_min = New System.Windows.Forms.Panel
        Me.CheckBox_dL_min = New System.Windows.Forms.CheckBox
        Me.Label_Unit_dL_min = New System.Windows.Forms.Label
        Me.TextBox_dL_min = New System.Windows.Forms.TextBox
        Me.Label_dL_min = New System.Windows.Forms.Label
        Me.Panel_dT_min = New System.Windows.Forms.Panel
        Me.CheckBox_dT_min = New System.Windows.Forms.CheckBox
        Me.Label_Unit_dT_min = New System.Windows.Forms.Label
        Me.TextBox_dT_min = New System.Windows.Forms.TextBox
        Me.Label_dT_min = New System.Windows.Forms.Label
        Me.Panel_Abm = New System.Windows.Forms.Panel
        Me.CheckBox_Abm = New System.Windows.Forms.CheckBox
        Me.TextBox_Abm = New System.Windows.Forms.TextBox
        Me.Label_Abm = New System.Windows.Forms.Label
        Me.Panel_Bez = New System.Windows.Forms.Panel
        Me.TextBox_Bez = New System.Windows.Forms.TextBox
        Me.Label_Bez = New System.Windows.Forms.Label
        Me.Panel_General_1 = New System.Windows.Forms.Panel
        Me.CheckBox_Herst = New System.Windows.Forms.CheckBox
        Me.TextBox_Herst = New System.Windows.Forms.TextBox
        Me.Label_Herst = New System.Windows.Forms.Label
        Me.Panel_Pos = New System.Windows.Forms.Panel
        Me.CheckBox_Pos = New System.Windows.Forms.CheckBox
        Me.TextBox_Pos = New System.Windows.Forms.TextBox
        Me.Label_Pos = New System.Windows.Forms.Label
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel
        Me.btn_Calc = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_Accept = New System.Windows.Forms.Button
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.lbl_Head = New System.Windows.Forms.Label
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel
        Me.Panel_BP.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel_BP_Results.SuspendLayout()
        Me.Panel_Stck_Ges.SuspendLayout()
        Me.Panel_wy.SuspendLayout()
        Me.Panel_Stck_laengs.SuspendLayout()
        Me.Panel_mP.SuspendLayout()
        Me.Panel_Stck_quer.SuspendLayout()
        Me.Panel_wx.SuspendLayout()
        Me.Panel_e.SuspendLayout()
        CType(Me.PictureBox_Warning_e, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ax.SuspendLayout()
        CType(Me.PictureBox_Warning_ax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Pos_quer.SuspendLayout()
        CType(Me.picCrossArrangement_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCrossArrangement_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCrossArrangement_01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BeltWidth.SuspendLayout()
        Me.Panel_BeltLength.SuspendLayout()
        Me.Panel_Equate.SuspendLayout()
        CType(Me.picLock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_mE.SuspendLayout()
        Me.Panel_LE.SuspendLayout()
        Me.Panel_kgm.SuspendLayout()
        Me.Panel_ProfPos.SuspendLayout()
        CType(Me.picRunningSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCarryingSide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ay.SuspendLayout()
        CType(Me.PictureBox_Warning_ay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_GFX_LP_Pos.SuspendLayout()
        Me.Panel_GFX_TP_Pos.SuspendLayout()
        Me.Panel_GFX_04.SuspendLayout()
        Me.Panel_GFX_05.SuspendLayout()
        Me.Panel_GFX_02.SuspendLayout()
        Me.Panel_GFX_03.SuspendLayout()
        Me.Panel_GFX_01.SuspendLayout()
        Me.Panel_GFX_06.SuspendLayout()
        Me.Panel_d2min.SuspendLayout()
        Me.Panel_P.SuspendLayout()
        Me.Panel_T.SuspendLayout()
        Me.Panel_S.SuspendLayout()
        Me.Panel_ProfileType.SuspendLayout()
        CType(Me.picProfileType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Color.SuspendLayout()
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RAmin.SuspendLayout()
        Me.Panel_H.SuspendLayout()
        Me.Panel_B.SuspendLayout()
        Me.Panel_Halal.SuspendLayout()
        Me.Panel_FDA.SuspendLayout()
        Me.Panel_EC.SuspendLayout()
        Me.Panel_General_10.SuspendLayout()
        Me.Panel_General_9.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_amin.SuspendLayout()
        Me.Panel_dL_min.SuspendLayout()
        Me.Panel_dT_min.SuspendLayout()
        Me.Panel_Abm.SuspendLayout()
        Me.Panel_Bez.SuspendLayout()
        Me.Panel_General_1.SuspendLayout()
        Me.Panel_Pos.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_BP
        '
        Me.Panel_BP.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_LP_Pos)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_TP_Pos)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_00)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_04)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_05)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_02)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_03)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_01)
        Me.Panel_BP.Controls.Add(Me.Panel_GFX_06)
        Me.Panel_BP.Controls.Add(Me.Panel_d2min)
        Me.Panel_BP.Controls.Add(Me.Panel_P)
        Me.Panel_BP.Controls.Add(Me.Panel_T)
        Me.Panel_BP.Controls.Add(Me.Panel_S)
        Me.Panel_BP.Controls.Add(Me.Panel_ProfileType)
        Me.Panel_BP.Controls.Add(Me.Panel_Color)
        Me.Panel_BP.Controls.Add(Me.Panel_RAmin)
        Me.Panel_BP.Controls.Add(Me.Panel_H)
        Me.Panel_BP.Controls.Add(Me.Panel_B)
        Me.Panel_BP.Controls.Add(Me.Panel_Halal)
        Me.Panel_BP.Controls.Add(Me.Panel_FDA)
        Me.Panel_BP.Controls.Add(Me.Panel_EC)
        Me.Panel_BP.Controls.Add(Me.Panel_General_10)
        Me.Panel_BP.Controls.Add(Me.Panel_General_9)
        Me.Panel_BP.Controls.Add(Me.Panel10)
        Me.Panel_BP.Controls.Add(Me.TextBox_Bem)
        Me.Panel_BP.Controls.Add(Me.Panel_Bem)
        Me.Panel_BP.Controls.Add(Me.Panel_amin)
        Me.Panel_BP.Controls.Add(Me.Panel_dL_min)
        Me.Panel_BP.Controls.Add(Me.Panel_dT_min)
        Me.Panel_BP.Controls.Add(Me.Panel_Abm)
        Me.Panel_BP.Controls.Add(Me.Panel_Bez)
        Me.Panel_BP.Controls.Add(Me.Panel_General_1)
        Me.Panel_BP.Controls.Add(Me.Panel_Pos)
        Me.Panel_BP.Controls.Add(Me.Label_BP)
        Me.Panel_BP.Location = New System.Drawing.Point(2, 39)
        Me.Panel_BP.Name = "Panel_BP"
        Me.Panel_BP.Size = New System.Drawing.Size(840, 462)
        Me.Panel_BP.TabIndex = 10
        '
        'Panel_GFX_00
        '
        Me.Panel_GFX_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_00.Location = New System.Drawing.Point(667, 326)
        Me.Panel_GFX_00.Name = "Panel_GFX_00"
        Me.Panel_GFX_00.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_00.TabIndex = 92
        Me.Panel_GFX_00.Visible = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DimGray
        Me.Panel10.Controls.Add(Me.Button_DB_Disconnect)
        Me.Panel10.Controls.Add(Me.Button_DB_Select)
        Me.Panel10.Location = New System.Drawing.Point(216, 11)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(194, 64)
        Me.Panel10.TabIndex = 55
        '
        'TextBox_Bem
        '
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(550, 402)
        Me.TextBox_Bem.MaxLength = 500
        Me.TextBox_Bem.Multiline = True
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 50)
        Me.TextBox_Bem.TabIndex = 25
        '
        'Label_BP
        '
        Me.Label_BP.AutoSize = True
        Me.Label_BP.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BP.Location = New System.Drawing.Point(6, 6)
        Me.Label_BP.Name = "Label_BP"
        Me.Label_BP.Size = New System.Drawing.Size(156, 19)
        Me.Label_BP.TabIndex = 7
        Me.Label_BP.Text = "_Technische Angaben"
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(777, 889)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 12
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        Me.Button_Focus.Visible = False
        '
        'Panel_BP_Results
        '
        Me.Panel_BP_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BP_Results.Controls.Add(Me.Panel_Stck_Ges)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_wy)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_Stck_laengs)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_mP)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_Stck_quer)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_wx)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_e)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_ax)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_Pos_quer)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_BeltWidth)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_BeltLength)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_Equate)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_mE)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_LE)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_kgm)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_ProfPos)
        Me.Panel_BP_Results.Controls.Add(Me.Panel_ay)
        Me.Panel_BP_Results.Controls.Add(Me.Label_Result)
        Me.Panel_BP_Results.Location = New System.Drawing.Point(2, 503)
        Me.Panel_BP_Results.Name = "Panel_BP_Results"
        Me.Panel_BP_Results.Size = New System.Drawing.Size(840, 335)
        Me.Panel_BP_Results.TabIndex = 13
        '
        'Label_Result
        '
        Me.Label_Result.AutoSize = True
        Me.Label_Result.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Result.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Result.Location = New System.Drawing.Point(6, 6)
        Me.Label_Result.Name = "Label_Result"
        Me.Label_Result.Size = New System.Drawing.Size(267, 19)
        Me.Label_Result.TabIndex = 64
        Me.Label_Result.Text = "_Ausführung und Zwischenergebnisse"
        '
        'Panel_Stck_Ges
        '
        Me.Panel_Stck_Ges.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Stck_Ges.Controls.Add(Me.Label_Result_Stck_Ges)
        Me.Panel_Stck_Ges.Controls.Add(Me.Label_Stck_Ges)
        Me.Panel_Stck_Ges.Location = New System.Drawing.Point(430, 280)
        Me.Panel_Stck_Ges.Name = "Panel_Stck_Ges"
        Me.Panel_Stck_Ges.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Stck_Ges.TabIndex = 99
        '
        'Label_Result_Stck_Ges
        '
        Me.Label_Result_Stck_Ges.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Stck_Ges.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Stck_Ges.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Stck_Ges.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Stck_Ges.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_Stck_Ges.Name = "Label_Result_Stck_Ges"
        Me.Label_Result_Stck_Ges.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Stck_Ges.TabIndex = 3
        Me.Label_Result_Stck_Ges.Text = "0"
        Me.Label_Result_Stck_Ges.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stck_Ges
        '
        Me.Label_Stck_Ges.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stck_Ges.ForeColor = System.Drawing.Color.Black
        Me.Label_Stck_Ges.Location = New System.Drawing.Point(5, 2)
        Me.Label_Stck_Ges.Name = "Label_Stck_Ges"
        Me.Label_Stck_Ges.Size = New System.Drawing.Size(255, 18)
        Me.Label_Stck_Ges.TabIndex = 0
        Me.Label_Stck_Ges.Text = "_benötigte Gesamtstückzahl der Profile - n:"
        Me.Label_Stck_Ges.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_wy
        '
        Me.Panel_wy.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_wy.Controls.Add(Me.CheckBox_wy)
        Me.Panel_wy.Controls.Add(Me.Label_Result_wy)
        Me.Panel_wy.Controls.Add(Me.Label_Unit_wy)
        Me.Panel_wy.Controls.Add(Me.Label_wy)
        Me.Panel_wy.Location = New System.Drawing.Point(430, 76)
        Me.Panel_wy.Name = "Panel_wy"
        Me.Panel_wy.Size = New System.Drawing.Size(400, 22)
        Me.Panel_wy.TabIndex = 98
        '
        'CheckBox_wy
        '
        Me.CheckBox_wy.AutoSize = True
        Me.CheckBox_wy.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_wy.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_wy.Name = "CheckBox_wy"
        Me.CheckBox_wy.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_wy.TabIndex = 8
        Me.CheckBox_wy.TabStop = False
        Me.CheckBox_wy.UseVisualStyleBackColor = False
        '
        'Label_Result_wy
        '
        Me.Label_Result_wy.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_wy.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_wy.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_wy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_wy.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_wy.Name = "Label_Result_wy"
        Me.Label_Result_wy.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_wy.TabIndex = 3
        Me.Label_Result_wy.Text = "0"
        Me.Label_Result_wy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_wy
        '
        Me.Label_Unit_wy.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_wy.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_wy.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_wy.Name = "Label_Unit_wy"
        Me.Label_Unit_wy.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_wy.TabIndex = 2
        Me.Label_Unit_wy.Text = "mm"
        Me.Label_Unit_wy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_wy
        '
        Me.Label_wy.BackColor = System.Drawing.Color.Transparent
        Me.Label_wy.ForeColor = System.Drawing.Color.Black
        Me.Label_wy.Location = New System.Drawing.Point(5, 2)
        Me.Label_wy.Name = "Label_wy"
        Me.Label_wy.Size = New System.Drawing.Size(255, 18)
        Me.Label_wy.TabIndex = 0
        Me.Label_wy.Text = "_lichtes Innenmaß zwischen den Profilen - wy:"
        Me.Label_wy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Stck_laengs
        '
        Me.Panel_Stck_laengs.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Stck_laengs.Controls.Add(Me.CheckBox_ny)
        Me.Panel_Stck_laengs.Controls.Add(Me.TextBox_Stck_laengs)
        Me.Panel_Stck_laengs.Controls.Add(Me.Label_Stck_laengs)
        Me.Panel_Stck_laengs.Location = New System.Drawing.Point(430, 30)
        Me.Panel_Stck_laengs.Name = "Panel_Stck_laengs"
        Me.Panel_Stck_laengs.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Stck_laengs.TabIndex = 97
        '
        'CheckBox_ny
        '
        Me.CheckBox_ny.AutoSize = True
        Me.CheckBox_ny.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_ny.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_ny.Name = "CheckBox_ny"
        Me.CheckBox_ny.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ny.TabIndex = 9
        Me.CheckBox_ny.TabStop = False
        Me.CheckBox_ny.UseVisualStyleBackColor = False
        '
        'TextBox_Stck_laengs
        '
        Me.TextBox_Stck_laengs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Stck_laengs.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Stck_laengs.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Stck_laengs.MaxLength = 255
        Me.TextBox_Stck_laengs.Name = "TextBox_Stck_laengs"
        Me.TextBox_Stck_laengs.ShortcutsEnabled = False
        Me.TextBox_Stck_laengs.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Stck_laengs.TabIndex = 4
        Me.TextBox_Stck_laengs.Text = "0"
        Me.TextBox_Stck_laengs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stck_laengs
        '
        Me.Label_Stck_laengs.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stck_laengs.ForeColor = System.Drawing.Color.Black
        Me.Label_Stck_laengs.Location = New System.Drawing.Point(5, 2)
        Me.Label_Stck_laengs.Name = "Label_Stck_laengs"
        Me.Label_Stck_laengs.Size = New System.Drawing.Size(255, 18)
        Me.Label_Stck_laengs.TabIndex = 0
        Me.Label_Stck_laengs.Text = "_Stückzahl in Förderrichtung - ny:"
        Me.Label_Stck_laengs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_mP
        '
        Me.Panel_mP.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_mP.Controls.Add(Me.CheckBox_mP)
        Me.Panel_mP.Controls.Add(Me.Label_Result_mP)
        Me.Panel_mP.Controls.Add(Me.Label_Unit_mP)
        Me.Panel_mP.Controls.Add(Me.Label_mP)
        Me.Panel_mP.Location = New System.Drawing.Point(430, 303)
        Me.Panel_mP.Name = "Panel_mP"
        Me.Panel_mP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mP.TabIndex = 63
        '
        'CheckBox_mP
        '
        Me.CheckBox_mP.AutoSize = True
        Me.CheckBox_mP.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_mP.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_mP.Name = "CheckBox_mP"
        Me.CheckBox_mP.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_mP.TabIndex = 8
        Me.CheckBox_mP.TabStop = False
        Me.CheckBox_mP.UseVisualStyleBackColor = False
        '
        'Label_Result_mP
        '
        Me.Label_Result_mP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_mP.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_mP.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_mP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_mP.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_mP.Name = "Label_Result_mP"
        Me.Label_Result_mP.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_mP.TabIndex = 3
        Me.Label_Result_mP.Text = "0"
        Me.Label_Result_mP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_mP
        '
        Me.Label_Unit_mP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mP.Name = "Label_Unit_mP"
        Me.Label_Unit_mP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mP.TabIndex = 2
        Me.Label_Unit_mP.Text = "kg"
        Me.Label_Unit_mP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mP
        '
        Me.Label_mP.BackColor = System.Drawing.Color.Transparent
        Me.Label_mP.ForeColor = System.Drawing.Color.Black
        Me.Label_mP.Location = New System.Drawing.Point(5, 2)
        Me.Label_mP.Name = "Label_mP"
        Me.Label_mP.Size = New System.Drawing.Size(255, 18)
        Me.Label_mP.TabIndex = 0
        Me.Label_mP.Text = "_Gesamtmasse der Profile dieser Position - mP:"
        Me.Label_mP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Stck_quer
        '
        Me.Panel_Stck_quer.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Stck_quer.Controls.Add(Me.CheckBox_nx)
        Me.Panel_Stck_quer.Controls.Add(Me.TextBox_Stck_quer)
        Me.Panel_Stck_quer.Controls.Add(Me.Label_Stck_quer)
        Me.Panel_Stck_quer.Location = New System.Drawing.Point(430, 178)
        Me.Panel_Stck_quer.Name = "Panel_Stck_quer"
        Me.Panel_Stck_quer.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Stck_quer.TabIndex = 95
        '
        'CheckBox_nx
        '
        Me.CheckBox_nx.AutoSize = True
        Me.CheckBox_nx.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_nx.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_nx.Name = "CheckBox_nx"
        Me.CheckBox_nx.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_nx.TabIndex = 10
        Me.CheckBox_nx.TabStop = False
        Me.CheckBox_nx.UseVisualStyleBackColor = False
        '
        'TextBox_Stck_quer
        '
        Me.TextBox_Stck_quer.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Stck_quer.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Stck_quer.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Stck_quer.MaxLength = 255
        Me.TextBox_Stck_quer.Name = "TextBox_Stck_quer"
        Me.TextBox_Stck_quer.ShortcutsEnabled = False
        Me.TextBox_Stck_quer.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Stck_quer.TabIndex = 4
        Me.TextBox_Stck_quer.Text = "0"
        Me.TextBox_Stck_quer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stck_quer
        '
        Me.Label_Stck_quer.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stck_quer.ForeColor = System.Drawing.Color.Black
        Me.Label_Stck_quer.Location = New System.Drawing.Point(5, 2)
        Me.Label_Stck_quer.Name = "Label_Stck_quer"
        Me.Label_Stck_quer.Size = New System.Drawing.Size(255, 18)
        Me.Label_Stck_quer.TabIndex = 0
        Me.Label_Stck_quer.Text = "_Stückzahl in Querrichtung - nx:"
        Me.Label_Stck_quer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_wx
        '
        Me.Panel_wx.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_wx.Controls.Add(Me.CheckBox_wx)
        Me.Panel_wx.Controls.Add(Me.Label_Result_wx)
        Me.Panel_wx.Controls.Add(Me.Label_Unit_wx)
        Me.Panel_wx.Controls.Add(Me.Label_wx)
        Me.Panel_wx.Location = New System.Drawing.Point(430, 224)
        Me.Panel_wx.Name = "Panel_wx"
        Me.Panel_wx.Size = New System.Drawing.Size(400, 22)
        Me.Panel_wx.TabIndex = 94
        '
        'CheckBox_wx
        '
        Me.CheckBox_wx.AutoSize = True
        Me.CheckBox_wx.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_wx.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_wx.Name = "CheckBox_wx"
        Me.CheckBox_wx.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_wx.TabIndex = 8
        Me.CheckBox_wx.TabStop = False
        Me.CheckBox_wx.UseVisualStyleBackColor = False
        '
        'Label_Result_wx
        '
        Me.Label_Result_wx.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_wx.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_wx.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_wx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_wx.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_wx.Name = "Label_Result_wx"
        Me.Label_Result_wx.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_wx.TabIndex = 3
        Me.Label_Result_wx.Text = "0"
        Me.Label_Result_wx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_wx
        '
        Me.Label_Unit_wx.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_wx.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_wx.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_wx.Name = "Label_Unit_wx"
        Me.Label_Unit_wx.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_wx.TabIndex = 2
        Me.Label_Unit_wx.Text = "mm"
        Me.Label_Unit_wx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_wx
        '
        Me.Label_wx.BackColor = System.Drawing.Color.Transparent
        Me.Label_wx.ForeColor = System.Drawing.Color.Black
        Me.Label_wx.Location = New System.Drawing.Point(5, 2)
        Me.Label_wx.Name = "Label_wx"
        Me.Label_wx.Size = New System.Drawing.Size(255, 18)
        Me.Label_wx.TabIndex = 0
        Me.Label_wx.Text = "_lichtes Innenmaß zwischen den Profilen - wx:"
        Me.Label_wx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_e
        '
        Me.Panel_e.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_e.Controls.Add(Me.PictureBox_Warning_e)
        Me.Panel_e.Controls.Add(Me.CheckBox_e)
        Me.Panel_e.Controls.Add(Me.Label_Result_e)
        Me.Panel_e.Controls.Add(Me.Label_Unit_e)
        Me.Panel_e.Controls.Add(Me.Label_e)
        Me.Panel_e.Location = New System.Drawing.Point(430, 247)
        Me.Panel_e.Name = "Panel_e"
        Me.Panel_e.Size = New System.Drawing.Size(400, 22)
        Me.Panel_e.TabIndex = 93
        '
        'PictureBox_Warning_e
        '
        Me.PictureBox_Warning_e.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_e.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_e.Location = New System.Drawing.Point(380, 3)
        Me.PictureBox_Warning_e.Name = "PictureBox_Warning_e"
        Me.PictureBox_Warning_e.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_e.TabIndex = 43
        Me.PictureBox_Warning_e.TabStop = False
        '
        'CheckBox_e
        '
        Me.CheckBox_e.AutoSize = True
        Me.CheckBox_e.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_e.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_e.Name = "CheckBox_e"
        Me.CheckBox_e.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_e.TabIndex = 8
        Me.CheckBox_e.TabStop = False
        Me.CheckBox_e.UseVisualStyleBackColor = False
        '
        'Label_Result_e
        '
        Me.Label_Result_e.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_e.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_e.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_e.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_e.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_e.Name = "Label_Result_e"
        Me.Label_Result_e.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_e.TabIndex = 3
        Me.Label_Result_e.Text = "0"
        Me.Label_Result_e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_e
        '
        Me.Label_Unit_e.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_e.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_e.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_e.Name = "Label_Unit_e"
        Me.Label_Unit_e.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_e.TabIndex = 2
        Me.Label_Unit_e.Text = "mm"
        Me.Label_Unit_e.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_e
        '
        Me.Label_e.BackColor = System.Drawing.Color.Transparent
        Me.Label_e.ForeColor = System.Drawing.Color.Black
        Me.Label_e.Location = New System.Drawing.Point(5, 2)
        Me.Label_e.Name = "Label_e"
        Me.Label_e.Size = New System.Drawing.Size(255, 18)
        Me.Label_e.TabIndex = 0
        Me.Label_e.Text = "_Bandkantenabstand bis Profil-Außenkante - e:"
        Me.Label_e.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ax
        '
        Me.Panel_ax.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_ax.Controls.Add(Me.PictureBox_Warning_ax)
        Me.Panel_ax.Controls.Add(Me.CheckBox_ax)
        Me.Panel_ax.Controls.Add(Me.Label_Unit_ax)
        Me.Panel_ax.Controls.Add(Me.TextBox_ax)
        Me.Panel_ax.Controls.Add(Me.Label_ax)
        Me.Panel_ax.Location = New System.Drawing.Point(430, 201)
        Me.Panel_ax.Name = "Panel_ax"
        Me.Panel_ax.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ax.TabIndex = 90
        '
        'PictureBox_Warning_ax
        '
        Me.PictureBox_Warning_ax.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_ax.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_ax.Location = New System.Drawing.Point(380, 3)
        Me.PictureBox_Warning_ax.Name = "PictureBox_Warning_ax"
        Me.PictureBox_Warning_ax.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_ax.TabIndex = 42
        Me.PictureBox_Warning_ax.TabStop = False
        '
        'CheckBox_ax
        '
        Me.CheckBox_ax.AutoSize = True
        Me.CheckBox_ax.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_ax.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_ax.Name = "CheckBox_ax"
        Me.CheckBox_ax.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ax.TabIndex = 6
        Me.CheckBox_ax.TabStop = False
        Me.CheckBox_ax.UseVisualStyleBackColor = False
        '
        'Label_Unit_ax
        '
        Me.Label_Unit_ax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_ax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_ax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_ax.Name = "Label_Unit_ax"
        Me.Label_Unit_ax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_ax.TabIndex = 2
        Me.Label_Unit_ax.Text = "mm"
        Me.Label_Unit_ax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_ax
        '
        Me.TextBox_ax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_ax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_ax.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_ax.MaxLength = 255
        Me.TextBox_ax.Name = "TextBox_ax"
        Me.TextBox_ax.ShortcutsEnabled = False
        Me.TextBox_ax.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_ax.TabIndex = 4
        Me.TextBox_ax.Text = "0"
        Me.TextBox_ax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_ax
        '
        Me.Label_ax.BackColor = System.Drawing.Color.Transparent
        Me.Label_ax.ForeColor = System.Drawing.Color.Black
        Me.Label_ax.Location = New System.Drawing.Point(5, 2)
        Me.Label_ax.Name = "Label_ax"
        Me.Label_ax.Size = New System.Drawing.Size(255, 18)
        Me.Label_ax.TabIndex = 0
        Me.Label_ax.Text = "_Profilmittenabstände quer zueinander - ax:"
        Me.Label_ax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Pos_quer
        '
        Me.Panel_Pos_quer.BackgroundImage = My.Resources.Resources.input_cb_3x_400x68
        Me.Panel_Pos_quer.Controls.Add(Me.picCrossArrangement_03)
        Me.Panel_Pos_quer.Controls.Add(Me.picCrossArrangement_02)
        Me.Panel_Pos_quer.Controls.Add(Me.picCrossArrangement_01)
        Me.Panel_Pos_quer.Controls.Add(Me.CheckBox_Pos_quer)
        Me.Panel_Pos_quer.Controls.Add(Me.RadioButton_PQ3)
        Me.Panel_Pos_quer.Controls.Add(Me.RadioButton_PQ2)
        Me.Panel_Pos_quer.Controls.Add(Me.RadioButton_PQ1)
        Me.Panel_Pos_quer.Location = New System.Drawing.Point(430, 109)
        Me.Panel_Pos_quer.Name = "Panel_Pos_quer"
        Me.Panel_Pos_quer.Size = New System.Drawing.Size(400, 68)
        Me.Panel_Pos_quer.TabIndex = 89
        '
        'picCrossArrangement_03
        '
        Me.picCrossArrangement_03.BackColor = System.Drawing.Color.Transparent
        Me.picCrossArrangement_03.Image = My.Resources.Resources.belt_prof_uneven_16
        Me.picCrossArrangement_03.Location = New System.Drawing.Point(25, 49)
        Me.picCrossArrangement_03.Name = "picCrossArrangement_03"
        Me.picCrossArrangement_03.Size = New System.Drawing.Size(20, 16)
        Me.picCrossArrangement_03.TabIndex = 60
        Me.picCrossArrangement_03.TabStop = False
        '
        'picCrossArrangement_02
        '
        Me.picCrossArrangement_02.BackColor = System.Drawing.Color.Transparent
        Me.picCrossArrangement_02.Image = My.Resources.Resources.belt_prof_even_16
        Me.picCrossArrangement_02.Location = New System.Drawing.Point(25, 26)
        Me.picCrossArrangement_02.Name = "picCrossArrangement_02"
        Me.picCrossArrangement_02.Size = New System.Drawing.Size(20, 16)
        Me.picCrossArrangement_02.TabIndex = 59
        Me.picCrossArrangement_02.TabStop = False
        '
        'picCrossArrangement_01
        '
        Me.picCrossArrangement_01.BackColor = System.Drawing.Color.Transparent
        Me.picCrossArrangement_01.Image = My.Resources.Resources.belt_prof_central_16
        Me.picCrossArrangement_01.Location = New System.Drawing.Point(25, 3)
        Me.picCrossArrangement_01.Name = "picCrossArrangement_01"
        Me.picCrossArrangement_01.Size = New System.Drawing.Size(20, 16)
        Me.picCrossArrangement_01.TabIndex = 58
        Me.picCrossArrangement_01.TabStop = False
        '
        'CheckBox_Pos_quer
        '
        Me.CheckBox_Pos_quer.AutoSize = True
        Me.CheckBox_Pos_quer.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Pos_quer.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Pos_quer.Name = "CheckBox_Pos_quer"
        Me.CheckBox_Pos_quer.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Pos_quer.TabIndex = 9
        Me.CheckBox_Pos_quer.TabStop = False
        Me.CheckBox_Pos_quer.UseVisualStyleBackColor = False
        '
        'RadioButton_PQ3
        '
        Me.RadioButton_PQ3.AutoSize = True
        Me.RadioButton_PQ3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_PQ3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_PQ3.Location = New System.Drawing.Point(50, 49)
        Me.RadioButton_PQ3.Name = "RadioButton_PQ3"
        Me.RadioButton_PQ3.Size = New System.Drawing.Size(312, 17)
        Me.RadioButton_PQ3.TabIndex = 2
        Me.RadioButton_PQ3.Text = "_Profil-Queranordnung - ungleichmäßige / sonstige Abstände"
        Me.RadioButton_PQ3.UseVisualStyleBackColor = False
        '
        'RadioButton_PQ2
        '
        Me.RadioButton_PQ2.AutoSize = True
        Me.RadioButton_PQ2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_PQ2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_PQ2.Location = New System.Drawing.Point(50, 26)
        Me.RadioButton_PQ2.Name = "RadioButton_PQ2"
        Me.RadioButton_PQ2.Size = New System.Drawing.Size(250, 17)
        Me.RadioButton_PQ2.TabIndex = 1
        Me.RadioButton_PQ2.Text = "_Profil-Queranordnung - gleichmäßige Abstände"
        Me.RadioButton_PQ2.UseVisualStyleBackColor = False
        '
        'RadioButton_PQ1
        '
        Me.RadioButton_PQ1.AutoSize = True
        Me.RadioButton_PQ1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_PQ1.Checked = True
        Me.RadioButton_PQ1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_PQ1.Location = New System.Drawing.Point(50, 3)
        Me.RadioButton_PQ1.Name = "RadioButton_PQ1"
        Me.RadioButton_PQ1.Size = New System.Drawing.Size(164, 17)
        Me.RadioButton_PQ1.TabIndex = 0
        Me.RadioButton_PQ1.TabStop = True
        Me.RadioButton_PQ1.Text = "_Profil-Queranordnung - mittig"
        Me.RadioButton_PQ1.UseVisualStyleBackColor = False
        '
        'Panel_BeltWidth
        '
        Me.Panel_BeltWidth.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltWidth.Controls.Add(Me.Label_Belt_Result_B)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_Unit_BeltWidth)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_BeltWidth)
        Me.Panel_BeltWidth.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BeltWidth.Name = "Panel_BeltWidth"
        Me.Panel_BeltWidth.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltWidth.TabIndex = 87
        '
        'Label_Belt_Result_B
        '
        Me.Label_Belt_Result_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_B.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_B.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_B.Location = New System.Drawing.Point(256, 0)
        Me.Label_Belt_Result_B.Name = "Label_Belt_Result_B"
        Me.Label_Belt_Result_B.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_B.TabIndex = 40
        Me.Label_Belt_Result_B.Text = "0"
        Me.Label_Belt_Result_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BeltWidth
        '
        Me.Label_Unit_BeltWidth.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltWidth.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltWidth.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltWidth.Name = "Label_Unit_BeltWidth"
        Me.Label_Unit_BeltWidth.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltWidth.TabIndex = 2
        Me.Label_Unit_BeltWidth.Text = "mm"
        Me.Label_Unit_BeltWidth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BeltWidth
        '
        Me.Label_BeltWidth.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltWidth.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltWidth.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltWidth.Name = "Label_BeltWidth"
        Me.Label_BeltWidth.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltWidth.TabIndex = 0
        Me.Label_BeltWidth.Text = "_gewählte Transportgurt-Breite - B:"
        Me.Label_BeltWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltLength
        '
        Me.Panel_BeltLength.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltLength.Controls.Add(Me.Button_Warning_L)
        Me.Panel_BeltLength.Controls.Add(Me.Label_Belt_Result_L)
        Me.Panel_BeltLength.Controls.Add(Me.Label_Unit_BeltLength)
        Me.Panel_BeltLength.Controls.Add(Me.Label_BeltLength)
        Me.Panel_BeltLength.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BeltLength.Name = "Panel_BeltLength"
        Me.Panel_BeltLength.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltLength.TabIndex = 88
        '
        'Button_Warning_L
        '
        Me.Button_Warning_L.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Warning_L.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Warning_L.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Warning_L.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Warning_L.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Warning_L.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Warning_L.ForeColor = System.Drawing.Color.White
        Me.Button_Warning_L.Image = My.Resources.Resources.warning_16
        Me.Button_Warning_L.Location = New System.Drawing.Point(381, 0)
        Me.Button_Warning_L.Name = "Button_Warning_L"
        Me.Button_Warning_L.Size = New System.Drawing.Size(19, 22)
        Me.Button_Warning_L.TabIndex = 43
        Me.Button_Warning_L.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Warning_L.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Warning_L.UseVisualStyleBackColor = False
        '
        'Label_Belt_Result_L
        '
        Me.Label_Belt_Result_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_L.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_L.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_L.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_L.Location = New System.Drawing.Point(256, 0)
        Me.Label_Belt_Result_L.Name = "Label_Belt_Result_L"
        Me.Label_Belt_Result_L.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_L.TabIndex = 41
        Me.Label_Belt_Result_L.Text = "0"
        Me.Label_Belt_Result_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BeltLength
        '
        Me.Label_Unit_BeltLength.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltLength.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltLength.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltLength.Name = "Label_Unit_BeltLength"
        Me.Label_Unit_BeltLength.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltLength.TabIndex = 2
        Me.Label_Unit_BeltLength.Text = "mm"
        Me.Label_Unit_BeltLength.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BeltLength
        '
        Me.Label_BeltLength.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltLength.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltLength.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltLength.Name = "Label_BeltLength"
        Me.Label_BeltLength.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltLength.TabIndex = 0
        Me.Label_BeltLength.Text = "_gewählte Transportgurt-Länge - L:"
        Me.Label_BeltLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Equate
        '
        Me.Panel_Equate.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Equate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Equate.Controls.Add(Me.picLock)
        Me.Panel_Equate.Controls.Add(Me.CheckBox_L_equate)
        Me.Panel_Equate.Controls.Add(Me.CheckBox_Equate)
        Me.Panel_Equate.Location = New System.Drawing.Point(10, 132)
        Me.Panel_Equate.Name = "Panel_Equate"
        Me.Panel_Equate.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Equate.TabIndex = 86
        '
        'picLock
        '
        Me.picLock.BackColor = System.Drawing.Color.Transparent
        Me.picLock.Image = My.Resources.Resources.lock_16
        Me.picLock.Location = New System.Drawing.Point(25, 3)
        Me.picLock.Name = "picLock"
        Me.picLock.Size = New System.Drawing.Size(16, 16)
        Me.picLock.TabIndex = 125
        Me.picLock.TabStop = False
        '
        'CheckBox_L_equate
        '
        Me.CheckBox_L_equate.AutoSize = True
        Me.CheckBox_L_equate.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_L_equate.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_L_equate.Name = "CheckBox_L_equate"
        Me.CheckBox_L_equate.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_L_equate.TabIndex = 26
        Me.CheckBox_L_equate.TabStop = False
        Me.CheckBox_L_equate.UseVisualStyleBackColor = False
        '
        'CheckBox_Equate
        '
        Me.CheckBox_Equate.AutoSize = True
        Me.CheckBox_Equate.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Equate.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Equate.Location = New System.Drawing.Point(50, 4)
        Me.CheckBox_Equate.Name = "CheckBox_Equate"
        Me.CheckBox_Equate.Size = New System.Drawing.Size(316, 17)
        Me.CheckBox_Equate.TabIndex = 25
        Me.CheckBox_Equate.Text = "_Länge des Längsprofils immer mit der Gurtlänge gleichsetzen"
        Me.CheckBox_Equate.UseVisualStyleBackColor = False
        '
        'Panel_mE
        '
        Me.Panel_mE.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_mE.Controls.Add(Me.CheckBox_mE)
        Me.Panel_mE.Controls.Add(Me.Label_Unit_mE)
        Me.Panel_mE.Controls.Add(Me.TextBox_mE)
        Me.Panel_mE.Controls.Add(Me.Label_mE)
        Me.Panel_mE.Location = New System.Drawing.Point(10, 155)
        Me.Panel_mE.Name = "Panel_mE"
        Me.Panel_mE.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mE.TabIndex = 85
        '
        'CheckBox_mE
        '
        Me.CheckBox_mE.AutoSize = True
        Me.CheckBox_mE.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_mE.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_mE.Name = "CheckBox_mE"
        Me.CheckBox_mE.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_mE.TabIndex = 6
        Me.CheckBox_mE.TabStop = False
        Me.CheckBox_mE.UseVisualStyleBackColor = False
        '
        'Label_Unit_mE
        '
        Me.Label_Unit_mE.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mE.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mE.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mE.Name = "Label_Unit_mE"
        Me.Label_Unit_mE.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mE.TabIndex = 2
        Me.Label_Unit_mE.Text = "kg"
        Me.Label_Unit_mE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mE
        '
        Me.TextBox_mE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_mE.ForeColor = System.Drawing.Color.Black
        Me.TextBox_mE.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_mE.MaxLength = 255
        Me.TextBox_mE.Name = "TextBox_mE"
        Me.TextBox_mE.ShortcutsEnabled = False
        Me.TextBox_mE.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_mE.TabIndex = 4
        Me.TextBox_mE.Text = "0"
        Me.TextBox_mE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_mE
        '
        Me.Label_mE.BackColor = System.Drawing.Color.Transparent
        Me.Label_mE.ForeColor = System.Drawing.Color.Black
        Me.Label_mE.Location = New System.Drawing.Point(5, 2)
        Me.Label_mE.Name = "Label_mE"
        Me.Label_mE.Size = New System.Drawing.Size(255, 18)
        Me.Label_mE.TabIndex = 0
        Me.Label_mE.Text = "_Profil- / Mitnehmer-Einzelmasse - mE:"
        Me.Label_mE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_LE
        '
        Me.Panel_LE.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_LE.Controls.Add(Me.CheckBox_LE)
        Me.Panel_LE.Controls.Add(Me.Label_Unit_LE)
        Me.Panel_LE.Controls.Add(Me.TextBox_LE)
        Me.Panel_LE.Controls.Add(Me.Label_LE)
        Me.Panel_LE.Location = New System.Drawing.Point(10, 109)
        Me.Panel_LE.Name = "Panel_LE"
        Me.Panel_LE.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LE.TabIndex = 84
        '
        'CheckBox_LE
        '
        Me.CheckBox_LE.AutoSize = True
        Me.CheckBox_LE.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_LE.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_LE.Name = "CheckBox_LE"
        Me.CheckBox_LE.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_LE.TabIndex = 6
        Me.CheckBox_LE.TabStop = False
        Me.CheckBox_LE.UseVisualStyleBackColor = False
        '
        'Label_Unit_LE
        '
        Me.Label_Unit_LE.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_LE.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LE.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_LE.Name = "Label_Unit_LE"
        Me.Label_Unit_LE.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_LE.TabIndex = 2
        Me.Label_Unit_LE.Text = "mm"
        Me.Label_Unit_LE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_LE
        '
        Me.TextBox_LE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_LE.ForeColor = System.Drawing.Color.Black
        Me.TextBox_LE.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_LE.MaxLength = 255
        Me.TextBox_LE.Name = "TextBox_LE"
        Me.TextBox_LE.ShortcutsEnabled = False
        Me.TextBox_LE.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_LE.TabIndex = 4
        Me.TextBox_LE.Text = "0"
        Me.TextBox_LE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_LE
        '
        Me.Label_LE.BackColor = System.Drawing.Color.Transparent
        Me.Label_LE.ForeColor = System.Drawing.Color.Black
        Me.Label_LE.Location = New System.Drawing.Point(5, 2)
        Me.Label_LE.Name = "Label_LE"
        Me.Label_LE.Size = New System.Drawing.Size(255, 18)
        Me.Label_LE.TabIndex = 0
        Me.Label_LE.Text = "_Profil- / Mitnehmer-Einzellänge - pl:"
        Me.Label_LE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_kgm
        '
        Me.Panel_kgm.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_kgm.Controls.Add(Me.CheckBox_kgm)
        Me.Panel_kgm.Controls.Add(Me.Label_Unit_kgm)
        Me.Panel_kgm.Controls.Add(Me.TextBox_kgm)
        Me.Panel_kgm.Controls.Add(Me.Label_kgm)
        Me.Panel_kgm.Location = New System.Drawing.Point(10, 86)
        Me.Panel_kgm.Name = "Panel_kgm"
        Me.Panel_kgm.Size = New System.Drawing.Size(400, 22)
        Me.Panel_kgm.TabIndex = 83
        '
        'CheckBox_kgm
        '
        Me.CheckBox_kgm.AutoSize = True
        Me.CheckBox_kgm.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_kgm.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_kgm.Name = "CheckBox_kgm"
        Me.CheckBox_kgm.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_kgm.TabIndex = 6
        Me.CheckBox_kgm.TabStop = False
        Me.CheckBox_kgm.UseVisualStyleBackColor = False
        '
        'Label_Unit_kgm
        '
        Me.Label_Unit_kgm.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_kgm.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_kgm.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_kgm.Name = "Label_Unit_kgm"
        Me.Label_Unit_kgm.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_kgm.TabIndex = 2
        Me.Label_Unit_kgm.Text = "kg/m"
        Me.Label_Unit_kgm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kgm
        '
        Me.TextBox_kgm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_kgm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_kgm.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_kgm.MaxLength = 255
        Me.TextBox_kgm.Name = "TextBox_kgm"
        Me.TextBox_kgm.ShortcutsEnabled = False
        Me.TextBox_kgm.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_kgm.TabIndex = 4
        Me.TextBox_kgm.Text = "0"
        Me.TextBox_kgm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kgm
        '
        Me.Label_kgm.BackColor = System.Drawing.Color.Transparent
        Me.Label_kgm.ForeColor = System.Drawing.Color.Black
        Me.Label_kgm.Location = New System.Drawing.Point(5, 2)
        Me.Label_kgm.Name = "Label_kgm"
        Me.Label_kgm.Size = New System.Drawing.Size(255, 18)
        Me.Label_kgm.TabIndex = 0
        Me.Label_kgm.Text = "_Längenbezogene Masse - m':"
        Me.Label_kgm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ProfPos
        '
        Me.Panel_ProfPos.BackgroundImage = My.Resources.Resources.input_cb_2x_400x45
        Me.Panel_ProfPos.Controls.Add(Me.picRunningSide)
        Me.Panel_ProfPos.Controls.Add(Me.picCarryingSide)
        Me.Panel_ProfPos.Controls.Add(Me.CheckBox_ProfPos)
        Me.Panel_ProfPos.Controls.Add(Me.RadioButton_P2)
        Me.Panel_ProfPos.Controls.Add(Me.RadioButton_P1)
        Me.Panel_ProfPos.Location = New System.Drawing.Point(10, 188)
        Me.Panel_ProfPos.Name = "Panel_ProfPos"
        Me.Panel_ProfPos.Size = New System.Drawing.Size(400, 45)
        Me.Panel_ProfPos.TabIndex = 82
        '
        'picRunningSide
        '
        Me.picRunningSide.BackColor = System.Drawing.Color.Transparent
        Me.picRunningSide.Image = My.Resources.Resources.belt_prof_running_side_16
        Me.picRunningSide.Location = New System.Drawing.Point(25, 26)
        Me.picRunningSide.Name = "picRunningSide"
        Me.picRunningSide.Size = New System.Drawing.Size(20, 16)
        Me.picRunningSide.TabIndex = 61
        Me.picRunningSide.TabStop = False
        '
        'picCarryingSide
        '
        Me.picCarryingSide.BackColor = System.Drawing.Color.Transparent
        Me.picCarryingSide.Image = My.Resources.Resources.belt_prof_carrying_side_16
        Me.picCarryingSide.Location = New System.Drawing.Point(25, 3)
        Me.picCarryingSide.Name = "picCarryingSide"
        Me.picCarryingSide.Size = New System.Drawing.Size(20, 16)
        Me.picCarryingSide.TabIndex = 60
        Me.picCarryingSide.TabStop = False
        '
        'CheckBox_ProfPos
        '
        Me.CheckBox_ProfPos.AutoSize = True
        Me.CheckBox_ProfPos.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_ProfPos.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_ProfPos.Name = "CheckBox_ProfPos"
        Me.CheckBox_ProfPos.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ProfPos.TabIndex = 8
        Me.CheckBox_ProfPos.TabStop = False
        Me.CheckBox_ProfPos.UseVisualStyleBackColor = False
        '
        'RadioButton_P2
        '
        Me.RadioButton_P2.AutoSize = True
        Me.RadioButton_P2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_P2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_P2.Location = New System.Drawing.Point(50, 26)
        Me.RadioButton_P2.Name = "RadioButton_P2"
        Me.RadioButton_P2.Size = New System.Drawing.Size(276, 17)
        Me.RadioButton_P2.TabIndex = 1
        Me.RadioButton_P2.Text = "_Positionierung auf der Laufseite des Transportgurtes"
        Me.RadioButton_P2.UseVisualStyleBackColor = False
        '
        'RadioButton_P1
        '
        Me.RadioButton_P1.AutoSize = True
        Me.RadioButton_P1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_P1.Checked = True
        Me.RadioButton_P1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_P1.Location = New System.Drawing.Point(50, 3)
        Me.RadioButton_P1.Name = "RadioButton_P1"
        Me.RadioButton_P1.Size = New System.Drawing.Size(277, 17)
        Me.RadioButton_P1.TabIndex = 0
        Me.RadioButton_P1.TabStop = True
        Me.RadioButton_P1.Text = "_Positionierung auf der Tragseite des Transportgurtes"
        Me.RadioButton_P1.UseVisualStyleBackColor = False
        '
        'Panel_ay
        '
        Me.Panel_ay.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_ay.Controls.Add(Me.PictureBox_Warning_ay)
        Me.Panel_ay.Controls.Add(Me.CheckBox_ay)
        Me.Panel_ay.Controls.Add(Me.Label_Result_ay)
        Me.Panel_ay.Controls.Add(Me.Label_Unit_ay)
        Me.Panel_ay.Controls.Add(Me.Label_ay)
        Me.Panel_ay.Location = New System.Drawing.Point(430, 53)
        Me.Panel_ay.Name = "Panel_ay"
        Me.Panel_ay.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ay.TabIndex = 65
        '
        'PictureBox_Warning_ay
        '
        Me.PictureBox_Warning_ay.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_ay.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_ay.Location = New System.Drawing.Point(380, 3)
        Me.PictureBox_Warning_ay.Name = "PictureBox_Warning_ay"
        Me.PictureBox_Warning_ay.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_ay.TabIndex = 41
        Me.PictureBox_Warning_ay.TabStop = False
        '
        'CheckBox_ay
        '
        Me.CheckBox_ay.AutoSize = True
        Me.CheckBox_ay.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_ay.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_ay.Name = "CheckBox_ay"
        Me.CheckBox_ay.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ay.TabIndex = 8
        Me.CheckBox_ay.TabStop = False
        Me.CheckBox_ay.UseVisualStyleBackColor = False
        '
        'Label_Result_ay
        '
        Me.Label_Result_ay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_ay.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_ay.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_ay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_ay.Location = New System.Drawing.Point(256, 0)
        Me.Label_Result_ay.Name = "Label_Result_ay"
        Me.Label_Result_ay.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_ay.TabIndex = 3
        Me.Label_Result_ay.Text = "0"
        Me.Label_Result_ay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_ay
        '
        Me.Label_Unit_ay.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_ay.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_ay.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_ay.Name = "Label_Unit_ay"
        Me.Label_Unit_ay.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_ay.TabIndex = 2
        Me.Label_Unit_ay.Text = "mm"
        Me.Label_Unit_ay.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ay
        '
        Me.Label_ay.BackColor = System.Drawing.Color.Transparent
        Me.Label_ay.ForeColor = System.Drawing.Color.Black
        Me.Label_ay.Location = New System.Drawing.Point(5, 2)
        Me.Label_ay.Name = "Label_ay"
        Me.Label_ay.Size = New System.Drawing.Size(255, 18)
        Me.Label_ay.TabIndex = 0
        Me.Label_ay.Text = "_Profilmittenabstände in Förderrichtung - ay:"
        Me.Label_ay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_LP_Pos
        '
        Me.Panel_GFX_LP_Pos.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_LP_Pos.BackgroundImage = My.Resources.Resources.profile_pos_lp_gfx_01
        Me.Panel_GFX_LP_Pos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_LP_Pos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_LP_Pos.Controls.Add(Me.Label_LP_e)
        Me.Panel_GFX_LP_Pos.Controls.Add(Me.Label_LP_w)
        Me.Panel_GFX_LP_Pos.Controls.Add(Me.Label_LP_wx)
        Me.Panel_GFX_LP_Pos.Controls.Add(Me.Label_LP_ax)
        Me.Panel_GFX_LP_Pos.Controls.Add(Me.Label_LP_B)
        Me.Panel_GFX_LP_Pos.Location = New System.Drawing.Point(338, 321)
        Me.Panel_GFX_LP_Pos.Name = "Panel_GFX_LP_Pos"
        Me.Panel_GFX_LP_Pos.Size = New System.Drawing.Size(247, 137)
        Me.Panel_GFX_LP_Pos.TabIndex = 94
        Me.Panel_GFX_LP_Pos.Visible = False
        '
        'Label_LP_e
        '
        Me.Label_LP_e.AutoSize = True
        Me.Label_LP_e.BackColor = System.Drawing.Color.Transparent
        Me.Label_LP_e.ForeColor = System.Drawing.Color.Black
        Me.Label_LP_e.Location = New System.Drawing.Point(31, 68)
        Me.Label_LP_e.Name = "Label_LP_e"
        Me.Label_LP_e.Size = New System.Drawing.Size(13, 13)
        Me.Label_LP_e.TabIndex = 14
        Me.Label_LP_e.Text = "e"
        '
        'Label_LP_w
        '
        Me.Label_LP_w.AutoSize = True
        Me.Label_LP_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_LP_w.ForeColor = System.Drawing.Color.Black
        Me.Label_LP_w.Location = New System.Drawing.Point(73, 44)
        Me.Label_LP_w.Name = "Label_LP_w"
        Me.Label_LP_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_LP_w.TabIndex = 13
        Me.Label_LP_w.Text = "w"
        '
        'Label_LP_wx
        '
        Me.Label_LP_wx.AutoSize = True
        Me.Label_LP_wx.BackColor = System.Drawing.Color.Transparent
        Me.Label_LP_wx.ForeColor = System.Drawing.Color.Black
        Me.Label_LP_wx.Location = New System.Drawing.Point(113, 68)
        Me.Label_LP_wx.Name = "Label_LP_wx"
        Me.Label_LP_wx.Size = New System.Drawing.Size(20, 13)
        Me.Label_LP_wx.TabIndex = 12
        Me.Label_LP_wx.Text = "wx"
        '
        'Label_LP_ax
        '
        Me.Label_LP_ax.AutoSize = True
        Me.Label_LP_ax.BackColor = System.Drawing.Color.Transparent
        Me.Label_LP_ax.ForeColor = System.Drawing.Color.Black
        Me.Label_LP_ax.Location = New System.Drawing.Point(114, 92)
        Me.Label_LP_ax.Name = "Label_LP_ax"
        Me.Label_LP_ax.Size = New System.Drawing.Size(18, 13)
        Me.Label_LP_ax.TabIndex = 11
        Me.Label_LP_ax.Text = "ax"
        '
        'Label_LP_B
        '
        Me.Label_LP_B.AutoSize = True
        Me.Label_LP_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_LP_B.ForeColor = System.Drawing.Color.Black
        Me.Label_LP_B.Location = New System.Drawing.Point(116, 116)
        Me.Label_LP_B.Name = "Label_LP_B"
        Me.Label_LP_B.Size = New System.Drawing.Size(14, 13)
        Me.Label_LP_B.TabIndex = 10
        Me.Label_LP_B.Text = "B"
        '
        'Panel_GFX_TP_Pos
        '
        Me.Panel_GFX_TP_Pos.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_TP_Pos.BackgroundImage = My.Resources.Resources.profile_pos_tp_gfx_01
        Me.Panel_GFX_TP_Pos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_TP_Pos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_ax)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_ay)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_w)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_wy)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_B)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_wx)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_e)
        Me.Panel_GFX_TP_Pos.Controls.Add(Me.Label_TP_pl)
        Me.Panel_GFX_TP_Pos.Location = New System.Drawing.Point(68, 315)
        Me.Panel_GFX_TP_Pos.Name = "Panel_GFX_TP_Pos"
        Me.Panel_GFX_TP_Pos.Size = New System.Drawing.Size(247, 137)
        Me.Panel_GFX_TP_Pos.TabIndex = 93
        Me.Panel_GFX_TP_Pos.Visible = False
        '
        'Label_TP_ax
        '
        Me.Label_TP_ax.AutoSize = True
        Me.Label_TP_ax.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_ax.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_ax.Location = New System.Drawing.Point(114, 35)
        Me.Label_TP_ax.Name = "Label_TP_ax"
        Me.Label_TP_ax.Size = New System.Drawing.Size(18, 13)
        Me.Label_TP_ax.TabIndex = 16
        Me.Label_TP_ax.Text = "ax"
        '
        'Label_TP_ay
        '
        Me.Label_TP_ay.AutoSize = True
        Me.Label_TP_ay.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_ay.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_ay.Location = New System.Drawing.Point(224, 38)
        Me.Label_TP_ay.Name = "Label_TP_ay"
        Me.Label_TP_ay.Size = New System.Drawing.Size(18, 13)
        Me.Label_TP_ay.TabIndex = 15
        Me.Label_TP_ay.Text = "ay"
        '
        'Label_TP_w
        '
        Me.Label_TP_w.AutoSize = True
        Me.Label_TP_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_w.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_w.Location = New System.Drawing.Point(6, 14)
        Me.Label_TP_w.Name = "Label_TP_w"
        Me.Label_TP_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_TP_w.TabIndex = 14
        Me.Label_TP_w.Text = "w"
        '
        'Label_TP_wy
        '
        Me.Label_TP_wy.AutoSize = True
        Me.Label_TP_wy.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_wy.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_wy.Location = New System.Drawing.Point(1, 38)
        Me.Label_TP_wy.Name = "Label_TP_wy"
        Me.Label_TP_wy.Size = New System.Drawing.Size(20, 13)
        Me.Label_TP_wy.TabIndex = 13
        Me.Label_TP_wy.Text = "wy"
        '
        'Label_TP_B
        '
        Me.Label_TP_B.AutoSize = True
        Me.Label_TP_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_B.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_B.Location = New System.Drawing.Point(116, 116)
        Me.Label_TP_B.Name = "Label_TP_B"
        Me.Label_TP_B.Size = New System.Drawing.Size(14, 13)
        Me.Label_TP_B.TabIndex = 12
        Me.Label_TP_B.Text = "B"
        '
        'Label_TP_wx
        '
        Me.Label_TP_wx.AutoSize = True
        Me.Label_TP_wx.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_wx.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_wx.Location = New System.Drawing.Point(113, 79)
        Me.Label_TP_wx.Name = "Label_TP_wx"
        Me.Label_TP_wx.Size = New System.Drawing.Size(20, 13)
        Me.Label_TP_wx.TabIndex = 11
        Me.Label_TP_wx.Text = "wx"
        '
        'Label_TP_e
        '
        Me.Label_TP_e.AutoSize = True
        Me.Label_TP_e.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_e.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_e.Location = New System.Drawing.Point(31, 79)
        Me.Label_TP_e.Name = "Label_TP_e"
        Me.Label_TP_e.Size = New System.Drawing.Size(13, 13)
        Me.Label_TP_e.TabIndex = 10
        Me.Label_TP_e.Text = "e"
        '
        'Label_TP_pl
        '
        Me.Label_TP_pl.AutoSize = True
        Me.Label_TP_pl.BackColor = System.Drawing.Color.Transparent
        Me.Label_TP_pl.ForeColor = System.Drawing.Color.Black
        Me.Label_TP_pl.Location = New System.Drawing.Point(61, 79)
        Me.Label_TP_pl.Name = "Label_TP_pl"
        Me.Label_TP_pl.Size = New System.Drawing.Size(15, 13)
        Me.Label_TP_pl.TabIndex = 9
        Me.Label_TP_pl.Text = "pl"
        '
        'Panel_GFX_04
        '
        Me.Panel_GFX_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_04.BackgroundImage = My.Resources.Resources.profile_gfx_04_140x135
        Me.Panel_GFX_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_t)
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_h)
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_w)
        Me.Panel_GFX_04.Location = New System.Drawing.Point(334, 17)
        Me.Panel_GFX_04.Name = "Panel_GFX_04"
        Me.Panel_GFX_04.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_04.TabIndex = 90
        Me.Panel_GFX_04.Visible = False
        '
        'Label_04_t
        '
        Me.Label_04_t.AutoSize = True
        Me.Label_04_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_t.ForeColor = System.Drawing.Color.Black
        Me.Label_04_t.Location = New System.Drawing.Point(90, 4)
        Me.Label_04_t.Name = "Label_04_t"
        Me.Label_04_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_04_t.TabIndex = 12
        Me.Label_04_t.Text = "t"
        '
        'Label_04_h
        '
        Me.Label_04_h.AutoSize = True
        Me.Label_04_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_h.ForeColor = System.Drawing.Color.Black
        Me.Label_04_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_04_h.Name = "Label_04_h"
        Me.Label_04_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_04_h.TabIndex = 11
        Me.Label_04_h.Text = "h"
        '
        'Label_04_w
        '
        Me.Label_04_w.AutoSize = True
        Me.Label_04_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_w.ForeColor = System.Drawing.Color.Black
        Me.Label_04_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_04_w.Name = "Label_04_w"
        Me.Label_04_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_04_w.TabIndex = 8
        Me.Label_04_w.Text = "w"
        '
        'Panel_GFX_05
        '
        Me.Panel_GFX_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_05.BackgroundImage = My.Resources.Resources.profile_gfx_05_140x135
        Me.Panel_GFX_05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_t)
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_h)
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_w)
        Me.Panel_GFX_05.Location = New System.Drawing.Point(497, 182)
        Me.Panel_GFX_05.Name = "Panel_GFX_05"
        Me.Panel_GFX_05.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_05.TabIndex = 91
        Me.Panel_GFX_05.Visible = False
        '
        'Label_05_t
        '
        Me.Label_05_t.AutoSize = True
        Me.Label_05_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_t.ForeColor = System.Drawing.Color.Black
        Me.Label_05_t.Location = New System.Drawing.Point(75, 4)
        Me.Label_05_t.Name = "Label_05_t"
        Me.Label_05_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_05_t.TabIndex = 12
        Me.Label_05_t.Text = "t"
        '
        'Label_05_h
        '
        Me.Label_05_h.AutoSize = True
        Me.Label_05_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_h.ForeColor = System.Drawing.Color.Black
        Me.Label_05_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_05_h.Name = "Label_05_h"
        Me.Label_05_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_05_h.TabIndex = 11
        Me.Label_05_h.Text = "h"
        '
        'Label_05_w
        '
        Me.Label_05_w.AutoSize = True
        Me.Label_05_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_w.ForeColor = System.Drawing.Color.Black
        Me.Label_05_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_05_w.Name = "Label_05_w"
        Me.Label_05_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_05_w.TabIndex = 8
        Me.Label_05_w.Text = "w"
        '
        'Panel_GFX_02
        '
        Me.Panel_GFX_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_02.BackgroundImage = My.Resources.Resources.profile_gfx_02_140x135
        Me.Panel_GFX_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_s)
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_h)
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_w)
        Me.Panel_GFX_02.Location = New System.Drawing.Point(524, 17)
        Me.Panel_GFX_02.Name = "Panel_GFX_02"
        Me.Panel_GFX_02.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_02.TabIndex = 88
        Me.Panel_GFX_02.Visible = False
        '
        'Label_02_s
        '
        Me.Label_02_s.AutoSize = True
        Me.Label_02_s.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_s.ForeColor = System.Drawing.Color.Black
        Me.Label_02_s.Location = New System.Drawing.Point(72, 31)
        Me.Label_02_s.Name = "Label_02_s"
        Me.Label_02_s.Size = New System.Drawing.Size(12, 13)
        Me.Label_02_s.TabIndex = 12
        Me.Label_02_s.Text = "s"
        '
        'Label_02_h
        '
        Me.Label_02_h.AutoSize = True
        Me.Label_02_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_h.ForeColor = System.Drawing.Color.Black
        Me.Label_02_h.Location = New System.Drawing.Point(16, 76)
        Me.Label_02_h.Name = "Label_02_h"
        Me.Label_02_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_02_h.TabIndex = 11
        Me.Label_02_h.Text = "h"
        '
        'Label_02_w
        '
        Me.Label_02_w.AutoSize = True
        Me.Label_02_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_w.ForeColor = System.Drawing.Color.Black
        Me.Label_02_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_02_w.Name = "Label_02_w"
        Me.Label_02_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_02_w.TabIndex = 8
        Me.Label_02_w.Text = "w"
        '
        'Panel_GFX_03
        '
        Me.Panel_GFX_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_03.BackgroundImage = My.Resources.Resources.profile_gfx_03_140x135
        Me.Panel_GFX_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_t)
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_h)
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_w)
        Me.Panel_GFX_03.Location = New System.Drawing.Point(412, 182)
        Me.Panel_GFX_03.Name = "Panel_GFX_03"
        Me.Panel_GFX_03.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_03.TabIndex = 89
        Me.Panel_GFX_03.Visible = False
        '
        'Label_03_t
        '
        Me.Label_03_t.AutoSize = True
        Me.Label_03_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_t.ForeColor = System.Drawing.Color.Black
        Me.Label_03_t.Location = New System.Drawing.Point(56, 5)
        Me.Label_03_t.Name = "Label_03_t"
        Me.Label_03_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_03_t.TabIndex = 12
        Me.Label_03_t.Text = "t"
        '
        'Label_03_h
        '
        Me.Label_03_h.AutoSize = True
        Me.Label_03_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_h.ForeColor = System.Drawing.Color.Black
        Me.Label_03_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_03_h.Name = "Label_03_h"
        Me.Label_03_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_03_h.TabIndex = 11
        Me.Label_03_h.Text = "h"
        '
        'Label_03_w
        '
        Me.Label_03_w.AutoSize = True
        Me.Label_03_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_w.ForeColor = System.Drawing.Color.Black
        Me.Label_03_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_03_w.Name = "Label_03_w"
        Me.Label_03_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_03_w.TabIndex = 8
        Me.Label_03_w.Text = "w"
        '
        'Panel_GFX_01
        '
        Me.Panel_GFX_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_01.BackgroundImage = My.Resources.Resources.profile_gfx_01_140x135
        Me.Panel_GFX_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_01.Controls.Add(Me.Label_01_h)
        Me.Panel_GFX_01.Controls.Add(Me.Label_01_w)
        Me.Panel_GFX_01.Location = New System.Drawing.Point(430, 40)
        Me.Panel_GFX_01.Name = "Panel_GFX_01"
        Me.Panel_GFX_01.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_01.TabIndex = 87
        Me.Panel_GFX_01.Visible = False
        '
        'Label_01_h
        '
        Me.Label_01_h.AutoSize = True
        Me.Label_01_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_01_h.ForeColor = System.Drawing.Color.Black
        Me.Label_01_h.Location = New System.Drawing.Point(5, 83)
        Me.Label_01_h.Name = "Label_01_h"
        Me.Label_01_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_01_h.TabIndex = 11
        Me.Label_01_h.Text = "h"
        '
        'Label_01_w
        '
        Me.Label_01_w.AutoSize = True
        Me.Label_01_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_01_w.ForeColor = System.Drawing.Color.Black
        Me.Label_01_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_01_w.Name = "Label_01_w"
        Me.Label_01_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_01_w.TabIndex = 8
        Me.Label_01_w.Text = "w"
        '
        'Panel_GFX_06
        '
        Me.Panel_GFX_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_06.BackgroundImage = My.Resources.Resources.profile_gfx_06_140x135
        Me.Panel_GFX_06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_h)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_t)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_p)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_w)
        Me.Panel_GFX_06.Location = New System.Drawing.Point(688, 40)
        Me.Panel_GFX_06.Name = "Panel_GFX_06"
        Me.Panel_GFX_06.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_06.TabIndex = 86
        Me.Panel_GFX_06.Visible = False
        '
        'Label_06_h
        '
        Me.Label_06_h.AutoSize = True
        Me.Label_06_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_h.ForeColor = System.Drawing.Color.Black
        Me.Label_06_h.Location = New System.Drawing.Point(8, 78)
        Me.Label_06_h.Name = "Label_06_h"
        Me.Label_06_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_06_h.TabIndex = 11
        Me.Label_06_h.Text = "h"
        '
        'Label_06_t
        '
        Me.Label_06_t.AutoSize = True
        Me.Label_06_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_t.ForeColor = System.Drawing.Color.Black
        Me.Label_06_t.Location = New System.Drawing.Point(12, 36)
        Me.Label_06_t.Name = "Label_06_t"
        Me.Label_06_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_06_t.TabIndex = 10
        Me.Label_06_t.Text = "t"
        '
        'Label_06_p
        '
        Me.Label_06_p.AutoSize = True
        Me.Label_06_p.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_p.ForeColor = System.Drawing.Color.Black
        Me.Label_06_p.Location = New System.Drawing.Point(50, 12)
        Me.Label_06_p.Name = "Label_06_p"
        Me.Label_06_p.Size = New System.Drawing.Size(13, 13)
        Me.Label_06_p.TabIndex = 9
        Me.Label_06_p.Text = "p"
        '
        'Label_06_w
        '
        Me.Label_06_w.AutoSize = True
        Me.Label_06_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_w.ForeColor = System.Drawing.Color.Black
        Me.Label_06_w.Location = New System.Drawing.Point(18, 109)
        Me.Label_06_w.Name = "Label_06_w"
        Me.Label_06_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_06_w.TabIndex = 8
        Me.Label_06_w.Text = "w"
        '
        'Panel_d2min
        '
        Me.Panel_d2min.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_d2min.Controls.Add(Me.CheckBox_d2min)
        Me.Panel_d2min.Controls.Add(Me.Label_Unit_d2min)
        Me.Panel_d2min.Controls.Add(Me.TextBox_d2min)
        Me.Panel_d2min.Controls.Add(Me.Label_d2min)
        Me.Panel_d2min.Location = New System.Drawing.Point(10, 290)
        Me.Panel_d2min.Name = "Panel_d2min"
        Me.Panel_d2min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_d2min.TabIndex = 85
        '
        'CheckBox_d2min
        '
        Me.CheckBox_d2min.AutoSize = True
        Me.CheckBox_d2min.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_d2min.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_d2min.Name = "CheckBox_d2min"
        Me.CheckBox_d2min.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_d2min.TabIndex = 7
        Me.CheckBox_d2min.TabStop = False
        Me.CheckBox_d2min.UseVisualStyleBackColor = False
        '
        'Label_Unit_d2min
        '
        Me.Label_Unit_d2min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_d2min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_d2min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_d2min.Name = "Label_Unit_d2min"
        Me.Label_Unit_d2min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_d2min.TabIndex = 2
        Me.Label_Unit_d2min.Text = "mm"
        Me.Label_Unit_d2min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_d2min
        '
        Me.TextBox_d2min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_d2min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_d2min.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_d2min.MaxLength = 255
        Me.TextBox_d2min.Name = "TextBox_d2min"
        Me.TextBox_d2min.ShortcutsEnabled = False
        Me.TextBox_d2min.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_d2min.TabIndex = 4
        Me.TextBox_d2min.Text = "0"
        Me.TextBox_d2min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_d2min
        '
        Me.Label_d2min.BackColor = System.Drawing.Color.Transparent
        Me.Label_d2min.ForeColor = System.Drawing.Color.Black
        Me.Label_d2min.Location = New System.Drawing.Point(5, 2)
        Me.Label_d2min.Name = "Label_d2min"
        Me.Label_d2min.Size = New System.Drawing.Size(255, 18)
        Me.Label_d2min.TabIndex = 0
        Me.Label_d2min.Text = "_Mindesttrommeldurchm. Rückbiegung - d2 min:"
        Me.Label_d2min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_P
        '
        Me.Panel_P.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_P.Controls.Add(Me.CheckBox_P)
        Me.Panel_P.Controls.Add(Me.Label_Unit_P)
        Me.Panel_P.Controls.Add(Me.TextBox_P)
        Me.Panel_P.Controls.Add(Me.Label_P)
        Me.Panel_P.Location = New System.Drawing.Point(430, 280)
        Me.Panel_P.Name = "Panel_P"
        Me.Panel_P.Size = New System.Drawing.Size(400, 22)
        Me.Panel_P.TabIndex = 84
        '
        'CheckBox_P
        '
        Me.CheckBox_P.AutoSize = True
        Me.CheckBox_P.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_P.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_P.Name = "CheckBox_P"
        Me.CheckBox_P.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_P.TabIndex = 7
        Me.CheckBox_P.TabStop = False
        Me.CheckBox_P.UseVisualStyleBackColor = False
        '
        'Label_Unit_P
        '
        Me.Label_Unit_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_P.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_P.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_P.Name = "Label_Unit_P"
        Me.Label_Unit_P.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_P.TabIndex = 2
        Me.Label_Unit_P.Text = "mm"
        Me.Label_Unit_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_P
        '
        Me.TextBox_P.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_P.ForeColor = System.Drawing.Color.Black
        Me.TextBox_P.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_P.MaxLength = 255
        Me.TextBox_P.Name = "TextBox_P"
        Me.TextBox_P.ShortcutsEnabled = False
        Me.TextBox_P.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_P.TabIndex = 4
        Me.TextBox_P.Text = "0"
        Me.TextBox_P.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_P
        '
        Me.Label_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_P.ForeColor = System.Drawing.Color.Black
        Me.Label_P.Location = New System.Drawing.Point(5, 2)
        Me.Label_P.Name = "Label_P"
        Me.Label_P.Size = New System.Drawing.Size(255, 18)
        Me.Label_P.TabIndex = 0
        Me.Label_P.Text = "_Amplitude / Teilung - p:"
        Me.Label_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_T
        '
        Me.Panel_T.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_T.Controls.Add(Me.CheckBox_T)
        Me.Panel_T.Controls.Add(Me.Label_Unit_T)
        Me.Panel_T.Controls.Add(Me.TextBox_T)
        Me.Panel_T.Controls.Add(Me.Label_T)
        Me.Panel_T.Location = New System.Drawing.Point(430, 257)
        Me.Panel_T.Name = "Panel_T"
        Me.Panel_T.Size = New System.Drawing.Size(400, 22)
        Me.Panel_T.TabIndex = 83
        '
        'CheckBox_T
        '
        Me.CheckBox_T.AutoSize = True
        Me.CheckBox_T.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_T.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_T.Name = "CheckBox_T"
        Me.CheckBox_T.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_T.TabIndex = 7
        Me.CheckBox_T.TabStop = False
        Me.CheckBox_T.UseVisualStyleBackColor = False
        '
        'Label_Unit_T
        '
        Me.Label_Unit_T.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_T.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_T.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_T.Name = "Label_Unit_T"
        Me.Label_Unit_T.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_T.TabIndex = 2
        Me.Label_Unit_T.Text = "mm"
        Me.Label_Unit_T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_T
        '
        Me.TextBox_T.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_T.ForeColor = System.Drawing.Color.Black
        Me.TextBox_T.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_T.MaxLength = 255
        Me.TextBox_T.Name = "TextBox_T"
        Me.TextBox_T.ShortcutsEnabled = False
        Me.TextBox_T.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_T.TabIndex = 4
        Me.TextBox_T.Text = "0"
        Me.TextBox_T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_T
        '
        Me.Label_T.BackColor = System.Drawing.Color.Transparent
        Me.Label_T.ForeColor = System.Drawing.Color.Black
        Me.Label_T.Location = New System.Drawing.Point(5, 2)
        Me.Label_T.Name = "Label_T"
        Me.Label_T.Size = New System.Drawing.Size(255, 18)
        Me.Label_T.TabIndex = 0
        Me.Label_T.Text = "_Stegdicke - t:"
        Me.Label_T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_S
        '
        Me.Panel_S.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_S.Controls.Add(Me.CheckBox_S)
        Me.Panel_S.Controls.Add(Me.Label_Unit_S)
        Me.Panel_S.Controls.Add(Me.TextBox_S)
        Me.Panel_S.Controls.Add(Me.Label_S)
        Me.Panel_S.Location = New System.Drawing.Point(430, 234)
        Me.Panel_S.Name = "Panel_S"
        Me.Panel_S.Size = New System.Drawing.Size(400, 22)
        Me.Panel_S.TabIndex = 82
        '
        'CheckBox_S
        '
        Me.CheckBox_S.AutoSize = True
        Me.CheckBox_S.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_S.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_S.Name = "CheckBox_S"
        Me.CheckBox_S.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_S.TabIndex = 7
        Me.CheckBox_S.TabStop = False
        Me.CheckBox_S.UseVisualStyleBackColor = False
        '
        'Label_Unit_S
        '
        Me.Label_Unit_S.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_S.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_S.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_S.Name = "Label_Unit_S"
        Me.Label_Unit_S.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_S.TabIndex = 2
        Me.Label_Unit_S.Text = "mm"
        Me.Label_Unit_S.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_S
        '
        Me.TextBox_S.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_S.ForeColor = System.Drawing.Color.Black
        Me.TextBox_S.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_S.MaxLength = 255
        Me.TextBox_S.Name = "TextBox_S"
        Me.TextBox_S.ShortcutsEnabled = False
        Me.TextBox_S.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_S.TabIndex = 4
        Me.TextBox_S.Text = "0"
        Me.TextBox_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_S
        '
        Me.Label_S.BackColor = System.Drawing.Color.Transparent
        Me.Label_S.ForeColor = System.Drawing.Color.Black
        Me.Label_S.Location = New System.Drawing.Point(5, 2)
        Me.Label_S.Name = "Label_S"
        Me.Label_S.Size = New System.Drawing.Size(255, 18)
        Me.Label_S.TabIndex = 0
        Me.Label_S.Text = "_Keilbreite - s:"
        Me.Label_S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ProfileType
        '
        Me.Panel_ProfileType.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_ProfileType.Controls.Add(Me.CheckBox_Type)
        Me.Panel_ProfileType.Controls.Add(Me.Button_Combo_ProfilType)
        Me.Panel_ProfileType.Controls.Add(Me.picProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.Label_Combo_ProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.ComboBox_ProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.Label_ProfileType)
        Me.Panel_ProfileType.Location = New System.Drawing.Point(10, 132)
        Me.Panel_ProfileType.Name = "Panel_ProfileType"
        Me.Panel_ProfileType.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ProfileType.TabIndex = 80
        '
        'CheckBox_Type
        '
        Me.CheckBox_Type.AutoSize = True
        Me.CheckBox_Type.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Type.Checked = True
        Me.CheckBox_Type.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Type.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Type.Name = "CheckBox_Type"
        Me.CheckBox_Type.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Type.TabIndex = 24
        Me.CheckBox_Type.TabStop = False
        Me.CheckBox_Type.UseVisualStyleBackColor = False
        '
        'Button_Combo_ProfilType
        '
        Me.Button_Combo_ProfilType.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_ProfilType.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_ProfilType.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_ProfilType.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_ProfilType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_ProfilType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_ProfilType.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_ProfilType.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_ProfilType.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_ProfilType.Name = "Button_Combo_ProfilType"
        Me.Button_Combo_ProfilType.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_ProfilType.TabIndex = 23
        Me.Button_Combo_ProfilType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_ProfilType.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_ProfilType.UseVisualStyleBackColor = False
        '
        'picProfileType
        '
        Me.picProfileType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picProfileType.Image = My.Resources.Resources.profile_03_16
        Me.picProfileType.Location = New System.Drawing.Point(123, 3)
        Me.picProfileType.Name = "picProfileType"
        Me.picProfileType.Size = New System.Drawing.Size(16, 16)
        Me.picProfileType.TabIndex = 22
        Me.picProfileType.TabStop = False
        '
        'Label_Combo_ProfileType
        '
        Me.Label_Combo_ProfileType.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_ProfileType.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_ProfileType.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Combo_ProfileType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Combo_ProfileType.Location = New System.Drawing.Point(118, 0)
        Me.Label_Combo_ProfileType.Name = "Label_Combo_ProfileType"
        Me.Label_Combo_ProfileType.Size = New System.Drawing.Size(264, 22)
        Me.Label_Combo_ProfileType.TabIndex = 11
        Me.Label_Combo_ProfileType.Text = "          -"
        Me.Label_Combo_ProfileType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_ProfileType
        '
        Me.ComboBox_ProfileType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_ProfileType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_ProfileType.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_ProfileType.FormattingEnabled = True
        Me.ComboBox_ProfileType.ItemHeight = 18
        Me.ComboBox_ProfileType.Location = New System.Drawing.Point(120, 0)
        Me.ComboBox_ProfileType.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_ProfileType.Name = "ComboBox_ProfileType"
        Me.ComboBox_ProfileType.Size = New System.Drawing.Size(279, 24)
        Me.ComboBox_ProfileType.TabIndex = 3
        '
        'Label_ProfileType
        '
        Me.Label_ProfileType.BackColor = System.Drawing.Color.Transparent
        Me.Label_ProfileType.ForeColor = System.Drawing.Color.Black
        Me.Label_ProfileType.Location = New System.Drawing.Point(5, 2)
        Me.Label_ProfileType.Name = "Label_ProfileType"
        Me.Label_ProfileType.Size = New System.Drawing.Size(115, 18)
        Me.Label_ProfileType.TabIndex = 0
        Me.Label_ProfileType.Text = "_Typ / Ausführung:"
        Me.Label_ProfileType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Color
        '
        Me.Panel_Color.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Color.Controls.Add(Me.CheckBox_Color)
        Me.Panel_Color.Controls.Add(Me.Button_Combo_Color)
        Me.Panel_Color.Controls.Add(Me.picColor)
        Me.Panel_Color.Controls.Add(Me.Label_Combo_Color)
        Me.Panel_Color.Controls.Add(Me.ComboBox_Color)
        Me.Panel_Color.Controls.Add(Me.Label_Color)
        Me.Panel_Color.Location = New System.Drawing.Point(10, 155)
        Me.Panel_Color.Name = "Panel_Color"
        Me.Panel_Color.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Color.TabIndex = 79
        '
        'CheckBox_Color
        '
        Me.CheckBox_Color.AutoSize = True
        Me.CheckBox_Color.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Color.Checked = True
        Me.CheckBox_Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Color.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Color.Name = "CheckBox_Color"
        Me.CheckBox_Color.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Color.TabIndex = 25
        Me.CheckBox_Color.TabStop = False
        Me.CheckBox_Color.UseVisualStyleBackColor = False
        '
        'Button_Combo_Color
        '
        Me.Button_Combo_Color.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Color.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Color.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Color.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Color.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Color.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Color.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Color.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Color.Name = "Button_Combo_Color"
        Me.Button_Combo_Color.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Color.TabIndex = 24
        Me.Button_Combo_Color.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Color.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Color.UseVisualStyleBackColor = False
        '
        'picColor
        '
        Me.picColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picColor.Image = My.Resources.Resources.color_red_16
        Me.picColor.Location = New System.Drawing.Point(261, 5)
        Me.picColor.Name = "picColor"
        Me.picColor.Size = New System.Drawing.Size(20, 12)
        Me.picColor.TabIndex = 22
        Me.picColor.TabStop = False
        '
        'Label_Combo_Color
        '
        Me.Label_Combo_Color.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_Color.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_Color.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Combo_Color.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Combo_Color.Location = New System.Drawing.Point(256, 0)
        Me.Label_Combo_Color.Name = "Label_Combo_Color"
        Me.Label_Combo_Color.Size = New System.Drawing.Size(126, 22)
        Me.Label_Combo_Color.TabIndex = 11
        Me.Label_Combo_Color.Text = "          -"
        Me.Label_Combo_Color.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Color
        '
        Me.ComboBox_Color.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Color.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Color.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Color.FormattingEnabled = True
        Me.ComboBox_Color.Location = New System.Drawing.Point(258, 0)
        Me.ComboBox_Color.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_Color.Name = "ComboBox_Color"
        Me.ComboBox_Color.Size = New System.Drawing.Size(141, 21)
        Me.ComboBox_Color.TabIndex = 3
        '
        'Label_Color
        '
        Me.Label_Color.BackColor = System.Drawing.Color.Transparent
        Me.Label_Color.ForeColor = System.Drawing.Color.Black
        Me.Label_Color.Location = New System.Drawing.Point(5, 2)
        Me.Label_Color.Name = "Label_Color"
        Me.Label_Color.Size = New System.Drawing.Size(255, 18)
        Me.Label_Color.TabIndex = 0
        Me.Label_Color.Text = "_Farbe:"
        Me.Label_Color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_RAmin
        '
        Me.Panel_RAmin.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_RAmin.Controls.Add(Me.CheckBox_e_min)
        Me.Panel_RAmin.Controls.Add(Me.Label_Unit_RAmin)
        Me.Panel_RAmin.Controls.Add(Me.TextBox_RAmin)
        Me.Panel_RAmin.Controls.Add(Me.Label_RAmin)
        Me.Panel_RAmin.Location = New System.Drawing.Point(10, 188)
        Me.Panel_RAmin.Name = "Panel_RAmin"
        Me.Panel_RAmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RAmin.TabIndex = 65
        '
        'CheckBox_e_min
        '
        Me.CheckBox_e_min.AutoSize = True
        Me.CheckBox_e_min.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_e_min.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_e_min.Name = "CheckBox_e_min"
        Me.CheckBox_e_min.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_e_min.TabIndex = 6
        Me.CheckBox_e_min.TabStop = False
        Me.CheckBox_e_min.UseVisualStyleBackColor = False
        '
        'Label_Unit_RAmin
        '
        Me.Label_Unit_RAmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_RAmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_RAmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_RAmin.Name = "Label_Unit_RAmin"
        Me.Label_Unit_RAmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_RAmin.TabIndex = 2
        Me.Label_Unit_RAmin.Text = "mm"
        Me.Label_Unit_RAmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_RAmin
        '
        Me.TextBox_RAmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_RAmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_RAmin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_RAmin.MaxLength = 255
        Me.TextBox_RAmin.Name = "TextBox_RAmin"
        Me.TextBox_RAmin.ShortcutsEnabled = False
        Me.TextBox_RAmin.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_RAmin.TabIndex = 4
        Me.TextBox_RAmin.Text = "0"
        Me.TextBox_RAmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_RAmin
        '
        Me.Label_RAmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_RAmin.ForeColor = System.Drawing.Color.Black
        Me.Label_RAmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_RAmin.Name = "Label_RAmin"
        Me.Label_RAmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_RAmin.TabIndex = 0
        Me.Label_RAmin.Text = "_Mindest-Randabstand (Profil zu Gurt) - e min:"
        Me.Label_RAmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_H
        '
        Me.Panel_H.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_H.Controls.Add(Me.CheckBox_H)
        Me.Panel_H.Controls.Add(Me.Label_Unit_H)
        Me.Panel_H.Controls.Add(Me.TextBox_H)
        Me.Panel_H.Controls.Add(Me.Label_H)
        Me.Panel_H.Location = New System.Drawing.Point(430, 211)
        Me.Panel_H.Name = "Panel_H"
        Me.Panel_H.Size = New System.Drawing.Size(400, 22)
        Me.Panel_H.TabIndex = 64
        '
        'CheckBox_H
        '
        Me.CheckBox_H.AutoSize = True
        Me.CheckBox_H.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_H.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_H.Name = "CheckBox_H"
        Me.CheckBox_H.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_H.TabIndex = 6
        Me.CheckBox_H.TabStop = False
        Me.CheckBox_H.UseVisualStyleBackColor = False
        '
        'Label_Unit_H
        '
        Me.Label_Unit_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_H.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_H.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_H.Name = "Label_Unit_H"
        Me.Label_Unit_H.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_H.TabIndex = 2
        Me.Label_Unit_H.Text = "mm"
        Me.Label_Unit_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_H
        '
        Me.TextBox_H.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_H.ForeColor = System.Drawing.Color.Black
        Me.TextBox_H.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_H.MaxLength = 255
        Me.TextBox_H.Name = "TextBox_H"
        Me.TextBox_H.ShortcutsEnabled = False
        Me.TextBox_H.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_H.TabIndex = 4
        Me.TextBox_H.Text = "0"
        Me.TextBox_H.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_H
        '
        Me.Label_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_H.ForeColor = System.Drawing.Color.Black
        Me.Label_H.Location = New System.Drawing.Point(5, 2)
        Me.Label_H.Name = "Label_H"
        Me.Label_H.Size = New System.Drawing.Size(255, 18)
        Me.Label_H.TabIndex = 0
        Me.Label_H.Text = "_Profil-Höhe - h:"
        Me.Label_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_B
        '
        Me.Panel_B.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_B.Controls.Add(Me.CheckBox_w)
        Me.Panel_B.Controls.Add(Me.Label_Unit_B)
        Me.Panel_B.Controls.Add(Me.TextBox_B)
        Me.Panel_B.Controls.Add(Me.Label_B)
        Me.Panel_B.Location = New System.Drawing.Point(430, 188)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(400, 22)
        Me.Panel_B.TabIndex = 63
        '
        'CheckBox_w
        '
        Me.CheckBox_w.AutoSize = True
        Me.CheckBox_w.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_w.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_w.Name = "CheckBox_w"
        Me.CheckBox_w.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_w.TabIndex = 6
        Me.CheckBox_w.TabStop = False
        Me.CheckBox_w.UseVisualStyleBackColor = False
        '
        'Label_Unit_B
        '
        Me.Label_Unit_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_B.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_B.Name = "Label_Unit_B"
        Me.Label_Unit_B.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_B.TabIndex = 2
        Me.Label_Unit_B.Text = "mm"
        Me.Label_Unit_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_B
        '
        Me.TextBox_B.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_B.ForeColor = System.Drawing.Color.Black
        Me.TextBox_B.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_B.MaxLength = 255
        Me.TextBox_B.Name = "TextBox_B"
        Me.TextBox_B.ShortcutsEnabled = False
        Me.TextBox_B.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_B.TabIndex = 4
        Me.TextBox_B.Text = "0"
        Me.TextBox_B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_B
        '
        Me.Label_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_B.ForeColor = System.Drawing.Color.Black
        Me.Label_B.Location = New System.Drawing.Point(5, 2)
        Me.Label_B.Name = "Label_B"
        Me.Label_B.Size = New System.Drawing.Size(255, 18)
        Me.Label_B.TabIndex = 0
        Me.Label_B.Text = "_Profil-Breite - w:"
        Me.Label_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Halal
        '
        Me.Panel_Halal.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Halal.Controls.Add(Me.CheckBox_DGV_Halal)
        Me.Panel_Halal.Controls.Add(Me.CheckBox_Halal)
        Me.Panel_Halal.Location = New System.Drawing.Point(10, 369)
        Me.Panel_Halal.Name = "Panel_Halal"
        Me.Panel_Halal.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Halal.TabIndex = 61
        '
        'CheckBox_DGV_Halal
        '
        Me.CheckBox_DGV_Halal.AutoSize = True
        Me.CheckBox_DGV_Halal.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DGV_Halal.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_DGV_Halal.Name = "CheckBox_DGV_Halal"
        Me.CheckBox_DGV_Halal.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_DGV_Halal.TabIndex = 31
        Me.CheckBox_DGV_Halal.TabStop = False
        Me.CheckBox_DGV_Halal.UseVisualStyleBackColor = False
        '
        'CheckBox_Halal
        '
        Me.CheckBox_Halal.AutoSize = True
        Me.CheckBox_Halal.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Halal.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Halal.Location = New System.Drawing.Point(25, 4)
        Me.CheckBox_Halal.Name = "CheckBox_Halal"
        Me.CheckBox_Halal.Size = New System.Drawing.Size(236, 17)
        Me.CheckBox_Halal.TabIndex = 30
        Me.CheckBox_Halal.Text = "_Lebensmitteltauglich gemäß Halal-Richtlinie"
        Me.CheckBox_Halal.UseVisualStyleBackColor = False
        '
        'Panel_FDA
        '
        Me.Panel_FDA.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FDA.Controls.Add(Me.CheckBox_DGV_FDA)
        Me.Panel_FDA.Controls.Add(Me.CheckBox_FDA)
        Me.Panel_FDA.Location = New System.Drawing.Point(10, 346)
        Me.Panel_FDA.Name = "Panel_FDA"
        Me.Panel_FDA.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FDA.TabIndex = 60
        '
        'CheckBox_DGV_FDA
        '
        Me.CheckBox_DGV_FDA.AutoSize = True
        Me.CheckBox_DGV_FDA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DGV_FDA.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_DGV_FDA.Name = "CheckBox_DGV_FDA"
        Me.CheckBox_DGV_FDA.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_DGV_FDA.TabIndex = 30
        Me.CheckBox_DGV_FDA.TabStop = False
        Me.CheckBox_DGV_FDA.UseVisualStyleBackColor = False
        '
        'CheckBox_FDA
        '
        Me.CheckBox_FDA.AutoSize = True
        Me.CheckBox_FDA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FDA.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_FDA.Location = New System.Drawing.Point(25, 4)
        Me.CheckBox_FDA.Name = "CheckBox_FDA"
        Me.CheckBox_FDA.Size = New System.Drawing.Size(233, 17)
        Me.CheckBox_FDA.TabIndex = 29
        Me.CheckBox_FDA.Text = "_Lebensmitteltauglich gemäß FDA-Richtlinie"
        Me.CheckBox_FDA.UseVisualStyleBackColor = False
        '
        'Panel_EC
        '
        Me.Panel_EC.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_EC.Controls.Add(Me.CheckBox_DGV_EC)
        Me.Panel_EC.Controls.Add(Me.CheckBox_EC)
        Me.Panel_EC.Location = New System.Drawing.Point(10, 323)
        Me.Panel_EC.Name = "Panel_EC"
        Me.Panel_EC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_EC.TabIndex = 59
        '
        'CheckBox_DGV_EC
        '
        Me.CheckBox_DGV_EC.AutoSize = True
        Me.CheckBox_DGV_EC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_DGV_EC.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_DGV_EC.Name = "CheckBox_DGV_EC"
        Me.CheckBox_DGV_EC.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_DGV_EC.TabIndex = 29
        Me.CheckBox_DGV_EC.TabStop = False
        Me.CheckBox_DGV_EC.UseVisualStyleBackColor = False
        '
        'CheckBox_EC
        '
        Me.CheckBox_EC.AutoSize = True
        Me.CheckBox_EC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_EC.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_EC.Location = New System.Drawing.Point(25, 4)
        Me.CheckBox_EC.Name = "CheckBox_EC"
        Me.CheckBox_EC.Size = New System.Drawing.Size(226, 17)
        Me.CheckBox_EC.TabIndex = 28
        Me.CheckBox_EC.Text = "_Lebensmitteltauglich gemäß EC-Richtlinie"
        Me.CheckBox_EC.UseVisualStyleBackColor = False
        '
        'Panel_General_10
        '
        Me.Panel_General_10.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_General_10.Controls.Add(Me.CheckBox_Tmax)
        Me.Panel_General_10.Controls.Add(Me.Label_Unit_Tmax)
        Me.Panel_General_10.Controls.Add(Me.TextBox_Tmax)
        Me.Panel_General_10.Controls.Add(Me.Label_Tmax)
        Me.Panel_General_10.Location = New System.Drawing.Point(430, 369)
        Me.Panel_General_10.Name = "Panel_General_10"
        Me.Panel_General_10.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_10.TabIndex = 58
        '
        'CheckBox_Tmax
        '
        Me.CheckBox_Tmax.AutoSize = True
        Me.CheckBox_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Tmax.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Tmax.Name = "CheckBox_Tmax"
        Me.CheckBox_Tmax.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Tmax.TabIndex = 11
        Me.CheckBox_Tmax.TabStop = False
        Me.CheckBox_Tmax.UseVisualStyleBackColor = False
        '
        'Label_Unit_Tmax
        '
        Me.Label_Unit_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmax.Name = "Label_Unit_Tmax"
        Me.Label_Unit_Tmax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmax.TabIndex = 2
        Me.Label_Unit_Tmax.Text = "°C"
        Me.Label_Unit_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Tmax
        '
        Me.TextBox_Tmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmax.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Tmax.MaxLength = 255
        Me.TextBox_Tmax.Name = "TextBox_Tmax"
        Me.TextBox_Tmax.ShortcutsEnabled = False
        Me.TextBox_Tmax.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Tmax.TabIndex = 10
        Me.TextBox_Tmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Tmax
        '
        Me.Label_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmax.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmax.Name = "Label_Tmax"
        Me.Label_Tmax.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmax.TabIndex = 0
        Me.Label_Tmax.Text = "_Maximale Betriebstemperatur - Tmax:"
        Me.Label_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_9
        '
        Me.Panel_General_9.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_General_9.Controls.Add(Me.CheckBox_Tmin)
        Me.Panel_General_9.Controls.Add(Me.Label_Unit_Tmin)
        Me.Panel_General_9.Controls.Add(Me.TextBox_Tmin)
        Me.Panel_General_9.Controls.Add(Me.Label_Tmin)
        Me.Panel_General_9.Location = New System.Drawing.Point(430, 346)
        Me.Panel_General_9.Name = "Panel_General_9"
        Me.Panel_General_9.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_9.TabIndex = 57
        '
        'CheckBox_Tmin
        '
        Me.CheckBox_Tmin.AutoSize = True
        Me.CheckBox_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Tmin.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Tmin.Name = "CheckBox_Tmin"
        Me.CheckBox_Tmin.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Tmin.TabIndex = 10
        Me.CheckBox_Tmin.TabStop = False
        Me.CheckBox_Tmin.UseVisualStyleBackColor = False
        '
        'Label_Unit_Tmin
        '
        Me.Label_Unit_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmin.Name = "Label_Unit_Tmin"
        Me.Label_Unit_Tmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmin.TabIndex = 2
        Me.Label_Unit_Tmin.Text = "°C"
        Me.Label_Unit_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Tmin
        '
        Me.TextBox_Tmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Tmin.MaxLength = 255
        Me.TextBox_Tmin.Name = "TextBox_Tmin"
        Me.TextBox_Tmin.ShortcutsEnabled = False
        Me.TextBox_Tmin.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Tmin.TabIndex = 9
        Me.TextBox_Tmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Tmin
        '
        Me.Label_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmin.Name = "Label_Tmin"
        Me.Label_Tmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmin.TabIndex = 0
        Me.Label_Tmin.Text = "_Minimale Betriebstemperatur - Tmin:"
        Me.Label_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_DB_Disconnect
        '
        Me.Button_DB_Disconnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_DB_Disconnect.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_DB_Disconnect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_DB_Disconnect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_DB_Disconnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DB_Disconnect.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DB_Disconnect.ForeColor = System.Drawing.Color.Black
        Me.Button_DB_Disconnect.Image = My.Resources.Resources.disconnect_database_32
        Me.Button_DB_Disconnect.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_DB_Disconnect.Location = New System.Drawing.Point(108, 4)
        Me.Button_DB_Disconnect.Name = "Button_DB_Disconnect"
        Me.Button_DB_Disconnect.Size = New System.Drawing.Size(82, 56)
        Me.Button_DB_Disconnect.TabIndex = 3
        Me.Button_DB_Disconnect.TabStop = False
        Me.Button_DB_Disconnect.Text = "_Trennen"
        Me.Button_DB_Disconnect.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_DB_Disconnect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_DB_Disconnect.UseVisualStyleBackColor = False
        '
        'Button_DB_Select
        '
        Me.Button_DB_Select.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_DB_Select.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_DB_Select.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_DB_Select.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_DB_Select.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DB_Select.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DB_Select.ForeColor = System.Drawing.Color.Black
        Me.Button_DB_Select.Image = My.Resources.Resources.profile_transversal_select_64x32
        Me.Button_DB_Select.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_DB_Select.Location = New System.Drawing.Point(4, 4)
        Me.Button_DB_Select.Name = "Button_DB_Select"
        Me.Button_DB_Select.Size = New System.Drawing.Size(100, 56)
        Me.Button_DB_Select.TabIndex = 2
        Me.Button_DB_Select.TabStop = False
        Me.Button_DB_Select.Text = "_DB-Auswahl"
        Me.Button_DB_Select.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_DB_Select.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_DB_Select.UseVisualStyleBackColor = False
        '
        'Panel_Bem
        '
        Me.Panel_Bem.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Bem.Controls.Add(Me.CheckBox_Bem)
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(430, 402)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 24
        '
        'CheckBox_Bem
        '
        Me.CheckBox_Bem.AutoSize = True
        Me.CheckBox_Bem.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Bem.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Bem.Name = "CheckBox_Bem"
        Me.CheckBox_Bem.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bem.TabIndex = 7
        Me.CheckBox_Bem.TabStop = False
        Me.CheckBox_Bem.UseVisualStyleBackColor = False
        '
        'Label_Bem
        '
        Me.Label_Bem.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bem.ForeColor = System.Drawing.Color.Black
        Me.Label_Bem.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bem.Name = "Label_Bem"
        Me.Label_Bem.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bem.TabIndex = 0
        Me.Label_Bem.Text = "_Bemerkungen:"
        Me.Label_Bem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_amin
        '
        Me.Panel_amin.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_amin.Controls.Add(Me.CheckBox_a_min)
        Me.Panel_amin.Controls.Add(Me.Label_Unit_amin)
        Me.Panel_amin.Controls.Add(Me.TextBox_amin)
        Me.Panel_amin.Controls.Add(Me.Label_amin)
        Me.Panel_amin.Location = New System.Drawing.Point(10, 211)
        Me.Panel_amin.Name = "Panel_amin"
        Me.Panel_amin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_amin.TabIndex = 23
        '
        'CheckBox_a_min
        '
        Me.CheckBox_a_min.AutoSize = True
        Me.CheckBox_a_min.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_a_min.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_a_min.Name = "CheckBox_a_min"
        Me.CheckBox_a_min.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_a_min.TabIndex = 6
        Me.CheckBox_a_min.TabStop = False
        Me.CheckBox_a_min.UseVisualStyleBackColor = False
        '
        'Label_Unit_amin
        '
        Me.Label_Unit_amin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_amin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_amin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_amin.Name = "Label_Unit_amin"
        Me.Label_Unit_amin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_amin.TabIndex = 2
        Me.Label_Unit_amin.Text = "mm"
        Me.Label_Unit_amin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_amin
        '
        Me.TextBox_amin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_amin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_amin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_amin.MaxLength = 255
        Me.TextBox_amin.Name = "TextBox_amin"
        Me.TextBox_amin.ShortcutsEnabled = False
        Me.TextBox_amin.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_amin.TabIndex = 4
        Me.TextBox_amin.Text = "0"
        Me.TextBox_amin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_amin
        '
        Me.Label_amin.BackColor = System.Drawing.Color.Transparent
        Me.Label_amin.ForeColor = System.Drawing.Color.Black
        Me.Label_amin.Location = New System.Drawing.Point(5, 2)
        Me.Label_amin.Name = "Label_amin"
        Me.Label_amin.Size = New System.Drawing.Size(255, 18)
        Me.Label_amin.TabIndex = 0
        Me.Label_amin.Text = "_Mindestabstand der Profile zueinander - a min"
        Me.Label_amin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_dL_min
        '
        Me.Panel_dL_min.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_dL_min.Controls.Add(Me.CheckBox_dL_min)
        Me.Panel_dL_min.Controls.Add(Me.Label_Unit_dL_min)
        Me.Panel_dL_min.Controls.Add(Me.TextBox_dL_min)
        Me.Panel_dL_min.Controls.Add(Me.Label_dL_min)
        Me.Panel_dL_min.Location = New System.Drawing.Point(10, 267)
        Me.Panel_dL_min.Name = "Panel_dL_min"
        Me.Panel_dL_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dL_min.TabIndex = 22
        '
        'CheckBox_dL_min
        '
        Me.CheckBox_dL_min.AutoSize = True
        Me.CheckBox_dL_min.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_dL_min.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_dL_min.Name = "CheckBox_dL_min"
        Me.CheckBox_dL_min.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_dL_min.TabIndex = 6
        Me.CheckBox_dL_min.TabStop = False
        Me.CheckBox_dL_min.UseVisualStyleBackColor = False
        '
        'Label_Unit_dL_min
        '
        Me.Label_Unit_dL_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dL_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dL_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dL_min.Name = "Label_Unit_dL_min"
        Me.Label_Unit_dL_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dL_min.TabIndex = 2
        Me.Label_Unit_dL_min.Text = "mm"
        Me.Label_Unit_dL_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_dL_min
        '
        Me.TextBox_dL_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dL_min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dL_min.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dL_min.MaxLength = 255
        Me.TextBox_dL_min.Name = "TextBox_dL_min"
        Me.TextBox_dL_min.ShortcutsEnabled = False
        Me.TextBox_dL_min.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_dL_min.TabIndex = 4
        Me.TextBox_dL_min.Text = "0"
        Me.TextBox_dL_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_dL_min
        '
        Me.Label_dL_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_dL_min.ForeColor = System.Drawing.Color.Black
        Me.Label_dL_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_dL_min.Name = "Label_dL_min"
        Me.Label_dL_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_dL_min.TabIndex = 0
        Me.Label_dL_min.Text = "_Mindesttrommeldurchmesser Laufseite - dL min:"
        Me.Label_dL_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_dT_min
        '
        Me.Panel_dT_min.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_dT_min.Controls.Add(Me.CheckBox_dT_min)
        Me.Panel_dT_min.Controls.Add(Me.Label_Unit_dT_min)
        Me.Panel_dT_min.Controls.Add(Me.TextBox_dT_min)
        Me.Panel_dT_min.Controls.Add(Me.Label_dT_min)
        Me.Panel_dT_min.Location = New System.Drawing.Point(10, 244)
        Me.Panel_dT_min.Name = "Panel_dT_min"
        Me.Panel_dT_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dT_min.TabIndex = 21
        '
        'CheckBox_dT_min
        '
        Me.CheckBox_dT_min.AutoSize = True
        Me.CheckBox_dT_min.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_dT_min.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_dT_min.Name = "CheckBox_dT_min"
        Me.CheckBox_dT_min.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_dT_min.TabIndex = 6
        Me.CheckBox_dT_min.TabStop = False
        Me.CheckBox_dT_min.UseVisualStyleBackColor = False
        '
        'Label_Unit_dT_min
        '
        Me.Label_Unit_dT_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dT_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dT_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dT_min.Name = "Label_Unit_dT_min"
        Me.Label_Unit_dT_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dT_min.TabIndex = 2
        Me.Label_Unit_dT_min.Text = "mm"
        Me.Label_Unit_dT_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_dT_min
        '
        Me.TextBox_dT_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dT_min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dT_min.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dT_min.MaxLength = 255
        Me.TextBox_dT_min.Name = "TextBox_dT_min"
        Me.TextBox_dT_min.ShortcutsEnabled = False
        Me.TextBox_dT_min.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_dT_min.TabIndex = 4
        Me.TextBox_dT_min.Text = "0"
        Me.TextBox_dT_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_dT_min
        '
        Me.Label_dT_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_dT_min.ForeColor = System.Drawing.Color.Black
        Me.Label_dT_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_dT_min.Name = "Label_dT_min"
        Me.Label_dT_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_dT_min.TabIndex = 0
        Me.Label_dT_min.Text = "_Mindesttrommeldurchmesser Tragseite - dT min:"
        Me.Label_dT_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Abm
        '
        Me.Panel_Abm.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Abm.Controls.Add(Me.CheckBox_Abm)
        Me.Panel_Abm.Controls.Add(Me.TextBox_Abm)
        Me.Panel_Abm.Controls.Add(Me.Label_Abm)
        Me.Panel_Abm.Location = New System.Drawing.Point(430, 303)
        Me.Panel_Abm.Name = "Panel_Abm"
        Me.Panel_Abm.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Abm.TabIndex = 18
        '
        'CheckBox_Abm
        '
        Me.CheckBox_Abm.AutoSize = True
        Me.CheckBox_Abm.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Abm.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Abm.Name = "CheckBox_Abm"
        Me.CheckBox_Abm.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Abm.TabIndex = 7
        Me.CheckBox_Abm.TabStop = False
        Me.CheckBox_Abm.UseVisualStyleBackColor = False
        '
        'TextBox_Abm
        '
        Me.TextBox_Abm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Abm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Abm.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Abm.MaxLength = 255
        Me.TextBox_Abm.Name = "TextBox_Abm"
        Me.TextBox_Abm.Size = New System.Drawing.Size(142, 20)
        Me.TextBox_Abm.TabIndex = 2
        '
        'Label_Abm
        '
        Me.Label_Abm.BackColor = System.Drawing.Color.Transparent
        Me.Label_Abm.ForeColor = System.Drawing.Color.Black
        Me.Label_Abm.Location = New System.Drawing.Point(4, 2)
        Me.Label_Abm.Name = "Label_Abm"
        Me.Label_Abm.Size = New System.Drawing.Size(256, 18)
        Me.Label_Abm.TabIndex = 0
        Me.Label_Abm.Text = "_weitere Abmessungen (nur zur Information):"
        Me.Label_Abm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Bez
        '
        Me.Panel_Bez.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bez.Controls.Add(Me.TextBox_Bez)
        Me.Panel_Bez.Controls.Add(Me.Label_Bez)
        Me.Panel_Bez.Location = New System.Drawing.Point(10, 109)
        Me.Panel_Bez.Name = "Panel_Bez"
        Me.Panel_Bez.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bez.TabIndex = 10
        '
        'TextBox_Bez
        '
        Me.TextBox_Bez.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bez.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bez.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Bez.MaxLength = 255
        Me.TextBox_Bez.Name = "TextBox_Bez"
        Me.TextBox_Bez.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Bez.TabIndex = 2
        '
        'Label_Bez
        '
        Me.Label_Bez.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bez.ForeColor = System.Drawing.Color.Black
        Me.Label_Bez.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bez.Name = "Label_Bez"
        Me.Label_Bez.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bez.TabIndex = 0
        Me.Label_Bez.Text = "_Bezeichnung:"
        Me.Label_Bez.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_1
        '
        Me.Panel_General_1.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_General_1.Controls.Add(Me.CheckBox_Herst)
        Me.Panel_General_1.Controls.Add(Me.TextBox_Herst)
        Me.Panel_General_1.Controls.Add(Me.Label_Herst)
        Me.Panel_General_1.Location = New System.Drawing.Point(10, 86)
        Me.Panel_General_1.Name = "Panel_General_1"
        Me.Panel_General_1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_1.TabIndex = 9
        '
        'CheckBox_Herst
        '
        Me.CheckBox_Herst.AutoSize = True
        Me.CheckBox_Herst.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Herst.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Herst.Name = "CheckBox_Herst"
        Me.CheckBox_Herst.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Herst.TabIndex = 6
        Me.CheckBox_Herst.TabStop = False
        Me.CheckBox_Herst.UseVisualStyleBackColor = False
        '
        'TextBox_Herst
        '
        Me.TextBox_Herst.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Herst.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Herst.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Herst.MaxLength = 255
        Me.TextBox_Herst.Name = "TextBox_Herst"
        Me.TextBox_Herst.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Herst.TabIndex = 1
        '
        'Label_Herst
        '
        Me.Label_Herst.BackColor = System.Drawing.Color.Transparent
        Me.Label_Herst.ForeColor = System.Drawing.Color.Black
        Me.Label_Herst.Location = New System.Drawing.Point(5, 2)
        Me.Label_Herst.Name = "Label_Herst"
        Me.Label_Herst.Size = New System.Drawing.Size(115, 18)
        Me.Label_Herst.TabIndex = 0
        Me.Label_Herst.Text = "_Hersteller:"
        Me.Label_Herst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Pos
        '
        Me.Panel_Pos.BackgroundImage = My.Resources.Resources.input_cb_400x22
        Me.Panel_Pos.Controls.Add(Me.CheckBox_Pos)
        Me.Panel_Pos.Controls.Add(Me.TextBox_Pos)
        Me.Panel_Pos.Controls.Add(Me.Label_Pos)
        Me.Panel_Pos.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Pos.Name = "Panel_Pos"
        Me.Panel_Pos.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Pos.TabIndex = 8
        '
        'CheckBox_Pos
        '
        Me.CheckBox_Pos.AutoSize = True
        Me.CheckBox_Pos.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Pos.Location = New System.Drawing.Point(4, 5)
        Me.CheckBox_Pos.Name = "CheckBox_Pos"
        Me.CheckBox_Pos.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Pos.TabIndex = 5
        Me.CheckBox_Pos.TabStop = False
        Me.CheckBox_Pos.UseVisualStyleBackColor = False
        '
        'TextBox_Pos
        '
        Me.TextBox_Pos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Pos.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Pos.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Pos.MaxLength = 255
        Me.TextBox_Pos.Name = "TextBox_Pos"
        Me.TextBox_Pos.ShortcutsEnabled = False
        Me.TextBox_Pos.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Pos.TabIndex = 1
        Me.TextBox_Pos.Text = "1"
        Me.TextBox_Pos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Pos
        '
        Me.Label_Pos.BackColor = System.Drawing.Color.Transparent
        Me.Label_Pos.ForeColor = System.Drawing.Color.Black
        Me.Label_Pos.Location = New System.Drawing.Point(5, 2)
        Me.Label_Pos.Name = "Label_Pos"
        Me.Label_Pos.Size = New System.Drawing.Size(115, 18)
        Me.Label_Pos.TabIndex = 0
        Me.Label_Pos.Text = "_Position:"
        Me.Label_Pos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 840)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(875, 43)
        Me.Panel_Buttonbar.TabIndex = 9
        '
        'btn_Calc
        '
        Me.btn_Calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Calc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Calc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Calc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Calc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calc.ForeColor = System.Drawing.Color.Black
        Me.btn_Calc.Image = My.Resources.Resources.calc_16
        Me.btn_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Calc.Location = New System.Drawing.Point(12, 10)
        Me.btn_Calc.Name = "btn_Calc"
        Me.btn_Calc.Size = New System.Drawing.Size(116, 26)
        Me.btn_Calc.TabIndex = 43
        Me.btn_Calc.TabStop = False
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Calc.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(296, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'btn_Accept
        '
        Me.btn_Accept.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Accept.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Accept.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Accept.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Accept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Accept.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Accept.ForeColor = System.Drawing.Color.Black
        Me.btn_Accept.Image = My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(174, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(859, 39)
        Me.Panel_Head.TabIndex = 4
        '
        'lbl_Head
        '
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(374, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_LÄNGSPROFIL / WELLKANTE HINZUFÜGEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.belt_transprof_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_beltprofil_manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(844, 922)
        Me.Controls.Add(Me.Panel_BP_Results)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_BP)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_beltprofil_manager"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_beltprofil_manager"
        Me.Panel_BP.ResumeLayout(False)
        Me.Panel_BP.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel_BP_Results.ResumeLayout(False)
        Me.Panel_BP_Results.PerformLayout()
        Me.Panel_Stck_Ges.ResumeLayout(False)
        Me.Panel_wy.ResumeLayout(False)
        Me.Panel_wy.PerformLayout()
        Me.Panel_Stck_laengs.ResumeLayout(False)
        Me.Panel_Stck_laengs.PerformLayout()
        Me.Panel_mP.ResumeLayout(False)
        Me.Panel_mP.PerformLayout()
        Me.Panel_Stck_quer.ResumeLayout(False)
        Me.Panel_Stck_quer.PerformLayout()
        Me.Panel_wx.ResumeLayout(False)
        Me.Panel_wx.PerformLayout()
        Me.Panel_e.ResumeLayout(False)
        Me.Panel_e.PerformLayout()
        CType(Me.PictureBox_Warning_e, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ax.ResumeLayout(False)
        Me.Panel_ax.PerformLayout()
        CType(Me.PictureBox_Warning_ax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Pos_quer.ResumeLayout(False)
        Me.Panel_Pos_quer.PerformLayout()
        CType(Me.picCrossArrangement_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCrossArrangement_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCrossArrangement_01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BeltWidth.ResumeLayout(False)
        Me.Panel_BeltLength.ResumeLayout(False)
        Me.Panel_Equate.ResumeLayout(False)
        Me.Panel_Equate.PerformLayout()
        CType(Me.picLock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_mE.ResumeLayout(False)
        Me.Panel_mE.PerformLayout()
        Me.Panel_LE.ResumeLayout(False)
        Me.Panel_LE.PerformLayout()
        Me.Panel_kgm.ResumeLayout(False)
        Me.Panel_kgm.PerformLayout()
        Me.Panel_ProfPos.ResumeLayout(False)
        Me.Panel_ProfPos.PerformLayout()
        CType(Me.picRunningSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCarryingSide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ay.ResumeLayout(False)
        Me.Panel_ay.PerformLayout()
        CType(Me.PictureBox_Warning_ay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_GFX_LP_Pos.ResumeLayout(False)
        Me.Panel_GFX_LP_Pos.PerformLayout()
        Me.Panel_GFX_TP_Pos.ResumeLayout(False)
        Me.Panel_GFX_TP_Pos.PerformLayout()
        Me.Panel_GFX_04.ResumeLayout(False)
        Me.Panel_GFX_04.PerformLayout()
        Me.Panel_GFX_05.ResumeLayout(False)
        Me.Panel_GFX_05.PerformLayout()
        Me.Panel_GFX_02.ResumeLayout(False)
        Me.Panel_GFX_02.PerformLayout()
        Me.Panel_GFX_03.ResumeLayout(False)
        Me.Panel_GFX_03.PerformLayout()
        Me.Panel_GFX_01.ResumeLayout(False)
        Me.Panel_GFX_01.PerformLayout()
        Me.Panel_GFX_06.ResumeLayout(False)
        Me.Panel_GFX_06.PerformLayout()
        Me.Panel_d2min.ResumeLayout(False)
        Me.Panel_d2min.PerformLayout()
        Me.Panel_P.ResumeLayout(False)
        Me.Panel_P.PerformLayout()
        Me.Panel_T.ResumeLayout(False)
        Me.Panel_T.PerformLayout()
        Me.Panel_S.ResumeLayout(False)
        Me.Panel_S.PerformLayout()
        Me.Panel_ProfileType.ResumeLayout(False)
        Me.Panel_ProfileType.PerformLayout()
        CType(Me.picProfileType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Color.ResumeLayout(False)
        Me.Panel_Color.PerformLayout()
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RAmin.ResumeLayout(False)
        Me.Panel_RAmin.PerformLayout()
        Me.Panel_H.ResumeLayout(False)
        Me.Panel_H.PerformLayout()
        Me.Panel_B.ResumeLayout(False)
        Me.Panel_B.PerformLayout()
        Me.Panel_Halal.ResumeLayout(False)
        Me.Panel_Halal.PerformLayout()
        Me.Panel_FDA.ResumeLayout(False)
        Me.Panel_FDA.PerformLayout()
        Me.Panel_EC.ResumeLayout(False)
        Me.Panel_EC.PerformLayout()
        Me.Panel_General_10.ResumeLayout(False)
        Me.Panel_General_10.PerformLayout()
        Me.Panel_General_9.ResumeLayout(False)
        Me.Panel_General_9.PerformLayout()
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_Bem.PerformLayout()
        Me.Panel_amin.ResumeLayout(False)
        Me.Panel_amin.PerformLayout()
        Me.Panel_dL_min.ResumeLayout(False)
        Me.Panel_dL_min.PerformLayout()
        Me.Panel_dT_min.ResumeLayout(False)
        Me.Panel_dT_min.PerformLayout()
        Me.Panel_Abm.ResumeLayout(False)
        Me.Panel_Abm.PerformLayout()
        Me.Panel_Bez.ResumeLayout(False)
        Me.Panel_Bez.PerformLayout()
        Me.Panel_General_1.ResumeLayout(False)
        Me.Panel_General_1.PerformLayout()
        Me.Panel_Pos.ResumeLayout(False)
        Me.Panel_Pos.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
