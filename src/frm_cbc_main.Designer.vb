Partial Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_main))
        Me.Panel_Top = New System.Windows.Forms.Panel()
        Me.Panel_TB_Top = New System.Windows.Forms.Panel()
        Me.Label_SW = New System.Windows.Forms.Label()
        Me.RadioButton_Settings = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Help = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Extras = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Project = New System.Windows.Forms.RadioButton()
        Me.Panel_Icon = New System.Windows.Forms.Panel()
        Me.Label_W_End = New System.Windows.Forms.Label()
        Me.Label_W_Max = New System.Windows.Forms.Label()
        Me.Label_W_Min = New System.Windows.Forms.Label()
        Me.Label_Top = New System.Windows.Forms.Label()
        Me.Panel_TB_Project = New System.Windows.Forms.Panel()
        Me.Panel_TB_Project_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_Project_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Project_Sub2 = New System.Windows.Forms.Panel()
        Me.Button_Advice = New System.Windows.Forms.Button()
        Me.Panel_Dec = New System.Windows.Forms.Panel()
        Me.lbl_Dec = New System.Windows.Forms.Label()
        Me.btn_Dec_Minus = New System.Windows.Forms.Button()
        Me.btn_Dec_Plus = New System.Windows.Forms.Button()
        Me.Label_TB_Project_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Button_Results_Table = New System.Windows.Forms.Button()
        Me.Label_TB_Project_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_Project_Sub1 = New System.Windows.Forms.Panel()
        Me.Button_PrintProject = New System.Windows.Forms.Button()
        Me.Button_CopyProject = New System.Windows.Forms.Button()
        Me.Button_ProjectDescription = New System.Windows.Forms.Button()
        Me.Button_SaveFileAs = New System.Windows.Forms.Button()
        Me.Button_SaveFile = New System.Windows.Forms.Button()
        Me.Button_Recent4 = New System.Windows.Forms.Button()
        Me.Button_OpenFile = New System.Windows.Forms.Button()
        Me.Button_NewProject = New System.Windows.Forms.Button()
        Me.Label_TB_Project_Sub1 = New System.Windows.Forms.Label()
        Me.ComboBox_Recent4 = New System.Windows.Forms.ComboBox()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_TB_Extras = New System.Windows.Forms.Panel()
        Me.Panel_TB_Extras_Sub2 = New System.Windows.Forms.Panel()
        Me.Label_TB_Extras_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Button_Extras_AlphaCalc = New System.Windows.Forms.Button()
        Me.Label_TB_Extras_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_Extras_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_Extras_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Extras_Sub1 = New System.Windows.Forms.Panel()
        Me.Button_Extras_Editor_BulkMat = New System.Windows.Forms.Button()
        Me.Button_Extras_Editor_LongPro = New System.Windows.Forms.Button()
        Me.Button_Extras_Editor_CrossPro = New System.Windows.Forms.Button()
        Me.Button_Extras_Editor_Belts = New System.Windows.Forms.Button()
        Me.Label_TB_Extras_Sub1 = New System.Windows.Forms.Label()
        Me.Panel_TB_Settings = New System.Windows.Forms.Panel()
        Me.Panel_TB_Settings_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_Settings_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Settings_Sub1 = New System.Windows.Forms.Panel()
        Me.Button_Settings_General = New System.Windows.Forms.Button()
        Me.Label_TB_Settings_Sub1 = New System.Windows.Forms.Label()
        Me.Panel_TB_Help = New System.Windows.Forms.Panel()
        Me.Panel_TB_Help_Sub4 = New System.Windows.Forms.Panel()
        Me.Button_Help_About_CBC = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub4_Separator = New System.Windows.Forms.Label()
        Me.Button_Help_Intro = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub4 = New System.Windows.Forms.Label()
        Me.Panel_TB_Help_Sub3 = New System.Windows.Forms.Panel()
        Me.Button_Help_Mail_lormelin = New System.Windows.Forms.Button()
        Me.Button_Help_HP_lormelin = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub3_Separator = New System.Windows.Forms.Label()
        Me.Button_Help_UpdateCheck = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub3 = New System.Windows.Forms.Label()
        Me.Panel_TB_Help_Sub2 = New System.Windows.Forms.Panel()
        Me.Button_Help_OrderAssistant = New System.Windows.Forms.Button()
        Me.Button_Help_EULA = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub2_Separator = New System.Windows.Forms.Label()
        Me.Button_Help_Activate = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_Help_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_Help_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Help_Sub1 = New System.Windows.Forms.Panel()
        Me.Button_Help_Handbook = New System.Windows.Forms.Button()
        Me.Label_TB_Help_Sub1 = New System.Windows.Forms.Label()
        Me.ToolTip_Label_W = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel_Main = New System.Windows.Forms.Panel()
        Me.Panel_Step5 = New System.Windows.Forms.Panel()
        Me.Panel_GFX_AT_ST = New System.Windows.Forms.Panel()
        Me.Panel_GFX_RCounter = New System.Windows.Forms.Panel()
        Me.Label_RCounter = New System.Windows.Forms.Label()
        Me.Label_Step5_InfoMini = New System.Windows.Forms.Label()
        Me.Label_Step5_Info = New System.Windows.Forms.Label()
        Me.Button_Rollers = New System.Windows.Forms.Button()
        Me.Label_TensionDrum = New System.Windows.Forms.Label()
        Me.PictureBox_Rollers = New System.Windows.Forms.PictureBox()
        Me.Panel_Step4 = New System.Windows.Forms.Panel()
        Me.Label_DriveSpeed = New System.Windows.Forms.Label()
        Me.PictureBox_Step4 = New System.Windows.Forms.PictureBox()
        Me.Panel_GFX_Drum = New System.Windows.Forms.Panel()
        Me.Panel_GFX_GearRatio = New System.Windows.Forms.Panel()
        Me.Panel_GFX_FC = New System.Windows.Forms.Panel()
        Me.Label_Step4_InfoMini = New System.Windows.Forms.Label()
        Me.Label_Step4_Info = New System.Windows.Forms.Label()
        Me.Button_Drive = New System.Windows.Forms.Button()
        Me.Label_DriveDrum = New System.Windows.Forms.Label()
        Me.PictureBox_Drive = New System.Windows.Forms.PictureBox()
        Me.Panel_Step3 = New System.Windows.Forms.Panel()
        Me.Panel_GFX_EndlessBelt = New System.Windows.Forms.Panel()
        Me.Label_Step3_InfoMini = New System.Windows.Forms.Label()
        Me.Panel_GFX_LongPro = New System.Windows.Forms.Panel()
        Me.Panel_GFX_TransPro = New System.Windows.Forms.Panel()
        Me.Panel_GFX_BeltFastener = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Holes = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Pattern = New System.Windows.Forms.Panel()
        Me.Label_Step3_Info = New System.Windows.Forms.Label()
        Me.PictureBox_BeltColor = New System.Windows.Forms.PictureBox()
        Me.Label_BeltDim = New System.Windows.Forms.Label()
        Me.Button_Belt = New System.Windows.Forms.Button()
        Me.Label_BeltManufacturer = New System.Windows.Forms.Label()
        Me.Label_BeltType = New System.Windows.Forms.Label()
        Me.PictureBox_Belt = New System.Windows.Forms.PictureBox()
        Me.Panel_Step2 = New System.Windows.Forms.Panel()
        Me.PictureBox_Design = New System.Windows.Forms.PictureBox()
        Me.Panel_GFX_RightSide = New System.Windows.Forms.Panel()
        Me.Panel_GFX_FDTS_Reversible = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Deflector = New System.Windows.Forms.Panel()
        Me.Panel_GFX_JamBarrier = New System.Windows.Forms.Panel()
        Me.Panel_GFX_KnifeEdge = New System.Windows.Forms.Panel()
        Me.Panel_GFX_DrivePosition = New System.Windows.Forms.Panel()
        Me.Panel_GFX_BeltSupport = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Scraper = New System.Windows.Forms.Panel()
        Me.Label_Step2_InfoMini = New System.Windows.Forms.Label()
        Me.Label_Step2_Info = New System.Windows.Forms.Label()
        Me.Button_Design = New System.Windows.Forms.Button()
        Me.PictureBox_Step2 = New System.Windows.Forms.PictureBox()
        Me.Panel_Step1 = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Alpha = New System.Windows.Forms.Panel()
        Me.Label_Alpha = New System.Windows.Forms.Label()
        Me.PictureBox_Cargo = New System.Windows.Forms.PictureBox()
        Me.Panel_GFX_Thermometer = New System.Windows.Forms.Panel()
        Me.Label_TempUnit = New System.Windows.Forms.Label()
        Me.Label_Tmax = New System.Windows.Forms.Label()
        Me.Label_Tmin = New System.Windows.Forms.Label()
        Me.Panel_GFX_EC = New System.Windows.Forms.Panel()
        Me.Panel_GFX_FDA = New System.Windows.Forms.Panel()
        Me.Panel_GFX_Halal = New System.Windows.Forms.Panel()
        Me.Label_Step1_InfoMini = New System.Windows.Forms.Label()
        Me.Button_Cargo = New System.Windows.Forms.Button()
        Me.Label_Step1b = New System.Windows.Forms.Label()
        Me.Label_CargoBez = New System.Windows.Forms.Label()
        Me.PictureBox_Step1 = New System.Windows.Forms.PictureBox()
        Me.Label_Step1_Info = New System.Windows.Forms.Label()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.DGV_Advice = New System.Windows.Forms.DataGridView()
        Me.DGV_Results = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.picLink = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
        Me.Panel_SB = New System.Windows.Forms.Panel()
        Me.Label_SB_Left = New System.Windows.Forms.Label()
        Me.Label_SB_DateTime = New System.Windows.Forms.Label()
        Me.picAttention = New System.Windows.Forms.PictureBox()
        Me.picInformation = New System.Windows.Forms.PictureBox()
        Me.Label_Step1_Bem = New System.Windows.Forms.Label()
        Me.Panel_Top.SuspendLayout
        Me.Panel_TB_Top.SuspendLayout
        Me.Panel_TB_Project.SuspendLayout
        Me.Panel_TB_Project_SubEnd.SuspendLayout
        Me.Panel_TB_Project_Sub2.SuspendLayout
        Me.Panel_Dec.SuspendLayout
        Me.Panel_TB_Project_Sub1.SuspendLayout
        Me.Panel_TB_Extras.SuspendLayout
        Me.Panel_TB_Extras_Sub2.SuspendLayout
        Me.Panel_TB_Extras_SubEnd.SuspendLayout
        Me.Panel_TB_Extras_Sub1.SuspendLayout
        Me.Panel_TB_Settings.SuspendLayout
        Me.Panel_TB_Settings_SubEnd.SuspendLayout
        Me.Panel_TB_Settings_Sub1.SuspendLayout
        Me.Panel_TB_Help.SuspendLayout
        Me.Panel_TB_Help_Sub4.SuspendLayout
        Me.Panel_TB_Help_Sub3.SuspendLayout
        Me.Panel_TB_Help_Sub2.SuspendLayout
        Me.Panel_TB_Help_SubEnd.SuspendLayout
        Me.Panel_TB_Help_Sub1.SuspendLayout
        Me.Panel_Main.SuspendLayout
        Me.Panel_Step5.SuspendLayout
        Me.Panel_GFX_RCounter.SuspendLayout
        CType(Me.PictureBox_Rollers,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_Step4.SuspendLayout
        CType(Me.PictureBox_Step4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox_Drive,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_Step3.SuspendLayout
        CType(Me.PictureBox_BeltColor,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox_Belt,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_Step2.SuspendLayout
        CType(Me.PictureBox_Design,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox_Step2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_Step1.SuspendLayout
        Me.Panel_GFX_Alpha.SuspendLayout
        CType(Me.PictureBox_Cargo,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_GFX_Thermometer.SuspendLayout
        CType(Me.PictureBox_Step1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_Results.SuspendLayout
        CType(Me.DGV_Advice,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DGV_Results,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picLink,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picEmpty,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel_SB.SuspendLayout
        CType(Me.picAttention,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picInformation,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Panel_Top
        '
        Me.Panel_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Top.Controls.Add(Me.Panel_TB_Top)
        Me.Panel_Top.Controls.Add(Me.Panel_Icon)
        Me.Panel_Top.Controls.Add(Me.Label_W_End)
        Me.Panel_Top.Controls.Add(Me.Label_W_Max)
        Me.Panel_Top.Controls.Add(Me.Label_W_Min)
        Me.Panel_Top.Controls.Add(Me.Label_Top)
        Me.Panel_Top.Location = New System.Drawing.Point(2, 2)
        Me.Panel_Top.Name = "Panel_Top"
        Me.Panel_Top.Size = New System.Drawing.Size(1051, 56)
        Me.Panel_Top.TabIndex = 0
        '
        'Panel_TB_Top
        '
        Me.Panel_TB_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_TB_Top.Controls.Add(Me.Label_SW)
        Me.Panel_TB_Top.Controls.Add(Me.RadioButton_Settings)
        Me.Panel_TB_Top.Controls.Add(Me.RadioButton_Help)
        Me.Panel_TB_Top.Controls.Add(Me.RadioButton_Extras)
        Me.Panel_TB_Top.Controls.Add(Me.RadioButton_Project)
        Me.Panel_TB_Top.Location = New System.Drawing.Point(56, 33)
        Me.Panel_TB_Top.Name = "Panel_TB_Top"
        Me.Panel_TB_Top.Size = New System.Drawing.Size(947, 24)
        Me.Panel_TB_Top.TabIndex = 5
        '
        'Label_SW
        '
        Me.Label_SW.AutoSize = true
        Me.Label_SW.BackColor = System.Drawing.Color.Transparent
        Me.Label_SW.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_SW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(1,Byte),Integer), CType(CType(62,Byte),Integer))
        Me.Label_SW.Location = New System.Drawing.Point(520, 4)
        Me.Label_SW.Name = "Label_SW"
        Me.Label_SW.Size = New System.Drawing.Size(357, 15)
        Me.Label_SW.TabIndex = 4
        Me.Label_SW.Text = "_unregistrierte Shareware-Version - Testzeitraum ist abgelaufen"
        '
        'RadioButton_Settings
        '
        Me.RadioButton_Settings.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Settings.AutoSize = true
        Me.RadioButton_Settings.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.RadioButton_Settings.FlatAppearance.BorderSize = 0
        Me.RadioButton_Settings.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.RadioButton_Settings.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer))
        Me.RadioButton_Settings.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer))
        Me.RadioButton_Settings.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Settings.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton_Settings.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Settings.Image = Global.telrato.My.Resources.Resources.properties_16
        Me.RadioButton_Settings.Location = New System.Drawing.Point(200, 0)
        Me.RadioButton_Settings.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RadioButton_Settings.Name = "RadioButton_Settings"
        Me.RadioButton_Settings.Size = New System.Drawing.Size(115, 24)
        Me.RadioButton_Settings.TabIndex = 3
        Me.RadioButton_Settings.Text = "_Einstellungen"
        Me.RadioButton_Settings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Settings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Settings.UseVisualStyleBackColor = false
        '
        'RadioButton_Help
        '
        Me.RadioButton_Help.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Help.AutoSize = true
        Me.RadioButton_Help.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.RadioButton_Help.FlatAppearance.BorderSize = 0
        Me.RadioButton_Help.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.RadioButton_Help.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer))
        Me.RadioButton_Help.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer))
        Me.RadioButton_Help.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Help.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton_Help.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Help.Image = Global.telrato.My.Resources.Resources.help_16
        Me.RadioButton_Help.Location = New System.Drawing.Point(350, 0)
        Me.RadioButton_Help.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RadioButton_Help.Name = "RadioButton_Help"
        Me.RadioButton_Help.Size = New System.Drawing.Size(66, 24)
        Me.RadioButton_Help.TabIndex = 2
        Me.RadioButton_Help.Text = "_Hilfe"
        Me.RadioButton_Help.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Help.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Help.UseVisualStyleBackColor = false
        '
        'RadioButton_Extras
        '
        Me.RadioButton_Extras.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Extras.AutoSize = true
        Me.RadioButton_Extras.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.RadioButton_Extras.FlatAppearance.BorderSize = 0
        Me.RadioButton_Extras.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.RadioButton_Extras.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer))
        Me.RadioButton_Extras.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer))
        Me.RadioButton_Extras.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Extras.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton_Extras.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Extras.Image = Global.telrato.My.Resources.Resources.extra_16
        Me.RadioButton_Extras.Location = New System.Drawing.Point(100, 0)
        Me.RadioButton_Extras.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RadioButton_Extras.Name = "RadioButton_Extras"
        Me.RadioButton_Extras.Size = New System.Drawing.Size(71, 24)
        Me.RadioButton_Extras.TabIndex = 1
        Me.RadioButton_Extras.Text = "_Extras"
        Me.RadioButton_Extras.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Extras.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Extras.UseVisualStyleBackColor = false
        '
        'RadioButton_Project
        '
        Me.RadioButton_Project.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton_Project.AutoSize = true
        Me.RadioButton_Project.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.RadioButton_Project.Checked = true
        Me.RadioButton_Project.FlatAppearance.BorderSize = 0
        Me.RadioButton_Project.FlatAppearance.CheckedBackColor = System.Drawing.Color.DimGray
        Me.RadioButton_Project.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(80,Byte),Integer))
        Me.RadioButton_Project.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer), CType(CType(60,Byte),Integer))
        Me.RadioButton_Project.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton_Project.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RadioButton_Project.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Project.Image = Global.telrato.My.Resources.Resources.project_16
        Me.RadioButton_Project.Location = New System.Drawing.Point(6, 0)
        Me.RadioButton_Project.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.RadioButton_Project.Name = "RadioButton_Project"
        Me.RadioButton_Project.Size = New System.Drawing.Size(76, 24)
        Me.RadioButton_Project.TabIndex = 0
        Me.RadioButton_Project.TabStop = true
        Me.RadioButton_Project.Text = "_Projekt"
        Me.RadioButton_Project.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton_Project.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.RadioButton_Project.UseVisualStyleBackColor = false
        '
        'Panel_Icon
        '
        Me.Panel_Icon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Icon.BackgroundImage = Global.telrato.My.Resources.Resources.Logo_CBC_48x48
        Me.Panel_Icon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_Icon.Location = New System.Drawing.Point(3, 2)
        Me.Panel_Icon.Name = "Panel_Icon"
        Me.Panel_Icon.Size = New System.Drawing.Size(50, 50)
        Me.Panel_Icon.TabIndex = 4
        '
        'Label_W_End
        '
        Me.Label_W_End.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Label_W_End.ForeColor = System.Drawing.Color.DimGray
        Me.Label_W_End.Image = Global.telrato.My.Resources.Resources.wend_16
        Me.Label_W_End.Location = New System.Drawing.Point(713, 0)
        Me.Label_W_End.Name = "Label_W_End"
        Me.Label_W_End.Padding = New System.Windows.Forms.Padding(5)
        Me.Label_W_End.Size = New System.Drawing.Size(44, 30)
        Me.Label_W_End.TabIndex = 3
        '
        'Label_W_Max
        '
        Me.Label_W_Max.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Label_W_Max.ForeColor = System.Drawing.Color.DimGray
        Me.Label_W_Max.Image = Global.telrato.My.Resources.Resources.wmax_16
        Me.Label_W_Max.Location = New System.Drawing.Point(657, 0)
        Me.Label_W_Max.Name = "Label_W_Max"
        Me.Label_W_Max.Padding = New System.Windows.Forms.Padding(5)
        Me.Label_W_Max.Size = New System.Drawing.Size(44, 30)
        Me.Label_W_Max.TabIndex = 2
        '
        'Label_W_Min
        '
        Me.Label_W_Min.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Label_W_Min.ForeColor = System.Drawing.Color.DimGray
        Me.Label_W_Min.Image = Global.telrato.My.Resources.Resources.wmin_16
        Me.Label_W_Min.Location = New System.Drawing.Point(612, 0)
        Me.Label_W_Min.Name = "Label_W_Min"
        Me.Label_W_Min.Padding = New System.Windows.Forms.Padding(5)
        Me.Label_W_Min.Size = New System.Drawing.Size(44, 30)
        Me.Label_W_Min.TabIndex = 1
        '
        'Label_Top
        '
        Me.Label_Top.AutoSize = true
        Me.Label_Top.BackColor = System.Drawing.Color.Transparent
        Me.Label_Top.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Top.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Top.Location = New System.Drawing.Point(312, 0)
        Me.Label_Top.Name = "Label_Top"
        Me.Label_Top.Size = New System.Drawing.Size(219, 19)
        Me.Label_Top.TabIndex = 0
        Me.Label_Top.Text = "_Calculator for Belt Conveyors - "
        '
        'Panel_TB_Project
        '
        Me.Panel_TB_Project.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB_Project.Controls.Add(Me.Panel_TB_Project_SubEnd)
        Me.Panel_TB_Project.Controls.Add(Me.Panel_TB_Project_Sub2)
        Me.Panel_TB_Project.Controls.Add(Me.Panel_TB_Project_Sub1)
        Me.Panel_TB_Project.Location = New System.Drawing.Point(2, 59)
        Me.Panel_TB_Project.Name = "Panel_TB_Project"
        Me.Panel_TB_Project.Size = New System.Drawing.Size(1116, 80)
        Me.Panel_TB_Project.TabIndex = 1
        '
        'Panel_TB_Project_SubEnd
        '
        Me.Panel_TB_Project_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Project_SubEnd.Controls.Add(Me.Label_TB_Project_SubEnd_Separator)
        Me.Panel_TB_Project_SubEnd.Location = New System.Drawing.Point(1000, 0)
        Me.Panel_TB_Project_SubEnd.Name = "Panel_TB_Project_SubEnd"
        Me.Panel_TB_Project_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_Project_SubEnd.TabIndex = 2
        '
        'Label_TB_Project_SubEnd_Separator
        '
        Me.Label_TB_Project_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Project_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Project_SubEnd_Separator.Name = "Label_TB_Project_SubEnd_Separator"
        Me.Label_TB_Project_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Project_SubEnd_Separator.TabIndex = 3
        '
        'Panel_TB_Project_Sub2
        '
        Me.Panel_TB_Project_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Project_Sub2.Controls.Add(Me.Button_Advice)
        Me.Panel_TB_Project_Sub2.Controls.Add(Me.Panel_Dec)
        Me.Panel_TB_Project_Sub2.Controls.Add(Me.Label_TB_Project_Sub2_Separator)
        Me.Panel_TB_Project_Sub2.Controls.Add(Me.Button_Results_Table)
        Me.Panel_TB_Project_Sub2.Controls.Add(Me.Label_TB_Project_Sub2)
        Me.Panel_TB_Project_Sub2.Location = New System.Drawing.Point(650, 0)
        Me.Panel_TB_Project_Sub2.Name = "Panel_TB_Project_Sub2"
        Me.Panel_TB_Project_Sub2.Size = New System.Drawing.Size(342, 80)
        Me.Panel_TB_Project_Sub2.TabIndex = 1
        '
        'Button_Advice
        '
        Me.Button_Advice.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Advice.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Advice.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Advice.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Advice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Advice.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Advice.ForeColor = System.Drawing.Color.Black
        Me.Button_Advice.Image = Global.telrato.My.Resources.Resources.table_info_32
        Me.Button_Advice.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Advice.Location = New System.Drawing.Point(120, 6)
        Me.Button_Advice.Name = "Button_Advice"
        Me.Button_Advice.Size = New System.Drawing.Size(106, 56)
        Me.Button_Advice.TabIndex = 47
        Me.Button_Advice.TabStop = false
        Me.Button_Advice.Text = "_Hinweise"
        Me.Button_Advice.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Advice.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Advice.UseVisualStyleBackColor = false
        '
        'Panel_Dec
        '
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.lbl_Dec)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Plus)
        Me.Panel_Dec.Location = New System.Drawing.Point(229, 35)
        Me.Panel_Dec.Name = "Panel_Dec"
        Me.Panel_Dec.Size = New System.Drawing.Size(90, 28)
        Me.Panel_Dec.TabIndex = 46
        '
        'lbl_Dec
        '
        Me.lbl_Dec.BackColor = System.Drawing.Color.DarkOrange
        Me.lbl_Dec.ForeColor = System.Drawing.Color.Black
        Me.lbl_Dec.Image = Global.telrato.My.Resources.Resources.deccounter_26
        Me.lbl_Dec.Location = New System.Drawing.Point(61, 1)
        Me.lbl_Dec.Name = "lbl_Dec"
        Me.lbl_Dec.Size = New System.Drawing.Size(26, 26)
        Me.lbl_Dec.TabIndex = 47
        Me.lbl_Dec.Text = "0"
        Me.lbl_Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Dec_Minus
        '
        Me.btn_Dec_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.btn_Dec_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.btn_Dec_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Minus.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_Dec_Minus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Minus.Image = Global.telrato.My.Resources.Resources.decminus_24
        Me.btn_Dec_Minus.Location = New System.Drawing.Point(31, 1)
        Me.btn_Dec_Minus.Name = "btn_Dec_Minus"
        Me.btn_Dec_Minus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Minus.TabIndex = 46
        Me.btn_Dec_Minus.TabStop = false
        Me.btn_Dec_Minus.UseVisualStyleBackColor = false
        '
        'btn_Dec_Plus
        '
        Me.btn_Dec_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.btn_Dec_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.btn_Dec_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Plus.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btn_Dec_Plus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Plus.Image = Global.telrato.My.Resources.Resources.decplus_24
        Me.btn_Dec_Plus.Location = New System.Drawing.Point(1, 1)
        Me.btn_Dec_Plus.Name = "btn_Dec_Plus"
        Me.btn_Dec_Plus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Plus.TabIndex = 45
        Me.btn_Dec_Plus.TabStop = false
        Me.btn_Dec_Plus.UseVisualStyleBackColor = false
        '
        'Label_TB_Project_Sub2_Separator
        '
        Me.Label_TB_Project_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Project_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Project_Sub2_Separator.Name = "Label_TB_Project_Sub2_Separator"
        Me.Label_TB_Project_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Project_Sub2_Separator.TabIndex = 3
        '
        'Button_Results_Table
        '
        Me.Button_Results_Table.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Results_Table.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Results_Table.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Results_Table.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Results_Table.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Results_Table.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Results_Table.ForeColor = System.Drawing.Color.Black
        Me.Button_Results_Table.Image = Global.telrato.My.Resources.Resources.table_results_32
        Me.Button_Results_Table.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Results_Table.Location = New System.Drawing.Point(10, 6)
        Me.Button_Results_Table.Name = "Button_Results_Table"
        Me.Button_Results_Table.Size = New System.Drawing.Size(106, 56)
        Me.Button_Results_Table.TabIndex = 2
        Me.Button_Results_Table.TabStop = false
        Me.Button_Results_Table.Text = "_Ergebnisse"
        Me.Button_Results_Table.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Results_Table.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Results_Table.UseVisualStyleBackColor = false
        '
        'Label_TB_Project_Sub2
        '
        Me.Label_TB_Project_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Project_Sub2.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Project_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Project_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Project_Sub2.Name = "Label_TB_Project_Sub2"
        Me.Label_TB_Project_Sub2.Size = New System.Drawing.Size(320, 16)
        Me.Label_TB_Project_Sub2.TabIndex = 1
        Me.Label_TB_Project_Sub2.Text = "_Ansicht"
        Me.Label_TB_Project_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Project_Sub1
        '
        Me.Panel_TB_Project_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_PrintProject)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_CopyProject)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_ProjectDescription)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_SaveFileAs)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_SaveFile)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_Recent4)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_OpenFile)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Button_NewProject)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.Label_TB_Project_Sub1)
        Me.Panel_TB_Project_Sub1.Controls.Add(Me.ComboBox_Recent4)
        Me.Panel_TB_Project_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Project_Sub1.Name = "Panel_TB_Project_Sub1"
        Me.Panel_TB_Project_Sub1.Size = New System.Drawing.Size(642, 80)
        Me.Panel_TB_Project_Sub1.TabIndex = 0
        '
        'Button_PrintProject
        '
        Me.Button_PrintProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_PrintProject.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_PrintProject.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_PrintProject.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_PrintProject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PrintProject.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_PrintProject.ForeColor = System.Drawing.Color.Black
        Me.Button_PrintProject.Image = Global.telrato.My.Resources.Resources.printer_32
        Me.Button_PrintProject.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_PrintProject.Location = New System.Drawing.Point(536, 6)
        Me.Button_PrintProject.Name = "Button_PrintProject"
        Me.Button_PrintProject.Size = New System.Drawing.Size(86, 56)
        Me.Button_PrintProject.TabIndex = 9
        Me.Button_PrintProject.TabStop = false
        Me.Button_PrintProject.Text = "_Drucken"
        Me.Button_PrintProject.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_PrintProject.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_PrintProject.UseVisualStyleBackColor = false
        '
        'Button_CopyProject
        '
        Me.Button_CopyProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_CopyProject.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_CopyProject.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_CopyProject.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_CopyProject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_CopyProject.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_CopyProject.ForeColor = System.Drawing.Color.Black
        Me.Button_CopyProject.Image = Global.telrato.My.Resources.Resources.copy_32
        Me.Button_CopyProject.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_CopyProject.Location = New System.Drawing.Point(446, 6)
        Me.Button_CopyProject.Name = "Button_CopyProject"
        Me.Button_CopyProject.Size = New System.Drawing.Size(86, 56)
        Me.Button_CopyProject.TabIndex = 8
        Me.Button_CopyProject.TabStop = false
        Me.Button_CopyProject.Text = "_Kopieren"
        Me.Button_CopyProject.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_CopyProject.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_CopyProject.UseVisualStyleBackColor = false
        '
        'Button_ProjectDescription
        '
        Me.Button_ProjectDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_ProjectDescription.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_ProjectDescription.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_ProjectDescription.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_ProjectDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_ProjectDescription.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_ProjectDescription.ForeColor = System.Drawing.Color.Black
        Me.Button_ProjectDescription.Image = Global.telrato.My.Resources.Resources.projectdescr_16
        Me.Button_ProjectDescription.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_ProjectDescription.Location = New System.Drawing.Point(296, 36)
        Me.Button_ProjectDescription.Name = "Button_ProjectDescription"
        Me.Button_ProjectDescription.Size = New System.Drawing.Size(146, 26)
        Me.Button_ProjectDescription.TabIndex = 7
        Me.Button_ProjectDescription.TabStop = false
        Me.Button_ProjectDescription.Text = "_Projektbeschreib"
        Me.Button_ProjectDescription.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_ProjectDescription.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_ProjectDescription.UseVisualStyleBackColor = false
        '
        'Button_SaveFileAs
        '
        Me.Button_SaveFileAs.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_SaveFileAs.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_SaveFileAs.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_SaveFileAs.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_SaveFileAs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SaveFileAs.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SaveFileAs.ForeColor = System.Drawing.Color.Black
        Me.Button_SaveFileAs.Image = Global.telrato.My.Resources.Resources.saveas_16
        Me.Button_SaveFileAs.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_SaveFileAs.Location = New System.Drawing.Point(296, 6)
        Me.Button_SaveFileAs.Name = "Button_SaveFileAs"
        Me.Button_SaveFileAs.Size = New System.Drawing.Size(146, 26)
        Me.Button_SaveFileAs.TabIndex = 6
        Me.Button_SaveFileAs.TabStop = false
        Me.Button_SaveFileAs.Text = "_Speichern unter..."
        Me.Button_SaveFileAs.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_SaveFileAs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_SaveFileAs.UseVisualStyleBackColor = false
        '
        'Button_SaveFile
        '
        Me.Button_SaveFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_SaveFile.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_SaveFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_SaveFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_SaveFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_SaveFile.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_SaveFile.ForeColor = System.Drawing.Color.Black
        Me.Button_SaveFile.Image = Global.telrato.My.Resources.Resources.save_32
        Me.Button_SaveFile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_SaveFile.Location = New System.Drawing.Point(206, 6)
        Me.Button_SaveFile.Name = "Button_SaveFile"
        Me.Button_SaveFile.Size = New System.Drawing.Size(86, 56)
        Me.Button_SaveFile.TabIndex = 5
        Me.Button_SaveFile.TabStop = false
        Me.Button_SaveFile.Text = "_Speichern"
        Me.Button_SaveFile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_SaveFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_SaveFile.UseVisualStyleBackColor = false
        '
        'Button_Recent4
        '
        Me.Button_Recent4.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Recent4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Recent4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Recent4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Recent4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Recent4.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Recent4.ForeColor = System.Drawing.Color.White
        Me.Button_Recent4.Image = Global.telrato.My.Resources.Resources.combo_dropdown_16
        Me.Button_Recent4.Location = New System.Drawing.Point(183, 6)
        Me.Button_Recent4.Name = "Button_Recent4"
        Me.Button_Recent4.Size = New System.Drawing.Size(19, 56)
        Me.Button_Recent4.TabIndex = 3
        Me.Button_Recent4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Recent4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Recent4.UseVisualStyleBackColor = false
        '
        'Button_OpenFile
        '
        Me.Button_OpenFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_OpenFile.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_OpenFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_OpenFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_OpenFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_OpenFile.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_OpenFile.ForeColor = System.Drawing.Color.Black
        Me.Button_OpenFile.Image = Global.telrato.My.Resources.Resources.open_32
        Me.Button_OpenFile.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_OpenFile.Location = New System.Drawing.Point(98, 6)
        Me.Button_OpenFile.Name = "Button_OpenFile"
        Me.Button_OpenFile.Size = New System.Drawing.Size(86, 56)
        Me.Button_OpenFile.TabIndex = 2
        Me.Button_OpenFile.TabStop = false
        Me.Button_OpenFile.Text = "_Öffnen"
        Me.Button_OpenFile.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_OpenFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_OpenFile.UseVisualStyleBackColor = false
        '
        'Button_NewProject
        '
        Me.Button_NewProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_NewProject.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_NewProject.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_NewProject.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_NewProject.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_NewProject.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_NewProject.ForeColor = System.Drawing.Color.Black
        Me.Button_NewProject.Image = Global.telrato.My.Resources.Resources.new_32
        Me.Button_NewProject.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_NewProject.Location = New System.Drawing.Point(8, 6)
        Me.Button_NewProject.Name = "Button_NewProject"
        Me.Button_NewProject.Size = New System.Drawing.Size(86, 56)
        Me.Button_NewProject.TabIndex = 1
        Me.Button_NewProject.TabStop = false
        Me.Button_NewProject.Text = "_Neu"
        Me.Button_NewProject.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_NewProject.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_NewProject.UseVisualStyleBackColor = false
        '
        'Label_TB_Project_Sub1
        '
        Me.Label_TB_Project_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Project_Sub1.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Project_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Project_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Project_Sub1.Name = "Label_TB_Project_Sub1"
        Me.Label_TB_Project_Sub1.Size = New System.Drawing.Size(618, 16)
        Me.Label_TB_Project_Sub1.TabIndex = 0
        Me.Label_TB_Project_Sub1.Text = "_Datei"
        Me.Label_TB_Project_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox_Recent4
        '
        Me.ComboBox_Recent4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.ComboBox_Recent4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Recent4.DropDownWidth = 500
        Me.ComboBox_Recent4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox_Recent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ComboBox_Recent4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Recent4.FormattingEnabled = true
        Me.ComboBox_Recent4.IntegralHeight = false
        Me.ComboBox_Recent4.ItemHeight = 18
        Me.ComboBox_Recent4.Location = New System.Drawing.Point(183, 38)
        Me.ComboBox_Recent4.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox_Recent4.MaxDropDownItems = 10
        Me.ComboBox_Recent4.Name = "ComboBox_Recent4"
        Me.ComboBox_Recent4.Size = New System.Drawing.Size(18, 24)
        Me.ComboBox_Recent4.TabIndex = 4
        Me.ComboBox_Recent4.TabStop = false
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(1126, 26)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 2
        Me.Button_Focus.TabStop = false
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = true
        '
        'Panel_TB_Extras
        '
        Me.Panel_TB_Extras.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB_Extras.Controls.Add(Me.Panel_TB_Extras_Sub2)
        Me.Panel_TB_Extras.Controls.Add(Me.Panel_TB_Extras_SubEnd)
        Me.Panel_TB_Extras.Controls.Add(Me.Panel_TB_Extras_Sub1)
        Me.Panel_TB_Extras.Location = New System.Drawing.Point(9, 142)
        Me.Panel_TB_Extras.Name = "Panel_TB_Extras"
        Me.Panel_TB_Extras.Size = New System.Drawing.Size(1116, 80)
        Me.Panel_TB_Extras.TabIndex = 3
        '
        'Panel_TB_Extras_Sub2
        '
        Me.Panel_TB_Extras_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Label_TB_Extras_Sub2_Separator)
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Button_Extras_AlphaCalc)
        Me.Panel_TB_Extras_Sub2.Controls.Add(Me.Label_TB_Extras_Sub2)
        Me.Panel_TB_Extras_Sub2.Location = New System.Drawing.Point(476, 0)
        Me.Panel_TB_Extras_Sub2.Name = "Panel_TB_Extras_Sub2"
        Me.Panel_TB_Extras_Sub2.Size = New System.Drawing.Size(315, 80)
        Me.Panel_TB_Extras_Sub2.TabIndex = 6
        '
        'Label_TB_Extras_Sub2_Separator
        '
        Me.Label_TB_Extras_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Extras_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Extras_Sub2_Separator.Name = "Label_TB_Extras_Sub2_Separator"
        Me.Label_TB_Extras_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Extras_Sub2_Separator.TabIndex = 3
        '
        'Button_Extras_AlphaCalc
        '
        Me.Button_Extras_AlphaCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Extras_AlphaCalc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Extras_AlphaCalc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_AlphaCalc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_AlphaCalc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_AlphaCalc.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Extras_AlphaCalc.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_AlphaCalc.Image = Global.telrato.My.Resources.Resources.alphacalc_32
        Me.Button_Extras_AlphaCalc.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_AlphaCalc.Location = New System.Drawing.Point(10, 6)
        Me.Button_Extras_AlphaCalc.Name = "Button_Extras_AlphaCalc"
        Me.Button_Extras_AlphaCalc.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_AlphaCalc.TabIndex = 2
        Me.Button_Extras_AlphaCalc.TabStop = false
        Me.Button_Extras_AlphaCalc.Text = "_AlphaCalc"
        Me.Button_Extras_AlphaCalc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_AlphaCalc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_AlphaCalc.UseVisualStyleBackColor = false
        '
        'Label_TB_Extras_Sub2
        '
        Me.Label_TB_Extras_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Extras_Sub2.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Extras_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Extras_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Extras_Sub2.Name = "Label_TB_Extras_Sub2"
        Me.Label_TB_Extras_Sub2.Size = New System.Drawing.Size(300, 16)
        Me.Label_TB_Extras_Sub2.TabIndex = 1
        Me.Label_TB_Extras_Sub2.Text = "_Tools"
        Me.Label_TB_Extras_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Extras_SubEnd
        '
        Me.Panel_TB_Extras_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Extras_SubEnd.Controls.Add(Me.Label_TB_Extras_SubEnd_Separator)
        Me.Panel_TB_Extras_SubEnd.Location = New System.Drawing.Point(1000, 0)
        Me.Panel_TB_Extras_SubEnd.Name = "Panel_TB_Extras_SubEnd"
        Me.Panel_TB_Extras_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_Extras_SubEnd.TabIndex = 2
        '
        'Label_TB_Extras_SubEnd_Separator
        '
        Me.Label_TB_Extras_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Extras_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Extras_SubEnd_Separator.Name = "Label_TB_Extras_SubEnd_Separator"
        Me.Label_TB_Extras_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Extras_SubEnd_Separator.TabIndex = 3
        '
        'Panel_TB_Extras_Sub1
        '
        Me.Panel_TB_Extras_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Extras_Sub1.Controls.Add(Me.Button_Extras_Editor_BulkMat)
        Me.Panel_TB_Extras_Sub1.Controls.Add(Me.Button_Extras_Editor_LongPro)
        Me.Panel_TB_Extras_Sub1.Controls.Add(Me.Button_Extras_Editor_CrossPro)
        Me.Panel_TB_Extras_Sub1.Controls.Add(Me.Button_Extras_Editor_Belts)
        Me.Panel_TB_Extras_Sub1.Controls.Add(Me.Label_TB_Extras_Sub1)
        Me.Panel_TB_Extras_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Extras_Sub1.Name = "Panel_TB_Extras_Sub1"
        Me.Panel_TB_Extras_Sub1.Size = New System.Drawing.Size(470, 80)
        Me.Panel_TB_Extras_Sub1.TabIndex = 0
        '
        'Button_Extras_Editor_BulkMat
        '
        Me.Button_Extras_Editor_BulkMat.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Extras_Editor_BulkMat.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Extras_Editor_BulkMat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_Editor_BulkMat.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_Editor_BulkMat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_Editor_BulkMat.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Extras_Editor_BulkMat.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_Editor_BulkMat.Image = Global.telrato.My.Resources.Resources.bulk_material_list_32
        Me.Button_Extras_Editor_BulkMat.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_Editor_BulkMat.Location = New System.Drawing.Point(338, 6)
        Me.Button_Extras_Editor_BulkMat.Name = "Button_Extras_Editor_BulkMat"
        Me.Button_Extras_Editor_BulkMat.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_Editor_BulkMat.TabIndex = 4
        Me.Button_Extras_Editor_BulkMat.TabStop = false
        Me.Button_Extras_Editor_BulkMat.Text = "_Schüttgüter"
        Me.Button_Extras_Editor_BulkMat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_Editor_BulkMat.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_Editor_BulkMat.UseVisualStyleBackColor = false
        '
        'Button_Extras_Editor_LongPro
        '
        Me.Button_Extras_Editor_LongPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Extras_Editor_LongPro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Extras_Editor_LongPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_Editor_LongPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_Editor_LongPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_Editor_LongPro.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Extras_Editor_LongPro.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_Editor_LongPro.Image = Global.telrato.My.Resources.Resources.profile_longitudinal_list_32
        Me.Button_Extras_Editor_LongPro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_Editor_LongPro.Location = New System.Drawing.Point(228, 6)
        Me.Button_Extras_Editor_LongPro.Name = "Button_Extras_Editor_LongPro"
        Me.Button_Extras_Editor_LongPro.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_Editor_LongPro.TabIndex = 3
        Me.Button_Extras_Editor_LongPro.TabStop = false
        Me.Button_Extras_Editor_LongPro.Text = "_Längsprofile"
        Me.Button_Extras_Editor_LongPro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_Editor_LongPro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_Editor_LongPro.UseVisualStyleBackColor = false
        '
        'Button_Extras_Editor_CrossPro
        '
        Me.Button_Extras_Editor_CrossPro.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Extras_Editor_CrossPro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Extras_Editor_CrossPro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_Editor_CrossPro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_Editor_CrossPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_Editor_CrossPro.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Extras_Editor_CrossPro.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_Editor_CrossPro.Image = Global.telrato.My.Resources.Resources.profile_transversal_list_32
        Me.Button_Extras_Editor_CrossPro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_Editor_CrossPro.Location = New System.Drawing.Point(118, 6)
        Me.Button_Extras_Editor_CrossPro.Name = "Button_Extras_Editor_CrossPro"
        Me.Button_Extras_Editor_CrossPro.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_Editor_CrossPro.TabIndex = 2
        Me.Button_Extras_Editor_CrossPro.TabStop = false
        Me.Button_Extras_Editor_CrossPro.Text = "_Querprofile"
        Me.Button_Extras_Editor_CrossPro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_Editor_CrossPro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_Editor_CrossPro.UseVisualStyleBackColor = false
        '
        'Button_Extras_Editor_Belts
        '
        Me.Button_Extras_Editor_Belts.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Extras_Editor_Belts.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Extras_Editor_Belts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Extras_Editor_Belts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Extras_Editor_Belts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Extras_Editor_Belts.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Extras_Editor_Belts.ForeColor = System.Drawing.Color.Black
        Me.Button_Extras_Editor_Belts.Image = Global.telrato.My.Resources.Resources.belt_list_32
        Me.Button_Extras_Editor_Belts.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Extras_Editor_Belts.Location = New System.Drawing.Point(8, 6)
        Me.Button_Extras_Editor_Belts.Name = "Button_Extras_Editor_Belts"
        Me.Button_Extras_Editor_Belts.Size = New System.Drawing.Size(106, 56)
        Me.Button_Extras_Editor_Belts.TabIndex = 1
        Me.Button_Extras_Editor_Belts.TabStop = false
        Me.Button_Extras_Editor_Belts.Text = "_Transportgurte"
        Me.Button_Extras_Editor_Belts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Extras_Editor_Belts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Extras_Editor_Belts.UseVisualStyleBackColor = false
        '
        'Label_TB_Extras_Sub1
        '
        Me.Label_TB_Extras_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Extras_Sub1.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Extras_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Extras_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Extras_Sub1.Name = "Label_TB_Extras_Sub1"
        Me.Label_TB_Extras_Sub1.Size = New System.Drawing.Size(441, 16)
        Me.Label_TB_Extras_Sub1.TabIndex = 0
        Me.Label_TB_Extras_Sub1.Text = "_Datenbanken"
        Me.Label_TB_Extras_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Settings
        '
        Me.Panel_TB_Settings.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB_Settings.Controls.Add(Me.Panel_TB_Settings_SubEnd)
        Me.Panel_TB_Settings.Controls.Add(Me.Panel_TB_Settings_Sub1)
        Me.Panel_TB_Settings.Location = New System.Drawing.Point(5, 228)
        Me.Panel_TB_Settings.Name = "Panel_TB_Settings"
        Me.Panel_TB_Settings.Size = New System.Drawing.Size(1116, 80)
        Me.Panel_TB_Settings.TabIndex = 4
        '
        'Panel_TB_Settings_SubEnd
        '
        Me.Panel_TB_Settings_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Settings_SubEnd.Controls.Add(Me.Label_TB_Settings_SubEnd_Separator)
        Me.Panel_TB_Settings_SubEnd.Location = New System.Drawing.Point(1000, 0)
        Me.Panel_TB_Settings_SubEnd.Name = "Panel_TB_Settings_SubEnd"
        Me.Panel_TB_Settings_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_Settings_SubEnd.TabIndex = 2
        '
        'Label_TB_Settings_SubEnd_Separator
        '
        Me.Label_TB_Settings_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Settings_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Settings_SubEnd_Separator.Name = "Label_TB_Settings_SubEnd_Separator"
        Me.Label_TB_Settings_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Settings_SubEnd_Separator.TabIndex = 3
        '
        'Panel_TB_Settings_Sub1
        '
        Me.Panel_TB_Settings_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Settings_Sub1.Controls.Add(Me.Button_Settings_General)
        Me.Panel_TB_Settings_Sub1.Controls.Add(Me.Label_TB_Settings_Sub1)
        Me.Panel_TB_Settings_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Settings_Sub1.Name = "Panel_TB_Settings_Sub1"
        Me.Panel_TB_Settings_Sub1.Size = New System.Drawing.Size(145, 80)
        Me.Panel_TB_Settings_Sub1.TabIndex = 0
        '
        'Button_Settings_General
        '
        Me.Button_Settings_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Settings_General.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Settings_General.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Settings_General.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Settings_General.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Settings_General.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Settings_General.ForeColor = System.Drawing.Color.Black
        Me.Button_Settings_General.Image = Global.telrato.My.Resources.Resources.settings_32
        Me.Button_Settings_General.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Settings_General.Location = New System.Drawing.Point(8, 6)
        Me.Button_Settings_General.Name = "Button_Settings_General"
        Me.Button_Settings_General.Size = New System.Drawing.Size(106, 56)
        Me.Button_Settings_General.TabIndex = 1
        Me.Button_Settings_General.TabStop = false
        Me.Button_Settings_General.Text = "_Allgemein"
        Me.Button_Settings_General.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Settings_General.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Settings_General.UseVisualStyleBackColor = false
        '
        'Label_TB_Settings_Sub1
        '
        Me.Label_TB_Settings_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Settings_Sub1.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Settings_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Settings_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Settings_Sub1.Name = "Label_TB_Settings_Sub1"
        Me.Label_TB_Settings_Sub1.Size = New System.Drawing.Size(119, 16)
        Me.Label_TB_Settings_Sub1.TabIndex = 0
        Me.Label_TB_Settings_Sub1.Text = "_Allgemein"
        Me.Label_TB_Settings_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Help
        '
        Me.Panel_TB_Help.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB_Help.Controls.Add(Me.Panel_TB_Help_Sub4)
        Me.Panel_TB_Help.Controls.Add(Me.Panel_TB_Help_Sub3)
        Me.Panel_TB_Help.Controls.Add(Me.Panel_TB_Help_Sub2)
        Me.Panel_TB_Help.Controls.Add(Me.Panel_TB_Help_SubEnd)
        Me.Panel_TB_Help.Controls.Add(Me.Panel_TB_Help_Sub1)
        Me.Panel_TB_Help.Location = New System.Drawing.Point(9, 314)
        Me.Panel_TB_Help.Name = "Panel_TB_Help"
        Me.Panel_TB_Help.Size = New System.Drawing.Size(1116, 80)
        Me.Panel_TB_Help.TabIndex = 5
        '
        'Panel_TB_Help_Sub4
        '
        Me.Panel_TB_Help_Sub4.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Help_Sub4.Controls.Add(Me.Button_Help_About_CBC)
        Me.Panel_TB_Help_Sub4.Controls.Add(Me.Label_TB_Help_Sub4_Separator)
        Me.Panel_TB_Help_Sub4.Controls.Add(Me.Button_Help_Intro)
        Me.Panel_TB_Help_Sub4.Controls.Add(Me.Label_TB_Help_Sub4)
        Me.Panel_TB_Help_Sub4.Location = New System.Drawing.Point(770, 0)
        Me.Panel_TB_Help_Sub4.Name = "Panel_TB_Help_Sub4"
        Me.Panel_TB_Help_Sub4.Size = New System.Drawing.Size(203, 80)
        Me.Panel_TB_Help_Sub4.TabIndex = 5
        '
        'Button_Help_About_CBC
        '
        Me.Button_Help_About_CBC.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_About_CBC.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_About_CBC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_About_CBC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_About_CBC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_About_CBC.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_About_CBC.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_About_CBC.Image = Global.telrato.My.Resources.Resources.info_gs_32
        Me.Button_Help_About_CBC.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_About_CBC.Location = New System.Drawing.Point(100, 6)
        Me.Button_Help_About_CBC.Name = "Button_Help_About_CBC"
        Me.Button_Help_About_CBC.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_About_CBC.TabIndex = 4
        Me.Button_Help_About_CBC.TabStop = false
        Me.Button_Help_About_CBC.Text = "_Über CBC"
        Me.Button_Help_About_CBC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_About_CBC.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_About_CBC.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub4_Separator
        '
        Me.Label_TB_Help_Sub4_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub4_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Help_Sub4_Separator.Name = "Label_TB_Help_Sub4_Separator"
        Me.Label_TB_Help_Sub4_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Help_Sub4_Separator.TabIndex = 3
        '
        'Button_Help_Intro
        '
        Me.Button_Help_Intro.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_Intro.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_Intro.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_Intro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_Intro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_Intro.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_Intro.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_Intro.Image = Global.telrato.My.Resources.Resources.intro_32
        Me.Button_Help_Intro.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_Intro.Location = New System.Drawing.Point(10, 6)
        Me.Button_Help_Intro.Name = "Button_Help_Intro"
        Me.Button_Help_Intro.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_Intro.TabIndex = 2
        Me.Button_Help_Intro.TabStop = false
        Me.Button_Help_Intro.Text = "_Intro"
        Me.Button_Help_Intro.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_Intro.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_Intro.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub4
        '
        Me.Label_TB_Help_Sub4.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub4.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Help_Sub4.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Help_Sub4.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Help_Sub4.Name = "Label_TB_Help_Sub4"
        Me.Label_TB_Help_Sub4.Size = New System.Drawing.Size(181, 16)
        Me.Label_TB_Help_Sub4.TabIndex = 1
        Me.Label_TB_Help_Sub4.Text = "_Sonstiges"
        Me.Label_TB_Help_Sub4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Help_Sub3
        '
        Me.Panel_TB_Help_Sub3.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Help_Sub3.Controls.Add(Me.Button_Help_Mail_lormelin)
        Me.Panel_TB_Help_Sub3.Controls.Add(Me.Button_Help_HP_lormelin)
        Me.Panel_TB_Help_Sub3.Controls.Add(Me.Label_TB_Help_Sub3_Separator)
        Me.Panel_TB_Help_Sub3.Controls.Add(Me.Button_Help_UpdateCheck)
        Me.Panel_TB_Help_Sub3.Controls.Add(Me.Label_TB_Help_Sub3)
        Me.Panel_TB_Help_Sub3.Location = New System.Drawing.Point(440, 0)
        Me.Panel_TB_Help_Sub3.Name = "Panel_TB_Help_Sub3"
        Me.Panel_TB_Help_Sub3.Size = New System.Drawing.Size(315, 80)
        Me.Panel_TB_Help_Sub3.TabIndex = 4
        '
        'Button_Help_Mail_lormelin
        '
        Me.Button_Help_Mail_lormelin.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_Mail_lormelin.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_Mail_lormelin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_Mail_lormelin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_Mail_lormelin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_Mail_lormelin.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_Mail_lormelin.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_Mail_lormelin.Image = Global.telrato.My.Resources.Resources.email_32
        Me.Button_Help_Mail_lormelin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_Mail_lormelin.Location = New System.Drawing.Point(190, 6)
        Me.Button_Help_Mail_lormelin.Name = "Button_Help_Mail_lormelin"
        Me.Button_Help_Mail_lormelin.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_Mail_lormelin.TabIndex = 5
        Me.Button_Help_Mail_lormelin.TabStop = false
        Me.Button_Help_Mail_lormelin.Text = "_e-mail"
        Me.Button_Help_Mail_lormelin.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_Mail_lormelin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_Mail_lormelin.UseVisualStyleBackColor = false
        '
        'Button_Help_HP_lormelin
        '
        Me.Button_Help_HP_lormelin.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_HP_lormelin.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_HP_lormelin.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_HP_lormelin.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_HP_lormelin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_HP_lormelin.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_HP_lormelin.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_HP_lormelin.Image = Global.telrato.My.Resources.Resources.lormelin_home_32
        Me.Button_Help_HP_lormelin.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_HP_lormelin.Location = New System.Drawing.Point(100, 6)
        Me.Button_Help_HP_lormelin.Name = "Button_Help_HP_lormelin"
        Me.Button_Help_HP_lormelin.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_HP_lormelin.TabIndex = 4
        Me.Button_Help_HP_lormelin.TabStop = false
        Me.Button_Help_HP_lormelin.Text = "_lormelin.de"
        Me.Button_Help_HP_lormelin.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_HP_lormelin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_HP_lormelin.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub3_Separator
        '
        Me.Label_TB_Help_Sub3_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub3_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Help_Sub3_Separator.Name = "Label_TB_Help_Sub3_Separator"
        Me.Label_TB_Help_Sub3_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Help_Sub3_Separator.TabIndex = 3
        '
        'Button_Help_UpdateCheck
        '
        Me.Button_Help_UpdateCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_UpdateCheck.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_UpdateCheck.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_UpdateCheck.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_UpdateCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_UpdateCheck.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_UpdateCheck.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_UpdateCheck.Image = Global.telrato.My.Resources.Resources.update_32
        Me.Button_Help_UpdateCheck.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_UpdateCheck.Location = New System.Drawing.Point(10, 6)
        Me.Button_Help_UpdateCheck.Name = "Button_Help_UpdateCheck"
        Me.Button_Help_UpdateCheck.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_UpdateCheck.TabIndex = 2
        Me.Button_Help_UpdateCheck.TabStop = false
        Me.Button_Help_UpdateCheck.Text = "_Update"
        Me.Button_Help_UpdateCheck.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_UpdateCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_UpdateCheck.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub3
        '
        Me.Label_TB_Help_Sub3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub3.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Help_Sub3.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Help_Sub3.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Help_Sub3.Name = "Label_TB_Help_Sub3"
        Me.Label_TB_Help_Sub3.Size = New System.Drawing.Size(300, 16)
        Me.Label_TB_Help_Sub3.TabIndex = 1
        Me.Label_TB_Help_Sub3.Text = "_Online"
        Me.Label_TB_Help_Sub3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Help_Sub2
        '
        Me.Panel_TB_Help_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Help_Sub2.Controls.Add(Me.Button_Help_OrderAssistant)
        Me.Panel_TB_Help_Sub2.Controls.Add(Me.Button_Help_EULA)
        Me.Panel_TB_Help_Sub2.Controls.Add(Me.Label_TB_Help_Sub2_Separator)
        Me.Panel_TB_Help_Sub2.Controls.Add(Me.Button_Help_Activate)
        Me.Panel_TB_Help_Sub2.Controls.Add(Me.Label_TB_Help_Sub2)
        Me.Panel_TB_Help_Sub2.Location = New System.Drawing.Point(140, 0)
        Me.Panel_TB_Help_Sub2.Name = "Panel_TB_Help_Sub2"
        Me.Panel_TB_Help_Sub2.Size = New System.Drawing.Size(282, 80)
        Me.Panel_TB_Help_Sub2.TabIndex = 3
        '
        'Button_Help_OrderAssistant
        '
        Me.Button_Help_OrderAssistant.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_OrderAssistant.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_OrderAssistant.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_OrderAssistant.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_OrderAssistant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_OrderAssistant.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_OrderAssistant.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_OrderAssistant.Image = Global.telrato.My.Resources.Resources.orderassistent_16
        Me.Button_Help_OrderAssistant.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Help_OrderAssistant.Location = New System.Drawing.Point(10, 36)
        Me.Button_Help_OrderAssistant.Name = "Button_Help_OrderAssistant"
        Me.Button_Help_OrderAssistant.Size = New System.Drawing.Size(146, 26)
        Me.Button_Help_OrderAssistant.TabIndex = 9
        Me.Button_Help_OrderAssistant.TabStop = false
        Me.Button_Help_OrderAssistant.Text = "_Bestellassistent"
        Me.Button_Help_OrderAssistant.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_OrderAssistant.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Help_OrderAssistant.UseVisualStyleBackColor = false
        '
        'Button_Help_EULA
        '
        Me.Button_Help_EULA.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_EULA.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_EULA.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_EULA.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_EULA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_EULA.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_EULA.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_EULA.Image = Global.telrato.My.Resources.Resources.licensefile_16
        Me.Button_Help_EULA.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Help_EULA.Location = New System.Drawing.Point(10, 6)
        Me.Button_Help_EULA.Name = "Button_Help_EULA"
        Me.Button_Help_EULA.Size = New System.Drawing.Size(146, 26)
        Me.Button_Help_EULA.TabIndex = 8
        Me.Button_Help_EULA.TabStop = false
        Me.Button_Help_EULA.Text = "_Lizenzvereinbarung"
        Me.Button_Help_EULA.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_EULA.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Help_EULA.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub2_Separator
        '
        Me.Label_TB_Help_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Help_Sub2_Separator.Name = "Label_TB_Help_Sub2_Separator"
        Me.Label_TB_Help_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Help_Sub2_Separator.TabIndex = 3
        '
        'Button_Help_Activate
        '
        Me.Button_Help_Activate.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_Activate.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_Activate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_Activate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_Activate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_Activate.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_Activate.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_Activate.Image = Global.telrato.My.Resources.Resources.activate_32
        Me.Button_Help_Activate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_Activate.Location = New System.Drawing.Point(160, 6)
        Me.Button_Help_Activate.Name = "Button_Help_Activate"
        Me.Button_Help_Activate.Size = New System.Drawing.Size(86, 56)
        Me.Button_Help_Activate.TabIndex = 2
        Me.Button_Help_Activate.TabStop = false
        Me.Button_Help_Activate.Text = "_Aktivieren"
        Me.Button_Help_Activate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_Activate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_Activate.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub2
        '
        Me.Label_TB_Help_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub2.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Help_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Help_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Help_Sub2.Name = "Label_TB_Help_Sub2"
        Me.Label_TB_Help_Sub2.Size = New System.Drawing.Size(262, 16)
        Me.Label_TB_Help_Sub2.TabIndex = 1
        Me.Label_TB_Help_Sub2.Text = "_Software-Lizenz"
        Me.Label_TB_Help_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Help_SubEnd
        '
        Me.Panel_TB_Help_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Help_SubEnd.Controls.Add(Me.Label_TB_Help_SubEnd_Separator)
        Me.Panel_TB_Help_SubEnd.Location = New System.Drawing.Point(1000, 0)
        Me.Panel_TB_Help_SubEnd.Name = "Panel_TB_Help_SubEnd"
        Me.Panel_TB_Help_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_Help_SubEnd.TabIndex = 2
        '
        'Label_TB_Help_SubEnd_Separator
        '
        Me.Label_TB_Help_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Help_SubEnd_Separator.Name = "Label_TB_Help_SubEnd_Separator"
        Me.Label_TB_Help_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Help_SubEnd_Separator.TabIndex = 3
        '
        'Panel_TB_Help_Sub1
        '
        Me.Panel_TB_Help_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Help_Sub1.Controls.Add(Me.Button_Help_Handbook)
        Me.Panel_TB_Help_Sub1.Controls.Add(Me.Label_TB_Help_Sub1)
        Me.Panel_TB_Help_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Help_Sub1.Name = "Panel_TB_Help_Sub1"
        Me.Panel_TB_Help_Sub1.Size = New System.Drawing.Size(123, 80)
        Me.Panel_TB_Help_Sub1.TabIndex = 0
        '
        'Button_Help_Handbook
        '
        Me.Button_Help_Handbook.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Help_Handbook.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Help_Handbook.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Help_Handbook.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Help_Handbook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Help_Handbook.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Help_Handbook.ForeColor = System.Drawing.Color.Black
        Me.Button_Help_Handbook.Image = Global.telrato.My.Resources.Resources.helpfile_32
        Me.Button_Help_Handbook.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Help_Handbook.Location = New System.Drawing.Point(8, 6)
        Me.Button_Help_Handbook.Name = "Button_Help_Handbook"
        Me.Button_Help_Handbook.Size = New System.Drawing.Size(106, 56)
        Me.Button_Help_Handbook.TabIndex = 1
        Me.Button_Help_Handbook.TabStop = false
        Me.Button_Help_Handbook.Text = "_Handbuch [F1]"
        Me.Button_Help_Handbook.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Help_Handbook.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Help_Handbook.UseVisualStyleBackColor = false
        '
        'Label_TB_Help_Sub1
        '
        Me.Label_TB_Help_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Label_TB_Help_Sub1.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TB_Help_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Help_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Help_Sub1.Name = "Label_TB_Help_Sub1"
        Me.Label_TB_Help_Sub1.Size = New System.Drawing.Size(110, 16)
        Me.Label_TB_Help_Sub1.TabIndex = 0
        Me.Label_TB_Help_Sub1.Text = "_Hilfe"
        Me.Label_TB_Help_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip_Label_W
        '
        Me.ToolTip_Label_W.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.ToolTip_Label_W.ForeColor = System.Drawing.Color.Gainsboro
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1126, 94)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(52, 44)
        Me.WebBrowser1.TabIndex = 6
        '
        'Panel_Main
        '
        Me.Panel_Main.BackColor = System.Drawing.Color.DimGray
        Me.Panel_Main.Controls.Add(Me.Panel_Step5)
        Me.Panel_Main.Controls.Add(Me.Panel_Step4)
        Me.Panel_Main.Controls.Add(Me.Panel_Step3)
        Me.Panel_Main.Controls.Add(Me.Panel_Step2)
        Me.Panel_Main.Controls.Add(Me.Panel_Step1)
        Me.Panel_Main.Controls.Add(Me.Panel_Results)
        Me.Panel_Main.Location = New System.Drawing.Point(5, 427)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(1078, 520)
        Me.Panel_Main.TabIndex = 7
        '
        'Panel_Step5
        '
        Me.Panel_Step5.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Step5.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Step5.Controls.Add(Me.Panel_GFX_AT_ST)
        Me.Panel_Step5.Controls.Add(Me.Panel_GFX_RCounter)
        Me.Panel_Step5.Controls.Add(Me.Label_Step5_InfoMini)
        Me.Panel_Step5.Controls.Add(Me.Label_Step5_Info)
        Me.Panel_Step5.Controls.Add(Me.Button_Rollers)
        Me.Panel_Step5.Controls.Add(Me.Label_TensionDrum)
        Me.Panel_Step5.Controls.Add(Me.PictureBox_Rollers)
        Me.Panel_Step5.Location = New System.Drawing.Point(6, 414)
        Me.Panel_Step5.Name = "Panel_Step5"
        Me.Panel_Step5.Size = New System.Drawing.Size(480, 100)
        Me.Panel_Step5.TabIndex = 7
        '
        'Panel_GFX_AT_ST
        '
        Me.Panel_GFX_AT_ST.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_AT_ST.BackgroundImage = Global.telrato.My.Resources.Resources.drive_tension_drum_32
        Me.Panel_GFX_AT_ST.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_AT_ST.Location = New System.Drawing.Point(356, 4)
        Me.Panel_GFX_AT_ST.Name = "Panel_GFX_AT_ST"
        Me.Panel_GFX_AT_ST.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_AT_ST.TabIndex = 98
        '
        'Panel_GFX_RCounter
        '
        Me.Panel_GFX_RCounter.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_RCounter.BackgroundImage = Global.telrato.My.Resources.Resources.rollercounter_32
        Me.Panel_GFX_RCounter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_RCounter.Controls.Add(Me.Label_RCounter)
        Me.Panel_GFX_RCounter.Location = New System.Drawing.Point(392, 4)
        Me.Panel_GFX_RCounter.Name = "Panel_GFX_RCounter"
        Me.Panel_GFX_RCounter.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_RCounter.TabIndex = 97
        '
        'Label_RCounter
        '
        Me.Label_RCounter.BackColor = System.Drawing.Color.Transparent
        Me.Label_RCounter.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_RCounter.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_RCounter.Location = New System.Drawing.Point(0, 19)
        Me.Label_RCounter.Name = "Label_RCounter"
        Me.Label_RCounter.Size = New System.Drawing.Size(32, 12)
        Me.Label_RCounter.TabIndex = 3
        Me.Label_RCounter.Text = "9999"
        Me.Label_RCounter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Step5_InfoMini
        '
        Me.Label_Step5_InfoMini.AutoSize = true
        Me.Label_Step5_InfoMini.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step5_InfoMini.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step5_InfoMini.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step5_InfoMini.Location = New System.Drawing.Point(4, 4)
        Me.Label_Step5_InfoMini.Name = "Label_Step5_InfoMini"
        Me.Label_Step5_InfoMini.Size = New System.Drawing.Size(130, 14)
        Me.Label_Step5_InfoMini.TabIndex = 7
        Me.Label_Step5_InfoMini.Text = "_Trommeln und Rollen"
        '
        'Label_Step5_Info
        '
        Me.Label_Step5_Info.AutoSize = true
        Me.Label_Step5_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step5_Info.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step5_Info.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step5_Info.Location = New System.Drawing.Point(70, 48)
        Me.Label_Step5_Info.Name = "Label_Step5_Info"
        Me.Label_Step5_Info.Size = New System.Drawing.Size(188, 23)
        Me.Label_Step5_Info.TabIndex = 6
        Me.Label_Step5_Info.Text = "_Trommeln und Rollen"
        '
        'Button_Rollers
        '
        Me.Button_Rollers.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Rollers.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Rollers.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Rollers.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Rollers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Rollers.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Rollers.ForeColor = System.Drawing.Color.Black
        Me.Button_Rollers.Image = Global.telrato.My.Resources.Resources.jump_32
        Me.Button_Rollers.Location = New System.Drawing.Point(436, 4)
        Me.Button_Rollers.Name = "Button_Rollers"
        Me.Button_Rollers.Size = New System.Drawing.Size(40, 92)
        Me.Button_Rollers.TabIndex = 3
        Me.Button_Rollers.TabStop = false
        Me.Button_Rollers.UseVisualStyleBackColor = false
        '
        'Label_TensionDrum
        '
        Me.Label_TensionDrum.AutoSize = true
        Me.Label_TensionDrum.BackColor = System.Drawing.Color.Transparent
        Me.Label_TensionDrum.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TensionDrum.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_TensionDrum.Location = New System.Drawing.Point(70, 82)
        Me.Label_TensionDrum.Name = "Label_TensionDrum"
        Me.Label_TensionDrum.Size = New System.Drawing.Size(147, 15)
        Me.Label_TensionDrum.TabIndex = 1
        Me.Label_TensionDrum.Text = "_Spanntrommel ø150 mm"
        '
        'PictureBox_Rollers
        '
        Me.PictureBox_Rollers.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Rollers.BackgroundImage = Global.telrato.My.Resources.Resources.rollers_32
        Me.PictureBox_Rollers.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Rollers.Location = New System.Drawing.Point(4, 58)
        Me.PictureBox_Rollers.Name = "PictureBox_Rollers"
        Me.PictureBox_Rollers.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Rollers.TabIndex = 0
        Me.PictureBox_Rollers.TabStop = false
        '
        'Panel_Step4
        '
        Me.Panel_Step4.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Step4.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Step4.Controls.Add(Me.Label_DriveSpeed)
        Me.Panel_Step4.Controls.Add(Me.PictureBox_Step4)
        Me.Panel_Step4.Controls.Add(Me.Panel_GFX_Drum)
        Me.Panel_Step4.Controls.Add(Me.Panel_GFX_GearRatio)
        Me.Panel_Step4.Controls.Add(Me.Panel_GFX_FC)
        Me.Panel_Step4.Controls.Add(Me.Label_Step4_InfoMini)
        Me.Panel_Step4.Controls.Add(Me.Label_Step4_Info)
        Me.Panel_Step4.Controls.Add(Me.Button_Drive)
        Me.Panel_Step4.Controls.Add(Me.Label_DriveDrum)
        Me.Panel_Step4.Controls.Add(Me.PictureBox_Drive)
        Me.Panel_Step4.Location = New System.Drawing.Point(6, 312)
        Me.Panel_Step4.Name = "Panel_Step4"
        Me.Panel_Step4.Size = New System.Drawing.Size(480, 100)
        Me.Panel_Step4.TabIndex = 6
        '
        'Label_DriveSpeed
        '
        Me.Label_DriveSpeed.BackColor = System.Drawing.Color.Transparent
        Me.Label_DriveSpeed.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_DriveSpeed.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_DriveSpeed.Location = New System.Drawing.Point(272, 82)
        Me.Label_DriveSpeed.Name = "Label_DriveSpeed"
        Me.Label_DriveSpeed.Size = New System.Drawing.Size(156, 12)
        Me.Label_DriveSpeed.TabIndex = 68
        Me.Label_DriveSpeed.Text = "1234514,8 ... 145,8 minˉ¹"
        Me.Label_DriveSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Step4
        '
        Me.PictureBox_Step4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Step4.Image = Global.telrato.My.Resources.Resources.drive_64x32
        Me.PictureBox_Step4.Location = New System.Drawing.Point(360, 58)
        Me.PictureBox_Step4.Name = "PictureBox_Step4"
        Me.PictureBox_Step4.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Step4.TabIndex = 66
        Me.PictureBox_Step4.TabStop = false
        '
        'Panel_GFX_Drum
        '
        Me.Panel_GFX_Drum.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Drum.BackgroundImage = Global.telrato.My.Resources.Resources.drive_drum_steel_dry_32
        Me.Panel_GFX_Drum.Location = New System.Drawing.Point(320, 4)
        Me.Panel_GFX_Drum.Name = "Panel_GFX_Drum"
        Me.Panel_GFX_Drum.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Drum.TabIndex = 65
        '
        'Panel_GFX_GearRatio
        '
        Me.Panel_GFX_GearRatio.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_GearRatio.BackgroundImage = Global.telrato.My.Resources.Resources.drive_gear_ratio_32
        Me.Panel_GFX_GearRatio.Location = New System.Drawing.Point(392, 4)
        Me.Panel_GFX_GearRatio.Name = "Panel_GFX_GearRatio"
        Me.Panel_GFX_GearRatio.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_GearRatio.TabIndex = 64
        '
        'Panel_GFX_FC
        '
        Me.Panel_GFX_FC.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_FC.BackgroundImage = Global.telrato.My.Resources.Resources.drive_fc_32
        Me.Panel_GFX_FC.Location = New System.Drawing.Point(356, 4)
        Me.Panel_GFX_FC.Name = "Panel_GFX_FC"
        Me.Panel_GFX_FC.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_FC.TabIndex = 63
        '
        'Label_Step4_InfoMini
        '
        Me.Label_Step4_InfoMini.AutoSize = true
        Me.Label_Step4_InfoMini.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step4_InfoMini.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step4_InfoMini.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step4_InfoMini.Location = New System.Drawing.Point(4, 4)
        Me.Label_Step4_InfoMini.Name = "Label_Step4_InfoMini"
        Me.Label_Step4_InfoMini.Size = New System.Drawing.Size(97, 14)
        Me.Label_Step4_InfoMini.TabIndex = 8
        Me.Label_Step4_InfoMini.Text = "_Antriebsstation"
        '
        'Label_Step4_Info
        '
        Me.Label_Step4_Info.AutoSize = true
        Me.Label_Step4_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step4_Info.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step4_Info.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step4_Info.Location = New System.Drawing.Point(70, 48)
        Me.Label_Step4_Info.Name = "Label_Step4_Info"
        Me.Label_Step4_Info.Size = New System.Drawing.Size(143, 23)
        Me.Label_Step4_Info.TabIndex = 7
        Me.Label_Step4_Info.Text = "_Antriebsstation"
        '
        'Button_Drive
        '
        Me.Button_Drive.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Drive.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Drive.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Drive.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Drive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Drive.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Drive.ForeColor = System.Drawing.Color.Black
        Me.Button_Drive.Image = Global.telrato.My.Resources.Resources.jump_32
        Me.Button_Drive.Location = New System.Drawing.Point(436, 4)
        Me.Button_Drive.Name = "Button_Drive"
        Me.Button_Drive.Size = New System.Drawing.Size(40, 92)
        Me.Button_Drive.TabIndex = 3
        Me.Button_Drive.TabStop = false
        Me.Button_Drive.UseVisualStyleBackColor = false
        '
        'Label_DriveDrum
        '
        Me.Label_DriveDrum.AutoSize = true
        Me.Label_DriveDrum.BackColor = System.Drawing.Color.Transparent
        Me.Label_DriveDrum.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_DriveDrum.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_DriveDrum.Location = New System.Drawing.Point(70, 82)
        Me.Label_DriveDrum.Name = "Label_DriveDrum"
        Me.Label_DriveDrum.Size = New System.Drawing.Size(159, 15)
        Me.Label_DriveDrum.TabIndex = 1
        Me.Label_DriveDrum.Text = "_Antriebstrommel ø150 mm"
        '
        'PictureBox_Drive
        '
        Me.PictureBox_Drive.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Drive.BackgroundImage = Global.telrato.My.Resources.Resources.driving_drum_32
        Me.PictureBox_Drive.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Drive.Location = New System.Drawing.Point(4, 58)
        Me.PictureBox_Drive.Name = "PictureBox_Drive"
        Me.PictureBox_Drive.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Drive.TabIndex = 0
        Me.PictureBox_Drive.TabStop = false
        '
        'Panel_Step3
        '
        Me.Panel_Step3.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Step3.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_EndlessBelt)
        Me.Panel_Step3.Controls.Add(Me.Label_Step3_InfoMini)
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_LongPro)
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_TransPro)
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_BeltFastener)
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_Holes)
        Me.Panel_Step3.Controls.Add(Me.Panel_GFX_Pattern)
        Me.Panel_Step3.Controls.Add(Me.Label_Step3_Info)
        Me.Panel_Step3.Controls.Add(Me.PictureBox_BeltColor)
        Me.Panel_Step3.Controls.Add(Me.Label_BeltDim)
        Me.Panel_Step3.Controls.Add(Me.Button_Belt)
        Me.Panel_Step3.Controls.Add(Me.Label_BeltManufacturer)
        Me.Panel_Step3.Controls.Add(Me.Label_BeltType)
        Me.Panel_Step3.Controls.Add(Me.PictureBox_Belt)
        Me.Panel_Step3.Location = New System.Drawing.Point(6, 210)
        Me.Panel_Step3.Name = "Panel_Step3"
        Me.Panel_Step3.Size = New System.Drawing.Size(480, 100)
        Me.Panel_Step3.TabIndex = 5
        '
        'Panel_GFX_EndlessBelt
        '
        Me.Panel_GFX_EndlessBelt.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_EndlessBelt.BackgroundImage = Global.telrato.My.Resources.Resources.belt_endless_32
        Me.Panel_GFX_EndlessBelt.Location = New System.Drawing.Point(212, 3)
        Me.Panel_GFX_EndlessBelt.Name = "Panel_GFX_EndlessBelt"
        Me.Panel_GFX_EndlessBelt.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_EndlessBelt.TabIndex = 67
        '
        'Label_Step3_InfoMini
        '
        Me.Label_Step3_InfoMini.AutoSize = true
        Me.Label_Step3_InfoMini.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step3_InfoMini.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step3_InfoMini.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step3_InfoMini.Location = New System.Drawing.Point(4, 4)
        Me.Label_Step3_InfoMini.Name = "Label_Step3_InfoMini"
        Me.Label_Step3_InfoMini.Size = New System.Drawing.Size(85, 14)
        Me.Label_Step3_InfoMini.TabIndex = 66
        Me.Label_Step3_InfoMini.Text = "_Transportgurt"
        '
        'Panel_GFX_LongPro
        '
        Me.Panel_GFX_LongPro.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_LongPro.BackgroundImage = Global.telrato.My.Resources.Resources.belt_longprof_32
        Me.Panel_GFX_LongPro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_LongPro.Location = New System.Drawing.Point(392, 4)
        Me.Panel_GFX_LongPro.Name = "Panel_GFX_LongPro"
        Me.Panel_GFX_LongPro.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_LongPro.TabIndex = 65
        '
        'Panel_GFX_TransPro
        '
        Me.Panel_GFX_TransPro.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_TransPro.BackgroundImage = Global.telrato.My.Resources.Resources.belt_transprof_32
        Me.Panel_GFX_TransPro.Location = New System.Drawing.Point(356, 4)
        Me.Panel_GFX_TransPro.Name = "Panel_GFX_TransPro"
        Me.Panel_GFX_TransPro.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_TransPro.TabIndex = 64
        '
        'Panel_GFX_BeltFastener
        '
        Me.Panel_GFX_BeltFastener.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_BeltFastener.BackgroundImage = Global.telrato.My.Resources.Resources.belt_mechfastener_32
        Me.Panel_GFX_BeltFastener.Location = New System.Drawing.Point(320, 4)
        Me.Panel_GFX_BeltFastener.Name = "Panel_GFX_BeltFastener"
        Me.Panel_GFX_BeltFastener.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_BeltFastener.TabIndex = 63
        '
        'Panel_GFX_Holes
        '
        Me.Panel_GFX_Holes.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Holes.BackgroundImage = Global.telrato.My.Resources.Resources.belt_holes_32
        Me.Panel_GFX_Holes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Holes.Location = New System.Drawing.Point(284, 4)
        Me.Panel_GFX_Holes.Name = "Panel_GFX_Holes"
        Me.Panel_GFX_Holes.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Holes.TabIndex = 62
        '
        'Panel_GFX_Pattern
        '
        Me.Panel_GFX_Pattern.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Pattern.BackgroundImage = Global.telrato.My.Resources.Resources.belt_pattern_32
        Me.Panel_GFX_Pattern.Location = New System.Drawing.Point(248, 4)
        Me.Panel_GFX_Pattern.Name = "Panel_GFX_Pattern"
        Me.Panel_GFX_Pattern.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Pattern.TabIndex = 61
        '
        'Label_Step3_Info
        '
        Me.Label_Step3_Info.AutoSize = true
        Me.Label_Step3_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step3_Info.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step3_Info.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step3_Info.Location = New System.Drawing.Point(70, 48)
        Me.Label_Step3_Info.Name = "Label_Step3_Info"
        Me.Label_Step3_Info.Size = New System.Drawing.Size(128, 23)
        Me.Label_Step3_Info.TabIndex = 24
        Me.Label_Step3_Info.Text = "_Transportgurt"
        '
        'PictureBox_BeltColor
        '
        Me.PictureBox_BeltColor.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_BeltColor.Image = Global.telrato.My.Resources.Resources.color_blue_16
        Me.PictureBox_BeltColor.Location = New System.Drawing.Point(73, 62)
        Me.PictureBox_BeltColor.Name = "PictureBox_BeltColor"
        Me.PictureBox_BeltColor.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox_BeltColor.TabIndex = 23
        Me.PictureBox_BeltColor.TabStop = false
        '
        'Label_BeltDim
        '
        Me.Label_BeltDim.AutoSize = true
        Me.Label_BeltDim.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltDim.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_BeltDim.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_BeltDim.Location = New System.Drawing.Point(70, 82)
        Me.Label_BeltDim.Name = "Label_BeltDim"
        Me.Label_BeltDim.Size = New System.Drawing.Size(267, 15)
        Me.Label_BeltDim.TabIndex = 5
        Me.Label_BeltDim.Text = "B=1.200 mm; L=15.500 mm, mit mech. Verbinder"
        '
        'Button_Belt
        '
        Me.Button_Belt.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Belt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Belt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Belt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Belt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Belt.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Belt.ForeColor = System.Drawing.Color.Black
        Me.Button_Belt.Image = Global.telrato.My.Resources.Resources.jump_32
        Me.Button_Belt.Location = New System.Drawing.Point(436, 4)
        Me.Button_Belt.Name = "Button_Belt"
        Me.Button_Belt.Size = New System.Drawing.Size(40, 92)
        Me.Button_Belt.TabIndex = 3
        Me.Button_Belt.TabStop = false
        Me.Button_Belt.UseVisualStyleBackColor = false
        '
        'Label_BeltManufacturer
        '
        Me.Label_BeltManufacturer.AutoSize = true
        Me.Label_BeltManufacturer.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltManufacturer.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_BeltManufacturer.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_BeltManufacturer.Location = New System.Drawing.Point(70, 42)
        Me.Label_BeltManufacturer.Name = "Label_BeltManufacturer"
        Me.Label_BeltManufacturer.Size = New System.Drawing.Size(106, 15)
        Me.Label_BeltManufacturer.TabIndex = 2
        Me.Label_BeltManufacturer.Text = "Ammeraal Beltech"
        '
        'Label_BeltType
        '
        Me.Label_BeltType.AutoEllipsis = true
        Me.Label_BeltType.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltType.Font = New System.Drawing.Font("Calibri", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_BeltType.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_BeltType.Location = New System.Drawing.Point(94, 58)
        Me.Label_BeltType.Name = "Label_BeltType"
        Me.Label_BeltType.Size = New System.Drawing.Size(304, 19)
        Me.Label_BeltType.TabIndex = 1
        Me.Label_BeltType.Text = "Ropanyl EM 6/2 0+02 (PVC) d-grün M2 FG"
        '
        'PictureBox_Belt
        '
        Me.PictureBox_Belt.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Belt.BackgroundImage = Global.telrato.My.Resources.Resources.belt_32
        Me.PictureBox_Belt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Belt.Location = New System.Drawing.Point(4, 58)
        Me.PictureBox_Belt.Name = "PictureBox_Belt"
        Me.PictureBox_Belt.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Belt.TabIndex = 0
        Me.PictureBox_Belt.TabStop = false
        '
        'Panel_Step2
        '
        Me.Panel_Step2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Step2.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Step2.Controls.Add(Me.PictureBox_Design)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_RightSide)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_FDTS_Reversible)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_Deflector)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_JamBarrier)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_KnifeEdge)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_DrivePosition)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_BeltSupport)
        Me.Panel_Step2.Controls.Add(Me.Panel_GFX_Scraper)
        Me.Panel_Step2.Controls.Add(Me.Label_Step2_InfoMini)
        Me.Panel_Step2.Controls.Add(Me.Label_Step2_Info)
        Me.Panel_Step2.Controls.Add(Me.Button_Design)
        Me.Panel_Step2.Controls.Add(Me.PictureBox_Step2)
        Me.Panel_Step2.Location = New System.Drawing.Point(6, 108)
        Me.Panel_Step2.Name = "Panel_Step2"
        Me.Panel_Step2.Size = New System.Drawing.Size(480, 100)
        Me.Panel_Step2.TabIndex = 4
        '
        'PictureBox_Design
        '
        Me.PictureBox_Design.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Design.BackgroundImage = Global.telrato.My.Resources.Resources.design_32
        Me.PictureBox_Design.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Design.Location = New System.Drawing.Point(4, 58)
        Me.PictureBox_Design.Name = "PictureBox_Design"
        Me.PictureBox_Design.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Design.TabIndex = 71
        Me.PictureBox_Design.TabStop = false
        '
        'Panel_GFX_RightSide
        '
        Me.Panel_GFX_RightSide.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_RightSide.BackgroundImage = Global.telrato.My.Resources.Resources.design_knife_edge_discharging_32
        Me.Panel_GFX_RightSide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_RightSide.Location = New System.Drawing.Point(284, 4)
        Me.Panel_GFX_RightSide.Name = "Panel_GFX_RightSide"
        Me.Panel_GFX_RightSide.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_RightSide.TabIndex = 69
        '
        'Panel_GFX_FDTS_Reversible
        '
        Me.Panel_GFX_FDTS_Reversible.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_FDTS_Reversible.BackgroundImage = Global.telrato.My.Resources.Resources.design_reversible_32
        Me.Panel_GFX_FDTS_Reversible.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_FDTS_Reversible.Location = New System.Drawing.Point(248, 4)
        Me.Panel_GFX_FDTS_Reversible.Name = "Panel_GFX_FDTS_Reversible"
        Me.Panel_GFX_FDTS_Reversible.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_FDTS_Reversible.TabIndex = 68
        '
        'Panel_GFX_Deflector
        '
        Me.Panel_GFX_Deflector.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Deflector.BackgroundImage = Global.telrato.My.Resources.Resources.design_deflector_32
        Me.Panel_GFX_Deflector.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Deflector.Location = New System.Drawing.Point(392, 4)
        Me.Panel_GFX_Deflector.Name = "Panel_GFX_Deflector"
        Me.Panel_GFX_Deflector.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Deflector.TabIndex = 67
        '
        'Panel_GFX_JamBarrier
        '
        Me.Panel_GFX_JamBarrier.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_JamBarrier.BackgroundImage = Global.telrato.My.Resources.Resources.design_jam_barrier_32
        Me.Panel_GFX_JamBarrier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_JamBarrier.Location = New System.Drawing.Point(356, 4)
        Me.Panel_GFX_JamBarrier.Name = "Panel_GFX_JamBarrier"
        Me.Panel_GFX_JamBarrier.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_JamBarrier.TabIndex = 66
        '
        'Panel_GFX_KnifeEdge
        '
        Me.Panel_GFX_KnifeEdge.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_KnifeEdge.BackgroundImage = Global.telrato.My.Resources.Resources.design_knife_edge_32
        Me.Panel_GFX_KnifeEdge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_KnifeEdge.Location = New System.Drawing.Point(212, 4)
        Me.Panel_GFX_KnifeEdge.Name = "Panel_GFX_KnifeEdge"
        Me.Panel_GFX_KnifeEdge.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_KnifeEdge.TabIndex = 66
        '
        'Panel_GFX_DrivePosition
        '
        Me.Panel_GFX_DrivePosition.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_DrivePosition.BackgroundImage = Global.telrato.My.Resources.Resources.design_rear_drive_32
        Me.Panel_GFX_DrivePosition.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_DrivePosition.Location = New System.Drawing.Point(140, 4)
        Me.Panel_GFX_DrivePosition.Name = "Panel_GFX_DrivePosition"
        Me.Panel_GFX_DrivePosition.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_DrivePosition.TabIndex = 66
        '
        'Panel_GFX_BeltSupport
        '
        Me.Panel_GFX_BeltSupport.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_BeltSupport.BackgroundImage = Global.telrato.My.Resources.Resources.design_sliding_table_32
        Me.Panel_GFX_BeltSupport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_BeltSupport.Location = New System.Drawing.Point(176, 4)
        Me.Panel_GFX_BeltSupport.Name = "Panel_GFX_BeltSupport"
        Me.Panel_GFX_BeltSupport.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_BeltSupport.TabIndex = 66
        '
        'Panel_GFX_Scraper
        '
        Me.Panel_GFX_Scraper.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Scraper.BackgroundImage = Global.telrato.My.Resources.Resources.design_scraper_32
        Me.Panel_GFX_Scraper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Scraper.Location = New System.Drawing.Point(320, 4)
        Me.Panel_GFX_Scraper.Name = "Panel_GFX_Scraper"
        Me.Panel_GFX_Scraper.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Scraper.TabIndex = 66
        '
        'Label_Step2_InfoMini
        '
        Me.Label_Step2_InfoMini.AutoSize = true
        Me.Label_Step2_InfoMini.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step2_InfoMini.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step2_InfoMini.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step2_InfoMini.Location = New System.Drawing.Point(4, 4)
        Me.Label_Step2_InfoMini.Name = "Label_Step2_InfoMini"
        Me.Label_Step2_InfoMini.Size = New System.Drawing.Size(144, 14)
        Me.Label_Step2_InfoMini.TabIndex = 7
        Me.Label_Step2_InfoMini.Text = "_Konstruktive Ausführung"
        '
        'Label_Step2_Info
        '
        Me.Label_Step2_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step2_Info.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step2_Info.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step2_Info.Location = New System.Drawing.Point(70, 48)
        Me.Label_Step2_Info.Name = "Label_Step2_Info"
        Me.Label_Step2_Info.Size = New System.Drawing.Size(292, 48)
        Me.Label_Step2_Info.TabIndex = 6
        Me.Label_Step2_Info.Text = "_Konstruktive Ausführung"
        '
        'Button_Design
        '
        Me.Button_Design.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Design.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Design.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Design.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Design.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Design.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Design.ForeColor = System.Drawing.Color.Black
        Me.Button_Design.Image = Global.telrato.My.Resources.Resources.jump_32
        Me.Button_Design.Location = New System.Drawing.Point(436, 4)
        Me.Button_Design.Name = "Button_Design"
        Me.Button_Design.Size = New System.Drawing.Size(40, 92)
        Me.Button_Design.TabIndex = 3
        Me.Button_Design.TabStop = false
        Me.Button_Design.UseVisualStyleBackColor = false
        '
        'PictureBox_Step2
        '
        Me.PictureBox_Step2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Step2.Image = Global.telrato.My.Resources.Resources.bc_flat_sidewalls_64x32
        Me.PictureBox_Step2.Location = New System.Drawing.Point(360, 58)
        Me.PictureBox_Step2.Name = "PictureBox_Step2"
        Me.PictureBox_Step2.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Step2.TabIndex = 0
        Me.PictureBox_Step2.TabStop = false
        '
        'Panel_Step1
        '
        Me.Panel_Step1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Step1.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Step1.Controls.Add(Me.Label_Step1_Bem)
        Me.Panel_Step1.Controls.Add(Me.Panel_GFX_Alpha)
        Me.Panel_Step1.Controls.Add(Me.PictureBox_Cargo)
        Me.Panel_Step1.Controls.Add(Me.Panel_GFX_Thermometer)
        Me.Panel_Step1.Controls.Add(Me.Panel_GFX_EC)
        Me.Panel_Step1.Controls.Add(Me.Panel_GFX_FDA)
        Me.Panel_Step1.Controls.Add(Me.Panel_GFX_Halal)
        Me.Panel_Step1.Controls.Add(Me.Label_Step1_InfoMini)
        Me.Panel_Step1.Controls.Add(Me.Button_Cargo)
        Me.Panel_Step1.Controls.Add(Me.Label_Step1b)
        Me.Panel_Step1.Controls.Add(Me.Label_CargoBez)
        Me.Panel_Step1.Controls.Add(Me.PictureBox_Step1)
        Me.Panel_Step1.Controls.Add(Me.Label_Step1_Info)
        Me.Panel_Step1.Location = New System.Drawing.Point(6, 6)
        Me.Panel_Step1.Name = "Panel_Step1"
        Me.Panel_Step1.Size = New System.Drawing.Size(480, 100)
        Me.Panel_Step1.TabIndex = 3
        '
        'Panel_GFX_Alpha
        '
        Me.Panel_GFX_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Alpha.BackgroundImage = Global.telrato.My.Resources.Resources.cargo_alpha_plus_32
        Me.Panel_GFX_Alpha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Alpha.Controls.Add(Me.Label_Alpha)
        Me.Panel_GFX_Alpha.Location = New System.Drawing.Point(248, 4)
        Me.Panel_GFX_Alpha.Name = "Panel_GFX_Alpha"
        Me.Panel_GFX_Alpha.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Alpha.TabIndex = 73
        '
        'Label_Alpha
        '
        Me.Label_Alpha.AutoSize = true
        Me.Label_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alpha.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Alpha.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Alpha.Location = New System.Drawing.Point(-1, -2)
        Me.Label_Alpha.Name = "Label_Alpha"
        Me.Label_Alpha.Size = New System.Drawing.Size(35, 13)
        Me.Label_Alpha.TabIndex = 6
        Me.Label_Alpha.Text = "-88,5°"
        Me.Label_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_Cargo
        '
        Me.PictureBox_Cargo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Cargo.BackgroundImage = Global.telrato.My.Resources.Resources.cargo_32
        Me.PictureBox_Cargo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_Cargo.Location = New System.Drawing.Point(4, 58)
        Me.PictureBox_Cargo.Name = "PictureBox_Cargo"
        Me.PictureBox_Cargo.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Cargo.TabIndex = 72
        Me.PictureBox_Cargo.TabStop = false
        '
        'Panel_GFX_Thermometer
        '
        Me.Panel_GFX_Thermometer.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Thermometer.BackgroundImage = Global.telrato.My.Resources.Resources.thermometer_32
        Me.Panel_GFX_Thermometer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_TempUnit)
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_Tmax)
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_Tmin)
        Me.Panel_GFX_Thermometer.Location = New System.Drawing.Point(284, 4)
        Me.Panel_GFX_Thermometer.Name = "Panel_GFX_Thermometer"
        Me.Panel_GFX_Thermometer.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Thermometer.TabIndex = 69
        '
        'Label_TempUnit
        '
        Me.Label_TempUnit.BackColor = System.Drawing.Color.Transparent
        Me.Label_TempUnit.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_TempUnit.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_TempUnit.Location = New System.Drawing.Point(6, -2)
        Me.Label_TempUnit.Name = "Label_TempUnit"
        Me.Label_TempUnit.Size = New System.Drawing.Size(22, 10)
        Me.Label_TempUnit.TabIndex = 6
        Me.Label_TempUnit.Text = "°C"
        Me.Label_TempUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Tmax
        '
        Me.Label_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmax.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Tmax.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Tmax.Location = New System.Drawing.Point(3, 9)
        Me.Label_Tmax.Name = "Label_Tmax"
        Me.Label_Tmax.Size = New System.Drawing.Size(32, 10)
        Me.Label_Tmax.TabIndex = 5
        Me.Label_Tmax.Text = "123"
        Me.Label_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Tmin
        '
        Me.Label_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmin.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Tmin.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Tmin.Location = New System.Drawing.Point(3, 20)
        Me.Label_Tmin.Name = "Label_Tmin"
        Me.Label_Tmin.Size = New System.Drawing.Size(32, 10)
        Me.Label_Tmin.TabIndex = 4
        Me.Label_Tmin.Text = "-120"
        Me.Label_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_EC
        '
        Me.Panel_GFX_EC.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_EC.BackgroundImage = Global.telrato.My.Resources.Resources.cargo_ec_32
        Me.Panel_GFX_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_EC.Location = New System.Drawing.Point(320, 4)
        Me.Panel_GFX_EC.Name = "Panel_GFX_EC"
        Me.Panel_GFX_EC.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_EC.TabIndex = 68
        '
        'Panel_GFX_FDA
        '
        Me.Panel_GFX_FDA.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_FDA.BackgroundImage = Global.telrato.My.Resources.Resources.cargo_fda_32
        Me.Panel_GFX_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_FDA.Location = New System.Drawing.Point(356, 4)
        Me.Panel_GFX_FDA.Name = "Panel_GFX_FDA"
        Me.Panel_GFX_FDA.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_FDA.TabIndex = 67
        '
        'Panel_GFX_Halal
        '
        Me.Panel_GFX_Halal.BackColor = System.Drawing.Color.Transparent
        Me.Panel_GFX_Halal.BackgroundImage = Global.telrato.My.Resources.Resources.cargo_halal_32
        Me.Panel_GFX_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Halal.Location = New System.Drawing.Point(392, 4)
        Me.Panel_GFX_Halal.Name = "Panel_GFX_Halal"
        Me.Panel_GFX_Halal.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Halal.TabIndex = 66
        '
        'Label_Step1_InfoMini
        '
        Me.Label_Step1_InfoMini.AutoSize = true
        Me.Label_Step1_InfoMini.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step1_InfoMini.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step1_InfoMini.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step1_InfoMini.Location = New System.Drawing.Point(4, 4)
        Me.Label_Step1_InfoMini.Name = "Label_Step1_InfoMini"
        Me.Label_Step1_InfoMini.Size = New System.Drawing.Size(172, 14)
        Me.Label_Step1_InfoMini.TabIndex = 5
        Me.Label_Step1_InfoMini.Text = "_Fördergut und Förderleistung"
        '
        'Button_Cargo
        '
        Me.Button_Cargo.BackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        Me.Button_Cargo.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.Button_Cargo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Cargo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Cargo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cargo.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button_Cargo.ForeColor = System.Drawing.Color.Black
        Me.Button_Cargo.Image = Global.telrato.My.Resources.Resources.jump_32
        Me.Button_Cargo.Location = New System.Drawing.Point(436, 4)
        Me.Button_Cargo.Name = "Button_Cargo"
        Me.Button_Cargo.Size = New System.Drawing.Size(40, 92)
        Me.Button_Cargo.TabIndex = 3
        Me.Button_Cargo.TabStop = false
        Me.Button_Cargo.UseVisualStyleBackColor = false
        '
        'Label_Step1b
        '
        Me.Label_Step1b.AutoSize = true
        Me.Label_Step1b.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step1b.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step1b.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step1b.Location = New System.Drawing.Point(70, 82)
        Me.Label_Step1b.Name = "Label_Step1b"
        Me.Label_Step1b.Size = New System.Drawing.Size(75, 15)
        Me.Label_Step1b.TabIndex = 2
        Me.Label_Step1b.Text = "60 Stck./min"
        '
        'Label_CargoBez
        '
        Me.Label_CargoBez.AutoSize = true
        Me.Label_CargoBez.BackColor = System.Drawing.Color.Transparent
        Me.Label_CargoBez.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_CargoBez.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_CargoBez.Location = New System.Drawing.Point(70, 48)
        Me.Label_CargoBez.Name = "Label_CargoBez"
        Me.Label_CargoBez.Size = New System.Drawing.Size(71, 23)
        Me.Label_CargoBez.TabIndex = 1
        Me.Label_CargoBez.Text = "Sachets"
        '
        'PictureBox_Step1
        '
        Me.PictureBox_Step1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Step1.Image = Global.telrato.My.Resources.Resources.general_cargo_ml_64x32
        Me.PictureBox_Step1.Location = New System.Drawing.Point(360, 58)
        Me.PictureBox_Step1.Name = "PictureBox_Step1"
        Me.PictureBox_Step1.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_Step1.TabIndex = 0
        Me.PictureBox_Step1.TabStop = false
        '
        'Label_Step1_Info
        '
        Me.Label_Step1_Info.AutoSize = true
        Me.Label_Step1_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step1_Info.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step1_Info.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step1_Info.Location = New System.Drawing.Point(70, 48)
        Me.Label_Step1_Info.Name = "Label_Step1_Info"
        Me.Label_Step1_Info.Size = New System.Drawing.Size(253, 23)
        Me.Label_Step1_Info.TabIndex = 4
        Me.Label_Step1_Info.Text = "_Fördergut und Förderleistung"
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_Results.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_Results.Controls.Add(Me.DGV_Advice)
        Me.Panel_Results.Controls.Add(Me.DGV_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(492, 6)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(580, 508)
        Me.Panel_Results.TabIndex = 9
        '
        'DGV_Advice
        '
        Me.DGV_Advice.AllowUserToAddRows = false
        Me.DGV_Advice.AllowUserToDeleteRows = false
        Me.DGV_Advice.AllowUserToResizeColumns = false
        Me.DGV_Advice.AllowUserToResizeRows = false
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.DarkOrange
        Me.DGV_Advice.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Advice.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.DGV_Advice.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Advice.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Chartreuse
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Chartreuse
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Advice.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Advice.ColumnHeadersHeight = 24
        Me.DGV_Advice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Advice.ColumnHeadersVisible = false
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Advice.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Advice.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Advice.EnableHeadersVisualStyles = false
        Me.DGV_Advice.GridColor = System.Drawing.Color.Black
        Me.DGV_Advice.Location = New System.Drawing.Point(41, 34)
        Me.DGV_Advice.MultiSelect = false
        Me.DGV_Advice.Name = "DGV_Advice"
        Me.DGV_Advice.ReadOnly = true
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Advice.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Advice.RowHeadersVisible = false
        Me.DGV_Advice.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Advice.ShowCellErrors = false
        Me.DGV_Advice.ShowCellToolTips = false
        Me.DGV_Advice.ShowEditingIcon = false
        Me.DGV_Advice.ShowRowErrors = false
        Me.DGV_Advice.Size = New System.Drawing.Size(572, 500)
        Me.DGV_Advice.TabIndex = 10
        '
        'DGV_Results
        '
        Me.DGV_Results.AllowUserToAddRows = false
        Me.DGV_Results.AllowUserToDeleteRows = false
        Me.DGV_Results.AllowUserToResizeRows = false
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer), CType(CType(39,Byte),Integer))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Results.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Results.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.DGV_Results.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Results.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Chartreuse
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Chartreuse
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Results.ColumnHeadersHeight = 24
        Me.DGV_Results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV_Results.ColumnHeadersVisible = false
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(158,Byte),Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Results.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGV_Results.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Results.EnableHeadersVisualStyles = false
        Me.DGV_Results.GridColor = System.Drawing.Color.Black
        Me.DGV_Results.Location = New System.Drawing.Point(4, 4)
        Me.DGV_Results.MultiSelect = false
        Me.DGV_Results.Name = "DGV_Results"
        Me.DGV_Results.ReadOnly = true
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.DimGray
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Results.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV_Results.RowHeadersVisible = false
        Me.DGV_Results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Results.ShowCellErrors = false
        Me.DGV_Results.ShowCellToolTips = false
        Me.DGV_Results.ShowEditingIcon = false
        Me.DGV_Results.ShowRowErrors = false
        Me.DGV_Results.Size = New System.Drawing.Size(572, 500)
        Me.DGV_Results.TabIndex = 9
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer), CType(CType(50,Byte),Integer))
        Me.ToolTip1.ForeColor = System.Drawing.Color.Gainsboro
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        Me.Timer1.Interval = 1000
        '
        'picLink
        '
        Me.picLink.BackColor = System.Drawing.Color.Transparent
        Me.picLink.Image = Global.telrato.My.Resources.Resources.arrow_r_16
        Me.picLink.Location = New System.Drawing.Point(1050, 976)
        Me.picLink.Name = "picLink"
        Me.picLink.Size = New System.Drawing.Size(16, 16)
        Me.picLink.TabIndex = 28
        Me.picLink.TabStop = false
        Me.picLink.Visible = false
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = Global.telrato.My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(1028, 976)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 27
        Me.picEmpty.TabStop = false
        Me.picEmpty.Visible = false
        '
        'Panel_SB
        '
        Me.Panel_SB.BackColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.Panel_SB.BackgroundImage = Global.telrato.My.Resources.Resources.bg_main
        Me.Panel_SB.Controls.Add(Me.Label_SB_Left)
        Me.Panel_SB.Controls.Add(Me.Label_SB_DateTime)
        Me.Panel_SB.Location = New System.Drawing.Point(3, 973)
        Me.Panel_SB.Name = "Panel_SB"
        Me.Panel_SB.Size = New System.Drawing.Size(991, 24)
        Me.Panel_SB.TabIndex = 8
        '
        'Label_SB_Left
        '
        Me.Label_SB_Left.AutoSize = true
        Me.Label_SB_Left.BackColor = System.Drawing.Color.Transparent
        Me.Label_SB_Left.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_SB_Left.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_SB_Left.Location = New System.Drawing.Point(-1, 4)
        Me.Label_SB_Left.Name = "Label_SB_Left"
        Me.Label_SB_Left.Size = New System.Drawing.Size(14, 15)
        Me.Label_SB_Left.TabIndex = 1
        Me.Label_SB_Left.Text = "│"
        Me.Label_SB_Left.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_SB_DateTime
        '
        Me.Label_SB_DateTime.AutoSize = true
        Me.Label_SB_DateTime.BackColor = System.Drawing.Color.Transparent
        Me.Label_SB_DateTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_SB_DateTime.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_SB_DateTime.Location = New System.Drawing.Point(820, 4)
        Me.Label_SB_DateTime.Name = "Label_SB_DateTime"
        Me.Label_SB_DateTime.Size = New System.Drawing.Size(162, 15)
        Me.Label_SB_DateTime.TabIndex = 0
        Me.Label_SB_DateTime.Text = "│  23.12.2015  │  24:00:59  │"
        Me.Label_SB_DateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picAttention
        '
        Me.picAttention.BackColor = System.Drawing.Color.Transparent
        Me.picAttention.Image = Global.telrato.My.Resources.Resources.warning_16
        Me.picAttention.Location = New System.Drawing.Point(1072, 976)
        Me.picAttention.Name = "picAttention"
        Me.picAttention.Size = New System.Drawing.Size(16, 16)
        Me.picAttention.TabIndex = 40
        Me.picAttention.TabStop = false
        '
        'picInformation
        '
        Me.picInformation.BackColor = System.Drawing.Color.Transparent
        Me.picInformation.Image = Global.telrato.My.Resources.Resources.info_16
        Me.picInformation.Location = New System.Drawing.Point(1094, 977)
        Me.picInformation.Name = "picInformation"
        Me.picInformation.Size = New System.Drawing.Size(16, 16)
        Me.picInformation.TabIndex = 41
        Me.picInformation.TabStop = false
        '
        'Label_Step1_Bem
        '
        Me.Label_Step1_Bem.AutoSize = true
        Me.Label_Step1_Bem.BackColor = System.Drawing.Color.Transparent
        Me.Label_Step1_Bem.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Step1_Bem.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Step1_Bem.Location = New System.Drawing.Point(70, 68)
        Me.Label_Step1_Bem.Name = "Label_Step1_Bem"
        Me.Label_Step1_Bem.Size = New System.Drawing.Size(135, 15)
        Me.Label_Step1_Bem.TabIndex = 74
        Me.Label_Step1_Bem.Text = "_Bemerkungen optional"
        '
        'frm_cbc_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1227, 1005)
        Me.ControlBox = false
        Me.Controls.Add(Me.picLink)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.Panel_SB)
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel_TB_Help)
        Me.Controls.Add(Me.Panel_TB_Settings)
        Me.Controls.Add(Me.Panel_TB_Extras)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_TB_Project)
        Me.Controls.Add(Me.Panel_Top)
        Me.Controls.Add(Me.picAttention)
        Me.Controls.Add(Me.picInformation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Name = "frm_cbc_main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel_Top.ResumeLayout(false)
        Me.Panel_Top.PerformLayout
        Me.Panel_TB_Top.ResumeLayout(false)
        Me.Panel_TB_Top.PerformLayout
        Me.Panel_TB_Project.ResumeLayout(false)
        Me.Panel_TB_Project_SubEnd.ResumeLayout(false)
        Me.Panel_TB_Project_Sub2.ResumeLayout(false)
        Me.Panel_Dec.ResumeLayout(false)
        Me.Panel_TB_Project_Sub1.ResumeLayout(false)
        Me.Panel_TB_Extras.ResumeLayout(false)
        Me.Panel_TB_Extras_Sub2.ResumeLayout(false)
        Me.Panel_TB_Extras_SubEnd.ResumeLayout(false)
        Me.Panel_TB_Extras_Sub1.ResumeLayout(false)
        Me.Panel_TB_Settings.ResumeLayout(false)
        Me.Panel_TB_Settings_SubEnd.ResumeLayout(false)
        Me.Panel_TB_Settings_Sub1.ResumeLayout(false)
        Me.Panel_TB_Help.ResumeLayout(false)
        Me.Panel_TB_Help_Sub4.ResumeLayout(false)
        Me.Panel_TB_Help_Sub3.ResumeLayout(false)
        Me.Panel_TB_Help_Sub2.ResumeLayout(false)
        Me.Panel_TB_Help_SubEnd.ResumeLayout(false)
        Me.Panel_TB_Help_Sub1.ResumeLayout(false)
        Me.Panel_Main.ResumeLayout(false)
        Me.Panel_Step5.ResumeLayout(false)
        Me.Panel_Step5.PerformLayout
        Me.Panel_GFX_RCounter.ResumeLayout(false)
        CType(Me.PictureBox_Rollers,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_Step4.ResumeLayout(false)
        Me.Panel_Step4.PerformLayout
        CType(Me.PictureBox_Step4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox_Drive,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_Step3.ResumeLayout(false)
        Me.Panel_Step3.PerformLayout
        CType(Me.PictureBox_BeltColor,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox_Belt,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_Step2.ResumeLayout(false)
        Me.Panel_Step2.PerformLayout
        CType(Me.PictureBox_Design,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox_Step2,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_Step1.ResumeLayout(false)
        Me.Panel_Step1.PerformLayout
        Me.Panel_GFX_Alpha.ResumeLayout(false)
        Me.Panel_GFX_Alpha.PerformLayout
        CType(Me.PictureBox_Cargo,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_GFX_Thermometer.ResumeLayout(false)
        CType(Me.PictureBox_Step1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_Results.ResumeLayout(false)
        CType(Me.DGV_Advice,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DGV_Results,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picLink,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picEmpty,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel_SB.ResumeLayout(false)
        Me.Panel_SB.PerformLayout
        CType(Me.picAttention,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picInformation,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

End Sub
End Class
