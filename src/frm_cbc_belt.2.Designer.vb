Partial Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_belt))
        Me.Panel_TB = New System.Windows.Forms.Panel()
        Me.Panel_TB_Sub2 = New System.Windows.Forms.Panel()
        Me.Label_TB_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Label_TB_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel()
        Me.Panel_TB_Sub1_BG = New System.Windows.Forms.Panel()
        Me.Label_Belt_Manufacturer = New System.Windows.Forms.Label()
        Me.Label_Belt_Type = New System.Windows.Forms.Label()
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label()
        Me.Panel_Belt = New System.Windows.Forms.Panel()
        Me.Label_BeltValues = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_DGV_BeltData = New System.Windows.Forms.Panel()
        Me.Label_Belt = New System.Windows.Forms.Label()
        Me.DGV_Belt = New System.Windows.Forms.DataGridView()
        Me.Panel_CrossPro = New System.Windows.Forms.Panel()
        Me.Panel_ButtonBar_TransPro = New System.Windows.Forms.Panel()
        Me.DGV_TransProf = New System.Windows.Forms.DataGridView()
        Me.Label_TransPro = New System.Windows.Forms.Label()
        Me.Panel_LongPro = New System.Windows.Forms.Panel()
        Me.Panel_ButtonBar_LongPro = New System.Windows.Forms.Panel()
        Me.DGV_LongProf = New System.Windows.Forms.DataGridView()
        Me.Label_LongPro = New System.Windows.Forms.Label()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.Label_Results = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.picChecked = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
        Me.Panel_Belt_Holes_Aq_reduction = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_Holes_Aq_reduction = New System.Windows.Forms.Label()
        Me.Label_Unit__Belt_Holes_Aq_reduction = New System.Windows.Forms.Label()
        Me.Label_Belt_Holes_Aq_reduction = New System.Windows.Forms.Label()
        Me.Panel_Belt_mG = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_mG = New System.Windows.Forms.Label()
        Me.Label_Unit_Belt_mG = New System.Windows.Forms.Label()
        Me.Label_Belt_mG = New System.Windows.Forms.Label()
        Me.Panel_Belt_LTol_zul = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_LTol_zul = New System.Windows.Forms.Label()
        Me.Label_Result_Belt_LTol_zul = New System.Windows.Forms.Label()
        Me.Label_Belt_LTol_zul = New System.Windows.Forms.Label()
        Me.Panel_Belt_m = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_m = New System.Windows.Forms.Label()
        Me.Label_Unit_Belt_m = New System.Windows.Forms.Label()
        Me.Label_Belt_m = New System.Windows.Forms.Label()
        Me.Panel_Belt_Ao = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_Ao = New System.Windows.Forms.Label()
        Me.Label_Unit_Belt_Ao = New System.Windows.Forms.Label()
        Me.Label_Belt_Ao = New System.Windows.Forms.Label()
        Me.Panel_GFX_LongPro = New System.Windows.Forms.Panel()
        Me.Panel_LongPro_mlp = New System.Windows.Forms.Panel()
        Me.Label_LongPro_Result_mLP = New System.Windows.Forms.Label()
        Me.Label_Unit_LongPro_mlp = New System.Windows.Forms.Label()
        Me.Label_LongPro_mLP = New System.Windows.Forms.Label()
        Me.btn_LongPro_Remove = New System.Windows.Forms.Button()
        Me.btn_LongPro_Edit = New System.Windows.Forms.Button()
        Me.btn_LongPro_Add = New System.Windows.Forms.Button()
        Me.Panel_GFX_TransPro = New System.Windows.Forms.Panel()
        Me.Panel_TransPro_mcp = New System.Windows.Forms.Panel()
        Me.Label_TransPro_Result_mTP = New System.Windows.Forms.Label()
        Me.Label_Unit_TransPro_mcp = New System.Windows.Forms.Label()
        Me.Label_TransPro_mTP = New System.Windows.Forms.Label()
        Me.btn_TransPro_Remove = New System.Windows.Forms.Button()
        Me.btn_TransPro_Edit = New System.Windows.Forms.Button()
        Me.btn_TransPro_Add = New System.Windows.Forms.Button()
        Me.Panel_GFX_BeltSurface = New System.Windows.Forms.Panel()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Panel_Dec = New System.Windows.Forms.Panel()
        Me.lbl_Dec = New System.Windows.Forms.Label()
        Me.Button_Dec_Minus = New System.Windows.Forms.Button()
        Me.Button_Dec_Plus = New System.Windows.Forms.Button()
        Me.Button_Calc = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Panel_BeltFasteners = New System.Windows.Forms.Panel()
        Me.TextBox_BeltFasteners = New System.Windows.Forms.TextBox()
        Me.Label_BeltFasteners = New System.Windows.Forms.Label()
        Me.Panel_GFX_BeltFastener = New System.Windows.Forms.Panel()
        Me.Panel_BeltCon = New System.Windows.Forms.Panel()
        Me.RadioButton_B2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_B1 = New System.Windows.Forms.RadioButton()
        Me.Panel_GFX_Holes = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Pattern = New System.Windows.Forms.Panel()
        Me.Panel_Belt_Peeled = New System.Windows.Forms.Panel()
        Me.CheckBox_Belt_Peeled = New System.Windows.Forms.CheckBox()
        Me.Panel_Belt_bF = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_bF = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_Belt_bF = New System.Windows.Forms.Label()
        Me.TextBox_Belt_bF = New System.Windows.Forms.TextBox()
        Me.Label_Belt_bF = New System.Windows.Forms.Label()
        Me.Panel_Belt_bF_erf = New System.Windows.Forms.Panel()
        Me.Label_Result_Belt_bF_erf = New System.Windows.Forms.Label()
        Me.Label_Unit_Belt_bF_erf = New System.Windows.Forms.Label()
        Me.Label_Belt_bF_erf = New System.Windows.Forms.Label()
        Me.Panel_BeltHoles_dH = New System.Windows.Forms.Panel()
        Me.TextBox_BeltHoles_dH = New System.Windows.Forms.TextBox()
        Me.Label_Unit_BeltHoles_dH = New System.Windows.Forms.Label()
        Me.Label_BeltHoles_dH = New System.Windows.Forms.Label()
        Me.Panel_BeltHoles_nR = New System.Windows.Forms.Panel()
        Me.Button_nR_Plus = New System.Windows.Forms.Button()
        Me.Button_nR_Minus = New System.Windows.Forms.Button()
        Me.TextBox_BeltHoles_nR = New System.Windows.Forms.TextBox()
        Me.Label_BeltHoles_nR = New System.Windows.Forms.Label()
        Me.Panel_BeltHoles_nH = New System.Windows.Forms.Panel()
        Me.TextBox_BeltHoles_nH = New System.Windows.Forms.TextBox()
        Me.Label_BeltHoles_nH = New System.Windows.Forms.Label()
        Me.Panel_Belt_Holes = New System.Windows.Forms.Panel()
        Me.CheckBox_Belt_Holes = New System.Windows.Forms.CheckBox()
        Me.Panel_BeltWidth = New System.Windows.Forms.Panel()
        Me.Label_Belt_Result_B = New System.Windows.Forms.Label()
        Me.PictureBox_Warning_B = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_BeltWidth = New System.Windows.Forms.Label()
        Me.Label_BeltWidth = New System.Windows.Forms.Label()
        Me.Panel_BeltLength = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_L = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_BeltLength = New System.Windows.Forms.Label()
        Me.TextBox_BeltLength = New System.Windows.Forms.TextBox()
        Me.Label_BeltLength = New System.Windows.Forms.Label()
        Me.Panel_Belt_myT = New System.Windows.Forms.Panel()
        Me.TextBox_Belt_myT = New System.Windows.Forms.TextBox()
        Me.Label_Belt_myT = New System.Windows.Forms.Label()
        Me.Panel_BeltLength_Tol = New System.Windows.Forms.Panel()
        Me.Label_Unit_BeltLength_Tol = New System.Windows.Forms.Label()
        Me.TextBox_BeltLength_Tol = New System.Windows.Forms.TextBox()
        Me.Label_BeltLength_Tol = New System.Windows.Forms.Label()
        Me.Panel_BeltHoles_iR = New System.Windows.Forms.Panel()
        Me.Label_Result_BeltHoles_iR = New System.Windows.Forms.Label()
        Me.Label_Unit_BeltHoles_iR = New System.Windows.Forms.Label()
        Me.Label_BeltHoles_iR = New System.Windows.Forms.Label()
        Me.Panel_Belt_myR = New System.Windows.Forms.Panel()
        Me.TextBox_Belt_myR = New System.Windows.Forms.TextBox()
        Me.Label_Belt_myR = New System.Windows.Forms.Label()
        Me.Button_Editor_LongPro = New System.Windows.Forms.Button()
        Me.Button_Editor_TransPro = New System.Windows.Forms.Button()
        Me.Button_Editor_Belts = New System.Windows.Forms.Button()
        Me.PictureBox_BeltColor = New System.Windows.Forms.PictureBox()
        Me.Button_BeltSelect = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Sub2.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        Me.Panel_TB_Sub1_BG.SuspendLayout()
        Me.Panel_Belt.SuspendLayout()
        Me.Panel_DGV_BeltData.SuspendLayout()
        CType(Me.DGV_Belt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_CrossPro.SuspendLayout()
        Me.Panel_ButtonBar_TransPro.SuspendLayout()
        CType(Me.DGV_TransProf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_LongPro.SuspendLayout()
        Me.Panel_ButtonBar_LongPro.SuspendLayout()
        CType(Me.DGV_LongProf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Results.SuspendLayout()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Belt_Holes_Aq_reduction.SuspendLayout()
        Me.Panel_Belt_mG.SuspendLayout()
        Me.Panel_Belt_LTol_zul.SuspendLayout()
        Me.Panel_Belt_m.SuspendLayout()
        Me.Panel_Belt_Ao.SuspendLayout()
        Me.Panel_LongPro_mlp.SuspendLayout()
        Me.Panel_TransPro_mcp.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_BeltFasteners.SuspendLayout()
        Me.Panel_BeltCon.SuspendLayout()
        Me.Panel_Belt_Peeled.SuspendLayout()
        Me.Panel_Belt_bF.SuspendLayout()
        CType(Me.PictureBox_Warning_bF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Belt_bF_erf.SuspendLayout()
        Me.Panel_BeltHoles_dH.SuspendLayout()
        Me.Panel_BeltHoles_nR.SuspendLayout()
        Me.Panel_BeltHoles_nH.SuspendLayout()
        Me.Panel_Belt_Holes.SuspendLayout()
        Me.Panel_BeltWidth.SuspendLayout()
        CType(Me.PictureBox_Warning_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_BeltLength.SuspendLayout()
        CType(Me.PictureBox_Warning_L, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Belt_myT.SuspendLayout()
        Me.Panel_BeltLength_Tol.SuspendLayout()
        Me.Panel_BeltHoles_iR.SuspendLayout()
        Me.Panel_Belt_myR.SuspendLayout()
        CType(Me.PictureBox_BeltColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_TB
        '
        Me.Panel_TB.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub2)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub1)
        Me.Panel_TB.Location = New System.Drawing.Point(1, 39)
        Me.Panel_TB.Name = "Panel_TB"
        Me.Panel_TB.Size = New System.Drawing.Size(990, 80)
        Me.Panel_TB.TabIndex = 5
        '
        'Panel_TB_Sub2
        '
        Me.Panel_TB_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub2.Controls.Add(Me.Button_Editor_LongPro)
        Me.Panel_TB_Sub2.Controls.Add(Me.Button_Editor_TransPro)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2_Separator)
        Me.Panel_TB_Sub2.Controls.Add(Me.Button_Editor_Belts)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2)
        Me.Panel_TB_Sub2.Location = New System.Drawing.Point(550, 0)
        Me.Panel_TB_Sub2.Name = "Panel_TB_Sub2"
        Me.Panel_TB_Sub2.Size = New System.Drawing.Size(357, 80)
        Me.Panel_TB_Sub2.TabIndex = 3
        '
        'Label_TB_Sub2_Separator
        '
        Me.Label_TB_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Sub2_Separator.Name = "Label_TB_Sub2_Separator"
        Me.Label_TB_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Sub2_Separator.TabIndex = 3
        '
        'Label_TB_Sub2
        '
        Me.Label_TB_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Sub2.Name = "Label_TB_Sub2"
        Me.Label_TB_Sub2.Size = New System.Drawing.Size(326, 16)
        Me.Label_TB_Sub2.TabIndex = 1
        Me.Label_TB_Sub2.Text = "_Datenbanken"
        Me.Label_TB_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Sub1
        '
        Me.Panel_TB_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub1.Controls.Add(Me.Panel_TB_Sub1_BG)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_BeltSelect)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(520, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        '
        'Panel_TB_Sub1_BG
        '
        Me.Panel_TB_Sub1_BG.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_TB_Sub1_BG.Controls.Add(Me.Label_Belt_Manufacturer)
        Me.Panel_TB_Sub1_BG.Controls.Add(Me.PictureBox_BeltColor)
        Me.Panel_TB_Sub1_BG.Controls.Add(Me.Label_Belt_Type)
        Me.Panel_TB_Sub1_BG.Location = New System.Drawing.Point(118, 6)
        Me.Panel_TB_Sub1_BG.Name = "Panel_TB_Sub1_BG"
        Me.Panel_TB_Sub1_BG.Size = New System.Drawing.Size(369, 56)
        Me.Panel_TB_Sub1_BG.TabIndex = 25
        '
        'Label_Belt_Manufacturer
        '
        Me.Label_Belt_Manufacturer.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Manufacturer.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Belt_Manufacturer.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Belt_Manufacturer.Location = New System.Drawing.Point(29, 14)
        Me.Label_Belt_Manufacturer.Name = "Label_Belt_Manufacturer"
        Me.Label_Belt_Manufacturer.Size = New System.Drawing.Size(341, 19)
        Me.Label_Belt_Manufacturer.TabIndex = 26
        Me.Label_Belt_Manufacturer.Text = "_Ammeraal Beltech"
        '
        'Label_Belt_Type
        '
        Me.Label_Belt_Type.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Type.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Belt_Type.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Belt_Type.Location = New System.Drawing.Point(29, 33)
        Me.Label_Belt_Type.Name = "Label_Belt_Type"
        Me.Label_Belt_Type.Size = New System.Drawing.Size(338, 19)
        Me.Label_Belt_Type.TabIndex = 25
        Me.Label_Belt_Type.Text = "_Ropanyl EM 6/2 0+02 (PVC) d-grün M2 FG"
        '
        'Label_TB_Sub1
        '
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(503, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Auswahl"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Belt
        '
        Me.Panel_Belt.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltFasteners)
        Me.Panel_Belt.Controls.Add(Me.Panel_GFX_BeltFastener)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltCon)
        Me.Panel_Belt.Controls.Add(Me.Panel_GFX_Holes)
        Me.Panel_Belt.Controls.Add(Me.Panel_GFX_Pattern)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_Peeled)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_bF)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_bF_erf)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltHoles_dH)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltHoles_nR)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltHoles_nH)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_Holes)
        Me.Panel_Belt.Controls.Add(Me.Label_BeltValues)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltWidth)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltLength)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_myT)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltLength_Tol)
        Me.Panel_Belt.Controls.Add(Me.Panel_BeltHoles_iR)
        Me.Panel_Belt.Controls.Add(Me.Panel_Belt_myR)
        Me.Panel_Belt.Location = New System.Drawing.Point(2, 309)
        Me.Panel_Belt.Name = "Panel_Belt"
        Me.Panel_Belt.Size = New System.Drawing.Size(419, 536)
        Me.Panel_Belt.TabIndex = 6
        '
        'Label_BeltValues
        '
        Me.Label_BeltValues.AutoSize = True
        Me.Label_BeltValues.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BeltValues.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BeltValues.Location = New System.Drawing.Point(6, 6)
        Me.Label_BeltValues.Name = "Label_BeltValues"
        Me.Label_BeltValues.Size = New System.Drawing.Size(229, 19)
        Me.Label_BeltValues.TabIndex = 44
        Me.Label_BeltValues.Text = "_Transportgurt - Spezifikationen"
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(952, 243)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 8
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_DGV_BeltData
        '
        Me.Panel_DGV_BeltData.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_DGV_BeltData.Controls.Add(Me.Panel_GFX_BeltSurface)
        Me.Panel_DGV_BeltData.Controls.Add(Me.Label_Belt)
        Me.Panel_DGV_BeltData.Controls.Add(Me.DGV_Belt)
        Me.Panel_DGV_BeltData.Location = New System.Drawing.Point(2, 121)
        Me.Panel_DGV_BeltData.Name = "Panel_DGV_BeltData"
        Me.Panel_DGV_BeltData.Size = New System.Drawing.Size(840, 186)
        Me.Panel_DGV_BeltData.TabIndex = 10
        '
        'Label_Belt
        '
        Me.Label_Belt.AutoSize = True
        Me.Label_Belt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Belt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Belt.Location = New System.Drawing.Point(6, 6)
        Me.Label_Belt.Name = "Label_Belt"
        Me.Label_Belt.Size = New System.Drawing.Size(244, 19)
        Me.Label_Belt.TabIndex = 9
        Me.Label_Belt.Text = "_Transportgurt - Technische Daten"
        '
        'DGV_Belt
        '
        Me.DGV_Belt.AllowUserToAddRows = False
        Me.DGV_Belt.AllowUserToDeleteRows = False
        Me.DGV_Belt.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Belt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Belt.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_Belt.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Belt.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Belt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Belt.ColumnHeadersHeight = 24
        Me.DGV_Belt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Belt.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Belt.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Belt.EnableHeadersVisualStyles = False
        Me.DGV_Belt.GridColor = System.Drawing.Color.White
        Me.DGV_Belt.Location = New System.Drawing.Point(6, 30)
        Me.DGV_Belt.MultiSelect = False
        Me.DGV_Belt.Name = "DGV_Belt"
        Me.DGV_Belt.ReadOnly = True
        Me.DGV_Belt.RowHeadersVisible = False
        Me.DGV_Belt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Belt.ShowCellErrors = False
        Me.DGV_Belt.ShowCellToolTips = False
        Me.DGV_Belt.ShowEditingIcon = False
        Me.DGV_Belt.ShowRowErrors = False
        Me.DGV_Belt.Size = New System.Drawing.Size(828, 150)
        Me.DGV_Belt.TabIndex = 8
        '
        'Panel_CrossPro
        '
        Me.Panel_CrossPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_CrossPro.Controls.Add(Me.Panel_GFX_TransPro)
        Me.Panel_CrossPro.Controls.Add(Me.Panel_ButtonBar_TransPro)
        Me.Panel_CrossPro.Controls.Add(Me.DGV_TransProf)
        Me.Panel_CrossPro.Controls.Add(Me.Label_TransPro)
        Me.Panel_CrossPro.Location = New System.Drawing.Point(423, 309)
        Me.Panel_CrossPro.Name = "Panel_CrossPro"
        Me.Panel_CrossPro.Size = New System.Drawing.Size(419, 189)
        Me.Panel_CrossPro.TabIndex = 11
        '
        'Panel_ButtonBar_TransPro
        '
        Me.Panel_ButtonBar_TransPro.BackColor = System.Drawing.Color.DimGray
        Me.Panel_ButtonBar_TransPro.Controls.Add(Me.Panel_TransPro_mcp)
        Me.Panel_ButtonBar_TransPro.Controls.Add(Me.btn_TransPro_Remove)
        Me.Panel_ButtonBar_TransPro.Controls.Add(Me.btn_TransPro_Edit)
        Me.Panel_ButtonBar_TransPro.Controls.Add(Me.btn_TransPro_Add)
        Me.Panel_ButtonBar_TransPro.Location = New System.Drawing.Point(6, 121)
        Me.Panel_ButtonBar_TransPro.Name = "Panel_ButtonBar_TransPro"
        Me.Panel_ButtonBar_TransPro.Size = New System.Drawing.Size(407, 60)
        Me.Panel_ButtonBar_TransPro.TabIndex = 49
        '
        'DGV_TransProf
        '
        Me.DGV_TransProf.AllowUserToAddRows = False
        Me.DGV_TransProf.AllowUserToDeleteRows = False
        Me.DGV_TransProf.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_TransProf.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_TransProf.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_TransProf.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_TransProf.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_TransProf.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_TransProf.ColumnHeadersHeight = 24
        Me.DGV_TransProf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_TransProf.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_TransProf.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_TransProf.EnableHeadersVisualStyles = False
        Me.DGV_TransProf.GridColor = System.Drawing.Color.White
        Me.DGV_TransProf.Location = New System.Drawing.Point(6, 30)
        Me.DGV_TransProf.MultiSelect = False
        Me.DGV_TransProf.Name = "DGV_TransProf"
        Me.DGV_TransProf.ReadOnly = True
        Me.DGV_TransProf.RowHeadersVisible = False
        Me.DGV_TransProf.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_TransProf.ShowCellErrors = False
        Me.DGV_TransProf.ShowCellToolTips = False
        Me.DGV_TransProf.ShowEditingIcon = False
        Me.DGV_TransProf.ShowRowErrors = False
        Me.DGV_TransProf.Size = New System.Drawing.Size(407, 86)
        Me.DGV_TransProf.TabIndex = 46
        '
        'Label_TransPro
        '
        Me.Label_TransPro.AutoSize = True
        Me.Label_TransPro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TransPro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_TransPro.Location = New System.Drawing.Point(6, 6)
        Me.Label_TransPro.Name = "Label_TransPro"
        Me.Label_TransPro.Size = New System.Drawing.Size(188, 19)
        Me.Label_TransPro.TabIndex = 45
        Me.Label_TransPro.Text = "_Querprofile / Mitnehmer"
        '
        'Panel_LongPro
        '
        Me.Panel_LongPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_LongPro.Controls.Add(Me.Panel_GFX_LongPro)
        Me.Panel_LongPro.Controls.Add(Me.Panel_ButtonBar_LongPro)
        Me.Panel_LongPro.Controls.Add(Me.DGV_LongProf)
        Me.Panel_LongPro.Controls.Add(Me.Label_LongPro)
        Me.Panel_LongPro.Location = New System.Drawing.Point(423, 500)
        Me.Panel_LongPro.Name = "Panel_LongPro"
        Me.Panel_LongPro.Size = New System.Drawing.Size(419, 189)
        Me.Panel_LongPro.TabIndex = 12
        '
        'Panel_ButtonBar_LongPro
        '
        Me.Panel_ButtonBar_LongPro.BackColor = System.Drawing.Color.DimGray
        Me.Panel_ButtonBar_LongPro.Controls.Add(Me.Panel_LongPro_mlp)
        Me.Panel_ButtonBar_LongPro.Controls.Add(Me.btn_LongPro_Remove)
        Me.Panel_ButtonBar_LongPro.Controls.Add(Me.btn_LongPro_Edit)
        Me.Panel_ButtonBar_LongPro.Controls.Add(Me.btn_LongPro_Add)
        Me.Panel_ButtonBar_LongPro.Location = New System.Drawing.Point(6, 121)
        Me.Panel_ButtonBar_LongPro.Name = "Panel_ButtonBar_LongPro"
        Me.Panel_ButtonBar_LongPro.Size = New System.Drawing.Size(407, 60)
        Me.Panel_ButtonBar_LongPro.TabIndex = 49
        '
        'DGV_LongProf
        '
        Me.DGV_LongProf.AllowUserToAddRows = False
        Me.DGV_LongProf.AllowUserToDeleteRows = False
        Me.DGV_LongProf.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_LongProf.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_LongProf.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_LongProf.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_LongProf.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_LongProf.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_LongProf.ColumnHeadersHeight = 24
        Me.DGV_LongProf.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_LongProf.DefaultCellStyle = DataGridViewCellStyle9
        Me.DGV_LongProf.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_LongProf.EnableHeadersVisualStyles = False
        Me.DGV_LongProf.GridColor = System.Drawing.Color.White
        Me.DGV_LongProf.Location = New System.Drawing.Point(6, 30)
        Me.DGV_LongProf.MultiSelect = False
        Me.DGV_LongProf.Name = "DGV_LongProf"
        Me.DGV_LongProf.ReadOnly = True
        Me.DGV_LongProf.RowHeadersVisible = False
        Me.DGV_LongProf.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_LongProf.ShowCellErrors = False
        Me.DGV_LongProf.ShowCellToolTips = False
        Me.DGV_LongProf.ShowEditingIcon = False
        Me.DGV_LongProf.ShowRowErrors = False
        Me.DGV_LongProf.Size = New System.Drawing.Size(407, 86)
        Me.DGV_LongProf.TabIndex = 46
        '
        'Label_LongPro
        '
        Me.Label_LongPro.AutoSize = True
        Me.Label_LongPro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_LongPro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_LongPro.Location = New System.Drawing.Point(6, 6)
        Me.Label_LongPro.Name = "Label_LongPro"
        Me.Label_LongPro.Size = New System.Drawing.Size(193, 19)
        Me.Label_LongPro.TabIndex = 45
        Me.Label_LongPro.Text = "_Längsprofile / Wellkanten"
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.Panel_Belt_Holes_Aq_reduction)
        Me.Panel_Results.Controls.Add(Me.Panel_Belt_mG)
        Me.Panel_Results.Controls.Add(Me.Panel_Belt_LTol_zul)
        Me.Panel_Results.Controls.Add(Me.Panel_Belt_m)
        Me.Panel_Results.Controls.Add(Me.Panel_Belt_Ao)
        Me.Panel_Results.Controls.Add(Me.Label_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(423, 691)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(419, 154)
        Me.Panel_Results.TabIndex = 13
        '
        'Label_Results
        '
        Me.Label_Results.AutoSize = True
        Me.Label_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Results.Location = New System.Drawing.Point(6, 6)
        Me.Label_Results.Name = "Label_Results"
        Me.Label_Results.Size = New System.Drawing.Size(152, 19)
        Me.Label_Results.TabIndex = 49
        Me.Label_Results.Text = "_Zwischenergebnisse"
        '
        'Timer1
        '
        Me.Timer1.Interval = 150
        '
        'picChecked
        '
        Me.picChecked.BackColor = System.Drawing.Color.Transparent
        Me.picChecked.Image = My.Resources.Resources.checkbox_checked_16
        Me.picChecked.Location = New System.Drawing.Point(986, 290)
        Me.picChecked.Name = "picChecked"
        Me.picChecked.Size = New System.Drawing.Size(16, 16)
        Me.picChecked.TabIndex = 28
        Me.picChecked.TabStop = False
        Me.picChecked.Visible = False
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(964, 290)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 27
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'Panel_Belt_Holes_Aq_reduction
        '
        Me.Panel_Belt_Holes_Aq_reduction.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_Holes_Aq_reduction.Controls.Add(Me.Label_Belt_Result_Holes_Aq_reduction)
        Me.Panel_Belt_Holes_Aq_reduction.Controls.Add(Me.Label_Unit__Belt_Holes_Aq_reduction)
        Me.Panel_Belt_Holes_Aq_reduction.Controls.Add(Me.Label_Belt_Holes_Aq_reduction)
        Me.Panel_Belt_Holes_Aq_reduction.Location = New System.Drawing.Point(10, 122)
        Me.Panel_Belt_Holes_Aq_reduction.Name = "Panel_Belt_Holes_Aq_reduction"
        Me.Panel_Belt_Holes_Aq_reduction.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_Holes_Aq_reduction.TabIndex = 54
        '
        'Label_Belt_Result_Holes_Aq_reduction
        '
        Me.Label_Belt_Result_Holes_Aq_reduction.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_Holes_Aq_reduction.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_Holes_Aq_reduction.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_Holes_Aq_reduction.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_Holes_Aq_reduction.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_Holes_Aq_reduction.Name = "Label_Belt_Result_Holes_Aq_reduction"
        Me.Label_Belt_Result_Holes_Aq_reduction.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_Holes_Aq_reduction.TabIndex = 3
        Me.Label_Belt_Result_Holes_Aq_reduction.Text = "0"
        Me.Label_Belt_Result_Holes_Aq_reduction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit__Belt_Holes_Aq_reduction
        '
        Me.Label_Unit__Belt_Holes_Aq_reduction.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit__Belt_Holes_Aq_reduction.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit__Belt_Holes_Aq_reduction.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit__Belt_Holes_Aq_reduction.Name = "Label_Unit__Belt_Holes_Aq_reduction"
        Me.Label_Unit__Belt_Holes_Aq_reduction.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit__Belt_Holes_Aq_reduction.TabIndex = 2
        Me.Label_Unit__Belt_Holes_Aq_reduction.Text = "%"
        Me.Label_Unit__Belt_Holes_Aq_reduction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_Holes_Aq_reduction
        '
        Me.Label_Belt_Holes_Aq_reduction.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Holes_Aq_reduction.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Holes_Aq_reduction.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_Holes_Aq_reduction.Name = "Label_Belt_Holes_Aq_reduction"
        Me.Label_Belt_Holes_Aq_reduction.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_Holes_Aq_reduction.TabIndex = 0
        Me.Label_Belt_Holes_Aq_reduction.Text = "_Querschnittsminderung durch Lochungen:"
        Me.Label_Belt_Holes_Aq_reduction.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_mG
        '
        Me.Panel_Belt_mG.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_mG.Controls.Add(Me.Label_Belt_Result_mG)
        Me.Panel_Belt_mG.Controls.Add(Me.Label_Unit_Belt_mG)
        Me.Panel_Belt_mG.Controls.Add(Me.Label_Belt_mG)
        Me.Panel_Belt_mG.Location = New System.Drawing.Point(10, 76)
        Me.Panel_Belt_mG.Name = "Panel_Belt_mG"
        Me.Panel_Belt_mG.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_mG.TabIndex = 53
        '
        'Label_Belt_Result_mG
        '
        Me.Label_Belt_Result_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_mG.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_mG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_mG.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_mG.Name = "Label_Belt_Result_mG"
        Me.Label_Belt_Result_mG.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_mG.TabIndex = 3
        Me.Label_Belt_Result_mG.Text = "0"
        Me.Label_Belt_Result_mG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Belt_mG
        '
        Me.Label_Unit_Belt_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Belt_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Belt_mG.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Belt_mG.Name = "Label_Unit_Belt_mG"
        Me.Label_Unit_Belt_mG.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Belt_mG.TabIndex = 2
        Me.Label_Unit_Belt_mG.Text = "kg"
        Me.Label_Unit_Belt_mG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_mG
        '
        Me.Label_Belt_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_mG.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_mG.Name = "Label_Belt_mG"
        Me.Label_Belt_mG.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_mG.TabIndex = 0
        Me.Label_Belt_mG.Text = "_Gesamtmasse des Transportgurtes - mG:"
        Me.Label_Belt_mG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_LTol_zul
        '
        Me.Panel_Belt_LTol_zul.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_LTol_zul.Controls.Add(Me.Label_Belt_Result_LTol_zul)
        Me.Panel_Belt_LTol_zul.Controls.Add(Me.Label_Result_Belt_LTol_zul)
        Me.Panel_Belt_LTol_zul.Controls.Add(Me.Label_Belt_LTol_zul)
        Me.Panel_Belt_LTol_zul.Location = New System.Drawing.Point(10, 99)
        Me.Panel_Belt_LTol_zul.Name = "Panel_Belt_LTol_zul"
        Me.Panel_Belt_LTol_zul.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_LTol_zul.TabIndex = 52
        '
        'Label_Belt_Result_LTol_zul
        '
        Me.Label_Belt_Result_LTol_zul.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_LTol_zul.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_LTol_zul.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_LTol_zul.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_LTol_zul.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_LTol_zul.Name = "Label_Belt_Result_LTol_zul"
        Me.Label_Belt_Result_LTol_zul.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_LTol_zul.TabIndex = 3
        Me.Label_Belt_Result_LTol_zul.Text = "0"
        Me.Label_Belt_Result_LTol_zul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Result_Belt_LTol_zul
        '
        Me.Label_Result_Belt_LTol_zul.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Belt_LTol_zul.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Belt_LTol_zul.Location = New System.Drawing.Point(350, 2)
        Me.Label_Result_Belt_LTol_zul.Name = "Label_Result_Belt_LTol_zul"
        Me.Label_Result_Belt_LTol_zul.Size = New System.Drawing.Size(45, 18)
        Me.Label_Result_Belt_LTol_zul.TabIndex = 2
        Me.Label_Result_Belt_LTol_zul.Text = "mm"
        Me.Label_Result_Belt_LTol_zul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_LTol_zul
        '
        Me.Label_Belt_LTol_zul.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_LTol_zul.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_LTol_zul.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_LTol_zul.Name = "Label_Belt_LTol_zul"
        Me.Label_Belt_LTol_zul.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_LTol_zul.TabIndex = 0
        Me.Label_Belt_LTol_zul.Text = "_zulässige Längentoleranz des Transportgurtes (±):"
        Me.Label_Belt_LTol_zul.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_m
        '
        Me.Panel_Belt_m.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_m.Controls.Add(Me.Label_Belt_Result_m)
        Me.Panel_Belt_m.Controls.Add(Me.Label_Unit_Belt_m)
        Me.Panel_Belt_m.Controls.Add(Me.Label_Belt_m)
        Me.Panel_Belt_m.Location = New System.Drawing.Point(10, 53)
        Me.Panel_Belt_m.Name = "Panel_Belt_m"
        Me.Panel_Belt_m.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_m.TabIndex = 51
        '
        'Label_Belt_Result_m
        '
        Me.Label_Belt_Result_m.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_m.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_m.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_m.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_m.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_m.Name = "Label_Belt_Result_m"
        Me.Label_Belt_Result_m.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_m.TabIndex = 3
        Me.Label_Belt_Result_m.Text = "0"
        Me.Label_Belt_Result_m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Belt_m
        '
        Me.Label_Unit_Belt_m.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Belt_m.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Belt_m.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Belt_m.Name = "Label_Unit_Belt_m"
        Me.Label_Unit_Belt_m.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Belt_m.TabIndex = 2
        Me.Label_Unit_Belt_m.Text = "kg"
        Me.Label_Unit_Belt_m.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_m
        '
        Me.Label_Belt_m.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_m.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_m.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_m.Name = "Label_Belt_m"
        Me.Label_Belt_m.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_m.TabIndex = 0
        Me.Label_Belt_m.Text = "_Masse des Transportgurtes (ohne Profile etc.) - m:"
        Me.Label_Belt_m.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_Ao
        '
        Me.Panel_Belt_Ao.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_Ao.Controls.Add(Me.Label_Belt_Result_Ao)
        Me.Panel_Belt_Ao.Controls.Add(Me.Label_Unit_Belt_Ao)
        Me.Panel_Belt_Ao.Controls.Add(Me.Label_Belt_Ao)
        Me.Panel_Belt_Ao.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Belt_Ao.Name = "Panel_Belt_Ao"
        Me.Panel_Belt_Ao.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_Ao.TabIndex = 50
        '
        'Label_Belt_Result_Ao
        '
        Me.Label_Belt_Result_Ao.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_Ao.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_Ao.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_Ao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_Ao.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_Ao.Name = "Label_Belt_Result_Ao"
        Me.Label_Belt_Result_Ao.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_Ao.TabIndex = 3
        Me.Label_Belt_Result_Ao.Text = "0"
        Me.Label_Belt_Result_Ao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Belt_Ao
        '
        Me.Label_Unit_Belt_Ao.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Belt_Ao.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Belt_Ao.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Belt_Ao.Name = "Label_Unit_Belt_Ao"
        Me.Label_Unit_Belt_Ao.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Belt_Ao.TabIndex = 2
        Me.Label_Unit_Belt_Ao.Text = "m²"
        Me.Label_Unit_Belt_Ao.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_Ao
        '
        Me.Label_Belt_Ao.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Ao.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Ao.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_Ao.Name = "Label_Belt_Ao"
        Me.Label_Belt_Ao.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_Ao.TabIndex = 0
        Me.Label_Belt_Ao.Text = "_Oberfläche des Transportgurtes - Ao:"
        Me.Label_Belt_Ao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_LongPro
        '
        Me.Panel_GFX_LongPro.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_LongPro.BackgroundImage = My.Resources.Resources.belt_longprof_grey_32
        Me.Panel_GFX_LongPro.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_LongPro.Name = "Panel_GFX_LongPro"
        Me.Panel_GFX_LongPro.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_LongPro.TabIndex = 51
        '
        'Panel_LongPro_mlp
        '
        Me.Panel_LongPro_mlp.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LongPro_mlp.Controls.Add(Me.Label_LongPro_Result_mLP)
        Me.Panel_LongPro_mlp.Controls.Add(Me.Label_Unit_LongPro_mlp)
        Me.Panel_LongPro_mlp.Controls.Add(Me.Label_LongPro_mLP)
        Me.Panel_LongPro_mlp.Location = New System.Drawing.Point(4, 34)
        Me.Panel_LongPro_mlp.Name = "Panel_LongPro_mlp"
        Me.Panel_LongPro_mlp.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LongPro_mlp.TabIndex = 51
        '
        'Label_LongPro_Result_mLP
        '
        Me.Label_LongPro_Result_mLP.BackColor = System.Drawing.Color.Transparent
        Me.Label_LongPro_Result_mLP.ForeColor = System.Drawing.Color.Black
        Me.Label_LongPro_Result_mLP.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_LongPro_Result_mLP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_LongPro_Result_mLP.Location = New System.Drawing.Point(258, 0)
        Me.Label_LongPro_Result_mLP.Name = "Label_LongPro_Result_mLP"
        Me.Label_LongPro_Result_mLP.Size = New System.Drawing.Size(90, 22)
        Me.Label_LongPro_Result_mLP.TabIndex = 3
        Me.Label_LongPro_Result_mLP.Text = "0"
        Me.Label_LongPro_Result_mLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_LongPro_mlp
        '
        Me.Label_Unit_LongPro_mlp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_LongPro_mlp.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LongPro_mlp.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_LongPro_mlp.Name = "Label_Unit_LongPro_mlp"
        Me.Label_Unit_LongPro_mlp.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_LongPro_mlp.TabIndex = 2
        Me.Label_Unit_LongPro_mlp.Text = "kg"
        Me.Label_Unit_LongPro_mlp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_LongPro_mLP
        '
        Me.Label_LongPro_mLP.BackColor = System.Drawing.Color.Transparent
        Me.Label_LongPro_mLP.ForeColor = System.Drawing.Color.Black
        Me.Label_LongPro_mLP.Location = New System.Drawing.Point(5, 2)
        Me.Label_LongPro_mLP.Name = "Label_LongPro_mLP"
        Me.Label_LongPro_mLP.Size = New System.Drawing.Size(255, 18)
        Me.Label_LongPro_mLP.TabIndex = 0
        Me.Label_LongPro_mLP.Text = "_Gesamtm. aller Längsprofile / Wellkanten- mLP:"
        Me.Label_LongPro_mLP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_LongPro_Remove
        '
        Me.btn_LongPro_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_LongPro_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_LongPro_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_LongPro_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_LongPro_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_LongPro_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LongPro_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_LongPro_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_LongPro_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_LongPro_Remove.Location = New System.Drawing.Point(273, 4)
        Me.btn_LongPro_Remove.Name = "btn_LongPro_Remove"
        Me.btn_LongPro_Remove.Size = New System.Drawing.Size(130, 26)
        Me.btn_LongPro_Remove.TabIndex = 50
        Me.btn_LongPro_Remove.TabStop = False
        Me.btn_LongPro_Remove.Text = "_Entfernen"
        Me.btn_LongPro_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_LongPro_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_LongPro_Remove.UseVisualStyleBackColor = False
        '
        'btn_LongPro_Edit
        '
        Me.btn_LongPro_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_LongPro_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_LongPro_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_LongPro_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_LongPro_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_LongPro_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LongPro_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_LongPro_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_LongPro_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_LongPro_Edit.Location = New System.Drawing.Point(138, 4)
        Me.btn_LongPro_Edit.Name = "btn_LongPro_Edit"
        Me.btn_LongPro_Edit.Size = New System.Drawing.Size(131, 26)
        Me.btn_LongPro_Edit.TabIndex = 49
        Me.btn_LongPro_Edit.TabStop = False
        Me.btn_LongPro_Edit.Text = "_Editieren"
        Me.btn_LongPro_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_LongPro_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_LongPro_Edit.UseVisualStyleBackColor = False
        '
        'btn_LongPro_Add
        '
        Me.btn_LongPro_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_LongPro_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_LongPro_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_LongPro_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_LongPro_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_LongPro_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LongPro_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_LongPro_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_LongPro_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_LongPro_Add.Location = New System.Drawing.Point(4, 4)
        Me.btn_LongPro_Add.Name = "btn_LongPro_Add"
        Me.btn_LongPro_Add.Size = New System.Drawing.Size(130, 26)
        Me.btn_LongPro_Add.TabIndex = 48
        Me.btn_LongPro_Add.TabStop = False
        Me.btn_LongPro_Add.Text = "_Hinzufügen"
        Me.btn_LongPro_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_LongPro_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_LongPro_Add.UseVisualStyleBackColor = False
        '
        'Panel_GFX_TransPro
        '
        Me.Panel_GFX_TransPro.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_TransPro.BackgroundImage = My.Resources.Resources.belt_transprof_grey_32
        Me.Panel_GFX_TransPro.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_TransPro.Name = "Panel_GFX_TransPro"
        Me.Panel_GFX_TransPro.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_TransPro.TabIndex = 50
        '
        'Panel_TransPro_mcp
        '
        Me.Panel_TransPro_mcp.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_TransPro_mcp.Controls.Add(Me.Label_TransPro_Result_mTP)
        Me.Panel_TransPro_mcp.Controls.Add(Me.Label_Unit_TransPro_mcp)
        Me.Panel_TransPro_mcp.Controls.Add(Me.Label_TransPro_mTP)
        Me.Panel_TransPro_mcp.Location = New System.Drawing.Point(4, 34)
        Me.Panel_TransPro_mcp.Name = "Panel_TransPro_mcp"
        Me.Panel_TransPro_mcp.Size = New System.Drawing.Size(400, 22)
        Me.Panel_TransPro_mcp.TabIndex = 51
        '
        'Label_TransPro_Result_mTP
        '
        Me.Label_TransPro_Result_mTP.BackColor = System.Drawing.Color.Transparent
        Me.Label_TransPro_Result_mTP.ForeColor = System.Drawing.Color.Black
        Me.Label_TransPro_Result_mTP.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_TransPro_Result_mTP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_TransPro_Result_mTP.Location = New System.Drawing.Point(258, 0)
        Me.Label_TransPro_Result_mTP.Name = "Label_TransPro_Result_mTP"
        Me.Label_TransPro_Result_mTP.Size = New System.Drawing.Size(90, 22)
        Me.Label_TransPro_Result_mTP.TabIndex = 3
        Me.Label_TransPro_Result_mTP.Text = "0"
        Me.Label_TransPro_Result_mTP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_TransPro_mcp
        '
        Me.Label_Unit_TransPro_mcp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_TransPro_mcp.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_TransPro_mcp.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_TransPro_mcp.Name = "Label_Unit_TransPro_mcp"
        Me.Label_Unit_TransPro_mcp.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_TransPro_mcp.TabIndex = 2
        Me.Label_Unit_TransPro_mcp.Text = "kg"
        Me.Label_Unit_TransPro_mcp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_TransPro_mTP
        '
        Me.Label_TransPro_mTP.BackColor = System.Drawing.Color.Transparent
        Me.Label_TransPro_mTP.ForeColor = System.Drawing.Color.Black
        Me.Label_TransPro_mTP.Location = New System.Drawing.Point(5, 2)
        Me.Label_TransPro_mTP.Name = "Label_TransPro_mTP"
        Me.Label_TransPro_mTP.Size = New System.Drawing.Size(255, 18)
        Me.Label_TransPro_mTP.TabIndex = 0
        Me.Label_TransPro_mTP.Text = "_Gesamtmasse aller Querprofile / Mitnehmer - mTP:"
        Me.Label_TransPro_mTP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_TransPro_Remove
        '
        Me.btn_TransPro_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_TransPro_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_TransPro_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_TransPro_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_TransPro_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_TransPro_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_TransPro_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_TransPro_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_TransPro_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TransPro_Remove.Location = New System.Drawing.Point(273, 4)
        Me.btn_TransPro_Remove.Name = "btn_TransPro_Remove"
        Me.btn_TransPro_Remove.Size = New System.Drawing.Size(130, 26)
        Me.btn_TransPro_Remove.TabIndex = 50
        Me.btn_TransPro_Remove.TabStop = False
        Me.btn_TransPro_Remove.Text = "_Entfernen"
        Me.btn_TransPro_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_TransPro_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_TransPro_Remove.UseVisualStyleBackColor = False
        '
        'btn_TransPro_Edit
        '
        Me.btn_TransPro_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_TransPro_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_TransPro_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_TransPro_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_TransPro_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_TransPro_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_TransPro_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_TransPro_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_TransPro_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TransPro_Edit.Location = New System.Drawing.Point(138, 4)
        Me.btn_TransPro_Edit.Name = "btn_TransPro_Edit"
        Me.btn_TransPro_Edit.Size = New System.Drawing.Size(131, 26)
        Me.btn_TransPro_Edit.TabIndex = 49
        Me.btn_TransPro_Edit.TabStop = False
        Me.btn_TransPro_Edit.Text = "_Editieren"
        Me.btn_TransPro_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_TransPro_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_TransPro_Edit.UseVisualStyleBackColor = False
        '
        'btn_TransPro_Add
        '
        Me.btn_TransPro_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_TransPro_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_TransPro_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_TransPro_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_TransPro_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_TransPro_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_TransPro_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_TransPro_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_TransPro_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_TransPro_Add.Location = New System.Drawing.Point(4, 4)
        Me.btn_TransPro_Add.Name = "btn_TransPro_Add"
        Me.btn_TransPro_Add.Size = New System.Drawing.Size(130, 26)
        Me.btn_TransPro_Add.TabIndex = 48
        Me.btn_TransPro_Add.TabStop = False
        Me.btn_TransPro_Add.Text = "_Hinzufügen"
        Me.btn_TransPro_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_TransPro_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_TransPro_Add.UseVisualStyleBackColor = False
        '
        'Panel_GFX_BeltSurface
        '
        Me.Panel_GFX_BeltSurface.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_BeltSurface.BackgroundImage = My.Resources.Resources.belt_plain_grey_32
        Me.Panel_GFX_BeltSurface.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_BeltSurface.Location = New System.Drawing.Point(791, 3)
        Me.Panel_GFX_BeltSurface.Name = "Panel_GFX_BeltSurface"
        Me.Panel_GFX_BeltSurface.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_BeltSurface.TabIndex = 61
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 847)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(970, 43)
        Me.Panel_Buttonbar.TabIndex = 9
        '
        'Panel_Dec
        '
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.lbl_Dec)
        Me.Panel_Dec.Controls.Add(Me.Button_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.Button_Dec_Plus)
        Me.Panel_Dec.Location = New System.Drawing.Point(11, 9)
        Me.Panel_Dec.Name = "Panel_Dec"
        Me.Panel_Dec.Size = New System.Drawing.Size(90, 28)
        Me.Panel_Dec.TabIndex = 45
        '
        'lbl_Dec
        '
        Me.lbl_Dec.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl_Dec.ForeColor = System.Drawing.Color.Black
        Me.lbl_Dec.Image = My.Resources.Resources.deccounter_26
        Me.lbl_Dec.Location = New System.Drawing.Point(61, 1)
        Me.lbl_Dec.Name = "lbl_Dec"
        Me.lbl_Dec.Size = New System.Drawing.Size(26, 26)
        Me.lbl_Dec.TabIndex = 47
        Me.lbl_Dec.Text = "0"
        Me.lbl_Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Dec_Minus
        '
        Me.Button_Dec_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Dec_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Dec_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Dec_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Dec_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dec_Minus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dec_Minus.ForeColor = System.Drawing.Color.Black
        Me.Button_Dec_Minus.Image = My.Resources.Resources.decminus_24
        Me.Button_Dec_Minus.Location = New System.Drawing.Point(31, 1)
        Me.Button_Dec_Minus.Name = "Button_Dec_Minus"
        Me.Button_Dec_Minus.Size = New System.Drawing.Size(26, 26)
        Me.Button_Dec_Minus.TabIndex = 46
        Me.Button_Dec_Minus.TabStop = False
        Me.Button_Dec_Minus.UseVisualStyleBackColor = False
        '
        'Button_Dec_Plus
        '
        Me.Button_Dec_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Dec_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Dec_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Dec_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Dec_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dec_Plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dec_Plus.ForeColor = System.Drawing.Color.Black
        Me.Button_Dec_Plus.Image = My.Resources.Resources.decplus_24
        Me.Button_Dec_Plus.Location = New System.Drawing.Point(1, 1)
        Me.Button_Dec_Plus.Name = "Button_Dec_Plus"
        Me.Button_Dec_Plus.Size = New System.Drawing.Size(26, 26)
        Me.Button_Dec_Plus.TabIndex = 45
        Me.Button_Dec_Plus.TabStop = False
        Me.Button_Dec_Plus.UseVisualStyleBackColor = False
        '
        'Button_Calc
        '
        Me.Button_Calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Calc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Calc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Calc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Calc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Calc.ForeColor = System.Drawing.Color.Black
        Me.Button_Calc.Image = My.Resources.Resources.calc_16
        Me.Button_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Calc.Location = New System.Drawing.Point(104, 10)
        Me.Button_Calc.Name = "Button_Calc"
        Me.Button_Calc.Size = New System.Drawing.Size(116, 26)
        Me.Button_Calc.TabIndex = 43
        Me.Button_Calc.TabStop = False
        Me.Button_Calc.Text = "_Berechnung"
        Me.Button_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Calc.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Cancel.Image = My.Resources.Resources.cancel_16
        Me.Button_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Cancel.Location = New System.Drawing.Point(562, 10)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.Button_Cancel.TabIndex = 0
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "_Abbrechen"
        Me.Button_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'Button_Accept
        '
        Me.Button_Accept.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Accept.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Accept.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Accept.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Accept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Accept.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.ForeColor = System.Drawing.Color.Black
        Me.Button_Accept.Image = My.Resources.Resources.accept_16
        Me.Button_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Accept.Location = New System.Drawing.Point(440, 10)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(116, 26)
        Me.Button_Accept.TabIndex = 42
        Me.Button_Accept.TabStop = False
        Me.Button_Accept.Text = "_Übernehmen"
        Me.Button_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'Panel_BeltFasteners
        '
        Me.Panel_BeltFasteners.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltFasteners.Controls.Add(Me.TextBox_BeltFasteners)
        Me.Panel_BeltFasteners.Controls.Add(Me.Label_BeltFasteners)
        Me.Panel_BeltFasteners.Location = New System.Drawing.Point(10, 182)
        Me.Panel_BeltFasteners.Name = "Panel_BeltFasteners"
        Me.Panel_BeltFasteners.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltFasteners.TabIndex = 69
        '
        'TextBox_BeltFasteners
        '
        Me.TextBox_BeltFasteners.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltFasteners.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltFasteners.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltFasteners.MaxLength = 255
        Me.TextBox_BeltFasteners.Name = "TextBox_BeltFasteners"
        Me.TextBox_BeltFasteners.Size = New System.Drawing.Size(140, 20)
        Me.TextBox_BeltFasteners.TabIndex = 1
        '
        'Label_BeltFasteners
        '
        Me.Label_BeltFasteners.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltFasteners.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltFasteners.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltFasteners.Name = "Label_BeltFasteners"
        Me.Label_BeltFasteners.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltFasteners.TabIndex = 0
        Me.Label_BeltFasteners.Text = "_Bezeichnung der mechanischen Verbinder:"
        Me.Label_BeltFasteners.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_BeltFastener
        '
        Me.Panel_GFX_BeltFastener.BackColor = System.Drawing.Color.Black
        Me.Panel_GFX_BeltFastener.BackgroundImage = My.Resources.Resources.belt_endless_32
        Me.Panel_GFX_BeltFastener.Location = New System.Drawing.Point(370, 109)
        Me.Panel_GFX_BeltFastener.Name = "Panel_GFX_BeltFastener"
        Me.Panel_GFX_BeltFastener.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_BeltFastener.TabIndex = 62
        '
        'Panel_BeltCon
        '
        Me.Panel_BeltCon.BackgroundImage = My.Resources.Resources.input_2x_400x45
        Me.Panel_BeltCon.Controls.Add(Me.RadioButton_B2)
        Me.Panel_BeltCon.Controls.Add(Me.RadioButton_B1)
        Me.Panel_BeltCon.Location = New System.Drawing.Point(10, 136)
        Me.Panel_BeltCon.Name = "Panel_BeltCon"
        Me.Panel_BeltCon.Size = New System.Drawing.Size(400, 45)
        Me.Panel_BeltCon.TabIndex = 68
        '
        'RadioButton_B2
        '
        Me.RadioButton_B2.AutoSize = True
        Me.RadioButton_B2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_B2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_B2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_B2.Name = "RadioButton_B2"
        Me.RadioButton_B2.Size = New System.Drawing.Size(241, 17)
        Me.RadioButton_B2.TabIndex = 1
        Me.RadioButton_B2.Text = "_Transportgurt besitzt mechanische Verbinder"
        Me.RadioButton_B2.UseVisualStyleBackColor = False
        '
        'RadioButton_B1
        '
        Me.RadioButton_B1.AutoSize = True
        Me.RadioButton_B1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_B1.Checked = True
        Me.RadioButton_B1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_B1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_B1.Name = "RadioButton_B1"
        Me.RadioButton_B1.Size = New System.Drawing.Size(275, 17)
        Me.RadioButton_B1.TabIndex = 0
        Me.RadioButton_B1.TabStop = True
        Me.RadioButton_B1.Text = "_Endlos-Ausführung (nicht lösbare Verbindungsstelle)"
        Me.RadioButton_B1.UseVisualStyleBackColor = False
        '
        'Panel_GFX_Holes
        '
        Me.Panel_GFX_Holes.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Holes.BackgroundImage = My.Resources.Resources.belt_holes_grey_32
        Me.Panel_GFX_Holes.Location = New System.Drawing.Point(370, 385)
        Me.Panel_GFX_Holes.Name = "Panel_GFX_Holes"
        Me.Panel_GFX_Holes.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Holes.TabIndex = 61
        '
        'Panel_GFX_Pattern
        '
        Me.Panel_GFX_Pattern.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Pattern.BackgroundImage = My.Resources.Resources.belt_peeled_grey_32
        Me.Panel_GFX_Pattern.Location = New System.Drawing.Point(370, 279)
        Me.Panel_GFX_Pattern.Name = "Panel_GFX_Pattern"
        Me.Panel_GFX_Pattern.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Pattern.TabIndex = 60
        '
        'Panel_Belt_Peeled
        '
        Me.Panel_Belt_Peeled.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_Peeled.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Belt_Peeled.Controls.Add(Me.CheckBox_Belt_Peeled)
        Me.Panel_Belt_Peeled.Location = New System.Drawing.Point(10, 306)
        Me.Panel_Belt_Peeled.Name = "Panel_Belt_Peeled"
        Me.Panel_Belt_Peeled.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_Peeled.TabIndex = 57
        '
        'CheckBox_Belt_Peeled
        '
        Me.CheckBox_Belt_Peeled.AutoSize = True
        Me.CheckBox_Belt_Peeled.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Belt_Peeled.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Belt_Peeled.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Belt_Peeled.Name = "CheckBox_Belt_Peeled"
        Me.CheckBox_Belt_Peeled.Size = New System.Drawing.Size(326, 17)
        Me.CheckBox_Belt_Peeled.TabIndex = 25
        Me.CheckBox_Belt_Peeled.Text = "_Beidseitige Freischälung der Transportgurt-Oberflächenstruktur"
        Me.CheckBox_Belt_Peeled.UseVisualStyleBackColor = False
        '
        'Panel_Belt_bF
        '
        Me.Panel_Belt_bF.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_bF.Controls.Add(Me.PictureBox_Warning_bF)
        Me.Panel_Belt_bF.Controls.Add(Me.Label_Unit_Belt_bF)
        Me.Panel_Belt_bF.Controls.Add(Me.TextBox_Belt_bF)
        Me.Panel_Belt_bF.Controls.Add(Me.Label_Belt_bF)
        Me.Panel_Belt_bF.Location = New System.Drawing.Point(10, 352)
        Me.Panel_Belt_bF.Name = "Panel_Belt_bF"
        Me.Panel_Belt_bF.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_bF.TabIndex = 56
        '
        'PictureBox_Warning_bF
        '
        Me.PictureBox_Warning_bF.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_bF.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_bF.Location = New System.Drawing.Point(380, 3)
        Me.PictureBox_Warning_bF.Name = "PictureBox_Warning_bF"
        Me.PictureBox_Warning_bF.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_bF.TabIndex = 40
        Me.PictureBox_Warning_bF.TabStop = False
        '
        'Label_Unit_Belt_bF
        '
        Me.Label_Unit_Belt_bF.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Belt_bF.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Belt_bF.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Belt_bF.Name = "Label_Unit_Belt_bF"
        Me.Label_Unit_Belt_bF.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Belt_bF.TabIndex = 5
        Me.Label_Unit_Belt_bF.Text = "mm"
        Me.Label_Unit_Belt_bF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Belt_bF
        '
        Me.TextBox_Belt_bF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Belt_bF.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Belt_bF.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Belt_bF.MaxLength = 255
        Me.TextBox_Belt_bF.Name = "TextBox_Belt_bF"
        Me.TextBox_Belt_bF.ShortcutsEnabled = False
        Me.TextBox_Belt_bF.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Belt_bF.TabIndex = 4
        Me.TextBox_Belt_bF.Text = "0"
        Me.TextBox_Belt_bF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Belt_bF
        '
        Me.Label_Belt_bF.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_bF.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_bF.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_bF.Name = "Label_Belt_bF"
        Me.Label_Belt_bF.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_bF.TabIndex = 0
        Me.Label_Belt_bF.Text = "_gewählte Breite der Freischälung pro Seite - bF:"
        Me.Label_Belt_bF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_bF_erf
        '
        Me.Panel_Belt_bF_erf.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_bF_erf.Controls.Add(Me.Label_Result_Belt_bF_erf)
        Me.Panel_Belt_bF_erf.Controls.Add(Me.Label_Unit_Belt_bF_erf)
        Me.Panel_Belt_bF_erf.Controls.Add(Me.Label_Belt_bF_erf)
        Me.Panel_Belt_bF_erf.Location = New System.Drawing.Point(10, 329)
        Me.Panel_Belt_bF_erf.Name = "Panel_Belt_bF_erf"
        Me.Panel_Belt_bF_erf.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_bF_erf.TabIndex = 55
        '
        'Label_Result_Belt_bF_erf
        '
        Me.Label_Result_Belt_bF_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Belt_bF_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Belt_bF_erf.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Belt_bF_erf.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Belt_bF_erf.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Belt_bF_erf.Name = "Label_Result_Belt_bF_erf"
        Me.Label_Result_Belt_bF_erf.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Belt_bF_erf.TabIndex = 3
        Me.Label_Result_Belt_bF_erf.Text = "0"
        Me.Label_Result_Belt_bF_erf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Belt_bF_erf
        '
        Me.Label_Unit_Belt_bF_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Belt_bF_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Belt_bF_erf.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Belt_bF_erf.Name = "Label_Unit_Belt_bF_erf"
        Me.Label_Unit_Belt_bF_erf.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Belt_bF_erf.TabIndex = 2
        Me.Label_Unit_Belt_bF_erf.Text = "mm"
        Me.Label_Unit_Belt_bF_erf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Belt_bF_erf
        '
        Me.Label_Belt_bF_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_bF_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_bF_erf.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_bF_erf.Name = "Label_Belt_bF_erf"
        Me.Label_Belt_bF_erf.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_bF_erf.TabIndex = 0
        Me.Label_Belt_bF_erf.Text = "_min. erf. Breite der Freischälung pro Seite - bF erf:"
        Me.Label_Belt_bF_erf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltHoles_dH
        '
        Me.Panel_BeltHoles_dH.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltHoles_dH.Controls.Add(Me.TextBox_BeltHoles_dH)
        Me.Panel_BeltHoles_dH.Controls.Add(Me.Label_Unit_BeltHoles_dH)
        Me.Panel_BeltHoles_dH.Controls.Add(Me.Label_BeltHoles_dH)
        Me.Panel_BeltHoles_dH.Location = New System.Drawing.Point(10, 481)
        Me.Panel_BeltHoles_dH.Name = "Panel_BeltHoles_dH"
        Me.Panel_BeltHoles_dH.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltHoles_dH.TabIndex = 53
        '
        'TextBox_BeltHoles_dH
        '
        Me.TextBox_BeltHoles_dH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltHoles_dH.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltHoles_dH.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltHoles_dH.MaxLength = 255
        Me.TextBox_BeltHoles_dH.Name = "TextBox_BeltHoles_dH"
        Me.TextBox_BeltHoles_dH.ShortcutsEnabled = False
        Me.TextBox_BeltHoles_dH.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltHoles_dH.TabIndex = 5
        Me.TextBox_BeltHoles_dH.Text = "0"
        Me.TextBox_BeltHoles_dH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_BeltHoles_dH
        '
        Me.Label_Unit_BeltHoles_dH.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltHoles_dH.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltHoles_dH.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltHoles_dH.Name = "Label_Unit_BeltHoles_dH"
        Me.Label_Unit_BeltHoles_dH.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltHoles_dH.TabIndex = 2
        Me.Label_Unit_BeltHoles_dH.Text = "mm"
        Me.Label_Unit_BeltHoles_dH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BeltHoles_dH
        '
        Me.Label_BeltHoles_dH.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltHoles_dH.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltHoles_dH.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltHoles_dH.Name = "Label_BeltHoles_dH"
        Me.Label_BeltHoles_dH.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltHoles_dH.TabIndex = 0
        Me.Label_BeltHoles_dH.Text = "_Lochdurchmesser - dH:"
        Me.Label_BeltHoles_dH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltHoles_nR
        '
        Me.Panel_BeltHoles_nR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltHoles_nR.Controls.Add(Me.Button_nR_Plus)
        Me.Panel_BeltHoles_nR.Controls.Add(Me.Button_nR_Minus)
        Me.Panel_BeltHoles_nR.Controls.Add(Me.TextBox_BeltHoles_nR)
        Me.Panel_BeltHoles_nR.Controls.Add(Me.Label_BeltHoles_nR)
        Me.Panel_BeltHoles_nR.Location = New System.Drawing.Point(10, 435)
        Me.Panel_BeltHoles_nR.Name = "Panel_BeltHoles_nR"
        Me.Panel_BeltHoles_nR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltHoles_nR.TabIndex = 51
        '
        'Button_nR_Plus
        '
        Me.Button_nR_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_nR_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_nR_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_nR_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_nR_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_nR_Plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_nR_Plus.ForeColor = System.Drawing.Color.Black
        Me.Button_nR_Plus.Image = My.Resources.Resources.tol_plus_16
        Me.Button_nR_Plus.Location = New System.Drawing.Point(360, 0)
        Me.Button_nR_Plus.Name = "Button_nR_Plus"
        Me.Button_nR_Plus.Size = New System.Drawing.Size(19, 22)
        Me.Button_nR_Plus.TabIndex = 48
        Me.Button_nR_Plus.TabStop = False
        Me.Button_nR_Plus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_nR_Plus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_nR_Plus.UseVisualStyleBackColor = False
        '
        'Button_nR_Minus
        '
        Me.Button_nR_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_nR_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_nR_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_nR_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_nR_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_nR_Minus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_nR_Minus.ForeColor = System.Drawing.Color.Black
        Me.Button_nR_Minus.Image = My.Resources.Resources.tol_minus_16
        Me.Button_nR_Minus.Location = New System.Drawing.Point(381, 0)
        Me.Button_nR_Minus.Name = "Button_nR_Minus"
        Me.Button_nR_Minus.Size = New System.Drawing.Size(19, 22)
        Me.Button_nR_Minus.TabIndex = 47
        Me.Button_nR_Minus.TabStop = False
        Me.Button_nR_Minus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_nR_Minus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_nR_Minus.UseVisualStyleBackColor = False
        '
        'TextBox_BeltHoles_nR
        '
        Me.TextBox_BeltHoles_nR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltHoles_nR.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltHoles_nR.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltHoles_nR.MaxLength = 255
        Me.TextBox_BeltHoles_nR.Name = "TextBox_BeltHoles_nR"
        Me.TextBox_BeltHoles_nR.ShortcutsEnabled = False
        Me.TextBox_BeltHoles_nR.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltHoles_nR.TabIndex = 4
        Me.TextBox_BeltHoles_nR.Text = "0"
        Me.TextBox_BeltHoles_nR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BeltHoles_nR
        '
        Me.Label_BeltHoles_nR.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltHoles_nR.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltHoles_nR.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltHoles_nR.Name = "Label_BeltHoles_nR"
        Me.Label_BeltHoles_nR.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltHoles_nR.TabIndex = 0
        Me.Label_BeltHoles_nR.Text = "_Anzahl der Lochreihen - nR:"
        Me.Label_BeltHoles_nR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltHoles_nH
        '
        Me.Panel_BeltHoles_nH.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltHoles_nH.Controls.Add(Me.TextBox_BeltHoles_nH)
        Me.Panel_BeltHoles_nH.Controls.Add(Me.Label_BeltHoles_nH)
        Me.Panel_BeltHoles_nH.Location = New System.Drawing.Point(10, 458)
        Me.Panel_BeltHoles_nH.Name = "Panel_BeltHoles_nH"
        Me.Panel_BeltHoles_nH.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltHoles_nH.TabIndex = 52
        '
        'TextBox_BeltHoles_nH
        '
        Me.TextBox_BeltHoles_nH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltHoles_nH.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltHoles_nH.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltHoles_nH.MaxLength = 255
        Me.TextBox_BeltHoles_nH.Name = "TextBox_BeltHoles_nH"
        Me.TextBox_BeltHoles_nH.ShortcutsEnabled = False
        Me.TextBox_BeltHoles_nH.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltHoles_nH.TabIndex = 4
        Me.TextBox_BeltHoles_nH.Text = "0"
        Me.TextBox_BeltHoles_nH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BeltHoles_nH
        '
        Me.Label_BeltHoles_nH.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltHoles_nH.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltHoles_nH.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltHoles_nH.Name = "Label_BeltHoles_nH"
        Me.Label_BeltHoles_nH.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltHoles_nH.TabIndex = 0
        Me.Label_BeltHoles_nH.Text = "_Anzahl der Löcher pro Reihe - nH:"
        Me.Label_BeltHoles_nH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_Holes
        '
        Me.Panel_Belt_Holes.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_Holes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Belt_Holes.Controls.Add(Me.CheckBox_Belt_Holes)
        Me.Panel_Belt_Holes.Location = New System.Drawing.Point(10, 412)
        Me.Panel_Belt_Holes.Name = "Panel_Belt_Holes"
        Me.Panel_Belt_Holes.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_Holes.TabIndex = 50
        '
        'CheckBox_Belt_Holes
        '
        Me.CheckBox_Belt_Holes.AutoSize = True
        Me.CheckBox_Belt_Holes.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Belt_Holes.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Belt_Holes.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Belt_Holes.Name = "CheckBox_Belt_Holes"
        Me.CheckBox_Belt_Holes.Size = New System.Drawing.Size(317, 17)
        Me.CheckBox_Belt_Holes.TabIndex = 25
        Me.CheckBox_Belt_Holes.Text = "_Transportgurt besitzt Lochungen (Querschnittsverminderung)"
        Me.CheckBox_Belt_Holes.UseVisualStyleBackColor = False
        '
        'Panel_BeltWidth
        '
        Me.Panel_BeltWidth.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltWidth.Controls.Add(Me.Label_Belt_Result_B)
        Me.Panel_BeltWidth.Controls.Add(Me.PictureBox_Warning_B)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_Unit_BeltWidth)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_BeltWidth)
        Me.Panel_BeltWidth.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BeltWidth.Name = "Panel_BeltWidth"
        Me.Panel_BeltWidth.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltWidth.TabIndex = 13
        '
        'Label_Belt_Result_B
        '
        Me.Label_Belt_Result_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_Result_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_Result_B.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Belt_Result_B.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Belt_Result_B.Location = New System.Drawing.Point(258, 0)
        Me.Label_Belt_Result_B.Name = "Label_Belt_Result_B"
        Me.Label_Belt_Result_B.Size = New System.Drawing.Size(90, 22)
        Me.Label_Belt_Result_B.TabIndex = 40
        Me.Label_Belt_Result_B.Text = "0"
        Me.Label_Belt_Result_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Warning_B
        '
        Me.PictureBox_Warning_B.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_B.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_B.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_B.Name = "PictureBox_Warning_B"
        Me.PictureBox_Warning_B.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_B.TabIndex = 39
        Me.PictureBox_Warning_B.TabStop = False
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
        Me.Panel_BeltLength.Controls.Add(Me.PictureBox_Warning_L)
        Me.Panel_BeltLength.Controls.Add(Me.Label_Unit_BeltLength)
        Me.Panel_BeltLength.Controls.Add(Me.TextBox_BeltLength)
        Me.Panel_BeltLength.Controls.Add(Me.Label_BeltLength)
        Me.Panel_BeltLength.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BeltLength.Name = "Panel_BeltLength"
        Me.Panel_BeltLength.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltLength.TabIndex = 14
        '
        'PictureBox_Warning_L
        '
        Me.PictureBox_Warning_L.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_L.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_L.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_L.Name = "PictureBox_Warning_L"
        Me.PictureBox_Warning_L.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_L.TabIndex = 39
        Me.PictureBox_Warning_L.TabStop = False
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
        'TextBox_BeltLength
        '
        Me.TextBox_BeltLength.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltLength.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltLength.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltLength.MaxLength = 255
        Me.TextBox_BeltLength.Name = "TextBox_BeltLength"
        Me.TextBox_BeltLength.ShortcutsEnabled = False
        Me.TextBox_BeltLength.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltLength.TabIndex = 4
        Me.TextBox_BeltLength.Text = "0"
        Me.TextBox_BeltLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Panel_Belt_myT
        '
        Me.Panel_Belt_myT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_myT.Controls.Add(Me.TextBox_Belt_myT)
        Me.Panel_Belt_myT.Controls.Add(Me.Label_Belt_myT)
        Me.Panel_Belt_myT.Location = New System.Drawing.Point(10, 223)
        Me.Panel_Belt_myT.Name = "Panel_Belt_myT"
        Me.Panel_Belt_myT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_myT.TabIndex = 43
        '
        'TextBox_Belt_myT
        '
        Me.TextBox_Belt_myT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Belt_myT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Belt_myT.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Belt_myT.MaxLength = 255
        Me.TextBox_Belt_myT.Name = "TextBox_Belt_myT"
        Me.TextBox_Belt_myT.ShortcutsEnabled = False
        Me.TextBox_Belt_myT.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Belt_myT.TabIndex = 4
        Me.TextBox_Belt_myT.Text = "0"
        Me.TextBox_Belt_myT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Belt_myT
        '
        Me.Label_Belt_myT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_myT.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_myT.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_myT.Name = "Label_Belt_myT"
        Me.Label_Belt_myT.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_myT.TabIndex = 0
        Me.Label_Belt_myT.Text = "_gewählter Reibwert für Lauf über Gleittisch - µT:"
        Me.Label_Belt_myT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltLength_Tol
        '
        Me.Panel_BeltLength_Tol.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltLength_Tol.Controls.Add(Me.Label_Unit_BeltLength_Tol)
        Me.Panel_BeltLength_Tol.Controls.Add(Me.TextBox_BeltLength_Tol)
        Me.Panel_BeltLength_Tol.Controls.Add(Me.Label_BeltLength_Tol)
        Me.Panel_BeltLength_Tol.Location = New System.Drawing.Point(10, 76)
        Me.Panel_BeltLength_Tol.Name = "Panel_BeltLength_Tol"
        Me.Panel_BeltLength_Tol.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltLength_Tol.TabIndex = 41
        '
        'Label_Unit_BeltLength_Tol
        '
        Me.Label_Unit_BeltLength_Tol.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltLength_Tol.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltLength_Tol.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltLength_Tol.Name = "Label_Unit_BeltLength_Tol"
        Me.Label_Unit_BeltLength_Tol.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltLength_Tol.TabIndex = 2
        Me.Label_Unit_BeltLength_Tol.Text = "%"
        Me.Label_Unit_BeltLength_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BeltLength_Tol
        '
        Me.TextBox_BeltLength_Tol.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltLength_Tol.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltLength_Tol.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltLength_Tol.MaxLength = 255
        Me.TextBox_BeltLength_Tol.Name = "TextBox_BeltLength_Tol"
        Me.TextBox_BeltLength_Tol.ShortcutsEnabled = False
        Me.TextBox_BeltLength_Tol.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltLength_Tol.TabIndex = 4
        Me.TextBox_BeltLength_Tol.Text = "0.2"
        Me.TextBox_BeltLength_Tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BeltLength_Tol
        '
        Me.Label_BeltLength_Tol.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltLength_Tol.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltLength_Tol.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltLength_Tol.Name = "Label_BeltLength_Tol"
        Me.Label_BeltLength_Tol.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltLength_Tol.TabIndex = 0
        Me.Label_BeltLength_Tol.Text = "_Fertigungs-Toleranz der Gurtlänge (±):"
        Me.Label_BeltLength_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltHoles_iR
        '
        Me.Panel_BeltHoles_iR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltHoles_iR.Controls.Add(Me.Label_Result_BeltHoles_iR)
        Me.Panel_BeltHoles_iR.Controls.Add(Me.Label_Unit_BeltHoles_iR)
        Me.Panel_BeltHoles_iR.Controls.Add(Me.Label_BeltHoles_iR)
        Me.Panel_BeltHoles_iR.Location = New System.Drawing.Point(10, 504)
        Me.Panel_BeltHoles_iR.Name = "Panel_BeltHoles_iR"
        Me.Panel_BeltHoles_iR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltHoles_iR.TabIndex = 40
        '
        'Label_Result_BeltHoles_iR
        '
        Me.Label_Result_BeltHoles_iR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_BeltHoles_iR.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_BeltHoles_iR.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_BeltHoles_iR.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_BeltHoles_iR.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_BeltHoles_iR.Name = "Label_Result_BeltHoles_iR"
        Me.Label_Result_BeltHoles_iR.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_BeltHoles_iR.TabIndex = 3
        Me.Label_Result_BeltHoles_iR.Text = "0"
        Me.Label_Result_BeltHoles_iR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BeltHoles_iR
        '
        Me.Label_Unit_BeltHoles_iR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltHoles_iR.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltHoles_iR.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltHoles_iR.Name = "Label_Unit_BeltHoles_iR"
        Me.Label_Unit_BeltHoles_iR.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltHoles_iR.TabIndex = 2
        Me.Label_Unit_BeltHoles_iR.Text = "mm"
        Me.Label_Unit_BeltHoles_iR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BeltHoles_iR
        '
        Me.Label_BeltHoles_iR.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltHoles_iR.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltHoles_iR.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltHoles_iR.Name = "Label_BeltHoles_iR"
        Me.Label_BeltHoles_iR.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltHoles_iR.TabIndex = 0
        Me.Label_BeltHoles_iR.Text = "_Lochreihen-Abstand bei konstanter Anordnung iR:"
        Me.Label_BeltHoles_iR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Belt_myR
        '
        Me.Panel_Belt_myR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Belt_myR.Controls.Add(Me.TextBox_Belt_myR)
        Me.Panel_Belt_myR.Controls.Add(Me.Label_Belt_myR)
        Me.Panel_Belt_myR.Location = New System.Drawing.Point(10, 246)
        Me.Panel_Belt_myR.Name = "Panel_Belt_myR"
        Me.Panel_Belt_myR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Belt_myR.TabIndex = 42
        '
        'TextBox_Belt_myR
        '
        Me.TextBox_Belt_myR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Belt_myR.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Belt_myR.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Belt_myR.MaxLength = 255
        Me.TextBox_Belt_myR.Name = "TextBox_Belt_myR"
        Me.TextBox_Belt_myR.ShortcutsEnabled = False
        Me.TextBox_Belt_myR.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Belt_myR.TabIndex = 4
        Me.TextBox_Belt_myR.Text = "0"
        Me.TextBox_Belt_myR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Belt_myR
        '
        Me.Label_Belt_myR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Belt_myR.ForeColor = System.Drawing.Color.Black
        Me.Label_Belt_myR.Location = New System.Drawing.Point(5, 2)
        Me.Label_Belt_myR.Name = "Label_Belt_myR"
        Me.Label_Belt_myR.Size = New System.Drawing.Size(255, 18)
        Me.Label_Belt_myR.TabIndex = 0
        Me.Label_Belt_myR.Text = "_gewählter Reibwert für Lauf über Rollen - µR:"
        Me.Label_Belt_myR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Editor_LongPro
        '
        Me.Button_Editor_LongPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Editor_LongPro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Editor_LongPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Editor_LongPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Editor_LongPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Editor_LongPro.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Editor_LongPro.ForeColor = System.Drawing.Color.Black
        Me.Button_Editor_LongPro.Image = My.Resources.Resources.profile_longitudinal_list_32
        Me.Button_Editor_LongPro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Editor_LongPro.Location = New System.Drawing.Point(230, 6)
        Me.Button_Editor_LongPro.Name = "Button_Editor_LongPro"
        Me.Button_Editor_LongPro.Size = New System.Drawing.Size(106, 56)
        Me.Button_Editor_LongPro.TabIndex = 5
        Me.Button_Editor_LongPro.TabStop = False
        Me.Button_Editor_LongPro.Text = "_Längsprofile"
        Me.Button_Editor_LongPro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Editor_LongPro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Editor_LongPro.UseVisualStyleBackColor = False
        '
        'Button_Editor_TransPro
        '
        Me.Button_Editor_TransPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Editor_TransPro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Editor_TransPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Editor_TransPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Editor_TransPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Editor_TransPro.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Editor_TransPro.ForeColor = System.Drawing.Color.Black
        Me.Button_Editor_TransPro.Image = My.Resources.Resources.profile_transversal_list_32
        Me.Button_Editor_TransPro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Editor_TransPro.Location = New System.Drawing.Point(120, 6)
        Me.Button_Editor_TransPro.Name = "Button_Editor_TransPro"
        Me.Button_Editor_TransPro.Size = New System.Drawing.Size(106, 56)
        Me.Button_Editor_TransPro.TabIndex = 4
        Me.Button_Editor_TransPro.TabStop = False
        Me.Button_Editor_TransPro.Text = "_Querprofile"
        Me.Button_Editor_TransPro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Editor_TransPro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Editor_TransPro.UseVisualStyleBackColor = False
        '
        'Button_Editor_Belts
        '
        Me.Button_Editor_Belts.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Editor_Belts.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Editor_Belts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Editor_Belts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Editor_Belts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Editor_Belts.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Editor_Belts.ForeColor = System.Drawing.Color.Black
        Me.Button_Editor_Belts.Image = My.Resources.Resources.belt_list_32
        Me.Button_Editor_Belts.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Editor_Belts.Location = New System.Drawing.Point(10, 6)
        Me.Button_Editor_Belts.Name = "Button_Editor_Belts"
        Me.Button_Editor_Belts.Size = New System.Drawing.Size(106, 56)
        Me.Button_Editor_Belts.TabIndex = 2
        Me.Button_Editor_Belts.TabStop = False
        Me.Button_Editor_Belts.Text = "_Transportgurte"
        Me.Button_Editor_Belts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Editor_Belts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Editor_Belts.UseVisualStyleBackColor = False
        '
        'PictureBox_BeltColor
        '
        Me.PictureBox_BeltColor.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_BeltColor.Image = My.Resources.Resources.color_blue_16
        Me.PictureBox_BeltColor.Location = New System.Drawing.Point(6, 37)
        Me.PictureBox_BeltColor.Name = "PictureBox_BeltColor"
        Me.PictureBox_BeltColor.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox_BeltColor.TabIndex = 27
        Me.PictureBox_BeltColor.TabStop = False
        '
        'Button_BeltSelect
        '
        Me.Button_BeltSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_BeltSelect.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_BeltSelect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_BeltSelect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_BeltSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_BeltSelect.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BeltSelect.ForeColor = System.Drawing.Color.Black
        Me.Button_BeltSelect.Image = My.Resources.Resources.belt_select_64x32
        Me.Button_BeltSelect.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_BeltSelect.Location = New System.Drawing.Point(8, 6)
        Me.Button_BeltSelect.Name = "Button_BeltSelect"
        Me.Button_BeltSelect.Size = New System.Drawing.Size(106, 56)
        Me.Button_BeltSelect.TabIndex = 1
        Me.Button_BeltSelect.TabStop = False
        Me.Button_BeltSelect.Text = "_Transportgurt"
        Me.Button_BeltSelect.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_BeltSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_BeltSelect.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(991, 39)
        Me.Panel_Head.TabIndex = 4
        '
        'lbl_Head
        '
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(460, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_TRANSPORTGURT"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.belt_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_belt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1095, 901)
        Me.Controls.Add(Me.picChecked)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_LongPro)
        Me.Controls.Add(Me.Panel_CrossPro)
        Me.Controls.Add(Me.Panel_DGV_BeltData)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Belt)
        Me.Controls.Add(Me.Panel_TB)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_belt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_cbc_belt"
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Sub2.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        Me.Panel_TB_Sub1_BG.ResumeLayout(False)
        Me.Panel_Belt.ResumeLayout(False)
        Me.Panel_Belt.PerformLayout()
        Me.Panel_DGV_BeltData.ResumeLayout(False)
        Me.Panel_DGV_BeltData.PerformLayout()
        CType(Me.DGV_Belt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_CrossPro.ResumeLayout(False)
        Me.Panel_CrossPro.PerformLayout()
        Me.Panel_ButtonBar_TransPro.ResumeLayout(False)
        CType(Me.DGV_TransProf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_LongPro.ResumeLayout(False)
        Me.Panel_LongPro.PerformLayout()
        Me.Panel_ButtonBar_LongPro.ResumeLayout(False)
        CType(Me.DGV_LongProf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Results.PerformLayout()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Belt_Holes_Aq_reduction.ResumeLayout(False)
        Me.Panel_Belt_mG.ResumeLayout(False)
        Me.Panel_Belt_LTol_zul.ResumeLayout(False)
        Me.Panel_Belt_m.ResumeLayout(False)
        Me.Panel_Belt_Ao.ResumeLayout(False)
        Me.Panel_LongPro_mlp.ResumeLayout(False)
        Me.Panel_TransPro_mcp.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_BeltFasteners.ResumeLayout(False)
        Me.Panel_BeltFasteners.PerformLayout()
        Me.Panel_BeltCon.ResumeLayout(False)
        Me.Panel_BeltCon.PerformLayout()
        Me.Panel_Belt_Peeled.ResumeLayout(False)
        Me.Panel_Belt_Peeled.PerformLayout()
        Me.Panel_Belt_bF.ResumeLayout(False)
        Me.Panel_Belt_bF.PerformLayout()
        CType(Me.PictureBox_Warning_bF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Belt_bF_erf.ResumeLayout(False)
        Me.Panel_BeltHoles_dH.ResumeLayout(False)
        Me.Panel_BeltHoles_dH.PerformLayout()
        Me.Panel_BeltHoles_nR.ResumeLayout(False)
        Me.Panel_BeltHoles_nR.PerformLayout()
        Me.Panel_BeltHoles_nH.ResumeLayout(False)
        Me.Panel_BeltHoles_nH.PerformLayout()
        Me.Panel_Belt_Holes.ResumeLayout(False)
        Me.Panel_Belt_Holes.PerformLayout()
        Me.Panel_BeltWidth.ResumeLayout(False)
        CType(Me.PictureBox_Warning_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_BeltLength.ResumeLayout(False)
        Me.Panel_BeltLength.PerformLayout()
        CType(Me.PictureBox_Warning_L, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Belt_myT.ResumeLayout(False)
        Me.Panel_Belt_myT.PerformLayout()
        Me.Panel_BeltLength_Tol.ResumeLayout(False)
        Me.Panel_BeltLength_Tol.PerformLayout()
        Me.Panel_BeltHoles_iR.ResumeLayout(False)
        Me.Panel_Belt_myR.ResumeLayout(False)
        Me.Panel_Belt_myR.PerformLayout()
        CType(Me.PictureBox_BeltColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
