Partial Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_beltprofil_editor))
        Me.Panel_BP = New System.Windows.Forms.Panel()
        Me.Panel_L = New System.Windows.Forms.Panel()
        Me.Label_Unit_L = New System.Windows.Forms.Label()
        Me.TextBox_L = New System.Windows.Forms.TextBox()
        Me.Label_L = New System.Windows.Forms.Label()
        Me.Panel_ProfilLength = New System.Windows.Forms.Panel()
        Me.RadioButton_P1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_P0 = New System.Windows.Forms.RadioButton()
        Me.Panel_GFX_00 = New System.Windows.Forms.Panel()
        Me.Panel_GFX_04 = New System.Windows.Forms.Panel()
        Me.Label_04_t = New System.Windows.Forms.Label()
        Me.Label_04_h = New System.Windows.Forms.Label()
        Me.Label_04_w = New System.Windows.Forms.Label()
        Me.Panel_GFX_05 = New System.Windows.Forms.Panel()
        Me.Label_05_t = New System.Windows.Forms.Label()
        Me.Label_05_h = New System.Windows.Forms.Label()
        Me.Label_05_w = New System.Windows.Forms.Label()
        Me.Panel_GFX_02 = New System.Windows.Forms.Panel()
        Me.Label_02_s = New System.Windows.Forms.Label()
        Me.Label_02_h = New System.Windows.Forms.Label()
        Me.Label_02_w = New System.Windows.Forms.Label()
        Me.Panel_GFX_03 = New System.Windows.Forms.Panel()
        Me.Label_03_t = New System.Windows.Forms.Label()
        Me.Label_03_h = New System.Windows.Forms.Label()
        Me.Label_03_w = New System.Windows.Forms.Label()
        Me.Panel_GFX_01 = New System.Windows.Forms.Panel()
        Me.Label_01_h = New System.Windows.Forms.Label()
        Me.Label_01_w = New System.Windows.Forms.Label()
        Me.Panel_GFX_06 = New System.Windows.Forms.Panel()
        Me.Label_06_h = New System.Windows.Forms.Label()
        Me.Label_06_t = New System.Windows.Forms.Label()
        Me.Label_06_p = New System.Windows.Forms.Label()
        Me.Label_06_w = New System.Windows.Forms.Label()
        Me.Panel_d2min = New System.Windows.Forms.Panel()
        Me.Label_Unit_d2min = New System.Windows.Forms.Label()
        Me.TextBox_d2min = New System.Windows.Forms.TextBox()
        Me.Label_d2min = New System.Windows.Forms.Label()
        Me.Panel_P = New System.Windows.Forms.Panel()
        Me.Label_Unit_P = New System.Windows.Forms.Label()
        Me.TextBox_P = New System.Windows.Forms.TextBox()
        Me.Label_P = New System.Windows.Forms.Label()
        Me.Panel_T = New System.Windows.Forms.Panel()
        Me.Label_Unit_T = New System.Windows.Forms.Label()
        Me.TextBox_T = New System.Windows.Forms.TextBox()
        Me.Label_T = New System.Windows.Forms.Label()
        Me.Panel_S = New System.Windows.Forms.Panel()
        Me.Label_Unit_S = New System.Windows.Forms.Label()
        Me.TextBox_S = New System.Windows.Forms.TextBox()
        Me.Label_S = New System.Windows.Forms.Label()
        Me.Panel_ProfileType = New System.Windows.Forms.Panel()
        Me.Button_Combo_ProfilType = New System.Windows.Forms.Button()
        Me.picProfileType = New System.Windows.Forms.PictureBox()
        Me.Label_Combo_ProfileType = New System.Windows.Forms.Label()
        Me.ComboBox_ProfileType = New System.Windows.Forms.ComboBox()
        Me.Label_ProfileType = New System.Windows.Forms.Label()
        Me.Panel_HT = New System.Windows.Forms.Panel()
        Me.Label_Unit_HT = New System.Windows.Forms.Label()
        Me.TextBox_HT = New System.Windows.Forms.TextBox()
        Me.Label_HT = New System.Windows.Forms.Label()
        Me.Panel_dT_min_LP = New System.Windows.Forms.Panel()
        Me.PictureBox_dT_min_LP = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_dT_min_LP = New System.Windows.Forms.Label()
        Me.TextBox_dT_min_LP = New System.Windows.Forms.TextBox()
        Me.Label_dT_min_LP = New System.Windows.Forms.Label()
        Me.Panel_amin_LP = New System.Windows.Forms.Panel()
        Me.PictureBox_amin_LP = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_amin_LP = New System.Windows.Forms.Label()
        Me.TextBox_amin_LP = New System.Windows.Forms.TextBox()
        Me.Label_amin_LP = New System.Windows.Forms.Label()
        Me.Panel_Color = New System.Windows.Forms.Panel()
        Me.Button_Combo_Color = New System.Windows.Forms.Button()
        Me.picColor = New System.Windows.Forms.PictureBox()
        Me.Label_Combo_Color = New System.Windows.Forms.Label()
        Me.ComboBox_Color = New System.Windows.Forms.ComboBox()
        Me.Label_Color = New System.Windows.Forms.Label()
        Me.Panel_LP = New System.Windows.Forms.Panel()
        Me.PictureBox_LP = New System.Windows.Forms.PictureBox()
        Me.CheckBox_LP = New System.Windows.Forms.CheckBox()
        Me.Panel_TP = New System.Windows.Forms.Panel()
        Me.PictureBox_TP = New System.Windows.Forms.PictureBox()
        Me.CheckBox_TP = New System.Windows.Forms.CheckBox()
        Me.Panel_RAmin = New System.Windows.Forms.Panel()
        Me.Label_Unit_RAmin = New System.Windows.Forms.Label()
        Me.TextBox_RAmin = New System.Windows.Forms.TextBox()
        Me.Label_RAmin = New System.Windows.Forms.Label()
        Me.Panel_H = New System.Windows.Forms.Panel()
        Me.Label_Unit_H = New System.Windows.Forms.Label()
        Me.TextBox_H = New System.Windows.Forms.TextBox()
        Me.Label_H = New System.Windows.Forms.Label()
        Me.Panel_B = New System.Windows.Forms.Panel()
        Me.Label_Unit_B = New System.Windows.Forms.Label()
        Me.TextBox_B = New System.Windows.Forms.TextBox()
        Me.Label_B = New System.Windows.Forms.Label()
        Me.Panel_Halal = New System.Windows.Forms.Panel()
        Me.CheckBox_Halal = New System.Windows.Forms.CheckBox()
        Me.Panel_FDA = New System.Windows.Forms.Panel()
        Me.CheckBox_FDA = New System.Windows.Forms.CheckBox()
        Me.Panel_EC = New System.Windows.Forms.Panel()
        Me.CheckBox_EC = New System.Windows.Forms.CheckBox()
        Me.Panel_General_10 = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmax = New System.Windows.Forms.Label()
        Me.TextBox_Tmax = New System.Windows.Forms.TextBox()
        Me.Label_Tmax = New System.Windows.Forms.Label()
        Me.Panel_General_9 = New System.Windows.Forms.Panel()
        Me.Label_Unit_Tmin = New System.Windows.Forms.Label()
        Me.TextBox_Tmin = New System.Windows.Forms.TextBox()
        Me.Label_Tmin = New System.Windows.Forms.Label()
        Me.Panel_mE = New System.Windows.Forms.Panel()
        Me.Label_Unit_mE = New System.Windows.Forms.Label()
        Me.TextBox_mE = New System.Windows.Forms.TextBox()
        Me.Label_mE = New System.Windows.Forms.Label()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Panel_amin_TP = New System.Windows.Forms.Panel()
        Me.PictureBox_amin_TP = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_amin_TP = New System.Windows.Forms.Label()
        Me.TextBox_amin_TP = New System.Windows.Forms.TextBox()
        Me.Label_amin_TP = New System.Windows.Forms.Label()
        Me.Panel_dL_min_LP = New System.Windows.Forms.Panel()
        Me.PictureBox_dL_min_LP = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_dL_min_LP = New System.Windows.Forms.Label()
        Me.TextBox_dL_min_LP = New System.Windows.Forms.TextBox()
        Me.Label_dL_min_LP = New System.Windows.Forms.Label()
        Me.Panel_dT_min_TP = New System.Windows.Forms.Panel()
        Me.PictureBox_dT_min_TP = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_dT_min_TP = New System.Windows.Forms.Label()
        Me.TextBox_dT_min_TP = New System.Windows.Forms.TextBox()
        Me.Label_dT_min_TP = New System.Windows.Forms.Label()
        Me.Panel_Abm = New System.Windows.Forms.Panel()
        Me.TextBox_Abm = New System.Windows.Forms.TextBox()
        Me.Label_Abm = New System.Windows.Forms.Label()
        Me.Panel_kgm = New System.Windows.Forms.Panel()
        Me.Label_Unit_kgm = New System.Windows.Forms.Label()
        Me.TextBox_kgm = New System.Windows.Forms.TextBox()
        Me.Label_kgm = New System.Windows.Forms.Label()
        Me.Panel_General_2 = New System.Windows.Forms.Panel()
        Me.TextBox_Bez = New System.Windows.Forms.TextBox()
        Me.Label_Bez = New System.Windows.Forms.Label()
        Me.Panel_General_1 = New System.Windows.Forms.Panel()
        Me.TextBox_Herst = New System.Windows.Forms.TextBox()
        Me.Label_Herst = New System.Windows.Forms.Label()
        Me.Label_BP = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_BP.SuspendLayout()
        Me.Panel_L.SuspendLayout()
        Me.Panel_ProfilLength.SuspendLayout()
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
        Me.Panel_HT.SuspendLayout()
        Me.Panel_dT_min_LP.SuspendLayout()
        CType(Me.PictureBox_dT_min_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_amin_LP.SuspendLayout()
        CType(Me.PictureBox_amin_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Color.SuspendLayout()
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_LP.SuspendLayout()
        CType(Me.PictureBox_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_TP.SuspendLayout()
        CType(Me.PictureBox_TP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RAmin.SuspendLayout()
        Me.Panel_H.SuspendLayout()
        Me.Panel_B.SuspendLayout()
        Me.Panel_Halal.SuspendLayout()
        Me.Panel_FDA.SuspendLayout()
        Me.Panel_EC.SuspendLayout()
        Me.Panel_General_10.SuspendLayout()
        Me.Panel_General_9.SuspendLayout()
        Me.Panel_mE.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_amin_TP.SuspendLayout()
        CType(Me.PictureBox_amin_TP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_dL_min_LP.SuspendLayout()
        CType(Me.PictureBox_dL_min_LP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_dT_min_TP.SuspendLayout()
        CType(Me.PictureBox_dT_min_TP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Abm.SuspendLayout()
        Me.Panel_kgm.SuspendLayout()
        Me.Panel_General_2.SuspendLayout()
        Me.Panel_General_1.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        'Panel_BP
        Me.Panel_BP.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BP.Controls.Add(Me.Panel_L)
        Me.Panel_BP.Controls.Add(Me.Panel_ProfilLength)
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
        Me.Panel_BP.Controls.Add(Me.Panel_HT)
        Me.Panel_BP.Controls.Add(Me.Panel_dT_min_LP)
        Me.Panel_BP.Controls.Add(Me.Panel_amin_LP)
        Me.Panel_BP.Controls.Add(Me.Panel_Color)
        Me.Panel_BP.Controls.Add(Me.Panel_LP)
        Me.Panel_BP.Controls.Add(Me.Panel_TP)
        Me.Panel_BP.Controls.Add(Me.Panel_RAmin)
        Me.Panel_BP.Controls.Add(Me.Panel_H)
        Me.Panel_BP.Controls.Add(Me.Panel_B)
        Me.Panel_BP.Controls.Add(Me.Panel_Halal)
        Me.Panel_BP.Controls.Add(Me.Panel_FDA)
        Me.Panel_BP.Controls.Add(Me.Panel_EC)
        Me.Panel_BP.Controls.Add(Me.Panel_General_10)
        Me.Panel_BP.Controls.Add(Me.Panel_General_9)
        Me.Panel_BP.Controls.Add(Me.Panel_mE)
        Me.Panel_BP.Controls.Add(Me.TextBox_Bem)
        Me.Panel_BP.Controls.Add(Me.Panel_Bem)
        Me.Panel_BP.Controls.Add(Me.Panel_amin_TP)
        Me.Panel_BP.Controls.Add(Me.Panel_dL_min_LP)
        Me.Panel_BP.Controls.Add(Me.Panel_dT_min_TP)
        Me.Panel_BP.Controls.Add(Me.Panel_Abm)
        Me.Panel_BP.Controls.Add(Me.Panel_kgm)
        Me.Panel_BP.Controls.Add(Me.Panel_General_2)
        Me.Panel_BP.Controls.Add(Me.Panel_General_1)
        Me.Panel_BP.Controls.Add(Me.Label_BP)
        Me.Panel_BP.Location = New System.Drawing.Point(2, 39)
        Me.Panel_BP.Name = "Panel_BP"
        Me.Panel_BP.Size = New System.Drawing.Size(840, 550)
        Me.Panel_BP.TabIndex = 11
        'Panel_L
        Me.Panel_L.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_L.Controls.Add(Me.Label_Unit_L)
        Me.Panel_L.Controls.Add(Me.TextBox_L)
        Me.Panel_L.Controls.Add(Me.Label_L)
        Me.Panel_L.Location = New System.Drawing.Point(10, 393)
        Me.Panel_L.Name = "Panel_L"
        Me.Panel_L.Size = New System.Drawing.Size(400, 22)
        Me.Panel_L.TabIndex = 95
        'Label_Unit_L
        Me.Label_Unit_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_L.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_L.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_L.Name = "Label_Unit_L"
        Me.Label_Unit_L.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_L.TabIndex = 2
        Me.Label_Unit_L.Text = "mm"
        Me.Label_Unit_L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_L
        Me.TextBox_L.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_L.ForeColor = System.Drawing.Color.Black
        Me.TextBox_L.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_L.MaxLength = 255
        Me.TextBox_L.Name = "TextBox_L"
        Me.TextBox_L.ShortcutsEnabled = False
        Me.TextBox_L.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_L.TabIndex = 4
        Me.TextBox_L.Text = "0"
        Me.TextBox_L.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_L
        Me.Label_L.BackColor = System.Drawing.Color.Transparent
        Me.Label_L.ForeColor = System.Drawing.Color.Black
        Me.Label_L.Location = New System.Drawing.Point(5, 2)
        Me.Label_L.Name = "Label_L"
        Me.Label_L.Size = New System.Drawing.Size(255, 18)
        Me.Label_L.TabIndex = 0
        Me.Label_L.Text = "_Profil-Länge - l:"
        Me.Label_L.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_ProfilLength
        Me.Panel_ProfilLength.BackgroundImage = Global.telrato.My.Resources.Resources.input_2x_400x45
        Me.Panel_ProfilLength.Controls.Add(Me.RadioButton_P1)
        Me.Panel_ProfilLength.Controls.Add(Me.RadioButton_P0)
        Me.Panel_ProfilLength.Location = New System.Drawing.Point(10, 347)
        Me.Panel_ProfilLength.Name = "Panel_ProfilLength"
        Me.Panel_ProfilLength.Size = New System.Drawing.Size(400, 45)
        Me.Panel_ProfilLength.TabIndex = 94
        'RadioButton_P1
        Me.RadioButton_P1.AutoSize = True
        Me.RadioButton_P1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_P1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_P1.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_P1.Name = "RadioButton_P1"
        Me.RadioButton_P1.Size = New System.Drawing.Size(365, 17)
        Me.RadioButton_P1.TabIndex = 1
        Me.RadioButton_P1.Text = "_Profil besitzt eine fest definierte Länge (z.B. aufgeschraubte Mitnehmer)"
        Me.RadioButton_P1.UseVisualStyleBackColor = False
        'RadioButton_P0
        Me.RadioButton_P0.AutoSize = True
        Me.RadioButton_P0.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_P0.Checked = True
        Me.RadioButton_P0.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_P0.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_P0.Name = "RadioButton_P0"
        Me.RadioButton_P0.Size = New System.Drawing.Size(389, 17)
        Me.RadioButton_P0.TabIndex = 0
        Me.RadioButton_P0.TabStop = True
        Me.RadioButton_P0.Text = "_Profil besitzt eine variable Länge und kann entsprechend angepasst werden"
        Me.RadioButton_P0.UseVisualStyleBackColor = False
        'Panel_GFX_00
        Me.Panel_GFX_00.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_00.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_00.Location = New System.Drawing.Point(636, 153)
        Me.Panel_GFX_00.Name = "Panel_GFX_00"
        Me.Panel_GFX_00.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_00.TabIndex = 93
        Me.Panel_GFX_00.Visible = False
        'Panel_GFX_04
        Me.Panel_GFX_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_04.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_04_140x135
        Me.Panel_GFX_04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_t)
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_h)
        Me.Panel_GFX_04.Controls.Add(Me.Label_04_w)
        Me.Panel_GFX_04.Location = New System.Drawing.Point(334, 7)
        Me.Panel_GFX_04.Name = "Panel_GFX_04"
        Me.Panel_GFX_04.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_04.TabIndex = 81
        Me.Panel_GFX_04.Visible = False
        'Label_04_t
        Me.Label_04_t.AutoSize = True
        Me.Label_04_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_t.ForeColor = System.Drawing.Color.Black
        Me.Label_04_t.Location = New System.Drawing.Point(90, 4)
        Me.Label_04_t.Name = "Label_04_t"
        Me.Label_04_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_04_t.TabIndex = 12
        Me.Label_04_t.Text = "t"
        'Label_04_h
        Me.Label_04_h.AutoSize = True
        Me.Label_04_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_h.ForeColor = System.Drawing.Color.Black
        Me.Label_04_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_04_h.Name = "Label_04_h"
        Me.Label_04_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_04_h.TabIndex = 11
        Me.Label_04_h.Text = "h"
        'Label_04_w
        Me.Label_04_w.AutoSize = True
        Me.Label_04_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_04_w.ForeColor = System.Drawing.Color.Black
        Me.Label_04_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_04_w.Name = "Label_04_w"
        Me.Label_04_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_04_w.TabIndex = 8
        Me.Label_04_w.Text = "w"
        'Panel_GFX_05
        Me.Panel_GFX_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_05.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_05_140x135
        Me.Panel_GFX_05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_t)
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_h)
        Me.Panel_GFX_05.Controls.Add(Me.Label_05_w)
        Me.Panel_GFX_05.Location = New System.Drawing.Point(497, 172)
        Me.Panel_GFX_05.Name = "Panel_GFX_05"
        Me.Panel_GFX_05.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_05.TabIndex = 81
        Me.Panel_GFX_05.Visible = False
        'Label_05_t
        Me.Label_05_t.AutoSize = True
        Me.Label_05_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_t.ForeColor = System.Drawing.Color.Black
        Me.Label_05_t.Location = New System.Drawing.Point(75, 4)
        Me.Label_05_t.Name = "Label_05_t"
        Me.Label_05_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_05_t.TabIndex = 12
        Me.Label_05_t.Text = "t"
        'Label_05_h
        Me.Label_05_h.AutoSize = True
        Me.Label_05_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_h.ForeColor = System.Drawing.Color.Black
        Me.Label_05_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_05_h.Name = "Label_05_h"
        Me.Label_05_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_05_h.TabIndex = 11
        Me.Label_05_h.Text = "h"
        'Label_05_w
        Me.Label_05_w.AutoSize = True
        Me.Label_05_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_05_w.ForeColor = System.Drawing.Color.Black
        Me.Label_05_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_05_w.Name = "Label_05_w"
        Me.Label_05_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_05_w.TabIndex = 8
        Me.Label_05_w.Text = "w"
        'Panel_GFX_02
        Me.Panel_GFX_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_02.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_02_140x135
        Me.Panel_GFX_02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_s)
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_h)
        Me.Panel_GFX_02.Controls.Add(Me.Label_02_w)
        Me.Panel_GFX_02.Location = New System.Drawing.Point(524, 7)
        Me.Panel_GFX_02.Name = "Panel_GFX_02"
        Me.Panel_GFX_02.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_02.TabIndex = 79
        Me.Panel_GFX_02.Visible = False
        'Label_02_s
        Me.Label_02_s.AutoSize = True
        Me.Label_02_s.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_s.ForeColor = System.Drawing.Color.Black
        Me.Label_02_s.Location = New System.Drawing.Point(72, 31)
        Me.Label_02_s.Name = "Label_02_s"
        Me.Label_02_s.Size = New System.Drawing.Size(12, 13)
        Me.Label_02_s.TabIndex = 12
        Me.Label_02_s.Text = "s"
        'Label_02_h
        Me.Label_02_h.AutoSize = True
        Me.Label_02_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_h.ForeColor = System.Drawing.Color.Black
        Me.Label_02_h.Location = New System.Drawing.Point(16, 76)
        Me.Label_02_h.Name = "Label_02_h"
        Me.Label_02_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_02_h.TabIndex = 11
        Me.Label_02_h.Text = "h"
        'Label_02_w
        Me.Label_02_w.AutoSize = True
        Me.Label_02_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_02_w.ForeColor = System.Drawing.Color.Black
        Me.Label_02_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_02_w.Name = "Label_02_w"
        Me.Label_02_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_02_w.TabIndex = 8
        Me.Label_02_w.Text = "w"
        'Panel_GFX_03
        Me.Panel_GFX_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_03.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_03_140x135
        Me.Panel_GFX_03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_t)
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_h)
        Me.Panel_GFX_03.Controls.Add(Me.Label_03_w)
        Me.Panel_GFX_03.Location = New System.Drawing.Point(349, 172)
        Me.Panel_GFX_03.Name = "Panel_GFX_03"
        Me.Panel_GFX_03.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_03.TabIndex = 80
        Me.Panel_GFX_03.Visible = False
        'Label_03_t
        Me.Label_03_t.AutoSize = True
        Me.Label_03_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_t.ForeColor = System.Drawing.Color.Black
        Me.Label_03_t.Location = New System.Drawing.Point(56, 5)
        Me.Label_03_t.Name = "Label_03_t"
        Me.Label_03_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_03_t.TabIndex = 12
        Me.Label_03_t.Text = "t"
        'Label_03_h
        Me.Label_03_h.AutoSize = True
        Me.Label_03_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_h.ForeColor = System.Drawing.Color.Black
        Me.Label_03_h.Location = New System.Drawing.Point(16, 60)
        Me.Label_03_h.Name = "Label_03_h"
        Me.Label_03_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_03_h.TabIndex = 11
        Me.Label_03_h.Text = "h"
        'Label_03_w
        Me.Label_03_w.AutoSize = True
        Me.Label_03_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_03_w.ForeColor = System.Drawing.Color.Black
        Me.Label_03_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_03_w.Name = "Label_03_w"
        Me.Label_03_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_03_w.TabIndex = 8
        Me.Label_03_w.Text = "w"
        'Panel_GFX_01
        Me.Panel_GFX_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_01.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_01_140x135
        Me.Panel_GFX_01.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_01.Controls.Add(Me.Label_01_h)
        Me.Panel_GFX_01.Controls.Add(Me.Label_01_w)
        Me.Panel_GFX_01.Location = New System.Drawing.Point(430, 30)
        Me.Panel_GFX_01.Name = "Panel_GFX_01"
        Me.Panel_GFX_01.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_01.TabIndex = 78
        Me.Panel_GFX_01.Visible = False
        'Label_01_h
        Me.Label_01_h.AutoSize = True
        Me.Label_01_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_01_h.ForeColor = System.Drawing.Color.Black
        Me.Label_01_h.Location = New System.Drawing.Point(5, 83)
        Me.Label_01_h.Name = "Label_01_h"
        Me.Label_01_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_01_h.TabIndex = 11
        Me.Label_01_h.Text = "h"
        'Label_01_w
        Me.Label_01_w.AutoSize = True
        Me.Label_01_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_01_w.ForeColor = System.Drawing.Color.Black
        Me.Label_01_w.Location = New System.Drawing.Point(72, 112)
        Me.Label_01_w.Name = "Label_01_w"
        Me.Label_01_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_01_w.TabIndex = 8
        Me.Label_01_w.Text = "w"
        'Panel_GFX_06
        Me.Panel_GFX_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_06.BackgroundImage = Global.telrato.My.Resources.Resources.profile_gfx_06_140x135
        Me.Panel_GFX_06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_h)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_t)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_p)
        Me.Panel_GFX_06.Controls.Add(Me.Label_06_w)
        Me.Panel_GFX_06.Location = New System.Drawing.Point(688, 30)
        Me.Panel_GFX_06.Name = "Panel_GFX_06"
        Me.Panel_GFX_06.Size = New System.Drawing.Size(142, 137)
        Me.Panel_GFX_06.TabIndex = 77
        Me.Panel_GFX_06.Visible = False
        'Label_06_h
        Me.Label_06_h.AutoSize = True
        Me.Label_06_h.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_h.ForeColor = System.Drawing.Color.Black
        Me.Label_06_h.Location = New System.Drawing.Point(8, 78)
        Me.Label_06_h.Name = "Label_06_h"
        Me.Label_06_h.Size = New System.Drawing.Size(13, 13)
        Me.Label_06_h.TabIndex = 11
        Me.Label_06_h.Text = "h"
        'Label_06_t
        Me.Label_06_t.AutoSize = True
        Me.Label_06_t.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_t.ForeColor = System.Drawing.Color.Black
        Me.Label_06_t.Location = New System.Drawing.Point(12, 36)
        Me.Label_06_t.Name = "Label_06_t"
        Me.Label_06_t.Size = New System.Drawing.Size(10, 13)
        Me.Label_06_t.TabIndex = 10
        Me.Label_06_t.Text = "t"
        'Label_06_p
        Me.Label_06_p.AutoSize = True
        Me.Label_06_p.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_p.ForeColor = System.Drawing.Color.Black
        Me.Label_06_p.Location = New System.Drawing.Point(50, 12)
        Me.Label_06_p.Name = "Label_06_p"
        Me.Label_06_p.Size = New System.Drawing.Size(13, 13)
        Me.Label_06_p.TabIndex = 9
        Me.Label_06_p.Text = "p"
        'Label_06_w
        Me.Label_06_w.AutoSize = True
        Me.Label_06_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_06_w.ForeColor = System.Drawing.Color.Black
        Me.Label_06_w.Location = New System.Drawing.Point(18, 109)
        Me.Label_06_w.Name = "Label_06_w"
        Me.Label_06_w.Size = New System.Drawing.Size(15, 13)
        Me.Label_06_w.TabIndex = 8
        Me.Label_06_w.Text = "w"
        'Panel_d2min
        Me.Panel_d2min.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_d2min.Controls.Add(Me.Label_Unit_d2min)
        Me.Panel_d2min.Controls.Add(Me.TextBox_d2min)
        Me.Panel_d2min.Controls.Add(Me.Label_d2min)
        Me.Panel_d2min.Location = New System.Drawing.Point(10, 316)
        Me.Panel_d2min.Name = "Panel_d2min"
        Me.Panel_d2min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_d2min.TabIndex = 76
        'Label_Unit_d2min
        Me.Label_Unit_d2min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_d2min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_d2min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_d2min.Name = "Label_Unit_d2min"
        Me.Label_Unit_d2min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_d2min.TabIndex = 2
        Me.Label_Unit_d2min.Text = "mm"
        Me.Label_Unit_d2min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_d2min
        Me.TextBox_d2min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_d2min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_d2min.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_d2min.MaxLength = 255
        Me.TextBox_d2min.Name = "TextBox_d2min"
        Me.TextBox_d2min.ShortcutsEnabled = False
        Me.TextBox_d2min.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_d2min.TabIndex = 4
        Me.TextBox_d2min.Text = "0"
        Me.TextBox_d2min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_d2min
        Me.Label_d2min.BackColor = System.Drawing.Color.Transparent
        Me.Label_d2min.ForeColor = System.Drawing.Color.Black
        Me.Label_d2min.Location = New System.Drawing.Point(5, 2)
        Me.Label_d2min.Name = "Label_d2min"
        Me.Label_d2min.Size = New System.Drawing.Size(255, 18)
        Me.Label_d2min.TabIndex = 0
        Me.Label_d2min.Text = "_Mindesttrommeldurchm. für Rückbiegung - d2 min:"
        Me.Label_d2min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_P
        Me.Panel_P.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_P.Controls.Add(Me.Label_Unit_P)
        Me.Panel_P.Controls.Add(Me.TextBox_P)
        Me.Panel_P.Controls.Add(Me.Label_P)
        Me.Panel_P.Location = New System.Drawing.Point(430, 270)
        Me.Panel_P.Name = "Panel_P"
        Me.Panel_P.Size = New System.Drawing.Size(400, 22)
        Me.Panel_P.TabIndex = 75
        'Label_Unit_P
        Me.Label_Unit_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_P.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_P.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_P.Name = "Label_Unit_P"
        Me.Label_Unit_P.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_P.TabIndex = 2
        Me.Label_Unit_P.Text = "mm"
        Me.Label_Unit_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_P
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
        'Label_P
        Me.Label_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_P.ForeColor = System.Drawing.Color.Black
        Me.Label_P.Location = New System.Drawing.Point(5, 2)
        Me.Label_P.Name = "Label_P"
        Me.Label_P.Size = New System.Drawing.Size(255, 18)
        Me.Label_P.TabIndex = 0
        Me.Label_P.Text = "_Amplitude / Teilung - p:"
        Me.Label_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_T
        Me.Panel_T.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_T.Controls.Add(Me.Label_Unit_T)
        Me.Panel_T.Controls.Add(Me.TextBox_T)
        Me.Panel_T.Controls.Add(Me.Label_T)
        Me.Panel_T.Location = New System.Drawing.Point(430, 247)
        Me.Panel_T.Name = "Panel_T"
        Me.Panel_T.Size = New System.Drawing.Size(400, 22)
        Me.Panel_T.TabIndex = 74
        'Label_Unit_T
        Me.Label_Unit_T.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_T.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_T.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_T.Name = "Label_Unit_T"
        Me.Label_Unit_T.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_T.TabIndex = 2
        Me.Label_Unit_T.Text = "mm"
        Me.Label_Unit_T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_T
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
        'Label_T
        Me.Label_T.BackColor = System.Drawing.Color.Transparent
        Me.Label_T.ForeColor = System.Drawing.Color.Black
        Me.Label_T.Location = New System.Drawing.Point(5, 2)
        Me.Label_T.Name = "Label_T"
        Me.Label_T.Size = New System.Drawing.Size(255, 18)
        Me.Label_T.TabIndex = 0
        Me.Label_T.Text = "_Stegdicke - t:"
        Me.Label_T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_S
        Me.Panel_S.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_S.Controls.Add(Me.Label_Unit_S)
        Me.Panel_S.Controls.Add(Me.TextBox_S)
        Me.Panel_S.Controls.Add(Me.Label_S)
        Me.Panel_S.Location = New System.Drawing.Point(430, 224)
        Me.Panel_S.Name = "Panel_S"
        Me.Panel_S.Size = New System.Drawing.Size(400, 22)
        Me.Panel_S.TabIndex = 73
        'Label_Unit_S
        Me.Label_Unit_S.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_S.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_S.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_S.Name = "Label_Unit_S"
        Me.Label_Unit_S.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_S.TabIndex = 2
        Me.Label_Unit_S.Text = "mm"
        Me.Label_Unit_S.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_S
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
        'Label_S
        Me.Label_S.BackColor = System.Drawing.Color.Transparent
        Me.Label_S.ForeColor = System.Drawing.Color.Black
        Me.Label_S.Location = New System.Drawing.Point(5, 2)
        Me.Label_S.Name = "Label_S"
        Me.Label_S.Size = New System.Drawing.Size(255, 18)
        Me.Label_S.TabIndex = 0
        Me.Label_S.Text = "_Keilbreite - s:"
        Me.Label_S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_ProfileType
        Me.Panel_ProfileType.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_ProfileType.Controls.Add(Me.Button_Combo_ProfilType)
        Me.Panel_ProfileType.Controls.Add(Me.picProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.Label_Combo_ProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.ComboBox_ProfileType)
        Me.Panel_ProfileType.Controls.Add(Me.Label_ProfileType)
        Me.Panel_ProfileType.Location = New System.Drawing.Point(10, 76)
        Me.Panel_ProfileType.Name = "Panel_ProfileType"
        Me.Panel_ProfileType.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ProfileType.TabIndex = 72
        'Button_Combo_ProfilType
        Me.Button_Combo_ProfilType.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_ProfilType.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_ProfilType.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_ProfilType.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_ProfilType.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_ProfilType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_ProfilType.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_ProfilType.Image = Global.telrato.My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_ProfilType.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_ProfilType.Name = "Button_Combo_ProfilType"
        Me.Button_Combo_ProfilType.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_ProfilType.TabIndex = 23
        Me.Button_Combo_ProfilType.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_ProfilType.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_ProfilType.UseVisualStyleBackColor = False
        'picProfileType
        Me.picProfileType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picProfileType.Image = Global.telrato.My.Resources.Resources.profile_03_16
        Me.picProfileType.Location = New System.Drawing.Point(123, 3)
        Me.picProfileType.Name = "picProfileType"
        Me.picProfileType.Size = New System.Drawing.Size(16, 16)
        Me.picProfileType.TabIndex = 22
        Me.picProfileType.TabStop = False
        'Label_Combo_ProfileType
        Me.Label_Combo_ProfileType.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_ProfileType.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_ProfileType.Image = Global.telrato.My.Resources.Resources.combo_label_300x22
        Me.Label_Combo_ProfileType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Combo_ProfileType.Location = New System.Drawing.Point(118, 0)
        Me.Label_Combo_ProfileType.Name = "Label_Combo_ProfileType"
        Me.Label_Combo_ProfileType.Size = New System.Drawing.Size(264, 22)
        Me.Label_Combo_ProfileType.TabIndex = 11
        Me.Label_Combo_ProfileType.Text = "          -"
        Me.Label_Combo_ProfileType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'ComboBox_ProfileType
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
        'Label_ProfileType
        Me.Label_ProfileType.BackColor = System.Drawing.Color.Transparent
        Me.Label_ProfileType.ForeColor = System.Drawing.Color.Black
        Me.Label_ProfileType.Location = New System.Drawing.Point(5, 2)
        Me.Label_ProfileType.Name = "Label_ProfileType"
        Me.Label_ProfileType.Size = New System.Drawing.Size(115, 18)
        Me.Label_ProfileType.TabIndex = 0
        Me.Label_ProfileType.Text = "_Typ / Ausführung:"
        Me.Label_ProfileType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_HT
        Me.Panel_HT.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_HT.Controls.Add(Me.Label_Unit_HT)
        Me.Panel_HT.Controls.Add(Me.TextBox_HT)
        Me.Panel_HT.Controls.Add(Me.Label_HT)
        Me.Panel_HT.Location = New System.Drawing.Point(430, 316)
        Me.Panel_HT.Name = "Panel_HT"
        Me.Panel_HT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_HT.TabIndex = 71
        'Label_Unit_HT
        Me.Label_Unit_HT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_HT.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_HT.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_HT.Name = "Label_Unit_HT"
        Me.Label_Unit_HT.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_HT.TabIndex = 2
        Me.Label_Unit_HT.Text = "Shore A"
        Me.Label_Unit_HT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_HT
        Me.TextBox_HT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_HT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_HT.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_HT.MaxLength = 255
        Me.TextBox_HT.Name = "TextBox_HT"
        Me.TextBox_HT.ShortcutsEnabled = False
        Me.TextBox_HT.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_HT.TabIndex = 4
        Me.TextBox_HT.Text = "0"
        Me.TextBox_HT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_HT
        Me.Label_HT.BackColor = System.Drawing.Color.Transparent
        Me.Label_HT.ForeColor = System.Drawing.Color.Black
        Me.Label_HT.Location = New System.Drawing.Point(5, 2)
        Me.Label_HT.Name = "Label_HT"
        Me.Label_HT.Size = New System.Drawing.Size(255, 18)
        Me.Label_HT.TabIndex = 0
        Me.Label_HT.Text = "_Profil-Härte (nur zur Information):"
        Me.Label_HT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_dT_min_LP
        Me.Panel_dT_min_LP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_dT_min_LP.Controls.Add(Me.PictureBox_dT_min_LP)
        Me.Panel_dT_min_LP.Controls.Add(Me.Label_Unit_dT_min_LP)
        Me.Panel_dT_min_LP.Controls.Add(Me.TextBox_dT_min_LP)
        Me.Panel_dT_min_LP.Controls.Add(Me.Label_dT_min_LP)
        Me.Panel_dT_min_LP.Location = New System.Drawing.Point(10, 270)
        Me.Panel_dT_min_LP.Name = "Panel_dT_min_LP"
        Me.Panel_dT_min_LP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dT_min_LP.TabIndex = 70
        'PictureBox_dT_min_LP
        Me.PictureBox_dT_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_dT_min_LP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_longitudinal_standard_16
        Me.PictureBox_dT_min_LP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_dT_min_LP.Name = "PictureBox_dT_min_LP"
        Me.PictureBox_dT_min_LP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_dT_min_LP.TabIndex = 31
        Me.PictureBox_dT_min_LP.TabStop = False
        'Label_Unit_dT_min_LP
        Me.Label_Unit_dT_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dT_min_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dT_min_LP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dT_min_LP.Name = "Label_Unit_dT_min_LP"
        Me.Label_Unit_dT_min_LP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dT_min_LP.TabIndex = 2
        Me.Label_Unit_dT_min_LP.Text = "mm"
        Me.Label_Unit_dT_min_LP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_dT_min_LP
        Me.TextBox_dT_min_LP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dT_min_LP.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dT_min_LP.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dT_min_LP.MaxLength = 255
        Me.TextBox_dT_min_LP.Name = "TextBox_dT_min_LP"
        Me.TextBox_dT_min_LP.ShortcutsEnabled = False
        Me.TextBox_dT_min_LP.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_dT_min_LP.TabIndex = 4
        Me.TextBox_dT_min_LP.Text = "0"
        Me.TextBox_dT_min_LP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_dT_min_LP
        Me.Label_dT_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_dT_min_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_dT_min_LP.Location = New System.Drawing.Point(5, 2)
        Me.Label_dT_min_LP.Name = "Label_dT_min_LP"
        Me.Label_dT_min_LP.Size = New System.Drawing.Size(252, 18)
        Me.Label_dT_min_LP.TabIndex = 0
        Me.Label_dT_min_LP.Text = "_Mindesttrommeldurchm. Tragseite - dT min:"
        Me.Label_dT_min_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_amin_LP
        Me.Panel_amin_LP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_amin_LP.Controls.Add(Me.PictureBox_amin_LP)
        Me.Panel_amin_LP.Controls.Add(Me.Label_Unit_amin_LP)
        Me.Panel_amin_LP.Controls.Add(Me.TextBox_amin_LP)
        Me.Panel_amin_LP.Controls.Add(Me.Label_amin_LP)
        Me.Panel_amin_LP.Location = New System.Drawing.Point(10, 247)
        Me.Panel_amin_LP.Name = "Panel_amin_LP"
        Me.Panel_amin_LP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_amin_LP.TabIndex = 69
        'PictureBox_amin_LP
        Me.PictureBox_amin_LP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_amin_LP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_longitudinal_standard_16
        Me.PictureBox_amin_LP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_amin_LP.Name = "PictureBox_amin_LP"
        Me.PictureBox_amin_LP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_amin_LP.TabIndex = 31
        Me.PictureBox_amin_LP.TabStop = False
        'Label_Unit_amin_LP
        Me.Label_Unit_amin_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_amin_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_amin_LP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_amin_LP.Name = "Label_Unit_amin_LP"
        Me.Label_Unit_amin_LP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_amin_LP.TabIndex = 2
        Me.Label_Unit_amin_LP.Text = "mm"
        Me.Label_Unit_amin_LP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_amin_LP
        Me.TextBox_amin_LP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_amin_LP.ForeColor = System.Drawing.Color.Black
        Me.TextBox_amin_LP.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_amin_LP.MaxLength = 255
        Me.TextBox_amin_LP.Name = "TextBox_amin_LP"
        Me.TextBox_amin_LP.ShortcutsEnabled = False
        Me.TextBox_amin_LP.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_amin_LP.TabIndex = 4
        Me.TextBox_amin_LP.Text = "0"
        Me.TextBox_amin_LP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_amin_LP
        Me.Label_amin_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_amin_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_amin_LP.Location = New System.Drawing.Point(5, 2)
        Me.Label_amin_LP.Name = "Label_amin_LP"
        Me.Label_amin_LP.Size = New System.Drawing.Size(252, 18)
        Me.Label_amin_LP.TabIndex = 0
        Me.Label_amin_LP.Text = "_Mindestabstand der Profile zueinander - a min"
        Me.Label_amin_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Color
        Me.Panel_Color.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Color.Controls.Add(Me.Button_Combo_Color)
        Me.Panel_Color.Controls.Add(Me.picColor)
        Me.Panel_Color.Controls.Add(Me.Label_Combo_Color)
        Me.Panel_Color.Controls.Add(Me.ComboBox_Color)
        Me.Panel_Color.Controls.Add(Me.Label_Color)
        Me.Panel_Color.Location = New System.Drawing.Point(10, 99)
        Me.Panel_Color.Name = "Panel_Color"
        Me.Panel_Color.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Color.TabIndex = 68
        'Button_Combo_Color
        Me.Button_Combo_Color.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Color.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Color.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Color.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Color.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Color.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Color.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Color.Image = Global.telrato.My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Color.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Color.Name = "Button_Combo_Color"
        Me.Button_Combo_Color.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Color.TabIndex = 24
        Me.Button_Combo_Color.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Color.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Color.UseVisualStyleBackColor = False
        'picColor
        Me.picColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.picColor.Image = Global.telrato.My.Resources.Resources.color_red_16
        Me.picColor.Location = New System.Drawing.Point(261, 5)
        Me.picColor.Name = "picColor"
        Me.picColor.Size = New System.Drawing.Size(20, 12)
        Me.picColor.TabIndex = 22
        Me.picColor.TabStop = False
        'Label_Combo_Color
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
        'ComboBox_Color
        Me.ComboBox_Color.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Color.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Color.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Color.FormattingEnabled = True
        Me.ComboBox_Color.Location = New System.Drawing.Point(258, 0)
        Me.ComboBox_Color.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_Color.Name = "ComboBox_Color"
        Me.ComboBox_Color.Size = New System.Drawing.Size(141, 21)
        Me.ComboBox_Color.TabIndex = 3
        'Label_Color
        Me.Label_Color.BackColor = System.Drawing.Color.Transparent
        Me.Label_Color.ForeColor = System.Drawing.Color.Black
        Me.Label_Color.Location = New System.Drawing.Point(5, 2)
        Me.Label_Color.Name = "Label_Color"
        Me.Label_Color.Size = New System.Drawing.Size(255, 18)
        Me.Label_Color.TabIndex = 0
        Me.Label_Color.Text = "_Farbe:"
        Me.Label_Color.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_LP
        Me.Panel_LP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_LP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_LP.Controls.Add(Me.PictureBox_LP)
        Me.Panel_LP.Controls.Add(Me.CheckBox_LP)
        Me.Panel_LP.Location = New System.Drawing.Point(10, 145)
        Me.Panel_LP.Name = "Panel_LP"
        Me.Panel_LP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LP.TabIndex = 67
        'PictureBox_LP
        Me.PictureBox_LP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_LP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_longitudinal_standard_16
        Me.PictureBox_LP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_LP.Name = "PictureBox_LP"
        Me.PictureBox_LP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_LP.TabIndex = 30
        Me.PictureBox_LP.TabStop = False
        'CheckBox_LP
        Me.CheckBox_LP.AutoSize = True
        Me.CheckBox_LP.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_LP.Location = New System.Drawing.Point(28, 4)
        Me.CheckBox_LP.Name = "CheckBox_LP"
        Me.CheckBox_LP.Size = New System.Drawing.Size(217, 17)
        Me.CheckBox_LP.TabIndex = 28
        Me.CheckBox_LP.Text = "_für Einsatz als Längsprofil geeignet (LP)"
        Me.CheckBox_LP.UseVisualStyleBackColor = False
        'Panel_TP
        Me.Panel_TP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_TP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_TP.Controls.Add(Me.PictureBox_TP)
        Me.Panel_TP.Controls.Add(Me.CheckBox_TP)
        Me.Panel_TP.Location = New System.Drawing.Point(10, 122)
        Me.Panel_TP.Name = "Panel_TP"
        Me.Panel_TP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_TP.TabIndex = 66
        'PictureBox_TP
        Me.PictureBox_TP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_TP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_transversal_standard_16
        Me.PictureBox_TP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_TP.Name = "PictureBox_TP"
        Me.PictureBox_TP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_TP.TabIndex = 29
        Me.PictureBox_TP.TabStop = False
        'CheckBox_TP
        Me.CheckBox_TP.AutoSize = True
        Me.CheckBox_TP.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_TP.Location = New System.Drawing.Point(28, 4)
        Me.CheckBox_TP.Name = "CheckBox_TP"
        Me.CheckBox_TP.Size = New System.Drawing.Size(213, 17)
        Me.CheckBox_TP.TabIndex = 28
        Me.CheckBox_TP.Text = "_für Einsatz als Querprofil geeignet (QP)"
        Me.CheckBox_TP.UseVisualStyleBackColor = False
        'Panel_RAmin
        Me.Panel_RAmin.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_RAmin.Controls.Add(Me.Label_Unit_RAmin)
        Me.Panel_RAmin.Controls.Add(Me.TextBox_RAmin)
        Me.Panel_RAmin.Controls.Add(Me.Label_RAmin)
        Me.Panel_RAmin.Location = New System.Drawing.Point(10, 178)
        Me.Panel_RAmin.Name = "Panel_RAmin"
        Me.Panel_RAmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RAmin.TabIndex = 65
        'Label_Unit_RAmin
        Me.Label_Unit_RAmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_RAmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_RAmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_RAmin.Name = "Label_Unit_RAmin"
        Me.Label_Unit_RAmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_RAmin.TabIndex = 2
        Me.Label_Unit_RAmin.Text = "mm"
        Me.Label_Unit_RAmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_RAmin
        Me.TextBox_RAmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_RAmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_RAmin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_RAmin.MaxLength = 255
        Me.TextBox_RAmin.Name = "TextBox_RAmin"
        Me.TextBox_RAmin.ShortcutsEnabled = False
        Me.TextBox_RAmin.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_RAmin.TabIndex = 4
        Me.TextBox_RAmin.Text = "0"
        Me.TextBox_RAmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_RAmin
        Me.Label_RAmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_RAmin.ForeColor = System.Drawing.Color.Black
        Me.Label_RAmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_RAmin.Name = "Label_RAmin"
        Me.Label_RAmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_RAmin.TabIndex = 0
        Me.Label_RAmin.Text = "_Mindest-Randabst. (Profil zu Gurtkante) - RA min:"
        Me.Label_RAmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_H
        Me.Panel_H.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_H.Controls.Add(Me.Label_Unit_H)
        Me.Panel_H.Controls.Add(Me.TextBox_H)
        Me.Panel_H.Controls.Add(Me.Label_H)
        Me.Panel_H.Location = New System.Drawing.Point(430, 201)
        Me.Panel_H.Name = "Panel_H"
        Me.Panel_H.Size = New System.Drawing.Size(400, 22)
        Me.Panel_H.TabIndex = 64
        'Label_Unit_H
        Me.Label_Unit_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_H.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_H.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_H.Name = "Label_Unit_H"
        Me.Label_Unit_H.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_H.TabIndex = 2
        Me.Label_Unit_H.Text = "mm"
        Me.Label_Unit_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_H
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
        'Label_H
        Me.Label_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_H.ForeColor = System.Drawing.Color.Black
        Me.Label_H.Location = New System.Drawing.Point(5, 2)
        Me.Label_H.Name = "Label_H"
        Me.Label_H.Size = New System.Drawing.Size(255, 18)
        Me.Label_H.TabIndex = 0
        Me.Label_H.Text = "_Profil-Höhe - h:"
        Me.Label_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_B
        Me.Panel_B.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_B.Controls.Add(Me.Label_Unit_B)
        Me.Panel_B.Controls.Add(Me.TextBox_B)
        Me.Panel_B.Controls.Add(Me.Label_B)
        Me.Panel_B.Location = New System.Drawing.Point(430, 178)
        Me.Panel_B.Name = "Panel_B"
        Me.Panel_B.Size = New System.Drawing.Size(400, 22)
        Me.Panel_B.TabIndex = 63
        'Label_Unit_B
        Me.Label_Unit_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_B.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_B.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_B.Name = "Label_Unit_B"
        Me.Label_Unit_B.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_B.TabIndex = 2
        Me.Label_Unit_B.Text = "mm"
        Me.Label_Unit_B.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_B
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
        'Label_B
        Me.Label_B.BackColor = System.Drawing.Color.Transparent
        Me.Label_B.ForeColor = System.Drawing.Color.Black
        Me.Label_B.Location = New System.Drawing.Point(5, 2)
        Me.Label_B.Name = "Label_B"
        Me.Label_B.Size = New System.Drawing.Size(255, 18)
        Me.Label_B.TabIndex = 0
        Me.Label_B.Text = "_Profil-Breite - w:"
        Me.Label_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Halal
        Me.Panel_Halal.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Halal.Controls.Add(Me.CheckBox_Halal)
        Me.Panel_Halal.Location = New System.Drawing.Point(10, 518)
        Me.Panel_Halal.Name = "Panel_Halal"
        Me.Panel_Halal.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Halal.TabIndex = 61
        'CheckBox_Halal
        Me.CheckBox_Halal.AutoSize = True
        Me.CheckBox_Halal.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Halal.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Halal.Name = "CheckBox_Halal"
        Me.CheckBox_Halal.Size = New System.Drawing.Size(236, 17)
        Me.CheckBox_Halal.TabIndex = 30
        Me.CheckBox_Halal.Text = "_Lebensmitteltauglich gemäß Halal-Richtlinie"
        Me.CheckBox_Halal.UseVisualStyleBackColor = False
        'Panel_FDA
        Me.Panel_FDA.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FDA.Controls.Add(Me.CheckBox_FDA)
        Me.Panel_FDA.Location = New System.Drawing.Point(10, 495)
        Me.Panel_FDA.Name = "Panel_FDA"
        Me.Panel_FDA.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FDA.TabIndex = 60
        'CheckBox_FDA
        Me.CheckBox_FDA.AutoSize = True
        Me.CheckBox_FDA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FDA.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_FDA.Name = "CheckBox_FDA"
        Me.CheckBox_FDA.Size = New System.Drawing.Size(233, 17)
        Me.CheckBox_FDA.TabIndex = 29
        Me.CheckBox_FDA.Text = "_Lebensmitteltauglich gemäß FDA-Richtlinie"
        Me.CheckBox_FDA.UseVisualStyleBackColor = False
        'Panel_EC
        Me.Panel_EC.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_EC.Controls.Add(Me.CheckBox_EC)
        Me.Panel_EC.Location = New System.Drawing.Point(10, 472)
        Me.Panel_EC.Name = "Panel_EC"
        Me.Panel_EC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_EC.TabIndex = 59
        'CheckBox_EC
        Me.CheckBox_EC.AutoSize = True
        Me.CheckBox_EC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_EC.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_EC.Name = "CheckBox_EC"
        Me.CheckBox_EC.Size = New System.Drawing.Size(226, 17)
        Me.CheckBox_EC.TabIndex = 28
        Me.CheckBox_EC.Text = "_Lebensmitteltauglich gemäß EC-Richtlinie"
        Me.CheckBox_EC.UseVisualStyleBackColor = False
        'Panel_General_10
        Me.Panel_General_10.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_10.Controls.Add(Me.Label_Unit_Tmax)
        Me.Panel_General_10.Controls.Add(Me.TextBox_Tmax)
        Me.Panel_General_10.Controls.Add(Me.Label_Tmax)
        Me.Panel_General_10.Location = New System.Drawing.Point(430, 370)
        Me.Panel_General_10.Name = "Panel_General_10"
        Me.Panel_General_10.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_10.TabIndex = 58
        'Label_Unit_Tmax
        Me.Label_Unit_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmax.Name = "Label_Unit_Tmax"
        Me.Label_Unit_Tmax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmax.TabIndex = 2
        Me.Label_Unit_Tmax.Text = "°C"
        Me.Label_Unit_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_Tmax
        Me.TextBox_Tmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmax.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Tmax.MaxLength = 255
        Me.TextBox_Tmax.Name = "TextBox_Tmax"
        Me.TextBox_Tmax.ShortcutsEnabled = False
        Me.TextBox_Tmax.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Tmax.TabIndex = 10
        Me.TextBox_Tmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Tmax
        Me.Label_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmax.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmax.Name = "Label_Tmax"
        Me.Label_Tmax.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmax.TabIndex = 0
        Me.Label_Tmax.Text = "_Maximale Betriebstemperatur - Tmax:"
        Me.Label_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_General_9
        Me.Panel_General_9.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_9.Controls.Add(Me.Label_Unit_Tmin)
        Me.Panel_General_9.Controls.Add(Me.TextBox_Tmin)
        Me.Panel_General_9.Controls.Add(Me.Label_Tmin)
        Me.Panel_General_9.Location = New System.Drawing.Point(430, 347)
        Me.Panel_General_9.Name = "Panel_General_9"
        Me.Panel_General_9.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_9.TabIndex = 57
        'Label_Unit_Tmin
        Me.Label_Unit_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmin.Name = "Label_Unit_Tmin"
        Me.Label_Unit_Tmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmin.TabIndex = 2
        Me.Label_Unit_Tmin.Text = "°C"
        Me.Label_Unit_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_Tmin
        Me.TextBox_Tmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmin.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Tmin.MaxLength = 255
        Me.TextBox_Tmin.Name = "TextBox_Tmin"
        Me.TextBox_Tmin.ShortcutsEnabled = False
        Me.TextBox_Tmin.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Tmin.TabIndex = 9
        Me.TextBox_Tmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Tmin
        Me.Label_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmin.Name = "Label_Tmin"
        Me.Label_Tmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmin.TabIndex = 0
        Me.Label_Tmin.Text = "_Minimale Betriebstemperatur - Tmin:"
        Me.Label_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_mE
        Me.Panel_mE.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_mE.Controls.Add(Me.Label_Unit_mE)
        Me.Panel_mE.Controls.Add(Me.TextBox_mE)
        Me.Panel_mE.Controls.Add(Me.Label_mE)
        Me.Panel_mE.Location = New System.Drawing.Point(10, 439)
        Me.Panel_mE.Name = "Panel_mE"
        Me.Panel_mE.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mE.TabIndex = 54
        'Label_Unit_mE
        Me.Label_Unit_mE.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mE.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mE.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mE.Name = "Label_Unit_mE"
        Me.Label_Unit_mE.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mE.TabIndex = 2
        Me.Label_Unit_mE.Text = "kg"
        Me.Label_Unit_mE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_mE
        Me.TextBox_mE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_mE.ForeColor = System.Drawing.Color.Black
        Me.TextBox_mE.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_mE.MaxLength = 255
        Me.TextBox_mE.Name = "TextBox_mE"
        Me.TextBox_mE.ShortcutsEnabled = False
        Me.TextBox_mE.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_mE.TabIndex = 4
        Me.TextBox_mE.Text = "0"
        Me.TextBox_mE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_mE
        Me.Label_mE.BackColor = System.Drawing.Color.Transparent
        Me.Label_mE.ForeColor = System.Drawing.Color.Black
        Me.Label_mE.Location = New System.Drawing.Point(5, 2)
        Me.Label_mE.Name = "Label_mE"
        Me.Label_mE.Size = New System.Drawing.Size(255, 18)
        Me.Label_mE.TabIndex = 0
        Me.Label_mE.Text = "_Profil-Einzelmasse (bei fester Länge) - mE:"
        Me.Label_mE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'TextBox_Bem
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(550, 416)
        Me.TextBox_Bem.MaxLength = 500
        Me.TextBox_Bem.Multiline = True
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 50)
        Me.TextBox_Bem.TabIndex = 25
        'Panel_Bem
        Me.Panel_Bem.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(430, 416)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 24
        'Label_Bem
        Me.Label_Bem.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bem.ForeColor = System.Drawing.Color.Black
        Me.Label_Bem.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bem.Name = "Label_Bem"
        Me.Label_Bem.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bem.TabIndex = 0
        Me.Label_Bem.Text = "_Bemerkungen:"
        Me.Label_Bem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_amin_TP
        Me.Panel_amin_TP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_amin_TP.Controls.Add(Me.PictureBox_amin_TP)
        Me.Panel_amin_TP.Controls.Add(Me.Label_Unit_amin_TP)
        Me.Panel_amin_TP.Controls.Add(Me.TextBox_amin_TP)
        Me.Panel_amin_TP.Controls.Add(Me.Label_amin_TP)
        Me.Panel_amin_TP.Location = New System.Drawing.Point(10, 201)
        Me.Panel_amin_TP.Name = "Panel_amin_TP"
        Me.Panel_amin_TP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_amin_TP.TabIndex = 23
        'PictureBox_amin_TP
        Me.PictureBox_amin_TP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_amin_TP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_transversal_standard_16
        Me.PictureBox_amin_TP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_amin_TP.Name = "PictureBox_amin_TP"
        Me.PictureBox_amin_TP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_amin_TP.TabIndex = 30
        Me.PictureBox_amin_TP.TabStop = False
        'Label_Unit_amin_TP
        Me.Label_Unit_amin_TP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_amin_TP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_amin_TP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_amin_TP.Name = "Label_Unit_amin_TP"
        Me.Label_Unit_amin_TP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_amin_TP.TabIndex = 2
        Me.Label_Unit_amin_TP.Text = "mm"
        Me.Label_Unit_amin_TP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_amin_TP
        Me.TextBox_amin_TP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_amin_TP.ForeColor = System.Drawing.Color.Black
        Me.TextBox_amin_TP.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_amin_TP.MaxLength = 255
        Me.TextBox_amin_TP.Name = "TextBox_amin_TP"
        Me.TextBox_amin_TP.ShortcutsEnabled = False
        Me.TextBox_amin_TP.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_amin_TP.TabIndex = 4
        Me.TextBox_amin_TP.Text = "0"
        Me.TextBox_amin_TP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_amin_TP
        Me.Label_amin_TP.BackColor = System.Drawing.Color.Transparent
        Me.Label_amin_TP.ForeColor = System.Drawing.Color.Black
        Me.Label_amin_TP.Location = New System.Drawing.Point(5, 2)
        Me.Label_amin_TP.Name = "Label_amin_TP"
        Me.Label_amin_TP.Size = New System.Drawing.Size(252, 18)
        Me.Label_amin_TP.TabIndex = 0
        Me.Label_amin_TP.Text = "_Mindestabstand der Profile zueinander - a min"
        Me.Label_amin_TP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_dL_min_LP
        Me.Panel_dL_min_LP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_dL_min_LP.Controls.Add(Me.PictureBox_dL_min_LP)
        Me.Panel_dL_min_LP.Controls.Add(Me.Label_Unit_dL_min_LP)
        Me.Panel_dL_min_LP.Controls.Add(Me.TextBox_dL_min_LP)
        Me.Panel_dL_min_LP.Controls.Add(Me.Label_dL_min_LP)
        Me.Panel_dL_min_LP.Location = New System.Drawing.Point(10, 293)
        Me.Panel_dL_min_LP.Name = "Panel_dL_min_LP"
        Me.Panel_dL_min_LP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dL_min_LP.TabIndex = 22
        'PictureBox_dL_min_LP
        Me.PictureBox_dL_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_dL_min_LP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_longitudinal_standard_16
        Me.PictureBox_dL_min_LP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_dL_min_LP.Name = "PictureBox_dL_min_LP"
        Me.PictureBox_dL_min_LP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_dL_min_LP.TabIndex = 31
        Me.PictureBox_dL_min_LP.TabStop = False
        'Label_Unit_dL_min_LP
        Me.Label_Unit_dL_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dL_min_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dL_min_LP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dL_min_LP.Name = "Label_Unit_dL_min_LP"
        Me.Label_Unit_dL_min_LP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dL_min_LP.TabIndex = 2
        Me.Label_Unit_dL_min_LP.Text = "mm"
        Me.Label_Unit_dL_min_LP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_dL_min_LP
        Me.TextBox_dL_min_LP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dL_min_LP.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dL_min_LP.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dL_min_LP.MaxLength = 255
        Me.TextBox_dL_min_LP.Name = "TextBox_dL_min_LP"
        Me.TextBox_dL_min_LP.ShortcutsEnabled = False
        Me.TextBox_dL_min_LP.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_dL_min_LP.TabIndex = 4
        Me.TextBox_dL_min_LP.Text = "0"
        Me.TextBox_dL_min_LP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_dL_min_LP
        Me.Label_dL_min_LP.BackColor = System.Drawing.Color.Transparent
        Me.Label_dL_min_LP.ForeColor = System.Drawing.Color.Black
        Me.Label_dL_min_LP.Location = New System.Drawing.Point(5, 2)
        Me.Label_dL_min_LP.Name = "Label_dL_min_LP"
        Me.Label_dL_min_LP.Size = New System.Drawing.Size(255, 18)
        Me.Label_dL_min_LP.TabIndex = 0
        Me.Label_dL_min_LP.Text = "_Mindesttrommeldurchmesser Laufseite - dL min:"
        Me.Label_dL_min_LP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_dT_min_TP
        Me.Panel_dT_min_TP.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_dT_min_TP.Controls.Add(Me.PictureBox_dT_min_TP)
        Me.Panel_dT_min_TP.Controls.Add(Me.Label_Unit_dT_min_TP)
        Me.Panel_dT_min_TP.Controls.Add(Me.TextBox_dT_min_TP)
        Me.Panel_dT_min_TP.Controls.Add(Me.Label_dT_min_TP)
        Me.Panel_dT_min_TP.Location = New System.Drawing.Point(10, 224)
        Me.Panel_dT_min_TP.Name = "Panel_dT_min_TP"
        Me.Panel_dT_min_TP.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dT_min_TP.TabIndex = 21
        'PictureBox_dT_min_TP
        Me.PictureBox_dT_min_TP.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_dT_min_TP.BackgroundImage = Global.telrato.My.Resources.Resources.profile_transversal_standard_16
        Me.PictureBox_dT_min_TP.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_dT_min_TP.Name = "PictureBox_dT_min_TP"
        Me.PictureBox_dT_min_TP.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_dT_min_TP.TabIndex = 30
        Me.PictureBox_dT_min_TP.TabStop = False
        'Label_Unit_dT_min_TP
        Me.Label_Unit_dT_min_TP.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dT_min_TP.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dT_min_TP.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dT_min_TP.Name = "Label_Unit_dT_min_TP"
        Me.Label_Unit_dT_min_TP.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dT_min_TP.TabIndex = 2
        Me.Label_Unit_dT_min_TP.Text = "mm"
        Me.Label_Unit_dT_min_TP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_dT_min_TP
        Me.TextBox_dT_min_TP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dT_min_TP.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dT_min_TP.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dT_min_TP.MaxLength = 255
        Me.TextBox_dT_min_TP.Name = "TextBox_dT_min_TP"
        Me.TextBox_dT_min_TP.ShortcutsEnabled = False
        Me.TextBox_dT_min_TP.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_dT_min_TP.TabIndex = 4
        Me.TextBox_dT_min_TP.Text = "0"
        Me.TextBox_dT_min_TP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_dT_min_TP
        Me.Label_dT_min_TP.BackColor = System.Drawing.Color.Transparent
        Me.Label_dT_min_TP.ForeColor = System.Drawing.Color.Black
        Me.Label_dT_min_TP.Location = New System.Drawing.Point(5, 2)
        Me.Label_dT_min_TP.Name = "Label_dT_min_TP"
        Me.Label_dT_min_TP.Size = New System.Drawing.Size(252, 18)
        Me.Label_dT_min_TP.TabIndex = 0
        Me.Label_dT_min_TP.Text = "_Mindesttrommeldurchm. Tragseite - dT min:"
        Me.Label_dT_min_TP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_Abm
        Me.Panel_Abm.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_Abm.Controls.Add(Me.TextBox_Abm)
        Me.Panel_Abm.Controls.Add(Me.Label_Abm)
        Me.Panel_Abm.Location = New System.Drawing.Point(430, 293)
        Me.Panel_Abm.Name = "Panel_Abm"
        Me.Panel_Abm.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Abm.TabIndex = 18
        'TextBox_Abm
        Me.TextBox_Abm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Abm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Abm.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Abm.MaxLength = 255
        Me.TextBox_Abm.Name = "TextBox_Abm"
        Me.TextBox_Abm.Size = New System.Drawing.Size(142, 20)
        Me.TextBox_Abm.TabIndex = 2
        'Label_Abm
        Me.Label_Abm.BackColor = System.Drawing.Color.Transparent
        Me.Label_Abm.ForeColor = System.Drawing.Color.Black
        Me.Label_Abm.Location = New System.Drawing.Point(5, 2)
        Me.Label_Abm.Name = "Label_Abm"
        Me.Label_Abm.Size = New System.Drawing.Size(255, 18)
        Me.Label_Abm.TabIndex = 0
        Me.Label_Abm.Text = "_weitere Abmessungen (nur zur Information):"
        Me.Label_Abm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_kgm
        Me.Panel_kgm.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_kgm.Controls.Add(Me.Label_Unit_kgm)
        Me.Panel_kgm.Controls.Add(Me.TextBox_kgm)
        Me.Panel_kgm.Controls.Add(Me.Label_kgm)
        Me.Panel_kgm.Location = New System.Drawing.Point(10, 416)
        Me.Panel_kgm.Name = "Panel_kgm"
        Me.Panel_kgm.Size = New System.Drawing.Size(400, 22)
        Me.Panel_kgm.TabIndex = 17
        'Label_Unit_kgm
        Me.Label_Unit_kgm.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_kgm.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_kgm.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_kgm.Name = "Label_Unit_kgm"
        Me.Label_Unit_kgm.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_kgm.TabIndex = 2
        Me.Label_Unit_kgm.Text = "kg/m"
        Me.Label_Unit_kgm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TextBox_kgm
        Me.TextBox_kgm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_kgm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_kgm.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_kgm.MaxLength = 255
        Me.TextBox_kgm.Name = "TextBox_kgm"
        Me.TextBox_kgm.ShortcutsEnabled = False
        Me.TextBox_kgm.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_kgm.TabIndex = 4
        Me.TextBox_kgm.Text = "0"
        Me.TextBox_kgm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_kgm
        Me.Label_kgm.BackColor = System.Drawing.Color.Transparent
        Me.Label_kgm.ForeColor = System.Drawing.Color.Black
        Me.Label_kgm.Location = New System.Drawing.Point(5, 2)
        Me.Label_kgm.Name = "Label_kgm"
        Me.Label_kgm.Size = New System.Drawing.Size(255, 18)
        Me.Label_kgm.TabIndex = 0
        Me.Label_kgm.Text = "_Längenbezogene Masse (bei variabler Länge) - m':"
        Me.Label_kgm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_General_2
        Me.Panel_General_2.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_2.Controls.Add(Me.TextBox_Bez)
        Me.Panel_General_2.Controls.Add(Me.Label_Bez)
        Me.Panel_General_2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_General_2.Name = "Panel_General_2"
        Me.Panel_General_2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_2.TabIndex = 10
        'TextBox_Bez
        Me.TextBox_Bez.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bez.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bez.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Bez.MaxLength = 255
        Me.TextBox_Bez.Name = "TextBox_Bez"
        Me.TextBox_Bez.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Bez.TabIndex = 2
        'Label_Bez
        Me.Label_Bez.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bez.ForeColor = System.Drawing.Color.Black
        Me.Label_Bez.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bez.Name = "Label_Bez"
        Me.Label_Bez.Size = New System.Drawing.Size(115, 18)
        Me.Label_Bez.TabIndex = 0
        Me.Label_Bez.Text = "_Bezeichnung:"
        Me.Label_Bez.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_General_1
        Me.Panel_General_1.BackgroundImage = Global.telrato.My.Resources.Resources.input_400x22
        Me.Panel_General_1.Controls.Add(Me.TextBox_Herst)
        Me.Panel_General_1.Controls.Add(Me.Label_Herst)
        Me.Panel_General_1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_General_1.Name = "Panel_General_1"
        Me.Panel_General_1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_1.TabIndex = 9
        'TextBox_Herst
        Me.TextBox_Herst.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Herst.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Herst.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Herst.MaxLength = 255
        Me.TextBox_Herst.Name = "TextBox_Herst"
        Me.TextBox_Herst.Size = New System.Drawing.Size(280, 20)
        Me.TextBox_Herst.TabIndex = 1
        'Label_Herst
        Me.Label_Herst.BackColor = System.Drawing.Color.Transparent
        Me.Label_Herst.ForeColor = System.Drawing.Color.Black
        Me.Label_Herst.Location = New System.Drawing.Point(5, 2)
        Me.Label_Herst.Name = "Label_Herst"
        Me.Label_Herst.Size = New System.Drawing.Size(115, 18)
        Me.Label_Herst.TabIndex = 0
        Me.Label_Herst.Text = "_Hersteller:"
        Me.Label_Herst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_BP
        Me.Label_BP.AutoSize = True
        Me.Label_BP.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BP.Location = New System.Drawing.Point(6, 6)
        Me.Label_BP.Name = "Label_BP"
        Me.Label_BP.Size = New System.Drawing.Size(156, 19)
        Me.Label_BP.TabIndex = 7
        Me.Label_BP.Text = "_Technische Angaben"
        'Button_Focus
        Me.Button_Focus.Location = New System.Drawing.Point(785, 644)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 13
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        'Panel_Buttonbar
        Me.Panel_Buttonbar.BackgroundImage = Global.telrato.My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 595)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(880, 43)
        Me.Panel_Buttonbar.TabIndex = 12
        'btn_Cancel
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = Global.telrato.My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(292, 10)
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
        Me.btn_Accept.Image = Global.telrato.My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(170, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        'Panel_Head
        Me.Panel_Head.BackgroundImage = Global.telrato.My.Resources.Resources.head_redbar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(880, 37)
        Me.Panel_Head.TabIndex = 4
        'lbl_Head
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(460, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_PROFIL-EIGENSCHAFTEN"
        'Panel_HeadIcon
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = Global.telrato.My.Resources.Resources.profile_tp_lp_properties_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        'frm_cbc_beltprofil_editor
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(844, 682)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_BP)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_beltprofil_editor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_beltprofil_editor"
        Me.Panel_BP.ResumeLayout(False)
        Me.Panel_BP.PerformLayout()
        Me.Panel_L.ResumeLayout(False)
        Me.Panel_L.PerformLayout()
        Me.Panel_ProfilLength.ResumeLayout(False)
        Me.Panel_ProfilLength.PerformLayout()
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
        CType(Me.picProfileType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_HT.ResumeLayout(False)
        Me.Panel_HT.PerformLayout()
        Me.Panel_dT_min_LP.ResumeLayout(False)
        Me.Panel_dT_min_LP.PerformLayout()
        CType(Me.PictureBox_dT_min_LP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_amin_LP.ResumeLayout(False)
        Me.Panel_amin_LP.PerformLayout()
        CType(Me.PictureBox_amin_LP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Color.ResumeLayout(False)
        CType(Me.picColor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_LP.ResumeLayout(False)
        Me.Panel_LP.PerformLayout()
        CType(Me.PictureBox_LP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_TP.ResumeLayout(False)
        Me.Panel_TP.PerformLayout()
        CType(Me.PictureBox_TP, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.Panel_mE.ResumeLayout(False)
        Me.Panel_mE.PerformLayout()
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_amin_TP.ResumeLayout(False)
        Me.Panel_amin_TP.PerformLayout()
        CType(Me.PictureBox_amin_TP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_dL_min_LP.ResumeLayout(False)
        Me.Panel_dL_min_LP.PerformLayout()
        CType(Me.PictureBox_dL_min_LP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_dT_min_TP.ResumeLayout(False)
        Me.Panel_dT_min_TP.PerformLayout()
        CType(Me.PictureBox_dT_min_TP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Abm.ResumeLayout(False)
        Me.Panel_Abm.PerformLayout()
        Me.Panel_kgm.ResumeLayout(False)
        Me.Panel_kgm.PerformLayout()
        Me.Panel_General_2.ResumeLayout(False)
        Me.Panel_General_2.PerformLayout()
        Me.Panel_General_1.ResumeLayout(False)
        Me.Panel_General_1.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
