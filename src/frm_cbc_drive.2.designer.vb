Partial Class frm_cbc_drive
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_drive))
        Me.Panel_AT = New System.Windows.Forms.Panel()
        Me.Label_AT = New System.Windows.Forms.Label()
        Me.btn_Focus = New System.Windows.Forms.Button()
        Me.Panel_MyAT = New System.Windows.Forms.Panel()
        Me.Label_MyAT = New System.Windows.Forms.Label()
        Me.Panel_pzul = New System.Windows.Forms.Panel()
        Me.Label_pzul = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Add = New System.Windows.Forms.Panel()
        Me.Label_SubHead_gear_ratio = New System.Windows.Forms.Label()
        Me.Label_Gear_Ratio = New System.Windows.Forms.Label()
        Me.Panel_Drive = New System.Windows.Forms.Panel()
        Me.Label_Drive = New System.Windows.Forms.Label()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.Label_Results = New System.Windows.Forms.Label()
        Me.Panel_nA_erf = New System.Windows.Forms.Panel()
        Me.Label_nA_erf_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_nA_erf = New System.Windows.Forms.Label()
        Me.Label_nA_erf = New System.Windows.Forms.Label()
        Me.Panel_v_erf = New System.Windows.Forms.Panel()
        Me.Label_v_erf_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_v_erf = New System.Windows.Forms.Label()
        Me.Label_v_erf = New System.Windows.Forms.Label()
        Me.Panel_v = New System.Windows.Forms.Panel()
        Me.Label_v_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_v = New System.Windows.Forms.Label()
        Me.Label_v = New System.Windows.Forms.Label()
        Me.Panel_nA = New System.Windows.Forms.Panel()
        Me.Label_nA_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_nA = New System.Windows.Forms.Label()
        Me.Label_nA = New System.Windows.Forms.Label()
        Me.Panel_v_max = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_v_max = New System.Windows.Forms.PictureBox()
        Me.Label_v_max_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_v_max = New System.Windows.Forms.Label()
        Me.Label_v_max = New System.Windows.Forms.Label()
        Me.Panel_nA_max = New System.Windows.Forms.Panel()
        Me.Label_nA_max_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_nA_max = New System.Windows.Forms.Label()
        Me.Label_nA_max = New System.Windows.Forms.Label()
        Me.Panel_v_min = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_v_min = New System.Windows.Forms.PictureBox()
        Me.Label_v_min_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_v_min = New System.Windows.Forms.Label()
        Me.Label_v_min = New System.Windows.Forms.Label()
        Me.Panel_nA_min = New System.Windows.Forms.Panel()
        Me.Label_nA_min_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_nA_min = New System.Windows.Forms.Label()
        Me.Label_nA_min = New System.Windows.Forms.Label()
        Me.Panel_SpeedRange = New System.Windows.Forms.Panel()
        Me.CheckBox_SpeedRange = New System.Windows.Forms.CheckBox()
        Me.Panel_nM_Nenn = New System.Windows.Forms.Panel()
        Me.Label_Unit_nM_Nenn = New System.Windows.Forms.Label()
        Me.TextBox_nM_Nenn = New System.Windows.Forms.TextBox()
        Me.Label_nM_Nenn = New System.Windows.Forms.Label()
        Me.Panel_FC_Contol = New System.Windows.Forms.Panel()
        Me.Button_FC_Plus = New System.Windows.Forms.Button()
        Me.Button_FC_Minus = New System.Windows.Forms.Button()
        Me.Label_Hz = New System.Windows.Forms.Label()
        Me.Label_Frequency = New System.Windows.Forms.Label()
        Me.Label_D_0 = New System.Windows.Forms.Label()
        Me.Label_D_10 = New System.Windows.Forms.Label()
        Me.Label_D_20 = New System.Windows.Forms.Label()
        Me.Label_D_30 = New System.Windows.Forms.Label()
        Me.Label_D_40 = New System.Windows.Forms.Label()
        Me.Label_D_50 = New System.Windows.Forms.Label()
        Me.Label_D_60 = New System.Windows.Forms.Label()
        Me.Label_D_70 = New System.Windows.Forms.Label()
        Me.Label_D_80 = New System.Windows.Forms.Label()
        Me.Label_D_90 = New System.Windows.Forms.Label()
        Me.Label_D_100 = New System.Windows.Forms.Label()
        Me.Label_Procent = New System.Windows.Forms.Label()
        Me.Label_Percentage = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Panel_GFX_FC = New System.Windows.Forms.Panel()
        Me.Panel_nM_min = New System.Windows.Forms.Panel()
        Me.Label_Unit_nM_min = New System.Windows.Forms.Label()
        Me.TextBox_nM_min = New System.Windows.Forms.TextBox()
        Me.Label_nM_min = New System.Windows.Forms.Label()
        Me.Panel_FU = New System.Windows.Forms.Panel()
        Me.CheckBox_FU = New System.Windows.Forms.CheckBox()
        Me.Panel_nM_max = New System.Windows.Forms.Panel()
        Me.Label_Unit_nM_max = New System.Windows.Forms.Label()
        Me.TextBox_nM_max = New System.Windows.Forms.TextBox()
        Me.Label_nM_max = New System.Windows.Forms.Label()
        Me.Panel_Eta = New System.Windows.Forms.Panel()
        Me.TextBox_Eta = New System.Windows.Forms.TextBox()
        Me.Label_Eta = New System.Windows.Forms.Label()
        Me.Panel_nM = New System.Windows.Forms.Panel()
        Me.Label_Unit_nM = New System.Windows.Forms.Label()
        Me.TextBox_nM = New System.Windows.Forms.TextBox()
        Me.Label_nM = New System.Windows.Forms.Label()
        Me.Panel_nM_erf = New System.Windows.Forms.Panel()
        Me.Label_nM_erf_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_nM_erf = New System.Windows.Forms.Label()
        Me.Label_nM_erf = New System.Windows.Forms.Label()
        Me.Panel_GFX_GearRatio = New System.Windows.Forms.Panel()
        Me.Panel_i = New System.Windows.Forms.Panel()
        Me.Label_i_Result = New System.Windows.Forms.Label()
        Me.Label_i = New System.Windows.Forms.Label()
        Me.Panel_z2 = New System.Windows.Forms.Panel()
        Me.TextBox_z2 = New System.Windows.Forms.TextBox()
        Me.Label_z2 = New System.Windows.Forms.Label()
        Me.Panel_z1 = New System.Windows.Forms.Panel()
        Me.TextBox_z1 = New System.Windows.Forms.TextBox()
        Me.Label_z1 = New System.Windows.Forms.Label()
        Me.Panel__gear_ratio = New System.Windows.Forms.Panel()
        Me.CheckBox_gear_ratio = New System.Windows.Forms.CheckBox()
        Me.btn_Info_pzul = New System.Windows.Forms.Button()
        Me.Panel_pzul_CBC = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul_CBC = New System.Windows.Forms.Label()
        Me.TextBox_pzul_CBC = New System.Windows.Forms.TextBox()
        Me.Label_pzul_CBC = New System.Windows.Forms.Label()
        Me.Panel_pzul_DB = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul_DB = New System.Windows.Forms.Label()
        Me.Label_pzul_DB_Result = New System.Windows.Forms.Label()
        Me.Label_pzul_DB = New System.Windows.Forms.Label()
        Me.Button_Equate_MyAT = New System.Windows.Forms.Button()
        Me.btn_Info_MyAT = New System.Windows.Forms.Button()
        Me.Panel_MyAT_CBC = New System.Windows.Forms.Panel()
        Me.TextBox_MyAT_CBC = New System.Windows.Forms.TextBox()
        Me.Label_MyAT_CBC = New System.Windows.Forms.Label()
        Me.Panel_MyAT_DB = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_MyAT = New System.Windows.Forms.PictureBox()
        Me.Label_MyAT_DB_Result = New System.Windows.Forms.Label()
        Me.Label_MyAT_DB = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Panel_Dec = New System.Windows.Forms.Panel()
        Me.lbl_Dec = New System.Windows.Forms.Label()
        Me.btn_Dec_Minus = New System.Windows.Forms.Button()
        Me.btn_Dec_Plus = New System.Windows.Forms.Button()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_GFX_Drum = New System.Windows.Forms.Panel()
        Me.Panel_AT_drywet = New System.Windows.Forms.Panel()
        Me.RadioButton_DW4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DW3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DW2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DW1 = New System.Windows.Forms.RadioButton()
        Me.Panel_AT_Contact = New System.Windows.Forms.Panel()
        Me.RadioButton_C2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_C1 = New System.Windows.Forms.RadioButton()
        Me.Panel_BetaAT = New System.Windows.Forms.Panel()
        Me.Label_Unit_BetaAT = New System.Windows.Forms.Label()
        Me.TextBox_BetaAT = New System.Windows.Forms.TextBox()
        Me.Label_BetaAT = New System.Windows.Forms.Label()
        Me.Panel_dAT = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_dAT = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_dAT = New System.Windows.Forms.Label()
        Me.TextBox_dAT = New System.Windows.Forms.TextBox()
        Me.Label_dAT = New System.Windows.Forms.Label()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Button_Equate_pzul = New System.Windows.Forms.Button()
        Me.Panel_AT.SuspendLayout()
        Me.Panel_MyAT.SuspendLayout()
        Me.Panel_pzul.SuspendLayout()
        Me.Panel_Add.SuspendLayout()
        Me.Panel_Drive.SuspendLayout()
        Me.Panel_Results.SuspendLayout()
        Me.Panel_nA_erf.SuspendLayout()
        Me.Panel_v_erf.SuspendLayout()
        Me.Panel_v.SuspendLayout()
        Me.Panel_nA.SuspendLayout()
        Me.Panel_v_max.SuspendLayout()
        CType(Me.PictureBox_Warning_v_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_nA_max.SuspendLayout()
        Me.Panel_v_min.SuspendLayout()
        CType(Me.PictureBox_Warning_v_min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_nA_min.SuspendLayout()
        Me.Panel_SpeedRange.SuspendLayout()
        Me.Panel_nM_Nenn.SuspendLayout()
        Me.Panel_FC_Contol.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_nM_min.SuspendLayout()
        Me.Panel_FU.SuspendLayout()
        Me.Panel_nM_max.SuspendLayout()
        Me.Panel_Eta.SuspendLayout()
        Me.Panel_nM.SuspendLayout()
        Me.Panel_nM_erf.SuspendLayout()
        Me.Panel_i.SuspendLayout()
        Me.Panel_z2.SuspendLayout()
        Me.Panel_z1.SuspendLayout()
        Me.Panel__gear_ratio.SuspendLayout()
        Me.Panel_pzul_CBC.SuspendLayout()
        Me.Panel_pzul_DB.SuspendLayout()
        Me.Panel_MyAT_CBC.SuspendLayout()
        Me.Panel_MyAT_DB.SuspendLayout()
        CType(Me.PictureBox_Warning_MyAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_AT_drywet.SuspendLayout()
        Me.Panel_AT_Contact.SuspendLayout()
        Me.Panel_BetaAT.SuspendLayout()
        Me.Panel_dAT.SuspendLayout()
        CType(Me.PictureBox_Warning_dAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        'Panel_AT
        Me.Panel_AT.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_AT.Controls.Add(Me.Panel_GFX_Drum)
        Me.Panel_AT.Controls.Add(Me.Panel_AT_drywet)
        Me.Panel_AT.Controls.Add(Me.Panel_AT_Contact)
        Me.Panel_AT.Controls.Add(Me.Panel_BetaAT)
        Me.Panel_AT.Controls.Add(Me.Panel_dAT)
        Me.Panel_AT.Controls.Add(Me.Label_AT)
        Me.Panel_AT.Location = New System.Drawing.Point(2, 39)
        Me.Panel_AT.Name = "Panel_AT"
        Me.Panel_AT.Size = New System.Drawing.Size(840, 131)
        Me.Panel_AT.TabIndex = 6
        'Label_AT
        Me.Label_AT.AutoSize = True
        Me.Label_AT.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_AT.Location = New System.Drawing.Point(6, 6)
        Me.Label_AT.Name = "Label_AT"
        Me.Label_AT.Size = New System.Drawing.Size(224, 19)
        Me.Label_AT.TabIndex = 7
        Me.Label_AT.Text = "_Angaben zur Antriebstrommel"
        'btn_Focus
        Me.btn_Focus.Location = New System.Drawing.Point(854, 639)
        Me.btn_Focus.Name = "btn_Focus"
        Me.btn_Focus.Size = New System.Drawing.Size(50, 28)
        Me.btn_Focus.TabIndex = 10
        Me.btn_Focus.TabStop = False
        Me.btn_Focus.Text = "X"
        Me.btn_Focus.UseVisualStyleBackColor = True
        'Panel_MyAT
        Me.Panel_MyAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_MyAT.Controls.Add(Me.Button_Equate_MyAT)
        Me.Panel_MyAT.Controls.Add(Me.btn_Info_MyAT)
        Me.Panel_MyAT.Controls.Add(Me.Label_MyAT)
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT_CBC)
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT_DB)
        Me.Panel_MyAT.Location = New System.Drawing.Point(2, 172)
        Me.Panel_MyAT.Name = "Panel_MyAT"
        Me.Panel_MyAT.Size = New System.Drawing.Size(419, 109)
        Me.Panel_MyAT.TabIndex = 11
        'Label_MyAT
        Me.Label_MyAT.AutoSize = True
        Me.Label_MyAT.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MyAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_MyAT.Location = New System.Drawing.Point(6, 6)
        Me.Label_MyAT.Name = "Label_MyAT"
        Me.Label_MyAT.Size = New System.Drawing.Size(395, 19)
        Me.Label_MyAT.TabIndex = 79
        Me.Label_MyAT.Text = "_Reibwert zwischen Transportgurt und Antriebstrommel"
        'Panel_pzul
        Me.Panel_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_pzul.Controls.Add(Me.Button_Equate_pzul)
        Me.Panel_pzul.Controls.Add(Me.btn_Info_pzul)
        Me.Panel_pzul.Controls.Add(Me.Label_pzul)
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul_CBC)
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul_DB)
        Me.Panel_pzul.Location = New System.Drawing.Point(423, 172)
        Me.Panel_pzul.Name = "Panel_pzul"
        Me.Panel_pzul.Size = New System.Drawing.Size(419, 109)
        Me.Panel_pzul.TabIndex = 12
        'Label_pzul
        Me.Label_pzul.AutoSize = True
        Me.Label_pzul.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pzul.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_pzul.Location = New System.Drawing.Point(5, 6)
        Me.Label_pzul.Name = "Label_pzul"
        Me.Label_pzul.Size = New System.Drawing.Size(415, 19)
        Me.Label_pzul.TabIndex = 78
        Me.Label_pzul.Text = "_Übertragungsbeiwert zwischen Gurt und Antriebstrommel"
        'Panel_Add
        Me.Panel_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Add.Controls.Add(Me.Panel_GFX_GearRatio)
        Me.Panel_Add.Controls.Add(Me.Panel_i)
        Me.Panel_Add.Controls.Add(Me.Label_SubHead_gear_ratio)
        Me.Panel_Add.Controls.Add(Me.Panel_z2)
        Me.Panel_Add.Controls.Add(Me.Panel_z1)
        Me.Panel_Add.Controls.Add(Me.Panel__gear_ratio)
        Me.Panel_Add.Controls.Add(Me.Label_Gear_Ratio)
        Me.Panel_Add.Location = New System.Drawing.Point(423, 283)
        Me.Panel_Add.Name = "Panel_Add"
        Me.Panel_Add.Size = New System.Drawing.Size(419, 162)
        Me.Panel_Add.TabIndex = 13
        'Label_SubHead_gear_ratio
        Me.Label_SubHead_gear_ratio.BackColor = System.Drawing.Color.Transparent
        Me.Label_SubHead_gear_ratio.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SubHead_gear_ratio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_SubHead_gear_ratio.Location = New System.Drawing.Point(11, 60)
        Me.Label_SubHead_gear_ratio.Name = "Label_SubHead_gear_ratio"
        Me.Label_SubHead_gear_ratio.Size = New System.Drawing.Size(393, 18)
        Me.Label_SubHead_gear_ratio.TabIndex = 84
        Me.Label_SubHead_gear_ratio.Text = "_Angaben zu Zähnezahl oder Teilkreis-Durchmesser"
        Me.Label_SubHead_gear_ratio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_Gear_Ratio
        Me.Label_Gear_Ratio.AutoSize = True
        Me.Label_Gear_Ratio.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gear_Ratio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Gear_Ratio.Location = New System.Drawing.Point(5, 6)
        Me.Label_Gear_Ratio.Name = "Label_Gear_Ratio"
        Me.Label_Gear_Ratio.Size = New System.Drawing.Size(313, 19)
        Me.Label_Gear_Ratio.TabIndex = 80
        Me.Label_Gear_Ratio.Text = "_Erweiterte Angaben zum Antrieb (optional)"
        'Panel_Drive
        Me.Panel_Drive.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Drive.Controls.Add(Me.Panel_SpeedRange)
        Me.Panel_Drive.Controls.Add(Me.Panel_nM_Nenn)
        Me.Panel_Drive.Controls.Add(Me.Panel_FC_Contol)
        Me.Panel_Drive.Controls.Add(Me.Panel_GFX_FC)
        Me.Panel_Drive.Controls.Add(Me.Panel_nM_min)
        Me.Panel_Drive.Controls.Add(Me.Panel_FU)
        Me.Panel_Drive.Controls.Add(Me.Panel_nM_max)
        Me.Panel_Drive.Controls.Add(Me.Panel_Eta)
        Me.Panel_Drive.Controls.Add(Me.Panel_nM)
        Me.Panel_Drive.Controls.Add(Me.Panel_nM_erf)
        Me.Panel_Drive.Controls.Add(Me.Label_Drive)
        Me.Panel_Drive.Location = New System.Drawing.Point(2, 283)
        Me.Panel_Drive.Name = "Panel_Drive"
        Me.Panel_Drive.Size = New System.Drawing.Size(419, 395)
        Me.Panel_Drive.TabIndex = 14
        'Label_Drive
        Me.Label_Drive.AutoSize = True
        Me.Label_Drive.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Drive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Drive.Location = New System.Drawing.Point(6, 6)
        Me.Label_Drive.Name = "Label_Drive"
        Me.Label_Drive.Size = New System.Drawing.Size(166, 19)
        Me.Label_Drive.TabIndex = 81
        Me.Label_Drive.Text = "_Angaben zum Antrieb"
        'Panel_Results
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.Panel_nA_erf)
        Me.Panel_Results.Controls.Add(Me.Panel_v_erf)
        Me.Panel_Results.Controls.Add(Me.Panel_v)
        Me.Panel_Results.Controls.Add(Me.Panel_nA)
        Me.Panel_Results.Controls.Add(Me.Panel_v_max)
        Me.Panel_Results.Controls.Add(Me.Panel_nA_max)
        Me.Panel_Results.Controls.Add(Me.Panel_v_min)
        Me.Panel_Results.Controls.Add(Me.Panel_nA_min)
        Me.Panel_Results.Controls.Add(Me.Label_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(423, 447)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(419, 231)
        Me.Panel_Results.TabIndex = 15
        'Label_Results
        Me.Label_Results.AutoSize = True
        Me.Label_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Results.Location = New System.Drawing.Point(5, 6)
        Me.Label_Results.Name = "Label_Results"
        Me.Label_Results.Size = New System.Drawing.Size(152, 19)
        Me.Label_Results.TabIndex = 81
        Me.Label_Results.Text = "_Zwischenergebnisse"
        'Panel_nA_erf
        Me.Panel_nA_erf.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nA_erf.Controls.Add(Me.Label_nA_erf_Result)
        Me.Panel_nA_erf.Controls.Add(Me.Label_Unit_nA_erf)
        Me.Panel_nA_erf.Controls.Add(Me.Label_nA_erf)
        Me.Panel_nA_erf.Location = New System.Drawing.Point(9, 30)
        Me.Panel_nA_erf.Name = "Panel_nA_erf"
        Me.Panel_nA_erf.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nA_erf.TabIndex = 91
        'Label_nA_erf_Result
        Me.Label_nA_erf_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_erf_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_erf_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_nA_erf_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_nA_erf_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_nA_erf_Result.Name = "Label_nA_erf_Result"
        Me.Label_nA_erf_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_nA_erf_Result.TabIndex = 3
        Me.Label_nA_erf_Result.Text = "0"
        Me.Label_nA_erf_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_nA_erf
        Me.Label_Unit_nA_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nA_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nA_erf.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nA_erf.Name = "Label_Unit_nA_erf"
        Me.Label_Unit_nA_erf.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nA_erf.TabIndex = 2
        Me.Label_Unit_nA_erf.Text = "minˉ¹"
        Me.Label_Unit_nA_erf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_nA_erf
        Me.Label_nA_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_erf.Location = New System.Drawing.Point(5, 2)
        Me.Label_nA_erf.Name = "Label_nA_erf"
        Me.Label_nA_erf.Size = New System.Drawing.Size(255, 18)
        Me.Label_nA_erf.TabIndex = 0
        Me.Label_nA_erf.Text = "_erforderliche Drehzahl der Antriebstrommel - nA erf:"
        Me.Label_nA_erf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_v_erf
        Me.Panel_v_erf.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_v_erf.Controls.Add(Me.Label_v_erf_Result)
        Me.Panel_v_erf.Controls.Add(Me.Label_Unit_v_erf)
        Me.Panel_v_erf.Controls.Add(Me.Label_v_erf)
        Me.Panel_v_erf.Location = New System.Drawing.Point(9, 129)
        Me.Panel_v_erf.Name = "Panel_v_erf"
        Me.Panel_v_erf.Size = New System.Drawing.Size(400, 22)
        Me.Panel_v_erf.TabIndex = 90
        'Label_v_erf_Result
        Me.Label_v_erf_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_erf_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_v_erf_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_v_erf_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_v_erf_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_v_erf_Result.Name = "Label_v_erf_Result"
        Me.Label_v_erf_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_v_erf_Result.TabIndex = 3
        Me.Label_v_erf_Result.Text = "0"
        Me.Label_v_erf_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_v_erf
        Me.Label_Unit_v_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_v_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_v_erf.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_v_erf.Name = "Label_Unit_v_erf"
        Me.Label_Unit_v_erf.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_v_erf.TabIndex = 2
        Me.Label_Unit_v_erf.Text = "m/s"
        Me.Label_Unit_v_erf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_v_erf
        Me.Label_v_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_v_erf.Location = New System.Drawing.Point(5, 2)
        Me.Label_v_erf.Name = "Label_v_erf"
        Me.Label_v_erf.Size = New System.Drawing.Size(255, 18)
        Me.Label_v_erf.TabIndex = 0
        Me.Label_v_erf.Text = "_minimal erforderliche Fördergeschwindigkeit - v erf:"
        Me.Label_v_erf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_v
        Me.Panel_v.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_v.Controls.Add(Me.Label_v_Result)
        Me.Panel_v.Controls.Add(Me.Label_Unit_v)
        Me.Panel_v.Controls.Add(Me.Label_v)
        Me.Panel_v.Location = New System.Drawing.Point(9, 175)
        Me.Panel_v.Name = "Panel_v"
        Me.Panel_v.Size = New System.Drawing.Size(400, 22)
        Me.Panel_v.TabIndex = 89
        'Label_v_Result
        Me.Label_v_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_v_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_v_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_v_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_v_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_v_Result.Name = "Label_v_Result"
        Me.Label_v_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_v_Result.TabIndex = 3
        Me.Label_v_Result.Text = "0"
        Me.Label_v_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_v
        Me.Label_Unit_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_v.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_v.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_v.Name = "Label_Unit_v"
        Me.Label_Unit_v.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_v.TabIndex = 2
        Me.Label_Unit_v.Text = "m/s"
        Me.Label_Unit_v.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_v
        Me.Label_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_v.ForeColor = System.Drawing.Color.Black
        Me.Label_v.Location = New System.Drawing.Point(5, 2)
        Me.Label_v.Name = "Label_v"
        Me.Label_v.Size = New System.Drawing.Size(255, 18)
        Me.Label_v.TabIndex = 0
        Me.Label_v.Text = "_resultierende Fördergeschwindigkeit - v:"
        Me.Label_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_nA
        Me.Panel_nA.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nA.Controls.Add(Me.Label_nA_Result)
        Me.Panel_nA.Controls.Add(Me.Label_Unit_nA)
        Me.Panel_nA.Controls.Add(Me.Label_nA)
        Me.Panel_nA.Location = New System.Drawing.Point(9, 76)
        Me.Panel_nA.Name = "Panel_nA"
        Me.Panel_nA.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nA.TabIndex = 88
        'Label_nA_Result
        Me.Label_nA_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_nA_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_nA_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_nA_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_nA_Result.Name = "Label_nA_Result"
        Me.Label_nA_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_nA_Result.TabIndex = 3
        Me.Label_nA_Result.Text = "0"
        Me.Label_nA_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_nA
        Me.Label_Unit_nA.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nA.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nA.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nA.Name = "Label_Unit_nA"
        Me.Label_Unit_nA.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nA.TabIndex = 2
        Me.Label_Unit_nA.Text = "minˉ¹"
        Me.Label_Unit_nA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_nA
        Me.Label_nA.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA.ForeColor = System.Drawing.Color.Black
        Me.Label_nA.Location = New System.Drawing.Point(5, 2)
        Me.Label_nA.Name = "Label_nA"
        Me.Label_nA.Size = New System.Drawing.Size(255, 18)
        Me.Label_nA.TabIndex = 0
        Me.Label_nA.Text = "_resultierende Drehzahl der Antriebstrommel - nA:"
        Me.Label_nA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_v_max
        Me.Panel_v_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_v_max.Controls.Add(Me.PictureBox_Warning_v_max)
        Me.Panel_v_max.Controls.Add(Me.Label_v_max_Result)
        Me.Panel_v_max.Controls.Add(Me.Label_Unit_v_max)
        Me.Panel_v_max.Controls.Add(Me.Label_v_max)
        Me.Panel_v_max.Location = New System.Drawing.Point(9, 198)
        Me.Panel_v_max.Name = "Panel_v_max"
        Me.Panel_v_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_v_max.TabIndex = 87
        'PictureBox_Warning_v_max
        Me.PictureBox_Warning_v_max.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_v_max.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_v_max.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_v_max.Name = "PictureBox_Warning_v_max"
        Me.PictureBox_Warning_v_max.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_v_max.TabIndex = 40
        Me.PictureBox_Warning_v_max.TabStop = False
        'Label_v_max_Result
        Me.Label_v_max_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_max_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_v_max_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_v_max_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_v_max_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_v_max_Result.Name = "Label_v_max_Result"
        Me.Label_v_max_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_v_max_Result.TabIndex = 3
        Me.Label_v_max_Result.Text = "0"
        Me.Label_v_max_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_v_max
        Me.Label_Unit_v_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_v_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_v_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_v_max.Name = "Label_Unit_v_max"
        Me.Label_Unit_v_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_v_max.TabIndex = 2
        Me.Label_Unit_v_max.Text = "m/s"
        Me.Label_Unit_v_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_v_max
        Me.Label_v_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_max.ForeColor = System.Drawing.Color.Black
        Me.Label_v_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_v_max.Name = "Label_v_max"
        Me.Label_v_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_v_max.TabIndex = 0
        Me.Label_v_max.Text = "_maximale mögliche Fördergeschwindigkeit - v max:"
        Me.Label_v_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_nA_max
        Me.Panel_nA_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nA_max.Controls.Add(Me.Label_nA_max_Result)
        Me.Panel_nA_max.Controls.Add(Me.Label_Unit_nA_max)
        Me.Panel_nA_max.Controls.Add(Me.Label_nA_max)
        Me.Panel_nA_max.Location = New System.Drawing.Point(9, 99)
        Me.Panel_nA_max.Name = "Panel_nA_max"
        Me.Panel_nA_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nA_max.TabIndex = 86
        'Label_nA_max_Result
        Me.Label_nA_max_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_max_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_max_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_nA_max_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_nA_max_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_nA_max_Result.Name = "Label_nA_max_Result"
        Me.Label_nA_max_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_nA_max_Result.TabIndex = 3
        Me.Label_nA_max_Result.Text = "0"
        Me.Label_nA_max_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_nA_max
        Me.Label_Unit_nA_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nA_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nA_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nA_max.Name = "Label_Unit_nA_max"
        Me.Label_Unit_nA_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nA_max.TabIndex = 2
        Me.Label_Unit_nA_max.Text = "minˉ¹"
        Me.Label_Unit_nA_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_nA_max
        Me.Label_nA_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_max.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_nA_max.Name = "Label_nA_max"
        Me.Label_nA_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_nA_max.TabIndex = 0
        Me.Label_nA_max.Text = "_maximale Drehzahl der Antriebstrommel - nA max:"
        Me.Label_nA_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_v_min
        Me.Panel_v_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_v_min.Controls.Add(Me.PictureBox_Warning_v_min)
        Me.Panel_v_min.Controls.Add(Me.Label_v_min_Result)
        Me.Panel_v_min.Controls.Add(Me.Label_Unit_v_min)
        Me.Panel_v_min.Controls.Add(Me.Label_v_min)
        Me.Panel_v_min.Location = New System.Drawing.Point(9, 152)
        Me.Panel_v_min.Name = "Panel_v_min"
        Me.Panel_v_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_v_min.TabIndex = 85
        'PictureBox_Warning_v_min
        Me.PictureBox_Warning_v_min.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_v_min.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_v_min.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_v_min.Name = "PictureBox_Warning_v_min"
        Me.PictureBox_Warning_v_min.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_v_min.TabIndex = 39
        Me.PictureBox_Warning_v_min.TabStop = False
        'Label_v_min_Result
        Me.Label_v_min_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_min_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_v_min_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_v_min_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_v_min_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_v_min_Result.Name = "Label_v_min_Result"
        Me.Label_v_min_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_v_min_Result.TabIndex = 3
        Me.Label_v_min_Result.Text = "0"
        Me.Label_v_min_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_v_min
        Me.Label_Unit_v_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_v_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_v_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_v_min.Name = "Label_Unit_v_min"
        Me.Label_Unit_v_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_v_min.TabIndex = 2
        Me.Label_Unit_v_min.Text = "m/s"
        Me.Label_Unit_v_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_v_min
        Me.Label_v_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_v_min.ForeColor = System.Drawing.Color.Black
        Me.Label_v_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_v_min.Name = "Label_v_min"
        Me.Label_v_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_v_min.TabIndex = 0
        Me.Label_v_min.Text = "_minimale mögliche Fördergeschwindigkeit - v min:"
        Me.Label_v_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_nA_min
        Me.Panel_nA_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nA_min.Controls.Add(Me.Label_nA_min_Result)
        Me.Panel_nA_min.Controls.Add(Me.Label_Unit_nA_min)
        Me.Panel_nA_min.Controls.Add(Me.Label_nA_min)
        Me.Panel_nA_min.Location = New System.Drawing.Point(9, 53)
        Me.Panel_nA_min.Name = "Panel_nA_min"
        Me.Panel_nA_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nA_min.TabIndex = 84
        'Label_nA_min_Result
        Me.Label_nA_min_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_min_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_min_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_nA_min_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_nA_min_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_nA_min_Result.Name = "Label_nA_min_Result"
        Me.Label_nA_min_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_nA_min_Result.TabIndex = 3
        Me.Label_nA_min_Result.Text = "0"
        Me.Label_nA_min_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_nA_min
        Me.Label_Unit_nA_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nA_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nA_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nA_min.Name = "Label_Unit_nA_min"
        Me.Label_Unit_nA_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nA_min.TabIndex = 2
        Me.Label_Unit_nA_min.Text = "minˉ¹"
        Me.Label_Unit_nA_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_nA_min
        Me.Label_nA_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_nA_min.ForeColor = System.Drawing.Color.Black
        Me.Label_nA_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_nA_min.Name = "Label_nA_min"
        Me.Label_nA_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_nA_min.TabIndex = 0
        Me.Label_nA_min.Text = "_minimale Drehzahl der Antriebstrommel - nA min:"
        Me.Label_nA_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_SpeedRange
        Me.Panel_SpeedRange.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_SpeedRange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_SpeedRange.Controls.Add(Me.CheckBox_SpeedRange)
        Me.Panel_SpeedRange.Location = New System.Drawing.Point(105, 53)
        Me.Panel_SpeedRange.Name = "Panel_SpeedRange"
        Me.Panel_SpeedRange.Size = New System.Drawing.Size(305, 22)
        Me.Panel_SpeedRange.TabIndex = 95
        'CheckBox_SpeedRange
        Me.CheckBox_SpeedRange.AutoSize = True
        Me.CheckBox_SpeedRange.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_SpeedRange.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_SpeedRange.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_SpeedRange.Name = "CheckBox_SpeedRange"
        Me.CheckBox_SpeedRange.Size = New System.Drawing.Size(278, 17)
        Me.CheckBox_SpeedRange.TabIndex = 25
        Me.CheckBox_SpeedRange.Text = "_vorgegebener Abtriebsdrehzahlbereich (20%...200%)"
        Me.CheckBox_SpeedRange.UseVisualStyleBackColor = False
        'Panel_nM_Nenn
        Me.Panel_nM_Nenn.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nM_Nenn.Controls.Add(Me.Label_Unit_nM_Nenn)
        Me.Panel_nM_Nenn.Controls.Add(Me.TextBox_nM_Nenn)
        Me.Panel_nM_Nenn.Controls.Add(Me.Label_nM_Nenn)
        Me.Panel_nM_Nenn.Location = New System.Drawing.Point(10, 83)
        Me.Panel_nM_Nenn.Name = "Panel_nM_Nenn"
        Me.Panel_nM_Nenn.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nM_Nenn.TabIndex = 94
        'Label_Unit_nM_Nenn
        Me.Label_Unit_nM_Nenn.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nM_Nenn.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nM_Nenn.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nM_Nenn.Name = "Label_Unit_nM_Nenn"
        Me.Label_Unit_nM_Nenn.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nM_Nenn.TabIndex = 2
        Me.Label_Unit_nM_Nenn.Text = "minˉ¹"
        Me.Label_Unit_nM_Nenn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_nM_Nenn
        Me.TextBox_nM_Nenn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_nM_Nenn.ForeColor = System.Drawing.Color.Black
        Me.TextBox_nM_Nenn.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_nM_Nenn.MaxLength = 255
        Me.TextBox_nM_Nenn.Name = "TextBox_nM_Nenn"
        Me.TextBox_nM_Nenn.ShortcutsEnabled = False
        Me.TextBox_nM_Nenn.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_nM_Nenn.TabIndex = 4
        Me.TextBox_nM_Nenn.Text = "0"
        Me.TextBox_nM_Nenn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_nM_Nenn
        Me.Label_nM_Nenn.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM_Nenn.ForeColor = System.Drawing.Color.Black
        Me.Label_nM_Nenn.Location = New System.Drawing.Point(5, 2)
        Me.Label_nM_Nenn.Name = "Label_nM_Nenn"
        Me.Label_nM_Nenn.Size = New System.Drawing.Size(255, 18)
        Me.Label_nM_Nenn.TabIndex = 0
        Me.Label_nM_Nenn.Text = "_Nenn-Abtriebsdrehzahl des Antriebs (100%) - nM N:"
        Me.Label_nM_Nenn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_FC_Contol
        Me.Panel_FC_Contol.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_FC_Contol.BackgroundImage = My.Resources.Resources.fc_400x123_off
        Me.Panel_FC_Contol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FC_Contol.Controls.Add(Me.Button_FC_Plus)
        Me.Panel_FC_Contol.Controls.Add(Me.Button_FC_Minus)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_Hz)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_Frequency)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_0)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_10)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_20)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_30)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_40)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_50)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_60)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_70)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_80)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_90)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_D_100)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_Procent)
        Me.Panel_FC_Contol.Controls.Add(Me.Label_Percentage)
        Me.Panel_FC_Contol.Controls.Add(Me.TrackBar1)
        Me.Panel_FC_Contol.Location = New System.Drawing.Point(10, 160)
        Me.Panel_FC_Contol.Name = "Panel_FC_Contol"
        Me.Panel_FC_Contol.Size = New System.Drawing.Size(400, 123)
        Me.Panel_FC_Contol.TabIndex = 93
        'Button_FC_Plus
        Me.Button_FC_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_FC_Plus.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button_FC_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button_FC_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_FC_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FC_Plus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FC_Plus.ForeColor = System.Drawing.Color.DarkOrange
        Me.Button_FC_Plus.Location = New System.Drawing.Point(130, 93)
        Me.Button_FC_Plus.Name = "Button_FC_Plus"
        Me.Button_FC_Plus.Size = New System.Drawing.Size(30, 26)
        Me.Button_FC_Plus.TabIndex = 110
        Me.Button_FC_Plus.TabStop = False
        Me.Button_FC_Plus.Text = "►"
        Me.Button_FC_Plus.UseVisualStyleBackColor = False
        'Button_FC_Minus
        Me.Button_FC_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_FC_Minus.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button_FC_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DimGray
        Me.Button_FC_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_FC_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_FC_Minus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_FC_Minus.ForeColor = System.Drawing.Color.DarkOrange
        Me.Button_FC_Minus.Location = New System.Drawing.Point(96, 93)
        Me.Button_FC_Minus.Name = "Button_FC_Minus"
        Me.Button_FC_Minus.Size = New System.Drawing.Size(30, 26)
        Me.Button_FC_Minus.TabIndex = 109
        Me.Button_FC_Minus.TabStop = False
        Me.Button_FC_Minus.Text = "◄"
        Me.Button_FC_Minus.UseVisualStyleBackColor = False
        'Label_Hz
        Me.Label_Hz.BackColor = System.Drawing.Color.Transparent
        Me.Label_Hz.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hz.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Hz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Hz.Location = New System.Drawing.Point(362, 96)
        Me.Label_Hz.Name = "Label_Hz"
        Me.Label_Hz.Size = New System.Drawing.Size(32, 21)
        Me.Label_Hz.TabIndex = 95
        Me.Label_Hz.Text = "Hz"
        Me.Label_Hz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_Frequency
        Me.Label_Frequency.BackColor = System.Drawing.Color.Transparent
        Me.Label_Frequency.Font = New System.Drawing.Font("Calibri", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Frequency.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Frequency.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Frequency.Location = New System.Drawing.Point(300, 88)
        Me.Label_Frequency.Name = "Label_Frequency"
        Me.Label_Frequency.Size = New System.Drawing.Size(69, 31)
        Me.Label_Frequency.TabIndex = 108
        Me.Label_Frequency.Text = "100"
        Me.Label_Frequency.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_0
        Me.Label_D_0.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_0.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_0.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_0.Location = New System.Drawing.Point(6, 68)
        Me.Label_D_0.Name = "Label_D_0"
        Me.Label_D_0.Size = New System.Drawing.Size(16, 16)
        Me.Label_D_0.TabIndex = 106
        Me.Label_D_0.Text = "0"
        Me.Label_D_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_10
        Me.Label_D_10.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_10.Location = New System.Drawing.Point(37, 68)
        Me.Label_D_10.Name = "Label_D_10"
        Me.Label_D_10.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_10.TabIndex = 105
        Me.Label_D_10.Text = "10"
        Me.Label_D_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_20
        Me.Label_D_20.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_20.Location = New System.Drawing.Point(74, 68)
        Me.Label_D_20.Name = "Label_D_20"
        Me.Label_D_20.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_20.TabIndex = 104
        Me.Label_D_20.Text = "20"
        Me.Label_D_20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_30
        Me.Label_D_30.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_30.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_30.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_30.Location = New System.Drawing.Point(111, 68)
        Me.Label_D_30.Name = "Label_D_30"
        Me.Label_D_30.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_30.TabIndex = 103
        Me.Label_D_30.Text = "30"
        Me.Label_D_30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_40
        Me.Label_D_40.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_40.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_40.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_40.Location = New System.Drawing.Point(148, 68)
        Me.Label_D_40.Name = "Label_D_40"
        Me.Label_D_40.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_40.TabIndex = 102
        Me.Label_D_40.Text = "40"
        Me.Label_D_40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_50
        Me.Label_D_50.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_50.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_50.Location = New System.Drawing.Point(185, 68)
        Me.Label_D_50.Name = "Label_D_50"
        Me.Label_D_50.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_50.TabIndex = 101
        Me.Label_D_50.Text = "50"
        Me.Label_D_50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_60
        Me.Label_D_60.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_60.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_60.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_60.Location = New System.Drawing.Point(222, 68)
        Me.Label_D_60.Name = "Label_D_60"
        Me.Label_D_60.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_60.TabIndex = 100
        Me.Label_D_60.Text = "60"
        Me.Label_D_60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_70
        Me.Label_D_70.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_70.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_70.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_70.Location = New System.Drawing.Point(259, 68)
        Me.Label_D_70.Name = "Label_D_70"
        Me.Label_D_70.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_70.TabIndex = 99
        Me.Label_D_70.Text = "70"
        Me.Label_D_70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_80
        Me.Label_D_80.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_80.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_80.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_80.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_80.Location = New System.Drawing.Point(296, 68)
        Me.Label_D_80.Name = "Label_D_80"
        Me.Label_D_80.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_80.TabIndex = 98
        Me.Label_D_80.Text = "80"
        Me.Label_D_80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_90
        Me.Label_D_90.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_90.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_90.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_90.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_90.Location = New System.Drawing.Point(333, 68)
        Me.Label_D_90.Name = "Label_D_90"
        Me.Label_D_90.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_90.TabIndex = 97
        Me.Label_D_90.Text = "90"
        Me.Label_D_90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_D_100
        Me.Label_D_100.BackColor = System.Drawing.Color.Transparent
        Me.Label_D_100.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D_100.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_D_100.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_D_100.Location = New System.Drawing.Point(369, 68)
        Me.Label_D_100.Name = "Label_D_100"
        Me.Label_D_100.Size = New System.Drawing.Size(26, 16)
        Me.Label_D_100.TabIndex = 96
        Me.Label_D_100.Text = "100"
        Me.Label_D_100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Procent
        Me.Label_Procent.BackColor = System.Drawing.Color.Transparent
        Me.Label_Procent.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Procent.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Procent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Procent.Location = New System.Drawing.Point(258, 98)
        Me.Label_Procent.Name = "Label_Procent"
        Me.Label_Procent.Size = New System.Drawing.Size(31, 21)
        Me.Label_Procent.TabIndex = 94
        Me.Label_Procent.Text = "%"
        Me.Label_Procent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_Percentage
        Me.Label_Percentage.BackColor = System.Drawing.Color.Transparent
        Me.Label_Percentage.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Percentage.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Percentage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Percentage.Location = New System.Drawing.Point(180, 96)
        Me.Label_Percentage.Name = "Label_Percentage"
        Me.Label_Percentage.Size = New System.Drawing.Size(80, 24)
        Me.Label_Percentage.TabIndex = 93
        Me.Label_Percentage.Text = "100,5"
        Me.Label_Percentage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'TrackBar1
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.BackColor = System.Drawing.Color.Gray
        Me.TrackBar1.Location = New System.Drawing.Point(4, 38)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(392, 23)
        Me.TrackBar1.TabIndex = 91
        Me.TrackBar1.Value = 50
        'Panel_GFX_FC
        Me.Panel_GFX_FC.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_FC.BackgroundImage = My.Resources.Resources.drive_fc_grey_32
        Me.Panel_GFX_FC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_FC.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_FC.Name = "Panel_GFX_FC"
        Me.Panel_GFX_FC.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_FC.TabIndex = 92
        'Panel_nM_min
        Me.Panel_nM_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nM_min.Controls.Add(Me.Label_Unit_nM_min)
        Me.Panel_nM_min.Controls.Add(Me.TextBox_nM_min)
        Me.Panel_nM_min.Controls.Add(Me.Label_nM_min)
        Me.Panel_nM_min.Location = New System.Drawing.Point(10, 106)
        Me.Panel_nM_min.Name = "Panel_nM_min"
        Me.Panel_nM_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nM_min.TabIndex = 89
        'Label_Unit_nM_min
        Me.Label_Unit_nM_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nM_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nM_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nM_min.Name = "Label_Unit_nM_min"
        Me.Label_Unit_nM_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nM_min.TabIndex = 2
        Me.Label_Unit_nM_min.Text = "minˉ¹"
        Me.Label_Unit_nM_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_nM_min
        Me.TextBox_nM_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_nM_min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_nM_min.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_nM_min.MaxLength = 255
        Me.TextBox_nM_min.Name = "TextBox_nM_min"
        Me.TextBox_nM_min.ShortcutsEnabled = False
        Me.TextBox_nM_min.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_nM_min.TabIndex = 4
        Me.TextBox_nM_min.Text = "0"
        Me.TextBox_nM_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_nM_min
        Me.Label_nM_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM_min.ForeColor = System.Drawing.Color.Black
        Me.Label_nM_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_nM_min.Name = "Label_nM_min"
        Me.Label_nM_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_nM_min.TabIndex = 0
        Me.Label_nM_min.Text = "_minimale Abtriebsdrehzahl des Antriebs - nM min :"
        Me.Label_nM_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_FU
        Me.Panel_FU.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FU.Controls.Add(Me.CheckBox_FU)
        Me.Panel_FU.Location = New System.Drawing.Point(10, 30)
        Me.Panel_FU.Name = "Panel_FU"
        Me.Panel_FU.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FU.TabIndex = 88
        'CheckBox_FU
        Me.CheckBox_FU.AutoSize = True
        Me.CheckBox_FU.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FU.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_FU.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_FU.Name = "CheckBox_FU"
        Me.CheckBox_FU.Size = New System.Drawing.Size(171, 17)
        Me.CheckBox_FU.TabIndex = 28
        Me.CheckBox_FU.Text = "_Betrieb mit Frequenzumrichter"
        Me.CheckBox_FU.UseVisualStyleBackColor = False
        'Panel_nM_max
        Me.Panel_nM_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nM_max.Controls.Add(Me.Label_Unit_nM_max)
        Me.Panel_nM_max.Controls.Add(Me.TextBox_nM_max)
        Me.Panel_nM_max.Controls.Add(Me.Label_nM_max)
        Me.Panel_nM_max.Location = New System.Drawing.Point(10, 129)
        Me.Panel_nM_max.Name = "Panel_nM_max"
        Me.Panel_nM_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nM_max.TabIndex = 87
        'Label_Unit_nM_max
        Me.Label_Unit_nM_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nM_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nM_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nM_max.Name = "Label_Unit_nM_max"
        Me.Label_Unit_nM_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nM_max.TabIndex = 2
        Me.Label_Unit_nM_max.Text = "minˉ¹"
        Me.Label_Unit_nM_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_nM_max
        Me.TextBox_nM_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_nM_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_nM_max.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_nM_max.MaxLength = 255
        Me.TextBox_nM_max.Name = "TextBox_nM_max"
        Me.TextBox_nM_max.ShortcutsEnabled = False
        Me.TextBox_nM_max.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_nM_max.TabIndex = 4
        Me.TextBox_nM_max.Text = "0"
        Me.TextBox_nM_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_nM_max
        Me.Label_nM_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM_max.ForeColor = System.Drawing.Color.Black
        Me.Label_nM_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_nM_max.Name = "Label_nM_max"
        Me.Label_nM_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_nM_max.TabIndex = 0
        Me.Label_nM_max.Text = "_maximale Abtriebsdrehzahl des Antriebs - nM max :"
        Me.Label_nM_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Eta
        Me.Panel_Eta.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Eta.Controls.Add(Me.TextBox_Eta)
        Me.Panel_Eta.Controls.Add(Me.Label_Eta)
        Me.Panel_Eta.Location = New System.Drawing.Point(10, 362)
        Me.Panel_Eta.Name = "Panel_Eta"
        Me.Panel_Eta.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Eta.TabIndex = 86
        'TextBox_Eta
        Me.TextBox_Eta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Eta.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Eta.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Eta.MaxLength = 255
        Me.TextBox_Eta.Name = "TextBox_Eta"
        Me.TextBox_Eta.ShortcutsEnabled = False
        Me.TextBox_Eta.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Eta.TabIndex = 4
        Me.TextBox_Eta.Text = "0"
        Me.TextBox_Eta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Eta
        Me.Label_Eta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Eta.ForeColor = System.Drawing.Color.Black
        Me.Label_Eta.Location = New System.Drawing.Point(5, 2)
        Me.Label_Eta.Name = "Label_Eta"
        Me.Label_Eta.Size = New System.Drawing.Size(255, 18)
        Me.Label_Eta.TabIndex = 0
        Me.Label_Eta.Text = "_Antriebswirkungsgrad - η:"
        Me.Label_Eta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_nM
        Me.Panel_nM.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nM.Controls.Add(Me.Label_Unit_nM)
        Me.Panel_nM.Controls.Add(Me.TextBox_nM)
        Me.Panel_nM.Controls.Add(Me.Label_nM)
        Me.Panel_nM.Location = New System.Drawing.Point(10, 316)
        Me.Panel_nM.Name = "Panel_nM"
        Me.Panel_nM.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nM.TabIndex = 85
        'Label_Unit_nM
        Me.Label_Unit_nM.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nM.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nM.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nM.Name = "Label_Unit_nM"
        Me.Label_Unit_nM.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nM.TabIndex = 2
        Me.Label_Unit_nM.Text = "minˉ¹"
        Me.Label_Unit_nM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_nM
        Me.TextBox_nM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_nM.ForeColor = System.Drawing.Color.Black
        Me.TextBox_nM.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_nM.MaxLength = 255
        Me.TextBox_nM.Name = "TextBox_nM"
        Me.TextBox_nM.ShortcutsEnabled = False
        Me.TextBox_nM.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_nM.TabIndex = 4
        Me.TextBox_nM.Text = "0"
        Me.TextBox_nM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_nM
        Me.Label_nM.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM.ForeColor = System.Drawing.Color.Black
        Me.Label_nM.Location = New System.Drawing.Point(5, 2)
        Me.Label_nM.Name = "Label_nM"
        Me.Label_nM.Size = New System.Drawing.Size(255, 18)
        Me.Label_nM.TabIndex = 0
        Me.Label_nM.Text = "_gewählte Abtriebsdrehzahl des Antriebs - nM :"
        Me.Label_nM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_nM_erf
        Me.Panel_nM_erf.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_nM_erf.Controls.Add(Me.Label_nM_erf_Result)
        Me.Panel_nM_erf.Controls.Add(Me.Label_Unit_nM_erf)
        Me.Panel_nM_erf.Controls.Add(Me.Label_nM_erf)
        Me.Panel_nM_erf.Location = New System.Drawing.Point(10, 293)
        Me.Panel_nM_erf.Name = "Panel_nM_erf"
        Me.Panel_nM_erf.Size = New System.Drawing.Size(400, 22)
        Me.Panel_nM_erf.TabIndex = 84
        'Label_nM_erf_Result
        Me.Label_nM_erf_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM_erf_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_nM_erf_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_nM_erf_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_nM_erf_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_nM_erf_Result.Name = "Label_nM_erf_Result"
        Me.Label_nM_erf_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_nM_erf_Result.TabIndex = 3
        Me.Label_nM_erf_Result.Text = "0"
        Me.Label_nM_erf_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Unit_nM_erf
        Me.Label_Unit_nM_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_nM_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_nM_erf.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_nM_erf.Name = "Label_Unit_nM_erf"
        Me.Label_Unit_nM_erf.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_nM_erf.TabIndex = 2
        Me.Label_Unit_nM_erf.Text = "minˉ¹"
        Me.Label_Unit_nM_erf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_nM_erf
        Me.Label_nM_erf.BackColor = System.Drawing.Color.Transparent
        Me.Label_nM_erf.ForeColor = System.Drawing.Color.Black
        Me.Label_nM_erf.Location = New System.Drawing.Point(5, 2)
        Me.Label_nM_erf.Name = "Label_nM_erf"
        Me.Label_nM_erf.Size = New System.Drawing.Size(255, 18)
        Me.Label_nM_erf.TabIndex = 0
        Me.Label_nM_erf.Text = "_erforderliche Abtriebsdrehzahl des Antriebs - nM erf:"
        Me.Label_nM_erf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_GFX_GearRatio
        Me.Panel_GFX_GearRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_GearRatio.BackgroundImage = My.Resources.Resources.drive_gear_ratio_grey_32
        Me.Panel_GFX_GearRatio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_GearRatio.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_GearRatio.Name = "Panel_GFX_GearRatio"
        Me.Panel_GFX_GearRatio.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_GearRatio.TabIndex = 86
        'Panel_i
        Me.Panel_i.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_i.Controls.Add(Me.Label_i_Result)
        Me.Panel_i.Controls.Add(Me.Label_i)
        Me.Panel_i.Location = New System.Drawing.Point(9, 129)
        Me.Panel_i.Name = "Panel_i"
        Me.Panel_i.Size = New System.Drawing.Size(400, 22)
        Me.Panel_i.TabIndex = 85
        'Label_i_Result
        Me.Label_i_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_i_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_i_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_i_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_i_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_i_Result.Name = "Label_i_Result"
        Me.Label_i_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_i_Result.TabIndex = 3
        Me.Label_i_Result.Text = "0"
        Me.Label_i_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_i
        Me.Label_i.BackColor = System.Drawing.Color.Transparent
        Me.Label_i.ForeColor = System.Drawing.Color.Black
        Me.Label_i.Location = New System.Drawing.Point(5, 2)
        Me.Label_i.Name = "Label_i"
        Me.Label_i.Size = New System.Drawing.Size(255, 18)
        Me.Label_i.TabIndex = 0
        Me.Label_i.Text = "_resultierendes Übersetzungsverhältnis - i:"
        Me.Label_i.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_z2
        Me.Panel_z2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_z2.Controls.Add(Me.TextBox_z2)
        Me.Panel_z2.Controls.Add(Me.Label_z2)
        Me.Panel_z2.Location = New System.Drawing.Point(9, 106)
        Me.Panel_z2.Name = "Panel_z2"
        Me.Panel_z2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_z2.TabIndex = 83
        'TextBox_z2
        Me.TextBox_z2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_z2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_z2.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_z2.MaxLength = 255
        Me.TextBox_z2.Name = "TextBox_z2"
        Me.TextBox_z2.ShortcutsEnabled = False
        Me.TextBox_z2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_z2.TabIndex = 4
        Me.TextBox_z2.Text = "0"
        Me.TextBox_z2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_z2
        Me.Label_z2.BackColor = System.Drawing.Color.Transparent
        Me.Label_z2.ForeColor = System.Drawing.Color.Black
        Me.Label_z2.Location = New System.Drawing.Point(5, 2)
        Me.Label_z2.Name = "Label_z2"
        Me.Label_z2.Size = New System.Drawing.Size(255, 18)
        Me.Label_z2.TabIndex = 0
        Me.Label_z2.Text = "_Wert 2 - Antriebstrommel - z2 oder dT2:"
        Me.Label_z2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_z1
        Me.Panel_z1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_z1.Controls.Add(Me.TextBox_z1)
        Me.Panel_z1.Controls.Add(Me.Label_z1)
        Me.Panel_z1.Location = New System.Drawing.Point(9, 83)
        Me.Panel_z1.Name = "Panel_z1"
        Me.Panel_z1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_z1.TabIndex = 82
        'TextBox_z1
        Me.TextBox_z1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_z1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_z1.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_z1.MaxLength = 255
        Me.TextBox_z1.Name = "TextBox_z1"
        Me.TextBox_z1.ShortcutsEnabled = False
        Me.TextBox_z1.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_z1.TabIndex = 4
        Me.TextBox_z1.Text = "0"
        Me.TextBox_z1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_z1
        Me.Label_z1.BackColor = System.Drawing.Color.Transparent
        Me.Label_z1.ForeColor = System.Drawing.Color.Black
        Me.Label_z1.Location = New System.Drawing.Point(5, 2)
        Me.Label_z1.Name = "Label_z1"
        Me.Label_z1.Size = New System.Drawing.Size(255, 18)
        Me.Label_z1.TabIndex = 0
        Me.Label_z1.Text = "_Wert 1 - Antrieb (z.B. Getriebemotor) - z1 oder dT1:"
        Me.Label_z1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel__gear_ratio
        Me.Panel__gear_ratio.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel__gear_ratio.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel__gear_ratio.Controls.Add(Me.CheckBox_gear_ratio)
        Me.Panel__gear_ratio.Location = New System.Drawing.Point(9, 30)
        Me.Panel__gear_ratio.Name = "Panel__gear_ratio"
        Me.Panel__gear_ratio.Size = New System.Drawing.Size(400, 22)
        Me.Panel__gear_ratio.TabIndex = 81
        'CheckBox_gear_ratio
        Me.CheckBox_gear_ratio.AutoSize = True
        Me.CheckBox_gear_ratio.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_gear_ratio.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_gear_ratio.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_gear_ratio.Name = "CheckBox_gear_ratio"
        Me.CheckBox_gear_ratio.Size = New System.Drawing.Size(257, 17)
        Me.CheckBox_gear_ratio.TabIndex = 28
        Me.CheckBox_gear_ratio.Text = "_Antrieb mit zusätzlichem Übersetzungsverhältnis"
        Me.CheckBox_gear_ratio.UseVisualStyleBackColor = False
        'btn_Info_pzul
        Me.btn_Info_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Info_pzul.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Info_pzul.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Info_pzul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Info_pzul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Info_pzul.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Info_pzul.ForeColor = System.Drawing.Color.Black
        Me.btn_Info_pzul.Image = My.Resources.Resources.info_16
        Me.btn_Info_pzul.Location = New System.Drawing.Point(387, 77)
        Me.btn_Info_pzul.Name = "btn_Info_pzul"
        Me.btn_Info_pzul.Size = New System.Drawing.Size(22, 22)
        Me.btn_Info_pzul.TabIndex = 79
        Me.btn_Info_pzul.TabStop = False
        Me.btn_Info_pzul.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Info_pzul.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Info_pzul.UseVisualStyleBackColor = False
        'Panel_pzul_CBC
        Me.Panel_pzul_CBC.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_pzul_CBC.Controls.Add(Me.Label_Unit_pzul_CBC)
        Me.Panel_pzul_CBC.Controls.Add(Me.TextBox_pzul_CBC)
        Me.Panel_pzul_CBC.Controls.Add(Me.Label_pzul_CBC)
        Me.Panel_pzul_CBC.Location = New System.Drawing.Point(9, 53)
        Me.Panel_pzul_CBC.Name = "Panel_pzul_CBC"
        Me.Panel_pzul_CBC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul_CBC.TabIndex = 77
        'Label_Unit_pzul_CBC
        Me.Label_Unit_pzul_CBC.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul_CBC.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul_CBC.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul_CBC.Name = "Label_Unit_pzul_CBC"
        Me.Label_Unit_pzul_CBC.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul_CBC.TabIndex = 2
        Me.Label_Unit_pzul_CBC.Text = "N/mm²"
        Me.Label_Unit_pzul_CBC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_pzul_CBC
        Me.TextBox_pzul_CBC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_pzul_CBC.ForeColor = System.Drawing.Color.Black
        Me.TextBox_pzul_CBC.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_pzul_CBC.MaxLength = 255
        Me.TextBox_pzul_CBC.Name = "TextBox_pzul_CBC"
        Me.TextBox_pzul_CBC.ShortcutsEnabled = False
        Me.TextBox_pzul_CBC.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_pzul_CBC.TabIndex = 4
        Me.TextBox_pzul_CBC.Text = "0"
        Me.TextBox_pzul_CBC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_pzul_CBC
        Me.Label_pzul_CBC.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul_CBC.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul_CBC.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul_CBC.Name = "Label_pzul_CBC"
        Me.Label_pzul_CBC.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul_CBC.TabIndex = 0
        Me.Label_pzul_CBC.Text = "_gewählter Übertragungsbeiwert - p zul:"
        Me.Label_pzul_CBC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_pzul_DB
        Me.Panel_pzul_DB.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_pzul_DB.Controls.Add(Me.Label_Unit_pzul_DB)
        Me.Panel_pzul_DB.Controls.Add(Me.Label_pzul_DB_Result)
        Me.Panel_pzul_DB.Controls.Add(Me.Label_pzul_DB)
        Me.Panel_pzul_DB.Location = New System.Drawing.Point(9, 30)
        Me.Panel_pzul_DB.Name = "Panel_pzul_DB"
        Me.Panel_pzul_DB.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul_DB.TabIndex = 76
        'Label_Unit_pzul_DB
        Me.Label_Unit_pzul_DB.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul_DB.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul_DB.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul_DB.Name = "Label_Unit_pzul_DB"
        Me.Label_Unit_pzul_DB.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul_DB.TabIndex = 39
        Me.Label_Unit_pzul_DB.Text = "N/mm²"
        Me.Label_Unit_pzul_DB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label_pzul_DB_Result
        Me.Label_pzul_DB_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul_DB_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul_DB_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_pzul_DB_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_pzul_DB_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_pzul_DB_Result.Name = "Label_pzul_DB_Result"
        Me.Label_pzul_DB_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_pzul_DB_Result.TabIndex = 3
        Me.Label_pzul_DB_Result.Text = "0"
        Me.Label_pzul_DB_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_pzul_DB
        Me.Label_pzul_DB.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul_DB.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul_DB.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul_DB.Name = "Label_pzul_DB"
        Me.Label_pzul_DB.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul_DB.TabIndex = 0
        Me.Label_pzul_DB.Text = "_empfohlener Übertragungsbeiwert aus DB - p zul:"
        Me.Label_pzul_DB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Button_Equate_MyAT
        Me.Button_Equate_MyAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_MyAT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_MyAT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_MyAT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_MyAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_MyAT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_MyAT.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_MyAT.Image = My.Resources.Resources.equate_16
        Me.Button_Equate_MyAT.Location = New System.Drawing.Point(360, 77)
        Me.Button_Equate_MyAT.Name = "Button_Equate_MyAT"
        Me.Button_Equate_MyAT.Size = New System.Drawing.Size(22, 22)
        Me.Button_Equate_MyAT.TabIndex = 81
        Me.Button_Equate_MyAT.TabStop = False
        Me.Button_Equate_MyAT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_MyAT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_MyAT.UseVisualStyleBackColor = False
        'btn_Info_MyAT
        Me.btn_Info_MyAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Info_MyAT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Info_MyAT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Info_MyAT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Info_MyAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Info_MyAT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Info_MyAT.ForeColor = System.Drawing.Color.Black
        Me.btn_Info_MyAT.Image = My.Resources.Resources.info_16
        Me.btn_Info_MyAT.Location = New System.Drawing.Point(388, 77)
        Me.btn_Info_MyAT.Name = "btn_Info_MyAT"
        Me.btn_Info_MyAT.Size = New System.Drawing.Size(22, 22)
        Me.btn_Info_MyAT.TabIndex = 80
        Me.btn_Info_MyAT.TabStop = False
        Me.btn_Info_MyAT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Info_MyAT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Info_MyAT.UseVisualStyleBackColor = False
        'Panel_MyAT_CBC
        Me.Panel_MyAT_CBC.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyAT_CBC.Controls.Add(Me.TextBox_MyAT_CBC)
        Me.Panel_MyAT_CBC.Controls.Add(Me.Label_MyAT_CBC)
        Me.Panel_MyAT_CBC.Location = New System.Drawing.Point(10, 53)
        Me.Panel_MyAT_CBC.Name = "Panel_MyAT_CBC"
        Me.Panel_MyAT_CBC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT_CBC.TabIndex = 78
        'TextBox_MyAT_CBC
        Me.TextBox_MyAT_CBC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyAT_CBC.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyAT_CBC.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_MyAT_CBC.MaxLength = 255
        Me.TextBox_MyAT_CBC.Name = "TextBox_MyAT_CBC"
        Me.TextBox_MyAT_CBC.ShortcutsEnabled = False
        Me.TextBox_MyAT_CBC.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_MyAT_CBC.TabIndex = 4
        Me.TextBox_MyAT_CBC.Text = "0"
        Me.TextBox_MyAT_CBC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_MyAT_CBC
        Me.Label_MyAT_CBC.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT_CBC.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT_CBC.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT_CBC.Name = "Label_MyAT_CBC"
        Me.Label_MyAT_CBC.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT_CBC.TabIndex = 0
        Me.Label_MyAT_CBC.Text = "_gewählter Reibwert - µD:"
        Me.Label_MyAT_CBC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_MyAT_DB
        Me.Panel_MyAT_DB.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyAT_DB.Controls.Add(Me.PictureBox_Warning_MyAT)
        Me.Panel_MyAT_DB.Controls.Add(Me.Label_MyAT_DB_Result)
        Me.Panel_MyAT_DB.Controls.Add(Me.Label_MyAT_DB)
        Me.Panel_MyAT_DB.Location = New System.Drawing.Point(10, 30)
        Me.Panel_MyAT_DB.Name = "Panel_MyAT_DB"
        Me.Panel_MyAT_DB.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT_DB.TabIndex = 77
        'PictureBox_Warning_MyAT
        Me.PictureBox_Warning_MyAT.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_MyAT.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_MyAT.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_MyAT.Name = "PictureBox_Warning_MyAT"
        Me.PictureBox_Warning_MyAT.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_MyAT.TabIndex = 38
        Me.PictureBox_Warning_MyAT.TabStop = False
        'Label_MyAT_DB_Result
        Me.Label_MyAT_DB_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT_DB_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT_DB_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_MyAT_DB_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_MyAT_DB_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_MyAT_DB_Result.Name = "Label_MyAT_DB_Result"
        Me.Label_MyAT_DB_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_MyAT_DB_Result.TabIndex = 3
        Me.Label_MyAT_DB_Result.Text = "0"
        Me.Label_MyAT_DB_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_MyAT_DB
        Me.Label_MyAT_DB.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT_DB.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT_DB.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT_DB.Name = "Label_MyAT_DB"
        Me.Label_MyAT_DB.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT_DB.TabIndex = 0
        Me.Label_MyAT_DB.Text = "_empfohlener Reibwert aus Datenbank - µD:"
        Me.Label_MyAT_DB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Buttonbar
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 680)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(970, 43)
        Me.Panel_Buttonbar.TabIndex = 9
        'Panel_Dec
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.lbl_Dec)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Plus)
        Me.Panel_Dec.Location = New System.Drawing.Point(11, 9)
        Me.Panel_Dec.Name = "Panel_Dec"
        Me.Panel_Dec.Size = New System.Drawing.Size(90, 28)
        Me.Panel_Dec.TabIndex = 45
        'lbl_Dec
        Me.lbl_Dec.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl_Dec.ForeColor = System.Drawing.Color.Black
        Me.lbl_Dec.Image = My.Resources.Resources.deccounter_26
        Me.lbl_Dec.Location = New System.Drawing.Point(61, 1)
        Me.lbl_Dec.Name = "lbl_Dec"
        Me.lbl_Dec.Size = New System.Drawing.Size(26, 26)
        Me.lbl_Dec.TabIndex = 47
        Me.lbl_Dec.Text = "0"
        Me.lbl_Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btn_Dec_Minus
        Me.btn_Dec_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Dec_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Dec_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Minus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dec_Minus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Minus.Image = My.Resources.Resources.decminus_24
        Me.btn_Dec_Minus.Location = New System.Drawing.Point(31, 1)
        Me.btn_Dec_Minus.Name = "btn_Dec_Minus"
        Me.btn_Dec_Minus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Minus.TabIndex = 46
        Me.btn_Dec_Minus.TabStop = False
        Me.btn_Dec_Minus.UseVisualStyleBackColor = False
        'btn_Dec_Plus
        Me.btn_Dec_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Dec_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Dec_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dec_Plus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Plus.Image = My.Resources.Resources.decplus_24
        Me.btn_Dec_Plus.Location = New System.Drawing.Point(1, 1)
        Me.btn_Dec_Plus.Name = "btn_Dec_Plus"
        Me.btn_Dec_Plus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Plus.TabIndex = 45
        Me.btn_Dec_Plus.TabStop = False
        Me.btn_Dec_Plus.UseVisualStyleBackColor = False
        'btn_Calc
        Me.btn_Calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Calc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Calc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Calc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Calc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calc.ForeColor = System.Drawing.Color.Black
        Me.btn_Calc.Image = My.Resources.Resources.calc_16
        Me.btn_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Calc.Location = New System.Drawing.Point(104, 10)
        Me.btn_Calc.Name = "btn_Calc"
        Me.btn_Calc.Size = New System.Drawing.Size(116, 26)
        Me.btn_Calc.TabIndex = 43
        Me.btn_Calc.TabStop = False
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Calc.UseVisualStyleBackColor = False
        'btn_Cancel
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(562, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        'btn_Accept
        Me.btn_Accept.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Accept.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Accept.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Accept.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Accept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Accept.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Accept.ForeColor = System.Drawing.Color.Black
        Me.btn_Accept.Image = My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(440, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        'Panel_GFX_Drum
        Me.Panel_GFX_Drum.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Drum.BackgroundImage = My.Resources.Resources.drive_drum_steel_dry_32
        Me.Panel_GFX_Drum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Drum.Location = New System.Drawing.Point(791, 3)
        Me.Panel_GFX_Drum.Name = "Panel_GFX_Drum"
        Me.Panel_GFX_Drum.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Drum.TabIndex = 69
        'Panel_AT_drywet
        Me.Panel_AT_drywet.BackgroundImage = My.Resources.Resources.input_4x_400x91
        Me.Panel_AT_drywet.Controls.Add(Me.RadioButton_DW4)
        Me.Panel_AT_drywet.Controls.Add(Me.RadioButton_DW3)
        Me.Panel_AT_drywet.Controls.Add(Me.RadioButton_DW2)
        Me.Panel_AT_drywet.Controls.Add(Me.RadioButton_DW1)
        Me.Panel_AT_drywet.Location = New System.Drawing.Point(430, 30)
        Me.Panel_AT_drywet.Name = "Panel_AT_drywet"
        Me.Panel_AT_drywet.Size = New System.Drawing.Size(400, 91)
        Me.Panel_AT_drywet.TabIndex = 68
        'RadioButton_DW4
        Me.RadioButton_DW4.AutoSize = True
        Me.RadioButton_DW4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DW4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DW4.Location = New System.Drawing.Point(5, 72)
        Me.RadioButton_DW4.Name = "RadioButton_DW4"
        Me.RadioButton_DW4.Size = New System.Drawing.Size(203, 17)
        Me.RadioButton_DW4.TabIndex = 3
        Me.RadioButton_DW4.Text = "_Antriebstrommel mit Reibbelag - nass"
        Me.RadioButton_DW4.UseVisualStyleBackColor = False
        'RadioButton_DW3
        Me.RadioButton_DW3.AutoSize = True
        Me.RadioButton_DW3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DW3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DW3.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_DW3.Name = "RadioButton_DW3"
        Me.RadioButton_DW3.Size = New System.Drawing.Size(217, 17)
        Me.RadioButton_DW3.TabIndex = 2
        Me.RadioButton_DW3.Text = "_Antriebstrommel mit Reibbelag - trocken"
        Me.RadioButton_DW3.UseVisualStyleBackColor = False
        'RadioButton_DW2
        Me.RadioButton_DW2.AutoSize = True
        Me.RadioButton_DW2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DW2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DW2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_DW2.Name = "RadioButton_DW2"
        Me.RadioButton_DW2.Size = New System.Drawing.Size(158, 17)
        Me.RadioButton_DW2.TabIndex = 1
        Me.RadioButton_DW2.Text = "_Blanke Stahltormmel - nass"
        Me.RadioButton_DW2.UseVisualStyleBackColor = False
        'RadioButton_DW1
        Me.RadioButton_DW1.AutoSize = True
        Me.RadioButton_DW1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DW1.Checked = True
        Me.RadioButton_DW1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DW1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_DW1.Name = "RadioButton_DW1"
        Me.RadioButton_DW1.Size = New System.Drawing.Size(172, 17)
        Me.RadioButton_DW1.TabIndex = 0
        Me.RadioButton_DW1.TabStop = True
        Me.RadioButton_DW1.Text = "_Blanke Stahltrommel - trocken"
        Me.RadioButton_DW1.UseVisualStyleBackColor = False
        'Panel_AT_Contact
        Me.Panel_AT_Contact.BackgroundImage = My.Resources.Resources.input_2x_400x45
        Me.Panel_AT_Contact.Controls.Add(Me.RadioButton_C2)
        Me.Panel_AT_Contact.Controls.Add(Me.RadioButton_C1)
        Me.Panel_AT_Contact.Location = New System.Drawing.Point(10, 76)
        Me.Panel_AT_Contact.Name = "Panel_AT_Contact"
        Me.Panel_AT_Contact.Size = New System.Drawing.Size(400, 45)
        Me.Panel_AT_Contact.TabIndex = 67
        'RadioButton_C2
        Me.RadioButton_C2.AutoSize = True
        Me.RadioButton_C2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_C2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_C2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_C2.Name = "RadioButton_C2"
        Me.RadioButton_C2.Size = New System.Drawing.Size(341, 17)
        Me.RadioButton_C2.TabIndex = 1
        Me.RadioButton_C2.Text = "_Kontakt der Antriebstrommel mit der Tragseite des Transportgurtes"
        Me.RadioButton_C2.UseVisualStyleBackColor = False
        'RadioButton_C1
        Me.RadioButton_C1.AutoSize = True
        Me.RadioButton_C1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_C1.Checked = True
        Me.RadioButton_C1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_C1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_C1.Name = "RadioButton_C1"
        Me.RadioButton_C1.Size = New System.Drawing.Size(340, 17)
        Me.RadioButton_C1.TabIndex = 0
        Me.RadioButton_C1.TabStop = True
        Me.RadioButton_C1.Text = "_Kontakt der Antriebstrommel mit der Laufseite des Transportgurtes"
        Me.RadioButton_C1.UseVisualStyleBackColor = False
        'Panel_BetaAT
        Me.Panel_BetaAT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BetaAT.Controls.Add(Me.Label_Unit_BetaAT)
        Me.Panel_BetaAT.Controls.Add(Me.TextBox_BetaAT)
        Me.Panel_BetaAT.Controls.Add(Me.Label_BetaAT)
        Me.Panel_BetaAT.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BetaAT.Name = "Panel_BetaAT"
        Me.Panel_BetaAT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BetaAT.TabIndex = 66
        'Label_Unit_BetaAT
        Me.Label_Unit_BetaAT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BetaAT.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BetaAT.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BetaAT.Name = "Label_Unit_BetaAT"
        Me.Label_Unit_BetaAT.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BetaAT.TabIndex = 2
        Me.Label_Unit_BetaAT.Text = "°"
        Me.Label_Unit_BetaAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_BetaAT
        Me.TextBox_BetaAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BetaAT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BetaAT.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BetaAT.MaxLength = 255
        Me.TextBox_BetaAT.Name = "TextBox_BetaAT"
        Me.TextBox_BetaAT.ShortcutsEnabled = False
        Me.TextBox_BetaAT.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BetaAT.TabIndex = 4
        Me.TextBox_BetaAT.Text = "0"
        Me.TextBox_BetaAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_BetaAT
        Me.Label_BetaAT.BackColor = System.Drawing.Color.Transparent
        Me.Label_BetaAT.ForeColor = System.Drawing.Color.Black
        Me.Label_BetaAT.Location = New System.Drawing.Point(5, 2)
        Me.Label_BetaAT.Name = "Label_BetaAT"
        Me.Label_BetaAT.Size = New System.Drawing.Size(255, 18)
        Me.Label_BetaAT.TabIndex = 0
        Me.Label_BetaAT.Text = "_Umschlingungswinkel an der Antriebstrommel - β:"
        Me.Label_BetaAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_dAT
        Me.Panel_dAT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_dAT.Controls.Add(Me.PictureBox_Warning_dAT)
        Me.Panel_dAT.Controls.Add(Me.Label_Unit_dAT)
        Me.Panel_dAT.Controls.Add(Me.TextBox_dAT)
        Me.Panel_dAT.Controls.Add(Me.Label_dAT)
        Me.Panel_dAT.Location = New System.Drawing.Point(10, 30)
        Me.Panel_dAT.Name = "Panel_dAT"
        Me.Panel_dAT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dAT.TabIndex = 65
        'PictureBox_Warning_dAT
        Me.PictureBox_Warning_dAT.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_dAT.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_dAT.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_dAT.Name = "PictureBox_Warning_dAT"
        Me.PictureBox_Warning_dAT.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_dAT.TabIndex = 41
        Me.PictureBox_Warning_dAT.TabStop = False
        'Label_Unit_dAT
        Me.Label_Unit_dAT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dAT.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dAT.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dAT.Name = "Label_Unit_dAT"
        Me.Label_Unit_dAT.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dAT.TabIndex = 2
        Me.Label_Unit_dAT.Text = "mm"
        Me.Label_Unit_dAT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_dAT
        Me.TextBox_dAT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dAT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dAT.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_dAT.MaxLength = 255
        Me.TextBox_dAT.Name = "TextBox_dAT"
        Me.TextBox_dAT.ShortcutsEnabled = False
        Me.TextBox_dAT.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_dAT.TabIndex = 4
        Me.TextBox_dAT.Text = "0"
        Me.TextBox_dAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_dAT
        Me.Label_dAT.BackColor = System.Drawing.Color.Transparent
        Me.Label_dAT.ForeColor = System.Drawing.Color.Black
        Me.Label_dAT.Location = New System.Drawing.Point(5, 2)
        Me.Label_dAT.Name = "Label_dAT"
        Me.Label_dAT.Size = New System.Drawing.Size(255, 18)
        Me.Label_dAT.TabIndex = 0
        Me.Label_dAT.Text = "_Durchmesser der Antriebstrommel - dA:"
        Me.Label_dAT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Head
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(899, 39)
        Me.Panel_Head.TabIndex = 5
        'lbl_Head
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(460, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_ANTRIEBSSTATION"
        'Panel_HeadIcon
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.driving_drum_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        'Button_Equate_pzul
        Me.Button_Equate_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_pzul.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_pzul.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_pzul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_pzul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_pzul.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_pzul.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_pzul.Image = My.Resources.Resources.equate_16
        Me.Button_Equate_pzul.Location = New System.Drawing.Point(359, 77)
        Me.Button_Equate_pzul.Name = "Button_Equate_pzul"
        Me.Button_Equate_pzul.Size = New System.Drawing.Size(22, 22)
        Me.Button_Equate_pzul.TabIndex = 82
        Me.Button_Equate_pzul.TabStop = False
        Me.Button_Equate_pzul.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_pzul.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_pzul.UseVisualStyleBackColor = False
        'frm_cbc_drive
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(916, 735)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_Drive)
        Me.Controls.Add(Me.Panel_Add)
        Me.Controls.Add(Me.Panel_pzul)
        Me.Controls.Add(Me.Panel_MyAT)
        Me.Controls.Add(Me.btn_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_AT)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_drive"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_drive"
        Me.Panel_AT.ResumeLayout(False)
        Me.Panel_AT.PerformLayout()
        Me.Panel_MyAT.ResumeLayout(False)
        Me.Panel_MyAT.PerformLayout()
        Me.Panel_pzul.ResumeLayout(False)
        Me.Panel_pzul.PerformLayout()
        Me.Panel_Add.ResumeLayout(False)
        Me.Panel_Add.PerformLayout()
        Me.Panel_Drive.ResumeLayout(False)
        Me.Panel_Drive.PerformLayout()
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Results.PerformLayout()
        Me.Panel_nA_erf.ResumeLayout(False)
        Me.Panel_v_erf.ResumeLayout(False)
        Me.Panel_v.ResumeLayout(False)
        Me.Panel_nA.ResumeLayout(False)
        Me.Panel_v_max.ResumeLayout(False)
        CType(Me.PictureBox_Warning_v_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_nA_max.ResumeLayout(False)
        Me.Panel_v_min.ResumeLayout(False)
        CType(Me.PictureBox_Warning_v_min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_nA_min.ResumeLayout(False)
        Me.Panel_SpeedRange.ResumeLayout(False)
        Me.Panel_SpeedRange.PerformLayout()
        Me.Panel_nM_Nenn.ResumeLayout(False)
        Me.Panel_nM_Nenn.PerformLayout()
        Me.Panel_FC_Contol.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_nM_min.ResumeLayout(False)
        Me.Panel_nM_min.PerformLayout()
        Me.Panel_FU.ResumeLayout(False)
        Me.Panel_FU.PerformLayout()
        Me.Panel_nM_max.ResumeLayout(False)
        Me.Panel_nM_max.PerformLayout()
        Me.Panel_Eta.ResumeLayout(False)
        Me.Panel_Eta.PerformLayout()
        Me.Panel_nM.ResumeLayout(False)
        Me.Panel_nM.PerformLayout()
        Me.Panel_nM_erf.ResumeLayout(False)
        Me.Panel_i.ResumeLayout(False)
        Me.Panel_z2.ResumeLayout(False)
        Me.Panel_z2.PerformLayout()
        Me.Panel_z1.ResumeLayout(False)
        Me.Panel_z1.PerformLayout()
        Me.Panel__gear_ratio.ResumeLayout(False)
        Me.Panel__gear_ratio.PerformLayout()
        Me.Panel_pzul_CBC.ResumeLayout(False)
        Me.Panel_pzul_CBC.PerformLayout()
        Me.Panel_pzul_DB.ResumeLayout(False)
        Me.Panel_MyAT_CBC.ResumeLayout(False)
        Me.Panel_MyAT_CBC.PerformLayout()
        Me.Panel_MyAT_DB.ResumeLayout(False)
        CType(Me.PictureBox_Warning_MyAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_AT_drywet.ResumeLayout(False)
        Me.Panel_AT_drywet.PerformLayout()
        Me.Panel_AT_Contact.ResumeLayout(False)
        Me.Panel_AT_Contact.PerformLayout()
        Me.Panel_BetaAT.ResumeLayout(False)
        Me.Panel_BetaAT.PerformLayout()
        Me.Panel_dAT.ResumeLayout(False)
        Me.Panel_dAT.PerformLayout()
        CType(Me.PictureBox_Warning_dAT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
