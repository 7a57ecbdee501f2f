Partial Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_editor_beltdata))
        Me.Panel_MyAT = New System.Windows.Forms.Panel()
        Me.Panel_MyAT4 = New System.Windows.Forms.Panel()
        Me.TextBox_MyAT4 = New System.Windows.Forms.TextBox()
        Me.Label_MyAT4 = New System.Windows.Forms.Label()
        Me.Panel_MyAT3 = New System.Windows.Forms.Panel()
        Me.TextBox_MyAT3 = New System.Windows.Forms.TextBox()
        Me.Label_MyAT3 = New System.Windows.Forms.Label()
        Me.Panel_MyAT2 = New System.Windows.Forms.Panel()
        Me.TextBox_MyAT2 = New System.Windows.Forms.TextBox()
        Me.Label_MyAT2 = New System.Windows.Forms.Label()
        Me.Panel_MyAT1 = New System.Windows.Forms.Panel()
        Me.TextBox_MyAT1 = New System.Windows.Forms.TextBox()
        Me.Label_MyAT1 = New System.Windows.Forms.Label()
        Me.Label_MyAT = New System.Windows.Forms.Label()
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.Panel_General_16 = New System.Windows.Forms.Panel()
        Me.Label_Unit_kmax = New System.Windows.Forms.Label()
        Me.TextBox_kmax = New System.Windows.Forms.TextBox()
        Me.Label_kmax = New System.Windows.Forms.Label()
        Me.Panel_General_15 = New System.Windows.Forms.Panel()
        Me.Label_Unit_k1 = New System.Windows.Forms.Label()
        Me.TextBox_k1 = New System.Windows.Forms.TextBox()
        Me.Label_k1 = New System.Windows.Forms.Label()
        Me.Panel_General_13 = New System.Windows.Forms.Panel()
        Me.TextBox_myR = New System.Windows.Forms.TextBox()
        Me.Label_myR = New System.Windows.Forms.Label()
        Me.Panel_General_14 = New System.Windows.Forms.Panel()
        Me.TextBox_myStau = New System.Windows.Forms.TextBox()
        Me.Label_myStau = New System.Windows.Forms.Label()
        Me.Panel_General_11 = New System.Windows.Forms.Panel()
        Me.Label_Unit_HT = New System.Windows.Forms.Label()
        Me.TextBox_HT = New System.Windows.Forms.TextBox()
        Me.Label_HT = New System.Windows.Forms.Label()
        Me.Panel_General_12 = New System.Windows.Forms.Panel()
        Me.TextBox_myT = New System.Windows.Forms.TextBox()
        Me.Label_myT = New System.Windows.Forms.Label()
        Me.Panel_General_10 = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmax = New System.Windows.Forms.Label()
        Me.TextBox_Tmax = New System.Windows.Forms.TextBox()
        Me.Label_Tmax = New System.Windows.Forms.Label()
        Me.Panel_General_9 = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmin = New System.Windows.Forms.Label()
        Me.TextBox_Tmin = New System.Windows.Forms.TextBox()
        Me.Label_Tmin = New System.Windows.Forms.Label()
        Me.Panel_General_8 = New System.Windows.Forms.Panel()
        Me.Label_Unit_d2min = New System.Windows.Forms.Label()
        Me.TextBox_d2min = New System.Windows.Forms.TextBox()
        Me.Label_d2min = New System.Windows.Forms.Label()
        Me.Panel_General_7 = New System.Windows.Forms.Panel()
        Me.Label_Unit_dmin = New System.Windows.Forms.Label()
        Me.TextBox_dmin = New System.Windows.Forms.TextBox()
        Me.Label_dmin = New System.Windows.Forms.Label()
        Me.Panel_General_6 = New System.Windows.Forms.Panel()
        Me.Label_Unit_kgm2 = New System.Windows.Forms.Label()
        Me.TextBox_kgm2 = New System.Windows.Forms.TextBox()
        Me.Label_kgm2 = New System.Windows.Forms.Label()
        Me.Panel_General_5 = New System.Windows.Forms.Panel()
        Me.Label_Unit_t = New System.Windows.Forms.Label()
        Me.TextBox_t = New System.Windows.Forms.TextBox()
        Me.Label_t = New System.Windows.Forms.Label()
        Me.Panel_General_4 = New System.Windows.Forms.Panel()
        Me.Label_Unit_Bmax = New System.Windows.Forms.Label()
        Me.TextBox_Bmax = New System.Windows.Forms.TextBox()
        Me.Label_Bmax = New System.Windows.Forms.Label()
        Me.Panel_General_3 = New System.Windows.Forms.Panel()
        Me.picColor = New System.Windows.Forms.PictureBox()
        Me.Label_Combo_Color = New System.Windows.Forms.Label()
        Me.ComboBox_Color = New System.Windows.Forms.ComboBox()
        Me.Label_Color = New System.Windows.Forms.Label()
        Me.Label_General = New System.Windows.Forms.Label()
        Me.Panel_General_2 = New System.Windows.Forms.Panel()
        Me.TextBox_Bez = New System.Windows.Forms.TextBox()
        Me.Label_Bez = New System.Windows.Forms.Label()
        Me.Panel_General_1 = New System.Windows.Forms.Panel()
        Me.TextBox_Herst = New System.Windows.Forms.TextBox()
        Me.Label_Herst = New System.Windows.Forms.Label()
        Me.Panel_pzul = New System.Windows.Forms.Panel()
        Me.Panel_pzul4 = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul4 = New System.Windows.Forms.Label()
        Me.TextBox_pzul4 = New System.Windows.Forms.TextBox()
        Me.Label_pzul4 = New System.Windows.Forms.Label()
        Me.Panel_pzul3 = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul3 = New System.Windows.Forms.Label()
        Me.TextBox_pzul3 = New System.Windows.Forms.TextBox()
        Me.Label_pzul3 = New System.Windows.Forms.Label()
        Me.Panel_pzul2 = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul2 = New System.Windows.Forms.Label()
        Me.TextBox_pzul2 = New System.Windows.Forms.TextBox()
        Me.Label_pzul2 = New System.Windows.Forms.Label()
        Me.Panel_pzul1 = New System.Windows.Forms.Panel()
        Me.Label_Unit_pzul1 = New System.Windows.Forms.Label()
        Me.TextBox_pzul1 = New System.Windows.Forms.TextBox()
        Me.Label_pzul1 = New System.Windows.Forms.Label()
        Me.Label_pzul = New System.Windows.Forms.Label()
        Me.Panel_Features = New System.Windows.Forms.Panel()
        Me.Panel_mechVerb = New System.Windows.Forms.Panel()
        Me.CheckBox_mechVerb = New System.Windows.Forms.CheckBox()
        Me.Panel_Stau = New System.Windows.Forms.Panel()
        Me.RadioButton_Stau0 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Stau2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Stau1 = New System.Windows.Forms.RadioButton()
        Me.Panel_BS_R = New System.Windows.Forms.Panel()
        Me.CheckBox_BS_R = New System.Windows.Forms.CheckBox()
        Me.Panel_mulde = New System.Windows.Forms.Panel()
        Me.RadioButton_Mulde0 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Mulde2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Mulde1 = New System.Windows.Forms.RadioButton()
        Me.Panel_BS_GT = New System.Windows.Forms.Panel()
        Me.CheckBox_BS_GT = New System.Windows.Forms.CheckBox()
        Me.Panel_OS = New System.Windows.Forms.Panel()
        Me.CheckBox_OS = New System.Windows.Forms.CheckBox()
        Me.Panel_WK = New System.Windows.Forms.Panel()
        Me.CheckBox_WK = New System.Windows.Forms.CheckBox()
        Me.Panel_PL = New System.Windows.Forms.Panel()
        Me.CheckBox_PL = New System.Windows.Forms.CheckBox()
        Me.Panel_PT = New System.Windows.Forms.Panel()
        Me.CheckBox_PT = New System.Windows.Forms.CheckBox()
        Me.Panel_kurve = New System.Windows.Forms.Panel()
        Me.CheckBox_kurve = New System.Windows.Forms.CheckBox()
        Me.Panel_antistatisch = New System.Windows.Forms.Panel()
        Me.CheckBox_antistatisch = New System.Windows.Forms.CheckBox()
        Me.Panel_oelfett = New System.Windows.Forms.Panel()
        Me.CheckBox_oelfett = New System.Windows.Forms.CheckBox()
        Me.Panel_schwerentflammbar = New System.Windows.Forms.Panel()
        Me.CheckBox_schwerentflammbar = New System.Windows.Forms.CheckBox()
        Me.Panel_quersteif = New System.Windows.Forms.Panel()
        Me.CheckBox_quersteif = New System.Windows.Forms.CheckBox()
        Me.Panel_Halal = New System.Windows.Forms.Panel()
        Me.CheckBox_Halal = New System.Windows.Forms.CheckBox()
        Me.Panel_FDA = New System.Windows.Forms.Panel()
        Me.CheckBox_FDA = New System.Windows.Forms.CheckBox()
        Me.Panel_EC = New System.Windows.Forms.Panel()
        Me.CheckBox_EC = New System.Windows.Forms.CheckBox()
        Me.Panel_MKS_Radius = New System.Windows.Forms.Panel()
        Me.Label_Unit_MKS_Radius = New System.Windows.Forms.Label()
        Me.TextBox_MKS_Radius = New System.Windows.Forms.TextBox()
        Me.Label_MKS_Radius = New System.Windows.Forms.Label()
        Me.Panel_MKS = New System.Windows.Forms.Panel()
        Me.CheckBox_MKS = New System.Windows.Forms.CheckBox()
        Me.Panel_MKR = New System.Windows.Forms.Panel()
        Me.CheckBox_MKR = New System.Windows.Forms.CheckBox()
        Me.Label_Features = New System.Windows.Forms.Label()
        Me.Panel_Misc = New System.Windows.Forms.Panel()
        Me.TextBox_Anno = New System.Windows.Forms.TextBox()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Panel_Anno = New System.Windows.Forms.Panel()
        Me.Label_Anno = New System.Windows.Forms.Label()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Label_Misc = New System.Windows.Forms.Label()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_MyAT.SuspendLayout()
        Me.Panel_MyAT4.SuspendLayout()
        Me.Panel_MyAT3.SuspendLayout()
        Me.Panel_MyAT2.SuspendLayout()
        Me.Panel_MyAT1.SuspendLayout()
        Me.Panel_General.SuspendLayout()
        Me.Panel_General_16.SuspendLayout()
        Me.Panel_General_15.SuspendLayout()
        Me.Panel_General_13.SuspendLayout()
        Me.Panel_General_14.SuspendLayout()
        Me.Panel_General_11.SuspendLayout()
        Me.Panel_General_12.SuspendLayout()
        Me.Panel_General_10.SuspendLayout()
        Me.Panel_General_9.SuspendLayout()
        Me.Panel_General_8.SuspendLayout()
        Me.Panel_General_7.SuspendLayout()
        Me.Panel_General_6.SuspendLayout()
        Me.Panel_General_5.SuspendLayout()
        Me.Panel_General_4.SuspendLayout()
        Me.Panel_General_3.SuspendLayout()
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_General_2.SuspendLayout()
        Me.Panel_General_1.SuspendLayout()
        Me.Panel_pzul.SuspendLayout()
        Me.Panel_pzul4.SuspendLayout()
        Me.Panel_pzul3.SuspendLayout()
        Me.Panel_pzul2.SuspendLayout()
        Me.Panel_pzul1.SuspendLayout()
        Me.Panel_Features.SuspendLayout()
        Me.Panel_mechVerb.SuspendLayout()
        Me.Panel_Stau.SuspendLayout()
        Me.Panel_BS_R.SuspendLayout()
        Me.Panel_mulde.SuspendLayout()
        Me.Panel_BS_GT.SuspendLayout()
        Me.Panel_OS.SuspendLayout()
        Me.Panel_WK.SuspendLayout()
        Me.Panel_PL.SuspendLayout()
        Me.Panel_PT.SuspendLayout()
        Me.Panel_kurve.SuspendLayout()
        Me.Panel_antistatisch.SuspendLayout()
        Me.Panel_oelfett.SuspendLayout()
        Me.Panel_schwerentflammbar.SuspendLayout()
        Me.Panel_quersteif.SuspendLayout()
        Me.Panel_Halal.SuspendLayout()
        Me.Panel_FDA.SuspendLayout()
        Me.Panel_EC.SuspendLayout()
        Me.Panel_MKS_Radius.SuspendLayout()
        Me.Panel_MKS.SuspendLayout()
        Me.Panel_MKR.SuspendLayout()
        Me.Panel_Misc.SuspendLayout()
        Me.Panel_Anno.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_MyAT
        '
        Me.Panel_MyAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT4)
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT3)
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT2)
        Me.Panel_MyAT.Controls.Add(Me.Panel_MyAT1)
        Me.Panel_MyAT.Controls.Add(Me.Label_MyAT)
        Me.Panel_MyAT.Location = New System.Drawing.Point(2, 262)
        Me.Panel_MyAT.Name = "Panel_MyAT"
        Me.Panel_MyAT.Size = New System.Drawing.Size(419, 129)
        Me.Panel_MyAT.TabIndex = 1
        '
        'Panel_MyAT4
        '
        Me.Panel_MyAT4.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MyAT4.Controls.Add(Me.TextBox_MyAT4)
        Me.Panel_MyAT4.Controls.Add(Me.Label_MyAT4)
        Me.Panel_MyAT4.Location = New System.Drawing.Point(10, 99)
        Me.Panel_MyAT4.Name = "Panel_MyAT4"
        Me.Panel_MyAT4.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT4.TabIndex = 19
        '
        'TextBox_MyAT4
        '
        Me.TextBox_MyAT4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyAT4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyAT4.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MyAT4.MaxLength = 255
        Me.TextBox_MyAT4.Name = "TextBox_MyAT4"
        Me.TextBox_MyAT4.ShortcutsEnabled = False
        Me.TextBox_MyAT4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MyAT4.TabIndex = 20
        Me.TextBox_MyAT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyAT4
        '
        Me.Label_MyAT4.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT4.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT4.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT4.Name = "Label_MyAT4"
        Me.Label_MyAT4.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT4.TabIndex = 0
        Me.Label_MyAT4.Text = "_Antriebstrommel mit Reibbelag / nass - µD:"
        Me.Label_MyAT4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyAT3
        '
        Me.Panel_MyAT3.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MyAT3.Controls.Add(Me.TextBox_MyAT3)
        Me.Panel_MyAT3.Controls.Add(Me.Label_MyAT3)
        Me.Panel_MyAT3.Location = New System.Drawing.Point(10, 76)
        Me.Panel_MyAT3.Name = "Panel_MyAT3"
        Me.Panel_MyAT3.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT3.TabIndex = 18
        '
        'TextBox_MyAT3
        '
        Me.TextBox_MyAT3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyAT3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyAT3.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MyAT3.MaxLength = 255
        Me.TextBox_MyAT3.Name = "TextBox_MyAT3"
        Me.TextBox_MyAT3.ShortcutsEnabled = False
        Me.TextBox_MyAT3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MyAT3.TabIndex = 19
        Me.TextBox_MyAT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyAT3
        '
        Me.Label_MyAT3.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT3.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT3.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT3.Name = "Label_MyAT3"
        Me.Label_MyAT3.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT3.TabIndex = 0
        Me.Label_MyAT3.Text = "__Antriebstrommel mit Reibbelag / trocken - µD:"
        Me.Label_MyAT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyAT2
        '
        Me.Panel_MyAT2.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MyAT2.Controls.Add(Me.TextBox_MyAT2)
        Me.Panel_MyAT2.Controls.Add(Me.Label_MyAT2)
        Me.Panel_MyAT2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_MyAT2.Name = "Panel_MyAT2"
        Me.Panel_MyAT2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT2.TabIndex = 17
        '
        'TextBox_MyAT2
        '
        Me.TextBox_MyAT2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyAT2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyAT2.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MyAT2.MaxLength = 255
        Me.TextBox_MyAT2.Name = "TextBox_MyAT2"
        Me.TextBox_MyAT2.ShortcutsEnabled = False
        Me.TextBox_MyAT2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MyAT2.TabIndex = 18
        Me.TextBox_MyAT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyAT2
        '
        Me.Label_MyAT2.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT2.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT2.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT2.Name = "Label_MyAT2"
        Me.Label_MyAT2.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT2.TabIndex = 0
        Me.Label_MyAT2.Text = "_Antriebstrommel - Stahloberfläche / nass - µD:"
        Me.Label_MyAT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyAT1
        '
        Me.Panel_MyAT1.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MyAT1.Controls.Add(Me.TextBox_MyAT1)
        Me.Panel_MyAT1.Controls.Add(Me.Label_MyAT1)
        Me.Panel_MyAT1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_MyAT1.Name = "Panel_MyAT1"
        Me.Panel_MyAT1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyAT1.TabIndex = 16
        '
        'TextBox_MyAT1
        '
        Me.TextBox_MyAT1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyAT1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyAT1.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MyAT1.MaxLength = 255
        Me.TextBox_MyAT1.Name = "TextBox_MyAT1"
        Me.TextBox_MyAT1.ShortcutsEnabled = False
        Me.TextBox_MyAT1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MyAT1.TabIndex = 17
        Me.TextBox_MyAT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyAT1
        '
        Me.Label_MyAT1.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyAT1.ForeColor = System.Drawing.Color.Black
        Me.Label_MyAT1.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyAT1.Name = "Label_MyAT1"
        Me.Label_MyAT1.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyAT1.TabIndex = 0
        Me.Label_MyAT1.Text = "_Antriebstrommel - Stahloberfläche / trocken - µD:"
        Me.Label_MyAT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MyAT
        '
        Me.Label_MyAT.AutoSize = True
        Me.Label_MyAT.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MyAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_MyAT.Location = New System.Drawing.Point(6, 6)
        Me.Label_MyAT.Name = "Label_MyAT"
        Me.Label_MyAT.Size = New System.Drawing.Size(331, 19)
        Me.Label_MyAT.TabIndex = 6
        Me.Label_MyAT.Text = "_Reibwert zwischen Gurt und Antriebstrommel"
        '
        'Panel_General
        '
        Me.Panel_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_General.Controls.Add(Me.Panel_General_16)
        Me.Panel_General.Controls.Add(Me.Panel_General_15)
        Me.Panel_General.Controls.Add(Me.Panel_General_13)
        Me.Panel_General.Controls.Add(Me.Panel_General_14)
        Me.Panel_General.Controls.Add(Me.Panel_General_11)
        Me.Panel_General.Controls.Add(Me.Panel_General_12)
        Me.Panel_General.Controls.Add(Me.Panel_General_10)
        Me.Panel_General.Controls.Add(Me.Panel_General_9)
        Me.Panel_General.Controls.Add(Me.Panel_General_8)
        Me.Panel_General.Controls.Add(Me.Panel_General_7)
        Me.Panel_General.Controls.Add(Me.Panel_General_6)
        Me.Panel_General.Controls.Add(Me.Panel_General_5)
        Me.Panel_General.Controls.Add(Me.Panel_General_4)
        Me.Panel_General.Controls.Add(Me.Panel_General_3)
        Me.Panel_General.Controls.Add(Me.Label_General)
        Me.Panel_General.Controls.Add(Me.Panel_General_2)
        Me.Panel_General.Controls.Add(Me.Panel_General_1)
        Me.Panel_General.Location = New System.Drawing.Point(2, 39)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(840, 221)
        Me.Panel_General.TabIndex = 0
        '
        'Panel_General_16
        '
        Me.Panel_General_16.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_16.Controls.Add(Me.Label_Unit_kmax)
        Me.Panel_General_16.Controls.Add(Me.TextBox_kmax)
        Me.Panel_General_16.Controls.Add(Me.Label_kmax)
        Me.Panel_General_16.Location = New System.Drawing.Point(430, 191)
        Me.Panel_General_16.Name = "Panel_General_16"
        Me.Panel_General_16.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_16.TabIndex = 19
        '
        'Label_Unit_kmax
        '
        Me.Label_Unit_kmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_kmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_kmax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_kmax.Name = "Label_Unit_kmax"
        Me.Label_Unit_kmax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_kmax.TabIndex = 2
        Me.Label_Unit_kmax.Text = "N/mm"
        Me.Label_Unit_kmax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kmax
        '
        Me.TextBox_kmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_kmax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_kmax.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_kmax.MaxLength = 255
        Me.TextBox_kmax.Name = "TextBox_kmax"
        Me.TextBox_kmax.ShortcutsEnabled = False
        Me.TextBox_kmax.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_kmax.TabIndex = 16
        Me.TextBox_kmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kmax
        '
        Me.Label_kmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_kmax.ForeColor = System.Drawing.Color.Black
        Me.Label_kmax.Location = New System.Drawing.Point(5, 2)
        Me.Label_kmax.Name = "Label_kmax"
        Me.Label_kmax.Size = New System.Drawing.Size(255, 18)
        Me.Label_kmax.TabIndex = 0
        Me.Label_kmax.Text = "_Max. zulässige breitenbezogene Zugkraft - kmax:"
        Me.Label_kmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_15
        '
        Me.Panel_General_15.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_15.Controls.Add(Me.Label_Unit_k1)
        Me.Panel_General_15.Controls.Add(Me.TextBox_k1)
        Me.Panel_General_15.Controls.Add(Me.Label_k1)
        Me.Panel_General_15.Location = New System.Drawing.Point(430, 168)
        Me.Panel_General_15.Name = "Panel_General_15"
        Me.Panel_General_15.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_15.TabIndex = 18
        '
        'Label_Unit_k1
        '
        Me.Label_Unit_k1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_k1.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_k1.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_k1.Name = "Label_Unit_k1"
        Me.Label_Unit_k1.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_k1.TabIndex = 2
        Me.Label_Unit_k1.Text = "N/mm"
        Me.Label_Unit_k1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_k1
        '
        Me.TextBox_k1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_k1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_k1.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_k1.MaxLength = 255
        Me.TextBox_k1.Name = "TextBox_k1"
        Me.TextBox_k1.ShortcutsEnabled = False
        Me.TextBox_k1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_k1.TabIndex = 15
        Me.TextBox_k1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_k1
        '
        Me.Label_k1.BackColor = System.Drawing.Color.Transparent
        Me.Label_k1.ForeColor = System.Drawing.Color.Black
        Me.Label_k1.Location = New System.Drawing.Point(5, 2)
        Me.Label_k1.Name = "Label_k1"
        Me.Label_k1.Size = New System.Drawing.Size(255, 18)
        Me.Label_k1.TabIndex = 0
        Me.Label_k1.Text = "_Breitenbez. Zugkraft bei 1% Dehnung - k1%:"
        Me.Label_k1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_13
        '
        Me.Panel_General_13.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_13.Controls.Add(Me.TextBox_myR)
        Me.Panel_General_13.Controls.Add(Me.Label_myR)
        Me.Panel_General_13.Location = New System.Drawing.Point(430, 122)
        Me.Panel_General_13.Name = "Panel_General_13"
        Me.Panel_General_13.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_13.TabIndex = 16
        '
        'TextBox_myR
        '
        Me.TextBox_myR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_myR.ForeColor = System.Drawing.Color.Black
        Me.TextBox_myR.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_myR.MaxLength = 255
        Me.TextBox_myR.Name = "TextBox_myR"
        Me.TextBox_myR.ShortcutsEnabled = False
        Me.TextBox_myR.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_myR.TabIndex = 13
        Me.TextBox_myR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_myR
        '
        Me.Label_myR.BackColor = System.Drawing.Color.Transparent
        Me.Label_myR.ForeColor = System.Drawing.Color.Black
        Me.Label_myR.Location = New System.Drawing.Point(5, 2)
        Me.Label_myR.Name = "Label_myR"
        Me.Label_myR.Size = New System.Drawing.Size(255, 18)
        Me.Label_myR.TabIndex = 0
        Me.Label_myR.Text = "_Mittlerer Reibwert für Lauf über Rollen - µR:"
        Me.Label_myR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_14
        '
        Me.Panel_General_14.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_14.Controls.Add(Me.TextBox_myStau)
        Me.Panel_General_14.Controls.Add(Me.Label_myStau)
        Me.Panel_General_14.Location = New System.Drawing.Point(430, 145)
        Me.Panel_General_14.Name = "Panel_General_14"
        Me.Panel_General_14.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_14.TabIndex = 17
        '
        'TextBox_myStau
        '
        Me.TextBox_myStau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_myStau.ForeColor = System.Drawing.Color.Black
        Me.TextBox_myStau.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_myStau.MaxLength = 255
        Me.TextBox_myStau.Name = "TextBox_myStau"
        Me.TextBox_myStau.ShortcutsEnabled = False
        Me.TextBox_myStau.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_myStau.TabIndex = 14
        Me.TextBox_myStau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_myStau
        '
        Me.Label_myStau.BackColor = System.Drawing.Color.Transparent
        Me.Label_myStau.ForeColor = System.Drawing.Color.Black
        Me.Label_myStau.Location = New System.Drawing.Point(5, 2)
        Me.Label_myStau.Name = "Label_myStau"
        Me.Label_myStau.Size = New System.Drawing.Size(255, 18)
        Me.Label_myStau.TabIndex = 0
        Me.Label_myStau.Text = "_Mittlerer Reibwert für Tragseite (bei Stau) - µSt:"
        Me.Label_myStau.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_11
        '
        Me.Panel_General_11.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_11.Controls.Add(Me.Label_Unit_HT)
        Me.Panel_General_11.Controls.Add(Me.TextBox_HT)
        Me.Panel_General_11.Controls.Add(Me.Label_HT)
        Me.Panel_General_11.Location = New System.Drawing.Point(430, 76)
        Me.Panel_General_11.Name = "Panel_General_11"
        Me.Panel_General_11.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_11.TabIndex = 14
        '
        'Label_Unit_HT
        '
        Me.Label_Unit_HT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_HT.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_HT.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_HT.Name = "Label_Unit_HT"
        Me.Label_Unit_HT.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_HT.TabIndex = 2
        Me.Label_Unit_HT.Text = "Shore A"
        Me.Label_Unit_HT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_HT
        '
        Me.TextBox_HT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_HT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_HT.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_HT.MaxLength = 255
        Me.TextBox_HT.Name = "TextBox_HT"
        Me.TextBox_HT.ShortcutsEnabled = False
        Me.TextBox_HT.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_HT.TabIndex = 11
        Me.TextBox_HT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_HT
        '
        Me.Label_HT.BackColor = System.Drawing.Color.Transparent
        Me.Label_HT.ForeColor = System.Drawing.Color.Black
        Me.Label_HT.Location = New System.Drawing.Point(5, 2)
        Me.Label_HT.Name = "Label_HT"
        Me.Label_HT.Size = New System.Drawing.Size(255, 18)
        Me.Label_HT.TabIndex = 0
        Me.Label_HT.Text = "_Härte der Tragseitenbeschichtung:"
        Me.Label_HT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_12
        '
        Me.Panel_General_12.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_12.Controls.Add(Me.TextBox_myT)
        Me.Panel_General_12.Controls.Add(Me.Label_myT)
        Me.Panel_General_12.Location = New System.Drawing.Point(430, 99)
        Me.Panel_General_12.Name = "Panel_General_12"
        Me.Panel_General_12.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_12.TabIndex = 15
        '
        'TextBox_myT
        '
        Me.TextBox_myT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_myT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_myT.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_myT.MaxLength = 255
        Me.TextBox_myT.Name = "TextBox_myT"
        Me.TextBox_myT.ShortcutsEnabled = False
        Me.TextBox_myT.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_myT.TabIndex = 12
        Me.TextBox_myT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_myT
        '
        Me.Label_myT.BackColor = System.Drawing.Color.Transparent
        Me.Label_myT.ForeColor = System.Drawing.Color.Black
        Me.Label_myT.Location = New System.Drawing.Point(5, 2)
        Me.Label_myT.Name = "Label_myT"
        Me.Label_myT.Size = New System.Drawing.Size(255, 18)
        Me.Label_myT.TabIndex = 0
        Me.Label_myT.Text = "_Mittlerer Reibwert für Lauf über Gleittisch - µT:"
        Me.Label_myT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_10
        '
        Me.Panel_General_10.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_10.Controls.Add(Me.Label_Unit_Tmax)
        Me.Panel_General_10.Controls.Add(Me.TextBox_Tmax)
        Me.Panel_General_10.Controls.Add(Me.Label_Tmax)
        Me.Panel_General_10.Location = New System.Drawing.Point(430, 53)
        Me.Panel_General_10.Name = "Panel_General_10"
        Me.Panel_General_10.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_10.TabIndex = 13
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
        Me.Panel_General_9.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_9.Controls.Add(Me.Label_Unit_Tmin)
        Me.Panel_General_9.Controls.Add(Me.TextBox_Tmin)
        Me.Panel_General_9.Controls.Add(Me.Label_Tmin)
        Me.Panel_General_9.Location = New System.Drawing.Point(430, 30)
        Me.Panel_General_9.Name = "Panel_General_9"
        Me.Panel_General_9.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_9.TabIndex = 12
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
        'Panel_General_8
        '
        Me.Panel_General_8.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_8.Controls.Add(Me.Label_Unit_d2min)
        Me.Panel_General_8.Controls.Add(Me.TextBox_d2min)
        Me.Panel_General_8.Controls.Add(Me.Label_d2min)
        Me.Panel_General_8.Location = New System.Drawing.Point(10, 191)
        Me.Panel_General_8.Name = "Panel_General_8"
        Me.Panel_General_8.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_8.TabIndex = 11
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
        Me.TextBox_d2min.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_d2min.TabIndex = 8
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
        Me.Label_d2min.Text = "Mindesttrommeldurchmesser - Rückbiegung - d2min:"
        Me.Label_d2min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_7
        '
        Me.Panel_General_7.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_7.Controls.Add(Me.Label_Unit_dmin)
        Me.Panel_General_7.Controls.Add(Me.TextBox_dmin)
        Me.Panel_General_7.Controls.Add(Me.Label_dmin)
        Me.Panel_General_7.Location = New System.Drawing.Point(10, 168)
        Me.Panel_General_7.Name = "Panel_General_7"
        Me.Panel_General_7.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_7.TabIndex = 10
        '
        'Label_Unit_dmin
        '
        Me.Label_Unit_dmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dmin.Name = "Label_Unit_dmin"
        Me.Label_Unit_dmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dmin.TabIndex = 2
        Me.Label_Unit_dmin.Text = "mm"
        Me.Label_Unit_dmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_dmin
        '
        Me.TextBox_dmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dmin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dmin.MaxLength = 255
        Me.TextBox_dmin.Name = "TextBox_dmin"
        Me.TextBox_dmin.ShortcutsEnabled = False
        Me.TextBox_dmin.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_dmin.TabIndex = 7
        Me.TextBox_dmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_dmin
        '
        Me.Label_dmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_dmin.ForeColor = System.Drawing.Color.Black
        Me.Label_dmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_dmin.Name = "Label_dmin"
        Me.Label_dmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_dmin.TabIndex = 0
        Me.Label_dmin.Text = "_Mindesttrommeldurchmesser - dmin:"
        Me.Label_dmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_6
        '
        Me.Panel_General_6.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_6.Controls.Add(Me.Label_Unit_kgm2)
        Me.Panel_General_6.Controls.Add(Me.TextBox_kgm2)
        Me.Panel_General_6.Controls.Add(Me.Label_kgm2)
        Me.Panel_General_6.Location = New System.Drawing.Point(10, 145)
        Me.Panel_General_6.Name = "Panel_General_6"
        Me.Panel_General_6.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_6.TabIndex = 9
        '
        'Label_Unit_kgm2
        '
        Me.Label_Unit_kgm2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_kgm2.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_kgm2.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_kgm2.Name = "Label_Unit_kgm2"
        Me.Label_Unit_kgm2.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_kgm2.TabIndex = 2
        Me.Label_Unit_kgm2.Text = "kg/m²"
        Me.Label_Unit_kgm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_kgm2
        '
        Me.TextBox_kgm2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_kgm2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_kgm2.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_kgm2.MaxLength = 255
        Me.TextBox_kgm2.Name = "TextBox_kgm2"
        Me.TextBox_kgm2.ShortcutsEnabled = False
        Me.TextBox_kgm2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_kgm2.TabIndex = 6
        Me.TextBox_kgm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_kgm2
        '
        Me.Label_kgm2.BackColor = System.Drawing.Color.Transparent
        Me.Label_kgm2.ForeColor = System.Drawing.Color.Black
        Me.Label_kgm2.Location = New System.Drawing.Point(5, 2)
        Me.Label_kgm2.Name = "Label_kgm2"
        Me.Label_kgm2.Size = New System.Drawing.Size(255, 18)
        Me.Label_kgm2.TabIndex = 0
        Me.Label_kgm2.Text = "_Flächenbezogene Masse - m':"
        Me.Label_kgm2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_5
        '
        Me.Panel_General_5.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_5.Controls.Add(Me.Label_Unit_t)
        Me.Panel_General_5.Controls.Add(Me.TextBox_t)
        Me.Panel_General_5.Controls.Add(Me.Label_t)
        Me.Panel_General_5.Location = New System.Drawing.Point(10, 122)
        Me.Panel_General_5.Name = "Panel_General_5"
        Me.Panel_General_5.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_5.TabIndex = 8
        '
        'Label_Unit_t
        '
        Me.Label_Unit_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_t.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_t.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_t.Name = "Label_Unit_t"
        Me.Label_Unit_t.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_t.TabIndex = 2
        Me.Label_Unit_t.Text = "mm"
        Me.Label_Unit_t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_t
        '
        Me.TextBox_t.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_t.ForeColor = System.Drawing.Color.Black
        Me.TextBox_t.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_t.MaxLength = 255
        Me.TextBox_t.Name = "TextBox_t"
        Me.TextBox_t.ShortcutsEnabled = False
        Me.TextBox_t.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_t.TabIndex = 5
        Me.TextBox_t.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_t
        '
        Me.Label_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_t.ForeColor = System.Drawing.Color.Black
        Me.Label_t.Location = New System.Drawing.Point(5, 2)
        Me.Label_t.Name = "Label_t"
        Me.Label_t.Size = New System.Drawing.Size(255, 18)
        Me.Label_t.TabIndex = 0
        Me.Label_t.Text = "_Gesamtdicke:"
        Me.Label_t.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_4
        '
        Me.Panel_General_4.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_4.Controls.Add(Me.Label_Unit_Bmax)
        Me.Panel_General_4.Controls.Add(Me.TextBox_Bmax)
        Me.Panel_General_4.Controls.Add(Me.Label_Bmax)
        Me.Panel_General_4.Location = New System.Drawing.Point(10, 99)
        Me.Panel_General_4.Name = "Panel_General_4"
        Me.Panel_General_4.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_4.TabIndex = 7
        '
        'Label_Unit_Bmax
        '
        Me.Label_Unit_Bmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Bmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Bmax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Bmax.Name = "Label_Unit_Bmax"
        Me.Label_Unit_Bmax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Bmax.TabIndex = 2
        Me.Label_Unit_Bmax.Text = "mm"
        Me.Label_Unit_Bmax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Bmax
        '
        Me.TextBox_Bmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bmax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bmax.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Bmax.MaxLength = 255
        Me.TextBox_Bmax.Name = "TextBox_Bmax"
        Me.TextBox_Bmax.ShortcutsEnabled = False
        Me.TextBox_Bmax.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Bmax.TabIndex = 4
        Me.TextBox_Bmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Bmax
        '
        Me.Label_Bmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Bmax.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bmax.Name = "Label_Bmax"
        Me.Label_Bmax.Size = New System.Drawing.Size(255, 18)
        Me.Label_Bmax.TabIndex = 0
        Me.Label_Bmax.Text = "_Produktionsbreite:"
        Me.Label_Bmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_3
        '
        Me.Panel_General_3.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_3.Controls.Add(Me.picColor)
        Me.Panel_General_3.Controls.Add(Me.Label_Combo_Color)
        Me.Panel_General_3.Controls.Add(Me.ComboBox_Color)
        Me.Panel_General_3.Controls.Add(Me.Label_Color)
        Me.Panel_General_3.Location = New System.Drawing.Point(10, 76)
        Me.Panel_General_3.Name = "Panel_General_3"
        Me.Panel_General_3.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_3.TabIndex = 6
        '
        'picColor
        '
        Me.picColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picColor.Image = Global.telrato.My.Resources.Resources.color_red_16
        Me.picColor.Location = New System.Drawing.Point(261, 5)
        Me.picColor.Name = "picColor"
        Me.picColor.Size = New System.Drawing.Size(20, 12)
        Me.picColor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picColor.TabIndex = 22
        Me.picColor.TabStop = False
        '
        'Label_Combo_Color
        '
        Me.Label_Combo_Color.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_Color.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_Color.Image = Global.telrato.My.Resources.Resources.combo_label_300x22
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
        'Label_General
        '
        Me.Label_General.AutoSize = True
        Me.Label_General.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_General.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_General.Location = New System.Drawing.Point(6, 6)
        Me.Label_General.Name = "Label_General"
        Me.Label_General.Size = New System.Drawing.Size(158, 19)
        Me.Label_General.TabIndex = 5
        Me.Label_General.Text = "_Allgemeine Angaben"
        '
        'Panel_General_2
        '
        Me.Panel_General_2.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_2.Controls.Add(Me.TextBox_Bez)
        Me.Panel_General_2.Controls.Add(Me.Label_Bez)
        Me.Panel_General_2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_General_2.Name = "Panel_General_2"
        Me.Panel_General_2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_2.TabIndex = 4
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
        Me.Panel_General_1.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_1.Controls.Add(Me.TextBox_Herst)
        Me.Panel_General_1.Controls.Add(Me.Label_Herst)
        Me.Panel_General_1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_General_1.Name = "Panel_General_1"
        Me.Panel_General_1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_1.TabIndex = 3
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
        'Panel_pzul
        '
        Me.Panel_pzul.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul4)
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul3)
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul2)
        Me.Panel_pzul.Controls.Add(Me.Panel_pzul1)
        Me.Panel_pzul.Controls.Add(Me.Label_pzul)
        Me.Panel_pzul.Location = New System.Drawing.Point(423, 262)
        Me.Panel_pzul.Name = "Panel_pzul"
        Me.Panel_pzul.Size = New System.Drawing.Size(419, 129)
        Me.Panel_pzul.TabIndex = 2
        '
        'Panel_pzul4
        '
        Me.Panel_pzul4.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_pzul4.Controls.Add(Me.Label_Unit_pzul4)
        Me.Panel_pzul4.Controls.Add(Me.TextBox_pzul4)
        Me.Panel_pzul4.Controls.Add(Me.Label_pzul4)
        Me.Panel_pzul4.Location = New System.Drawing.Point(10, 99)
        Me.Panel_pzul4.Name = "Panel_pzul4"
        Me.Panel_pzul4.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul4.TabIndex = 19
        '
        'Label_Unit_pzul4
        '
        Me.Label_Unit_pzul4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul4.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul4.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul4.Name = "Label_Unit_pzul4"
        Me.Label_Unit_pzul4.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul4.TabIndex = 4
        Me.Label_Unit_pzul4.Text = "N/mm²"
        Me.Label_Unit_pzul4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_pzul4
        '
        Me.TextBox_pzul4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_pzul4.ForeColor = System.Drawing.Color.Black
        Me.TextBox_pzul4.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_pzul4.MaxLength = 255
        Me.TextBox_pzul4.Name = "TextBox_pzul4"
        Me.TextBox_pzul4.ShortcutsEnabled = False
        Me.TextBox_pzul4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_pzul4.TabIndex = 24
        Me.TextBox_pzul4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_pzul4
        '
        Me.Label_pzul4.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul4.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul4.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul4.Name = "Label_pzul4"
        Me.Label_pzul4.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul4.TabIndex = 0
        Me.Label_pzul4.Text = "_Antriebstrommel mit Reibbelag / nass - pzul:"
        Me.Label_pzul4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_pzul3
        '
        Me.Panel_pzul3.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_pzul3.Controls.Add(Me.Label_Unit_pzul3)
        Me.Panel_pzul3.Controls.Add(Me.TextBox_pzul3)
        Me.Panel_pzul3.Controls.Add(Me.Label_pzul3)
        Me.Panel_pzul3.Location = New System.Drawing.Point(10, 76)
        Me.Panel_pzul3.Name = "Panel_pzul3"
        Me.Panel_pzul3.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul3.TabIndex = 18
        '
        'Label_Unit_pzul3
        '
        Me.Label_Unit_pzul3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul3.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul3.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul3.Name = "Label_Unit_pzul3"
        Me.Label_Unit_pzul3.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul3.TabIndex = 4
        Me.Label_Unit_pzul3.Text = "N/mm²"
        Me.Label_Unit_pzul3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_pzul3
        '
        Me.TextBox_pzul3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_pzul3.ForeColor = System.Drawing.Color.Black
        Me.TextBox_pzul3.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_pzul3.MaxLength = 255
        Me.TextBox_pzul3.Name = "TextBox_pzul3"
        Me.TextBox_pzul3.ShortcutsEnabled = False
        Me.TextBox_pzul3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_pzul3.TabIndex = 23
        Me.TextBox_pzul3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_pzul3
        '
        Me.Label_pzul3.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul3.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul3.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul3.Name = "Label_pzul3"
        Me.Label_pzul3.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul3.TabIndex = 0
        Me.Label_pzul3.Text = "__Antriebstrommel mit Reibbelag / trocken - pzul:"
        Me.Label_pzul3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_pzul2
        '
        Me.Panel_pzul2.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_pzul2.Controls.Add(Me.Label_Unit_pzul2)
        Me.Panel_pzul2.Controls.Add(Me.TextBox_pzul2)
        Me.Panel_pzul2.Controls.Add(Me.Label_pzul2)
        Me.Panel_pzul2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_pzul2.Name = "Panel_pzul2"
        Me.Panel_pzul2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul2.TabIndex = 17
        '
        'Label_Unit_pzul2
        '
        Me.Label_Unit_pzul2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul2.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul2.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul2.Name = "Label_Unit_pzul2"
        Me.Label_Unit_pzul2.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul2.TabIndex = 4
        Me.Label_Unit_pzul2.Text = "N/mm²"
        Me.Label_Unit_pzul2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_pzul2
        '
        Me.TextBox_pzul2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_pzul2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_pzul2.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_pzul2.MaxLength = 255
        Me.TextBox_pzul2.Name = "TextBox_pzul2"
        Me.TextBox_pzul2.ShortcutsEnabled = False
        Me.TextBox_pzul2.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_pzul2.TabIndex = 22
        Me.TextBox_pzul2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_pzul2
        '
        Me.Label_pzul2.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul2.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul2.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul2.Name = "Label_pzul2"
        Me.Label_pzul2.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul2.TabIndex = 0
        Me.Label_pzul2.Text = "_Antriebstrommel - Stahloberfläche / nass - pzul:"
        Me.Label_pzul2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_pzul1
        '
        Me.Panel_pzul1.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_pzul1.Controls.Add(Me.Label_Unit_pzul1)
        Me.Panel_pzul1.Controls.Add(Me.TextBox_pzul1)
        Me.Panel_pzul1.Controls.Add(Me.Label_pzul1)
        Me.Panel_pzul1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_pzul1.Name = "Panel_pzul1"
        Me.Panel_pzul1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_pzul1.TabIndex = 16
        '
        'Label_Unit_pzul1
        '
        Me.Label_Unit_pzul1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_pzul1.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_pzul1.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_pzul1.Name = "Label_Unit_pzul1"
        Me.Label_Unit_pzul1.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_pzul1.TabIndex = 3
        Me.Label_Unit_pzul1.Text = "N/mm²"
        Me.Label_Unit_pzul1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_pzul1
        '
        Me.TextBox_pzul1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_pzul1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_pzul1.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_pzul1.MaxLength = 255
        Me.TextBox_pzul1.Name = "TextBox_pzul1"
        Me.TextBox_pzul1.ShortcutsEnabled = False
        Me.TextBox_pzul1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_pzul1.TabIndex = 21
        Me.TextBox_pzul1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_pzul1
        '
        Me.Label_pzul1.BackColor = System.Drawing.Color.Transparent
        Me.Label_pzul1.ForeColor = System.Drawing.Color.Black
        Me.Label_pzul1.Location = New System.Drawing.Point(5, 2)
        Me.Label_pzul1.Name = "Label_pzul1"
        Me.Label_pzul1.Size = New System.Drawing.Size(255, 18)
        Me.Label_pzul1.TabIndex = 0
        Me.Label_pzul1.Text = "_Antriebstrommel - Stahloberfläche / trocken - pzul:"
        Me.Label_pzul1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_pzul
        '
        Me.Label_pzul.AutoSize = True
        Me.Label_pzul.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pzul.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_pzul.Location = New System.Drawing.Point(6, 6)
        Me.Label_pzul.Name = "Label_pzul"
        Me.Label_pzul.Size = New System.Drawing.Size(415, 19)
        Me.Label_pzul.TabIndex = 6
        Me.Label_pzul.Text = "_Übertragungsbeiwert zwischen Gurt und Antriebstrommel"
        '
        'Panel_Features
        '
        Me.Panel_Features.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Features.Controls.Add(Me.Panel_mechVerb)
        Me.Panel_Features.Controls.Add(Me.Panel_Stau)
        Me.Panel_Features.Controls.Add(Me.Panel_BS_R)
        Me.Panel_Features.Controls.Add(Me.Panel_mulde)
        Me.Panel_Features.Controls.Add(Me.Panel_BS_GT)
        Me.Panel_Features.Controls.Add(Me.Panel_OS)
        Me.Panel_Features.Controls.Add(Me.Panel_WK)
        Me.Panel_Features.Controls.Add(Me.Panel_PL)
        Me.Panel_Features.Controls.Add(Me.Panel_PT)
        Me.Panel_Features.Controls.Add(Me.Panel_kurve)
        Me.Panel_Features.Controls.Add(Me.Panel_antistatisch)
        Me.Panel_Features.Controls.Add(Me.Panel_oelfett)
        Me.Panel_Features.Controls.Add(Me.Panel_schwerentflammbar)
        Me.Panel_Features.Controls.Add(Me.Panel_quersteif)
        Me.Panel_Features.Controls.Add(Me.Panel_Halal)
        Me.Panel_Features.Controls.Add(Me.Panel_FDA)
        Me.Panel_Features.Controls.Add(Me.Panel_EC)
        Me.Panel_Features.Controls.Add(Me.Panel_MKS_Radius)
        Me.Panel_Features.Controls.Add(Me.Panel_MKS)
        Me.Panel_Features.Controls.Add(Me.Panel_MKR)
        Me.Panel_Features.Controls.Add(Me.Label_Features)
        Me.Panel_Features.Location = New System.Drawing.Point(2, 393)
        Me.Panel_Features.Name = "Panel_Features"
        Me.Panel_Features.Size = New System.Drawing.Size(840, 354)
        Me.Panel_Features.TabIndex = 3
        '
        'Panel_mechVerb
        '
        Me.Panel_mechVerb.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_mechVerb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_mechVerb.Controls.Add(Me.CheckBox_mechVerb)
        Me.Panel_mechVerb.Location = New System.Drawing.Point(430, 132)
        Me.Panel_mechVerb.Name = "Panel_mechVerb"
        Me.Panel_mechVerb.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mechVerb.TabIndex = 110
        '
        'CheckBox_mechVerb
        '
        Me.CheckBox_mechVerb.AutoSize = True
        Me.CheckBox_mechVerb.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_mechVerb.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_mechVerb.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_mechVerb.Name = "CheckBox_mechVerb"
        Me.CheckBox_mechVerb.Size = New System.Drawing.Size(168, 17)
        Me.CheckBox_mechVerb.TabIndex = 36
        Me.CheckBox_mechVerb.Text = "_für mech. Verbinder geeignet"
        Me.CheckBox_mechVerb.UseVisualStyleBackColor = False
        '
        'Panel_Stau
        '
        Me.Panel_Stau.BackgroundImage = Global.telrato.My.Resources.Resources.input_3x_400x68
        Me.Panel_Stau.Controls.Add(Me.RadioButton_Stau0)
        Me.Panel_Stau.Controls.Add(Me.RadioButton_Stau2)
        Me.Panel_Stau.Controls.Add(Me.RadioButton_Stau1)
        Me.Panel_Stau.Location = New System.Drawing.Point(10, 276)
        Me.Panel_Stau.Name = "Panel_Stau"
        Me.Panel_Stau.Size = New System.Drawing.Size(400, 68)
        Me.Panel_Stau.TabIndex = 109
        '
        'RadioButton_Stau0
        '
        Me.RadioButton_Stau0.AutoSize = True
        Me.RadioButton_Stau0.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Stau0.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Stau0.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_Stau0.Name = "RadioButton_Stau0"
        Me.RadioButton_Stau0.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton_Stau0.TabIndex = 2
        Me.RadioButton_Stau0.Text = "_nicht staufähig"
        Me.RadioButton_Stau0.UseVisualStyleBackColor = False
        '
        'RadioButton_Stau2
        '
        Me.RadioButton_Stau2.AutoSize = True
        Me.RadioButton_Stau2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Stau2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Stau2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_Stau2.Name = "RadioButton_Stau2"
        Me.RadioButton_Stau2.Size = New System.Drawing.Size(112, 17)
        Me.RadioButton_Stau2.TabIndex = 1
        Me.RadioButton_Stau2.Text = "_bedingt staufähig"
        Me.RadioButton_Stau2.UseVisualStyleBackColor = False
        '
        'RadioButton_Stau1
        '
        Me.RadioButton_Stau1.AutoSize = True
        Me.RadioButton_Stau1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Stau1.Checked = True
        Me.RadioButton_Stau1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Stau1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_Stau1.Name = "RadioButton_Stau1"
        Me.RadioButton_Stau1.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton_Stau1.TabIndex = 0
        Me.RadioButton_Stau1.TabStop = True
        Me.RadioButton_Stau1.Text = "_staufähig"
        Me.RadioButton_Stau1.UseVisualStyleBackColor = False
        '
        'Panel_BS_R
        '
        Me.Panel_BS_R.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_BS_R.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_BS_R.Controls.Add(Me.CheckBox_BS_R)
        Me.Panel_BS_R.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BS_R.Name = "Panel_BS_R"
        Me.Panel_BS_R.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BS_R.TabIndex = 108
        '
        'CheckBox_BS_R
        '
        Me.CheckBox_BS_R.AutoSize = True
        Me.CheckBox_BS_R.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_BS_R.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_BS_R.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_BS_R.Name = "CheckBox_BS_R"
        Me.CheckBox_BS_R.Size = New System.Drawing.Size(272, 17)
        Me.CheckBox_BS_R.TabIndex = 26
        Me.CheckBox_BS_R.Text = "_Transportgurt - Unterstützung durch Rollen möglich"
        Me.CheckBox_BS_R.UseVisualStyleBackColor = False
        '
        'Panel_mulde
        '
        Me.Panel_mulde.BackgroundImage = Global.telrato.My.Resources.Resources.input_3x_400x68
        Me.Panel_mulde.Controls.Add(Me.RadioButton_Mulde0)
        Me.Panel_mulde.Controls.Add(Me.RadioButton_Mulde2)
        Me.Panel_mulde.Controls.Add(Me.RadioButton_Mulde1)
        Me.Panel_mulde.Location = New System.Drawing.Point(10, 198)
        Me.Panel_mulde.Name = "Panel_mulde"
        Me.Panel_mulde.Size = New System.Drawing.Size(400, 68)
        Me.Panel_mulde.TabIndex = 106
        '
        'RadioButton_Mulde0
        '
        Me.RadioButton_Mulde0.AutoSize = True
        Me.RadioButton_Mulde0.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Mulde0.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Mulde0.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_Mulde0.Name = "RadioButton_Mulde0"
        Me.RadioButton_Mulde0.Size = New System.Drawing.Size(125, 17)
        Me.RadioButton_Mulde0.TabIndex = 2
        Me.RadioButton_Mulde0.Text = "_nicht muldungsfähig"
        Me.RadioButton_Mulde0.UseVisualStyleBackColor = False
        '
        'RadioButton_Mulde2
        '
        Me.RadioButton_Mulde2.AutoSize = True
        Me.RadioButton_Mulde2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Mulde2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Mulde2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_Mulde2.Name = "RadioButton_Mulde2"
        Me.RadioButton_Mulde2.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton_Mulde2.TabIndex = 1
        Me.RadioButton_Mulde2.Text = "_bedingt muldungsfähig"
        Me.RadioButton_Mulde2.UseVisualStyleBackColor = False
        '
        'RadioButton_Mulde1
        '
        Me.RadioButton_Mulde1.AutoSize = True
        Me.RadioButton_Mulde1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Mulde1.Checked = True
        Me.RadioButton_Mulde1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Mulde1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_Mulde1.Name = "RadioButton_Mulde1"
        Me.RadioButton_Mulde1.Size = New System.Drawing.Size(99, 17)
        Me.RadioButton_Mulde1.TabIndex = 0
        Me.RadioButton_Mulde1.TabStop = True
        Me.RadioButton_Mulde1.Text = "_muldungsfähig"
        Me.RadioButton_Mulde1.UseVisualStyleBackColor = False
        '
        'Panel_BS_GT
        '
        Me.Panel_BS_GT.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_BS_GT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_BS_GT.Controls.Add(Me.CheckBox_BS_GT)
        Me.Panel_BS_GT.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BS_GT.Name = "Panel_BS_GT"
        Me.Panel_BS_GT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BS_GT.TabIndex = 107
        '
        'CheckBox_BS_GT
        '
        Me.CheckBox_BS_GT.AutoSize = True
        Me.CheckBox_BS_GT.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_BS_GT.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_BS_GT.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_BS_GT.Name = "CheckBox_BS_GT"
        Me.CheckBox_BS_GT.Size = New System.Drawing.Size(285, 17)
        Me.CheckBox_BS_GT.TabIndex = 25
        Me.CheckBox_BS_GT.Text = "_Transportgurt - Unterstützung durch Gleittisch möglich"
        Me.CheckBox_BS_GT.UseVisualStyleBackColor = False
        '
        'Panel_OS
        '
        Me.Panel_OS.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_OS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_OS.Controls.Add(Me.CheckBox_OS)
        Me.Panel_OS.Location = New System.Drawing.Point(430, 99)
        Me.Panel_OS.Name = "Panel_OS"
        Me.Panel_OS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_OS.TabIndex = 33
        '
        'CheckBox_OS
        '
        Me.CheckBox_OS.AutoSize = True
        Me.CheckBox_OS.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_OS.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_OS.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_OS.Name = "CheckBox_OS"
        Me.CheckBox_OS.Size = New System.Drawing.Size(285, 17)
        Me.CheckBox_OS.TabIndex = 39
        Me.CheckBox_OS.Text = "_Tragseite des Transportgurtes mit Oberflächenstruktur"
        Me.CheckBox_OS.UseVisualStyleBackColor = False
        '
        'Panel_WK
        '
        Me.Panel_WK.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_WK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_WK.Controls.Add(Me.CheckBox_WK)
        Me.Panel_WK.Location = New System.Drawing.Point(430, 76)
        Me.Panel_WK.Name = "Panel_WK"
        Me.Panel_WK.Size = New System.Drawing.Size(400, 22)
        Me.Panel_WK.TabIndex = 32
        '
        'CheckBox_WK
        '
        Me.CheckBox_WK.AutoSize = True
        Me.CheckBox_WK.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_WK.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_WK.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_WK.Name = "CheckBox_WK"
        Me.CheckBox_WK.Size = New System.Drawing.Size(202, 17)
        Me.CheckBox_WK.TabIndex = 39
        Me.CheckBox_WK.Text = "_Wellkante auf der Tragseite möglich"
        Me.CheckBox_WK.UseVisualStyleBackColor = False
        '
        'Panel_PL
        '
        Me.Panel_PL.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_PL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_PL.Controls.Add(Me.CheckBox_PL)
        Me.Panel_PL.Location = New System.Drawing.Point(430, 53)
        Me.Panel_PL.Name = "Panel_PL"
        Me.Panel_PL.Size = New System.Drawing.Size(400, 22)
        Me.Panel_PL.TabIndex = 31
        '
        'CheckBox_PL
        '
        Me.CheckBox_PL.AutoSize = True
        Me.CheckBox_PL.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_PL.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_PL.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_PL.Name = "CheckBox_PL"
        Me.CheckBox_PL.Size = New System.Drawing.Size(182, 17)
        Me.CheckBox_PL.TabIndex = 38
        Me.CheckBox_PL.Text = "_Profile auf der Laufseite möglich"
        Me.CheckBox_PL.UseVisualStyleBackColor = False
        '
        'Panel_PT
        '
        Me.Panel_PT.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_PT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_PT.Controls.Add(Me.CheckBox_PT)
        Me.Panel_PT.Location = New System.Drawing.Point(430, 30)
        Me.Panel_PT.Name = "Panel_PT"
        Me.Panel_PT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_PT.TabIndex = 30
        '
        'CheckBox_PT
        '
        Me.CheckBox_PT.AutoSize = True
        Me.CheckBox_PT.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_PT.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_PT.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_PT.Name = "CheckBox_PT"
        Me.CheckBox_PT.Size = New System.Drawing.Size(183, 17)
        Me.CheckBox_PT.TabIndex = 37
        Me.CheckBox_PT.Text = "_Profile auf der Tragseite möglich"
        Me.CheckBox_PT.UseVisualStyleBackColor = False
        '
        'Panel_kurve
        '
        Me.Panel_kurve.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_kurve.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_kurve.Controls.Add(Me.CheckBox_kurve)
        Me.Panel_kurve.Location = New System.Drawing.Point(430, 165)
        Me.Panel_kurve.Name = "Panel_kurve"
        Me.Panel_kurve.Size = New System.Drawing.Size(400, 22)
        Me.Panel_kurve.TabIndex = 29
        '
        'CheckBox_kurve
        '
        Me.CheckBox_kurve.AutoSize = True
        Me.CheckBox_kurve.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_kurve.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_kurve.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_kurve.Name = "CheckBox_kurve"
        Me.CheckBox_kurve.Size = New System.Drawing.Size(149, 17)
        Me.CheckBox_kurve.TabIndex = 36
        Me.CheckBox_kurve.Text = "_für Kurvenband geeignet"
        Me.CheckBox_kurve.UseVisualStyleBackColor = False
        '
        'Panel_antistatisch
        '
        Me.Panel_antistatisch.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_antistatisch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_antistatisch.Controls.Add(Me.CheckBox_antistatisch)
        Me.Panel_antistatisch.Location = New System.Drawing.Point(430, 244)
        Me.Panel_antistatisch.Name = "Panel_antistatisch"
        Me.Panel_antistatisch.Size = New System.Drawing.Size(400, 22)
        Me.Panel_antistatisch.TabIndex = 28
        '
        'CheckBox_antistatisch
        '
        Me.CheckBox_antistatisch.AutoSize = True
        Me.CheckBox_antistatisch.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_antistatisch.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_antistatisch.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_antistatisch.Name = "CheckBox_antistatisch"
        Me.CheckBox_antistatisch.Size = New System.Drawing.Size(143, 17)
        Me.CheckBox_antistatisch.TabIndex = 33
        Me.CheckBox_antistatisch.Text = "_antistatisch ausgerüstet"
        Me.CheckBox_antistatisch.UseVisualStyleBackColor = False
        '
        'Panel_oelfett
        '
        Me.Panel_oelfett.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_oelfett.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_oelfett.Controls.Add(Me.CheckBox_oelfett)
        Me.Panel_oelfett.Location = New System.Drawing.Point(430, 221)
        Me.Panel_oelfett.Name = "Panel_oelfett"
        Me.Panel_oelfett.Size = New System.Drawing.Size(400, 22)
        Me.Panel_oelfett.TabIndex = 27
        '
        'CheckBox_oelfett
        '
        Me.CheckBox_oelfett.AutoSize = True
        Me.CheckBox_oelfett.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_oelfett.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_oelfett.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_oelfett.Name = "CheckBox_oelfett"
        Me.CheckBox_oelfett.Size = New System.Drawing.Size(174, 17)
        Me.CheckBox_oelfett.TabIndex = 35
        Me.CheckBox_oelfett.Text = "_gute Öl- und Fettbeständigkeit"
        Me.CheckBox_oelfett.UseVisualStyleBackColor = False
        '
        'Panel_schwerentflammbar
        '
        Me.Panel_schwerentflammbar.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_schwerentflammbar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_schwerentflammbar.Controls.Add(Me.CheckBox_schwerentflammbar)
        Me.Panel_schwerentflammbar.Location = New System.Drawing.Point(430, 198)
        Me.Panel_schwerentflammbar.Name = "Panel_schwerentflammbar"
        Me.Panel_schwerentflammbar.Size = New System.Drawing.Size(400, 22)
        Me.Panel_schwerentflammbar.TabIndex = 26
        '
        'CheckBox_schwerentflammbar
        '
        Me.CheckBox_schwerentflammbar.AutoSize = True
        Me.CheckBox_schwerentflammbar.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_schwerentflammbar.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_schwerentflammbar.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_schwerentflammbar.Name = "CheckBox_schwerentflammbar"
        Me.CheckBox_schwerentflammbar.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox_schwerentflammbar.TabIndex = 32
        Me.CheckBox_schwerentflammbar.Text = "_schwer entflammbar"
        Me.CheckBox_schwerentflammbar.UseVisualStyleBackColor = False
        '
        'Panel_quersteif
        '
        Me.Panel_quersteif.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_quersteif.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_quersteif.Controls.Add(Me.CheckBox_quersteif)
        Me.Panel_quersteif.Location = New System.Drawing.Point(10, 165)
        Me.Panel_quersteif.Name = "Panel_quersteif"
        Me.Panel_quersteif.Size = New System.Drawing.Size(400, 22)
        Me.Panel_quersteif.TabIndex = 24
        '
        'CheckBox_quersteif
        '
        Me.CheckBox_quersteif.AutoSize = True
        Me.CheckBox_quersteif.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_quersteif.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_quersteif.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_quersteif.Name = "CheckBox_quersteif"
        Me.CheckBox_quersteif.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox_quersteif.TabIndex = 31
        Me.CheckBox_quersteif.Text = "_quersteif"
        Me.CheckBox_quersteif.UseVisualStyleBackColor = False
        '
        'Panel_Halal
        '
        Me.Panel_Halal.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Halal.Controls.Add(Me.CheckBox_Halal)
        Me.Panel_Halal.Location = New System.Drawing.Point(430, 322)
        Me.Panel_Halal.Name = "Panel_Halal"
        Me.Panel_Halal.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Halal.TabIndex = 23
        '
        'CheckBox_Halal
        '
        Me.CheckBox_Halal.AutoSize = True
        Me.CheckBox_Halal.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Halal.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Halal.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Halal.Name = "CheckBox_Halal"
        Me.CheckBox_Halal.Size = New System.Drawing.Size(236, 17)
        Me.CheckBox_Halal.TabIndex = 30
        Me.CheckBox_Halal.Text = "_Lebensmitteltauglich gemäß Halal-Richtlinie"
        Me.CheckBox_Halal.UseVisualStyleBackColor = False
        '
        'Panel_FDA
        '
        Me.Panel_FDA.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FDA.Controls.Add(Me.CheckBox_FDA)
        Me.Panel_FDA.Location = New System.Drawing.Point(430, 299)
        Me.Panel_FDA.Name = "Panel_FDA"
        Me.Panel_FDA.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FDA.TabIndex = 22
        '
        'CheckBox_FDA
        '
        Me.CheckBox_FDA.AutoSize = True
        Me.CheckBox_FDA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FDA.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_FDA.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_FDA.Name = "CheckBox_FDA"
        Me.CheckBox_FDA.Size = New System.Drawing.Size(233, 17)
        Me.CheckBox_FDA.TabIndex = 29
        Me.CheckBox_FDA.Text = "_Lebensmitteltauglich gemäß FDA-Richtlinie"
        Me.CheckBox_FDA.UseVisualStyleBackColor = False
        '
        'Panel_EC
        '
        Me.Panel_EC.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_EC.Controls.Add(Me.CheckBox_EC)
        Me.Panel_EC.Location = New System.Drawing.Point(430, 276)
        Me.Panel_EC.Name = "Panel_EC"
        Me.Panel_EC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_EC.TabIndex = 21
        '
        'CheckBox_EC
        '
        Me.CheckBox_EC.AutoSize = True
        Me.CheckBox_EC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_EC.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_EC.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_EC.Name = "CheckBox_EC"
        Me.CheckBox_EC.Size = New System.Drawing.Size(389, 17)
        Me.CheckBox_EC.TabIndex = 28
        Me.CheckBox_EC.Text = "_Lebensmitteltauglich gemäß EC-Richtlinie (EU 10/2011 und EG 1935/2004)"
        Me.CheckBox_EC.UseVisualStyleBackColor = False
        '
        'Panel_MKS_Radius
        '
        Me.Panel_MKS_Radius.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MKS_Radius.Controls.Add(Me.Label_Unit_MKS_Radius)
        Me.Panel_MKS_Radius.Controls.Add(Me.TextBox_MKS_Radius)
        Me.Panel_MKS_Radius.Controls.Add(Me.Label_MKS_Radius)
        Me.Panel_MKS_Radius.Location = New System.Drawing.Point(10, 132)
        Me.Panel_MKS_Radius.Name = "Panel_MKS_Radius"
        Me.Panel_MKS_Radius.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MKS_Radius.TabIndex = 20
        '
        'Label_Unit_MKS_Radius
        '
        Me.Label_Unit_MKS_Radius.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_MKS_Radius.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_MKS_Radius.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_MKS_Radius.Name = "Label_Unit_MKS_Radius"
        Me.Label_Unit_MKS_Radius.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_MKS_Radius.TabIndex = 5
        Me.Label_Unit_MKS_Radius.Text = "mm"
        Me.Label_Unit_MKS_Radius.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_MKS_Radius
        '
        Me.TextBox_MKS_Radius.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MKS_Radius.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MKS_Radius.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MKS_Radius.MaxLength = 255
        Me.TextBox_MKS_Radius.Name = "TextBox_MKS_Radius"
        Me.TextBox_MKS_Radius.ShortcutsEnabled = False
        Me.TextBox_MKS_Radius.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MKS_Radius.TabIndex = 27
        Me.TextBox_MKS_Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MKS_Radius
        '
        Me.Label_MKS_Radius.BackColor = System.Drawing.Color.Transparent
        Me.Label_MKS_Radius.ForeColor = System.Drawing.Color.Black
        Me.Label_MKS_Radius.Location = New System.Drawing.Point(5, 2)
        Me.Label_MKS_Radius.Name = "Label_MKS_Radius"
        Me.Label_MKS_Radius.Size = New System.Drawing.Size(255, 18)
        Me.Label_MKS_Radius.TabIndex = 0
        Me.Label_MKS_Radius.Text = "minimaler Radius der stehenden Messerkante Rmin:"
        Me.Label_MKS_Radius.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MKS
        '
        Me.Panel_MKS.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MKS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_MKS.Controls.Add(Me.CheckBox_MKS)
        Me.Panel_MKS.Location = New System.Drawing.Point(10, 109)
        Me.Panel_MKS.Name = "Panel_MKS"
        Me.Panel_MKS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MKS.TabIndex = 9
        '
        'CheckBox_MKS
        '
        Me.CheckBox_MKS.AutoSize = True
        Me.CheckBox_MKS.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_MKS.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_MKS.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_MKS.Name = "CheckBox_MKS"
        Me.CheckBox_MKS.Size = New System.Drawing.Size(199, 17)
        Me.CheckBox_MKS.TabIndex = 26
        Me.CheckBox_MKS.Text = "_für stehende Messerkante geeignet"
        Me.CheckBox_MKS.UseVisualStyleBackColor = False
        '
        'Panel_MKR
        '
        Me.Panel_MKR.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_MKR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_MKR.Controls.Add(Me.CheckBox_MKR)
        Me.Panel_MKR.Location = New System.Drawing.Point(10, 86)
        Me.Panel_MKR.Name = "Panel_MKR"
        Me.Panel_MKR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MKR.TabIndex = 8
        '
        'CheckBox_MKR
        '
        Me.CheckBox_MKR.AutoSize = True
        Me.CheckBox_MKR.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_MKR.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_MKR.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_MKR.Name = "CheckBox_MKR"
        Me.CheckBox_MKR.Size = New System.Drawing.Size(192, 17)
        Me.CheckBox_MKR.TabIndex = 25
        Me.CheckBox_MKR.Text = "_für rollende Messerkante geeignet"
        Me.CheckBox_MKR.UseVisualStyleBackColor = False
        '
        'Label_Features
        '
        Me.Label_Features.AutoSize = True
        Me.Label_Features.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Features.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Features.Location = New System.Drawing.Point(6, 6)
        Me.Label_Features.Name = "Label_Features"
        Me.Label_Features.Size = New System.Drawing.Size(187, 19)
        Me.Label_Features.TabIndex = 7
        Me.Label_Features.Text = "_Besondere Eigenschaften"
        '
        'Panel_Misc
        '
        Me.Panel_Misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Misc.Controls.Add(Me.TextBox_Anno)
        Me.Panel_Misc.Controls.Add(Me.TextBox_Bem)
        Me.Panel_Misc.Controls.Add(Me.Panel_Anno)
        Me.Panel_Misc.Controls.Add(Me.Panel_Bem)
        Me.Panel_Misc.Controls.Add(Me.Label_Misc)
        Me.Panel_Misc.Location = New System.Drawing.Point(2, 749)
        Me.Panel_Misc.Name = "Panel_Misc"
        Me.Panel_Misc.Size = New System.Drawing.Size(840, 88)
        Me.Panel_Misc.TabIndex = 4
        '
        'TextBox_Anno
        '
        Me.TextBox_Anno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Anno.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Anno.Location = New System.Drawing.Point(550, 30)
        Me.TextBox_Anno.MaxLength = 500
        Me.TextBox_Anno.Multiline = True
        Me.TextBox_Anno.Name = "TextBox_Anno"
        Me.TextBox_Anno.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Anno.Size = New System.Drawing.Size(280, 50)
        Me.TextBox_Anno.TabIndex = 41
        '
        'TextBox_Bem
        '
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(130, 30)
        Me.TextBox_Bem.MaxLength = 500
        Me.TextBox_Bem.Multiline = True
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 50)
        Me.TextBox_Bem.TabIndex = 40
        '
        'Panel_Anno
        '
        Me.Panel_Anno.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Anno.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Anno.Controls.Add(Me.Label_Anno)
        Me.Panel_Anno.Location = New System.Drawing.Point(430, 30)
        Me.Panel_Anno.Name = "Panel_Anno"
        Me.Panel_Anno.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Anno.TabIndex = 9
        '
        'Label_Anno
        '
        Me.Label_Anno.BackColor = System.Drawing.Color.Transparent
        Me.Label_Anno.ForeColor = System.Drawing.Color.Black
        Me.Label_Anno.Location = New System.Drawing.Point(5, 2)
        Me.Label_Anno.Name = "Label_Anno"
        Me.Label_Anno.Size = New System.Drawing.Size(115, 18)
        Me.Label_Anno.TabIndex = 0
        Me.Label_Anno.Text = "_Notizen:"
        Me.Label_Anno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Bem
        '
        Me.Panel_Bem.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Bem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 8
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
        'Label_Misc
        '
        Me.Label_Misc.AutoSize = True
        Me.Label_Misc.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Misc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Misc.Location = New System.Drawing.Point(6, 6)
        Me.Label_Misc.Name = "Label_Misc"
        Me.Label_Misc.Size = New System.Drawing.Size(80, 19)
        Me.Label_Misc.TabIndex = 7
        Me.Label_Misc.Text = "_Sonstiges"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = Global.telrato.My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(392, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = Global.telrato.My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 839)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(883, 43)
        Me.Panel_Buttonbar.TabIndex = 4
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
        Me.btn_Accept.Image = Global.telrato.My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(270, 10)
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
        Me.Panel_Head.BackgroundImage = Global.telrato.My.Resources.Resources.head_redbar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(883, 37)
        Me.Panel_Head.TabIndex = 2
        '
        'lbl_Head
        '
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(460, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_TRANSPORTGURT-EIGENSCHAFTEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = Global.telrato.My.Resources.Resources.belt_properties_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_editor_beltdata
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(844, 885)
        Me.Controls.Add(Me.Panel_Misc)
        Me.Controls.Add(Me.Panel_Features)
        Me.Controls.Add(Me.Panel_pzul)
        Me.Controls.Add(Me.Panel_General)
        Me.Controls.Add(Me.Panel_MyAT)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_editor_beltdata"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_editor_beltdata"
        Me.Panel_MyAT.ResumeLayout(False)
        Me.Panel_MyAT.PerformLayout()
        Me.Panel_MyAT4.ResumeLayout(False)
        Me.Panel_MyAT4.PerformLayout()
        Me.Panel_MyAT3.ResumeLayout(False)
        Me.Panel_MyAT3.PerformLayout()
        Me.Panel_MyAT2.ResumeLayout(False)
        Me.Panel_MyAT2.PerformLayout()
        Me.Panel_MyAT1.ResumeLayout(False)
        Me.Panel_MyAT1.PerformLayout()
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_General.PerformLayout()
        Me.Panel_General_16.ResumeLayout(False)
        Me.Panel_General_16.PerformLayout()
        Me.Panel_General_15.ResumeLayout(False)
        Me.Panel_General_15.PerformLayout()
        Me.Panel_General_13.ResumeLayout(False)
        Me.Panel_General_13.PerformLayout()
        Me.Panel_General_14.ResumeLayout(False)
        Me.Panel_General_14.PerformLayout()
        Me.Panel_General_11.ResumeLayout(False)
        Me.Panel_General_11.PerformLayout()
        Me.Panel_General_12.ResumeLayout(False)
        Me.Panel_General_12.PerformLayout()
        Me.Panel_General_10.ResumeLayout(False)
        Me.Panel_General_10.PerformLayout()
        Me.Panel_General_9.ResumeLayout(False)
        Me.Panel_General_9.PerformLayout()
        Me.Panel_General_8.ResumeLayout(False)
        Me.Panel_General_8.PerformLayout()
        Me.Panel_General_7.ResumeLayout(False)
        Me.Panel_General_7.PerformLayout()
        Me.Panel_General_6.ResumeLayout(False)
        Me.Panel_General_6.PerformLayout()
        Me.Panel_General_5.ResumeLayout(False)
        Me.Panel_General_5.PerformLayout()
        Me.Panel_General_4.ResumeLayout(False)
        Me.Panel_General_4.PerformLayout()
        Me.Panel_General_3.ResumeLayout(False)
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_General_2.ResumeLayout(False)
        Me.Panel_General_2.PerformLayout()
        Me.Panel_General_1.ResumeLayout(False)
        Me.Panel_General_1.PerformLayout()
        Me.Panel_pzul.ResumeLayout(False)
        Me.Panel_pzul.PerformLayout()
        Me.Panel_pzul4.ResumeLayout(False)
        Me.Panel_pzul4.PerformLayout()
        Me.Panel_pzul3.ResumeLayout(False)
        Me.Panel_pzul3.PerformLayout()
        Me.Panel_pzul2.ResumeLayout(False)
        Me.Panel_pzul2.PerformLayout()
        Me.Panel_pzul1.ResumeLayout(False)
        Me.Panel_pzul1.PerformLayout()
        Me.Panel_Features.ResumeLayout(False)
        Me.Panel_Features.PerformLayout()
        Me.Panel_mechVerb.ResumeLayout(False)
        Me.Panel_mechVerb.PerformLayout()
        Me.Panel_Stau.ResumeLayout(False)
        Me.Panel_Stau.PerformLayout()
        Me.Panel_BS_R.ResumeLayout(False)
        Me.Panel_BS_R.PerformLayout()
        Me.Panel_mulde.ResumeLayout(False)
        Me.Panel_mulde.PerformLayout()
        Me.Panel_BS_GT.ResumeLayout(False)
        Me.Panel_BS_GT.PerformLayout()
        Me.Panel_OS.ResumeLayout(False)
        Me.Panel_OS.PerformLayout()
        Me.Panel_WK.ResumeLayout(False)
        Me.Panel_WK.PerformLayout()
        Me.Panel_PL.ResumeLayout(False)
        Me.Panel_PL.PerformLayout()
        Me.Panel_PT.ResumeLayout(False)
        Me.Panel_PT.PerformLayout()
        Me.Panel_kurve.ResumeLayout(False)
        Me.Panel_kurve.PerformLayout()
        Me.Panel_antistatisch.ResumeLayout(False)
        Me.Panel_antistatisch.PerformLayout()
        Me.Panel_oelfett.ResumeLayout(False)
        Me.Panel_oelfett.PerformLayout()
        Me.Panel_schwerentflammbar.ResumeLayout(False)
        Me.Panel_schwerentflammbar.PerformLayout()
        Me.Panel_quersteif.ResumeLayout(False)
        Me.Panel_quersteif.PerformLayout()
        Me.Panel_Halal.ResumeLayout(False)
        Me.Panel_Halal.PerformLayout()
        Me.Panel_FDA.ResumeLayout(False)
        Me.Panel_FDA.PerformLayout()
        Me.Panel_EC.ResumeLayout(False)
        Me.Panel_EC.PerformLayout()
        Me.Panel_MKS_Radius.ResumeLayout(False)
        Me.Panel_MKS_Radius.PerformLayout()
        Me.Panel_MKS.ResumeLayout(False)
        Me.Panel_MKS.PerformLayout()
        Me.Panel_MKR.ResumeLayout(False)
        Me.Panel_MKR.PerformLayout()
        Me.Panel_Misc.ResumeLayout(False)
        Me.Panel_Misc.PerformLayout()
        Me.Panel_Anno.ResumeLayout(False)
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
