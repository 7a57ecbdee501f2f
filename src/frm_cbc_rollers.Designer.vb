<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_rollers
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_rollers))
        Me.Panel_TensionDrum = New System.Windows.Forms.Panel()
        Me.Panel_RPM = New System.Windows.Forms.Panel()
        Me.Label_Result_RPM = New System.Windows.Forms.Label()
        Me.Label_Unit_RPM = New System.Windows.Forms.Label()
        Me.Label_RPM = New System.Windows.Forms.Label()
        Me.Panel_RPM_max = New System.Windows.Forms.Panel()
        Me.Label_Result_RPM_max = New System.Windows.Forms.Label()
        Me.Label_Unit_RPM_max = New System.Windows.Forms.Label()
        Me.Label_RPM_max = New System.Windows.Forms.Label()
        Me.Panel_z = New System.Windows.Forms.Panel()
        Me.Label_Unit_z = New System.Windows.Forms.Label()
        Me.TextBox_z = New System.Windows.Forms.TextBox()
        Me.Label_z = New System.Windows.Forms.Label()
        Me.Panel_Info_FDTS = New System.Windows.Forms.Panel()
        Me.PictureBox_Info_FDTS = New System.Windows.Forms.PictureBox()
        Me.Label_Info_FDTS = New System.Windows.Forms.Label()
        Me.Panel_GFX_AT_ST = New System.Windows.Forms.Panel()
        Me.Panel_mST = New System.Windows.Forms.Panel()
        Me.Label_Unit_mST = New System.Windows.Forms.Label()
        Me.TextBox_mST = New System.Windows.Forms.TextBox()
        Me.Label_mST = New System.Windows.Forms.Label()
        Me.Panel_ST_Contact = New System.Windows.Forms.Panel()
        Me.RadioButton_C2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_C1 = New System.Windows.Forms.RadioButton()
        Me.Panel_BetaST = New System.Windows.Forms.Panel()
        Me.Label_Unit_BetaST = New System.Windows.Forms.Label()
        Me.TextBox_BetaST = New System.Windows.Forms.TextBox()
        Me.Label_BetaST = New System.Windows.Forms.Label()
        Me.Panel_dST = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_dST = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_dST = New System.Windows.Forms.Label()
        Me.TextBox_dST = New System.Windows.Forms.TextBox()
        Me.Label_dST = New System.Windows.Forms.Label()
        Me.Panel_AT_ST = New System.Windows.Forms.Panel()
        Me.CheckBox_AT_ST = New System.Windows.Forms.CheckBox()
        Me.Label_TensionDrum = New System.Windows.Forms.Label()
        Me.Panel_Rollers = New System.Windows.Forms.Panel()
        Me.Panel_mR = New System.Windows.Forms.Panel()
        Me.Label_mR_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_mR = New System.Windows.Forms.Label()
        Me.Label_mR = New System.Windows.Forms.Label()
        Me.Panel_ButtonBar_Rollers = New System.Windows.Forms.Panel()
        Me.btn_Rollers_Remove = New System.Windows.Forms.Button()
        Me.btn_Rollers_Edit = New System.Windows.Forms.Button()
        Me.btn_Rollers_Add = New System.Windows.Forms.Button()
        Me.DGV_Rollers = New System.Windows.Forms.DataGridView()
        Me.Label_Rollers = New System.Windows.Forms.Label()
        Me.btn_Focus = New System.Windows.Forms.Button()
        Me.Panel_Results = New System.Windows.Forms.Panel()
        Me.Panel_GFX_RCounter = New System.Windows.Forms.Panel()
        Me.Label_RCounter = New System.Windows.Forms.Label()
        Me.Panel_mGR = New System.Windows.Forms.Panel()
        Me.Label_mGR_Result = New System.Windows.Forms.Label()
        Me.Label_Unit_mGR = New System.Windows.Forms.Label()
        Me.Label_mGR = New System.Windows.Forms.Label()
        Me.Label_Results = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picOK = New System.Windows.Forms.PictureBox()
        Me.picWarning = New System.Windows.Forms.PictureBox()
        Me.picChecked = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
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
        Me.PicOK2 = New System.Windows.Forms.PictureBox()
        Me.Panel_TensionDrum.SuspendLayout()
        Me.Panel_RPM.SuspendLayout()
        Me.Panel_RPM_max.SuspendLayout()
        Me.Panel_z.SuspendLayout()
        Me.Panel_Info_FDTS.SuspendLayout()
        CType(Me.PictureBox_Info_FDTS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_mST.SuspendLayout()
        Me.Panel_ST_Contact.SuspendLayout()
        Me.Panel_BetaST.SuspendLayout()
        Me.Panel_dST.SuspendLayout()
        CType(Me.PictureBox_Warning_dST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_AT_ST.SuspendLayout()
        Me.Panel_Rollers.SuspendLayout()
        Me.Panel_mR.SuspendLayout()
        Me.Panel_ButtonBar_Rollers.SuspendLayout()
        CType(Me.DGV_Rollers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Results.SuspendLayout()
        Me.Panel_GFX_RCounter.SuspendLayout()
        Me.Panel_mGR.SuspendLayout()
        CType(Me.picOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        CType(Me.PicOK2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_TensionDrum
        '
        Me.Panel_TensionDrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_RPM)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_RPM_max)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_z)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_Info_FDTS)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_GFX_AT_ST)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_mST)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_ST_Contact)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_BetaST)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_dST)
        Me.Panel_TensionDrum.Controls.Add(Me.Panel_AT_ST)
        Me.Panel_TensionDrum.Controls.Add(Me.Label_TensionDrum)
        Me.Panel_TensionDrum.Location = New System.Drawing.Point(2, 39)
        Me.Panel_TensionDrum.Name = "Panel_TensionDrum"
        Me.Panel_TensionDrum.Size = New System.Drawing.Size(840, 154)
        Me.Panel_TensionDrum.TabIndex = 6
        '
        'Panel_RPM
        '
        Me.Panel_RPM.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RPM.Controls.Add(Me.Label_Result_RPM)
        Me.Panel_RPM.Controls.Add(Me.Label_Unit_RPM)
        Me.Panel_RPM.Controls.Add(Me.Label_RPM)
        Me.Panel_RPM.Location = New System.Drawing.Point(430, 99)
        Me.Panel_RPM.Name = "Panel_RPM"
        Me.Panel_RPM.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RPM.TabIndex = 107
        '
        'Label_Result_RPM
        '
        Me.Label_Result_RPM.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_RPM.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_RPM.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_RPM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_RPM.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_RPM.Name = "Label_Result_RPM"
        Me.Label_Result_RPM.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_RPM.TabIndex = 3
        Me.Label_Result_RPM.Text = "0"
        Me.Label_Result_RPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_RPM
        '
        Me.Label_Unit_RPM.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_RPM.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_RPM.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_RPM.Name = "Label_Unit_RPM"
        Me.Label_Unit_RPM.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_RPM.TabIndex = 2
        Me.Label_Unit_RPM.Text = "minˉ¹"
        Me.Label_Unit_RPM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RPM
        '
        Me.Label_RPM.BackColor = System.Drawing.Color.Transparent
        Me.Label_RPM.ForeColor = System.Drawing.Color.Black
        Me.Label_RPM.Location = New System.Drawing.Point(5, 2)
        Me.Label_RPM.Name = "Label_RPM"
        Me.Label_RPM.Size = New System.Drawing.Size(255, 18)
        Me.Label_RPM.TabIndex = 0
        Me.Label_RPM.Text = "_Drehzahl der Spannrolle / -trommel - nS:"
        Me.Label_RPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_RPM_max
        '
        Me.Panel_RPM_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RPM_max.Controls.Add(Me.Label_Result_RPM_max)
        Me.Panel_RPM_max.Controls.Add(Me.Label_Unit_RPM_max)
        Me.Panel_RPM_max.Controls.Add(Me.Label_RPM_max)
        Me.Panel_RPM_max.Location = New System.Drawing.Point(430, 122)
        Me.Panel_RPM_max.Name = "Panel_RPM_max"
        Me.Panel_RPM_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RPM_max.TabIndex = 106
        '
        'Label_Result_RPM_max
        '
        Me.Label_Result_RPM_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_RPM_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_RPM_max.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_RPM_max.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_RPM_max.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_RPM_max.Name = "Label_Result_RPM_max"
        Me.Label_Result_RPM_max.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_RPM_max.TabIndex = 3
        Me.Label_Result_RPM_max.Text = "0"
        Me.Label_Result_RPM_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_RPM_max
        '
        Me.Label_Unit_RPM_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_RPM_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_RPM_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_RPM_max.Name = "Label_Unit_RPM_max"
        Me.Label_Unit_RPM_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_RPM_max.TabIndex = 2
        Me.Label_Unit_RPM_max.Text = "minˉ¹"
        Me.Label_Unit_RPM_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RPM_max
        '
        Me.Label_RPM_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_RPM_max.ForeColor = System.Drawing.Color.Black
        Me.Label_RPM_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_RPM_max.Name = "Label_RPM_max"
        Me.Label_RPM_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_RPM_max.TabIndex = 0
        Me.Label_RPM_max.Text = "max. Drehzahl der Spannrolle / -trommel - nS max:"
        Me.Label_RPM_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_z
        '
        Me.Panel_z.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_z.Controls.Add(Me.Label_Unit_z)
        Me.Panel_z.Controls.Add(Me.TextBox_z)
        Me.Panel_z.Controls.Add(Me.Label_z)
        Me.Panel_z.Location = New System.Drawing.Point(10, 122)
        Me.Panel_z.Name = "Panel_z"
        Me.Panel_z.Size = New System.Drawing.Size(400, 22)
        Me.Panel_z.TabIndex = 97
        '
        'Label_Unit_z
        '
        Me.Label_Unit_z.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_z.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_z.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_z.Name = "Label_Unit_z"
        Me.Label_Unit_z.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_z.TabIndex = 2
        Me.Label_Unit_z.Text = "mm"
        Me.Label_Unit_z.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_z
        '
        Me.TextBox_z.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_z.ForeColor = System.Drawing.Color.Black
        Me.TextBox_z.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_z.MaxLength = 255
        Me.TextBox_z.Name = "TextBox_z"
        Me.TextBox_z.ShortcutsEnabled = False
        Me.TextBox_z.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_z.TabIndex = 4
        Me.TextBox_z.Text = "0"
        Me.TextBox_z.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_z
        '
        Me.Label_z.BackColor = System.Drawing.Color.Transparent
        Me.Label_z.ForeColor = System.Drawing.Color.Black
        Me.Label_z.Location = New System.Drawing.Point(5, 2)
        Me.Label_z.Name = "Label_z"
        Me.Label_z.Size = New System.Drawing.Size(255, 18)
        Me.Label_z.TabIndex = 0
        Me.Label_z.Text = "_zusätzliche Reserve für Spannweg (optional) - z:"
        Me.Label_z.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Info_FDTS
        '
        Me.Panel_Info_FDTS.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Info_FDTS.Controls.Add(Me.PictureBox_Info_FDTS)
        Me.Panel_Info_FDTS.Controls.Add(Me.Label_Info_FDTS)
        Me.Panel_Info_FDTS.Location = New System.Drawing.Point(430, 30)
        Me.Panel_Info_FDTS.Name = "Panel_Info_FDTS"
        Me.Panel_Info_FDTS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Info_FDTS.TabIndex = 96
        '
        'PictureBox_Info_FDTS
        '
        Me.PictureBox_Info_FDTS.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Info_FDTS.Image = My.Resources.Resources.info_16
        Me.PictureBox_Info_FDTS.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox_Info_FDTS.Name = "PictureBox_Info_FDTS"
        Me.PictureBox_Info_FDTS.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Info_FDTS.TabIndex = 41
        Me.PictureBox_Info_FDTS.TabStop = False
        '
        'Label_Info_FDTS
        '
        Me.Label_Info_FDTS.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_FDTS.ForeColor = System.Drawing.Color.Black
        Me.Label_Info_FDTS.Location = New System.Drawing.Point(25, 2)
        Me.Label_Info_FDTS.Name = "Label_Info_FDTS"
        Me.Label_Info_FDTS.Size = New System.Drawing.Size(371, 18)
        Me.Label_Info_FDTS.TabIndex = 0
        Me.Label_Info_FDTS.Text = "_Spannstation ausgerüstet mit kraftabhängigem Spannsystem"
        Me.Label_Info_FDTS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_GFX_AT_ST
        '
        Me.Panel_GFX_AT_ST.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_AT_ST.BackgroundImage = My.Resources.Resources.drive_tension_drum_grey_32
        Me.Panel_GFX_AT_ST.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_AT_ST.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_AT_ST.Name = "Panel_GFX_AT_ST"
        Me.Panel_GFX_AT_ST.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_AT_ST.TabIndex = 95
        '
        'Panel_mST
        '
        Me.Panel_mST.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_mST.Controls.Add(Me.Label_Unit_mST)
        Me.Panel_mST.Controls.Add(Me.TextBox_mST)
        Me.Panel_mST.Controls.Add(Me.Label_mST)
        Me.Panel_mST.Location = New System.Drawing.Point(10, 99)
        Me.Panel_mST.Name = "Panel_mST"
        Me.Panel_mST.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mST.TabIndex = 94
        '
        'Label_Unit_mST
        '
        Me.Label_Unit_mST.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mST.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mST.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mST.Name = "Label_Unit_mST"
        Me.Label_Unit_mST.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mST.TabIndex = 2
        Me.Label_Unit_mST.Text = "kg"
        Me.Label_Unit_mST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_mST
        '
        Me.TextBox_mST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_mST.ForeColor = System.Drawing.Color.Black
        Me.TextBox_mST.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_mST.MaxLength = 255
        Me.TextBox_mST.Name = "TextBox_mST"
        Me.TextBox_mST.ShortcutsEnabled = False
        Me.TextBox_mST.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_mST.TabIndex = 4
        Me.TextBox_mST.Text = "0"
        Me.TextBox_mST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_mST
        '
        Me.Label_mST.BackColor = System.Drawing.Color.Transparent
        Me.Label_mST.ForeColor = System.Drawing.Color.Black
        Me.Label_mST.Location = New System.Drawing.Point(5, 2)
        Me.Label_mST.Name = "Label_mST"
        Me.Label_mST.Size = New System.Drawing.Size(255, 18)
        Me.Label_mST.TabIndex = 0
        Me.Label_mST.Text = "_Einzelmasse der Spanntrommel / Spannrolle - mS:"
        Me.Label_mST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ST_Contact
        '
        Me.Panel_ST_Contact.BackgroundImage = My.Resources.Resources.input_2x_400x45
        Me.Panel_ST_Contact.Controls.Add(Me.RadioButton_C2)
        Me.Panel_ST_Contact.Controls.Add(Me.RadioButton_C1)
        Me.Panel_ST_Contact.Location = New System.Drawing.Point(430, 53)
        Me.Panel_ST_Contact.Name = "Panel_ST_Contact"
        Me.Panel_ST_Contact.Size = New System.Drawing.Size(400, 45)
        Me.Panel_ST_Contact.TabIndex = 93
        '
        'RadioButton_C2
        '
        Me.RadioButton_C2.AutoSize = True
        Me.RadioButton_C2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_C2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_C2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_C2.Name = "RadioButton_C2"
        Me.RadioButton_C2.Size = New System.Drawing.Size(334, 17)
        Me.RadioButton_C2.TabIndex = 1
        Me.RadioButton_C2.Text = "_Kontakt der Spanntrommel mit der Tragseite des Transportgurtes"
        Me.RadioButton_C2.UseVisualStyleBackColor = False
        '
        'RadioButton_C1
        '
        Me.RadioButton_C1.AutoSize = True
        Me.RadioButton_C1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_C1.Checked = True
        Me.RadioButton_C1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_C1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_C1.Name = "RadioButton_C1"
        Me.RadioButton_C1.Size = New System.Drawing.Size(333, 17)
        Me.RadioButton_C1.TabIndex = 0
        Me.RadioButton_C1.TabStop = True
        Me.RadioButton_C1.Text = "_Kontakt der Spanntrommel mit der Laufseite des Transportgurtes"
        Me.RadioButton_C1.UseVisualStyleBackColor = False
        '
        'Panel_BetaST
        '
        Me.Panel_BetaST.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BetaST.Controls.Add(Me.Label_Unit_BetaST)
        Me.Panel_BetaST.Controls.Add(Me.TextBox_BetaST)
        Me.Panel_BetaST.Controls.Add(Me.Label_BetaST)
        Me.Panel_BetaST.Location = New System.Drawing.Point(10, 76)
        Me.Panel_BetaST.Name = "Panel_BetaST"
        Me.Panel_BetaST.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BetaST.TabIndex = 92
        '
        'Label_Unit_BetaST
        '
        Me.Label_Unit_BetaST.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BetaST.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BetaST.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BetaST.Name = "Label_Unit_BetaST"
        Me.Label_Unit_BetaST.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BetaST.TabIndex = 2
        Me.Label_Unit_BetaST.Text = "°"
        Me.Label_Unit_BetaST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BetaST
        '
        Me.TextBox_BetaST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BetaST.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BetaST.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BetaST.MaxLength = 255
        Me.TextBox_BetaST.Name = "TextBox_BetaST"
        Me.TextBox_BetaST.ShortcutsEnabled = False
        Me.TextBox_BetaST.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BetaST.TabIndex = 4
        Me.TextBox_BetaST.Text = "0"
        Me.TextBox_BetaST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BetaST
        '
        Me.Label_BetaST.BackColor = System.Drawing.Color.Transparent
        Me.Label_BetaST.ForeColor = System.Drawing.Color.Black
        Me.Label_BetaST.Location = New System.Drawing.Point(5, 2)
        Me.Label_BetaST.Name = "Label_BetaST"
        Me.Label_BetaST.Size = New System.Drawing.Size(255, 18)
        Me.Label_BetaST.TabIndex = 0
        Me.Label_BetaST.Text = "_Umschlingungswinkel des Transportgurtes - β:"
        Me.Label_BetaST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_dST
        '
        Me.Panel_dST.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_dST.Controls.Add(Me.PictureBox_Warning_dST)
        Me.Panel_dST.Controls.Add(Me.Label_Unit_dST)
        Me.Panel_dST.Controls.Add(Me.TextBox_dST)
        Me.Panel_dST.Controls.Add(Me.Label_dST)
        Me.Panel_dST.Location = New System.Drawing.Point(10, 53)
        Me.Panel_dST.Name = "Panel_dST"
        Me.Panel_dST.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dST.TabIndex = 91
        '
        'PictureBox_Warning_dST
        '
        Me.PictureBox_Warning_dST.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_dST.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_dST.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_dST.Name = "PictureBox_Warning_dST"
        Me.PictureBox_Warning_dST.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_dST.TabIndex = 40
        Me.PictureBox_Warning_dST.TabStop = False
        '
        'Label_Unit_dST
        '
        Me.Label_Unit_dST.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dST.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dST.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dST.Name = "Label_Unit_dST"
        Me.Label_Unit_dST.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dST.TabIndex = 2
        Me.Label_Unit_dST.Text = "mm"
        Me.Label_Unit_dST.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_dST
        '
        Me.TextBox_dST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dST.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dST.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_dST.MaxLength = 255
        Me.TextBox_dST.Name = "TextBox_dST"
        Me.TextBox_dST.ShortcutsEnabled = False
        Me.TextBox_dST.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_dST.TabIndex = 4
        Me.TextBox_dST.Text = "0"
        Me.TextBox_dST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_dST
        '
        Me.Label_dST.BackColor = System.Drawing.Color.Transparent
        Me.Label_dST.ForeColor = System.Drawing.Color.Black
        Me.Label_dST.Location = New System.Drawing.Point(5, 2)
        Me.Label_dST.Name = "Label_dST"
        Me.Label_dST.Size = New System.Drawing.Size(255, 18)
        Me.Label_dST.TabIndex = 0
        Me.Label_dST.Text = "_Durchmesser der Spanntrommel / Spannrolle - dS:"
        Me.Label_dST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_AT_ST
        '
        Me.Panel_AT_ST.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_AT_ST.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_AT_ST.Controls.Add(Me.CheckBox_AT_ST)
        Me.Panel_AT_ST.Location = New System.Drawing.Point(10, 30)
        Me.Panel_AT_ST.Name = "Panel_AT_ST"
        Me.Panel_AT_ST.Size = New System.Drawing.Size(400, 22)
        Me.Panel_AT_ST.TabIndex = 90
        '
        'CheckBox_AT_ST
        '
        Me.CheckBox_AT_ST.AutoSize = True
        Me.CheckBox_AT_ST.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_AT_ST.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_AT_ST.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_AT_ST.Name = "CheckBox_AT_ST"
        Me.CheckBox_AT_ST.Size = New System.Drawing.Size(267, 17)
        Me.CheckBox_AT_ST.TabIndex = 28
        Me.CheckBox_AT_ST.Text = "_Antriebstrommel wird als Spanntrommel verwendet"
        Me.CheckBox_AT_ST.UseVisualStyleBackColor = False
        '
        'Label_TensionDrum
        '
        Me.Label_TensionDrum.AutoSize = True
        Me.Label_TensionDrum.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TensionDrum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_TensionDrum.Location = New System.Drawing.Point(6, 6)
        Me.Label_TensionDrum.Name = "Label_TensionDrum"
        Me.Label_TensionDrum.Size = New System.Drawing.Size(298, 19)
        Me.Label_TensionDrum.TabIndex = 89
        Me.Label_TensionDrum.Text = "_Angaben zur Spanntrommel / Spannrolle"
        '
        'Panel_Rollers
        '
        Me.Panel_Rollers.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Rollers.Controls.Add(Me.Panel_mR)
        Me.Panel_Rollers.Controls.Add(Me.Panel_ButtonBar_Rollers)
        Me.Panel_Rollers.Controls.Add(Me.DGV_Rollers)
        Me.Panel_Rollers.Controls.Add(Me.Label_Rollers)
        Me.Panel_Rollers.Location = New System.Drawing.Point(2, 195)
        Me.Panel_Rollers.Name = "Panel_Rollers"
        Me.Panel_Rollers.Size = New System.Drawing.Size(840, 330)
        Me.Panel_Rollers.TabIndex = 7
        '
        'Panel_mR
        '
        Me.Panel_mR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_mR.Controls.Add(Me.Label_mR_Result)
        Me.Panel_mR.Controls.Add(Me.Label_Unit_mR)
        Me.Panel_mR.Controls.Add(Me.Label_mR)
        Me.Panel_mR.Location = New System.Drawing.Point(10, 298)
        Me.Panel_mR.Name = "Panel_mR"
        Me.Panel_mR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mR.TabIndex = 93
        '
        'Label_mR_Result
        '
        Me.Label_mR_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_mR_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_mR_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_mR_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_mR_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_mR_Result.Name = "Label_mR_Result"
        Me.Label_mR_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_mR_Result.TabIndex = 3
        Me.Label_mR_Result.Text = "0"
        Me.Label_mR_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_mR
        '
        Me.Label_Unit_mR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mR.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mR.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mR.Name = "Label_Unit_mR"
        Me.Label_Unit_mR.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mR.TabIndex = 2
        Me.Label_Unit_mR.Text = "kg"
        Me.Label_Unit_mR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mR
        '
        Me.Label_mR.BackColor = System.Drawing.Color.Transparent
        Me.Label_mR.ForeColor = System.Drawing.Color.Black
        Me.Label_mR.Location = New System.Drawing.Point(5, 2)
        Me.Label_mR.Name = "Label_mR"
        Me.Label_mR.Size = New System.Drawing.Size(255, 18)
        Me.Label_mR.TabIndex = 0
        Me.Label_mR.Text = "_Gesamtmasse sonstiger Trommeln / Rollen - mR:"
        Me.Label_mR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ButtonBar_Rollers
        '
        Me.Panel_ButtonBar_Rollers.BackColor = System.Drawing.Color.DimGray
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Rollers_Remove)
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Rollers_Edit)
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Rollers_Add)
        Me.Panel_ButtonBar_Rollers.Location = New System.Drawing.Point(420, 286)
        Me.Panel_ButtonBar_Rollers.Name = "Panel_ButtonBar_Rollers"
        Me.Panel_ButtonBar_Rollers.Size = New System.Drawing.Size(410, 34)
        Me.Panel_ButtonBar_Rollers.TabIndex = 92
        '
        'btn_Rollers_Remove
        '
        Me.btn_Rollers_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Rollers_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Rollers_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Rollers_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Rollers_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rollers_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Rollers_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_Rollers_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_Rollers_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Rollers_Remove.Location = New System.Drawing.Point(275, 4)
        Me.btn_Rollers_Remove.Name = "btn_Rollers_Remove"
        Me.btn_Rollers_Remove.Size = New System.Drawing.Size(131, 26)
        Me.btn_Rollers_Remove.TabIndex = 50
        Me.btn_Rollers_Remove.TabStop = False
        Me.btn_Rollers_Remove.Text = "_Entfernen"
        Me.btn_Rollers_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Rollers_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Rollers_Remove.UseVisualStyleBackColor = False
        '
        'btn_Rollers_Edit
        '
        Me.btn_Rollers_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Rollers_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Rollers_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Rollers_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Rollers_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rollers_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Rollers_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_Rollers_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_Rollers_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Rollers_Edit.Location = New System.Drawing.Point(139, 4)
        Me.btn_Rollers_Edit.Name = "btn_Rollers_Edit"
        Me.btn_Rollers_Edit.Size = New System.Drawing.Size(132, 26)
        Me.btn_Rollers_Edit.TabIndex = 49
        Me.btn_Rollers_Edit.TabStop = False
        Me.btn_Rollers_Edit.Text = "_Editieren"
        Me.btn_Rollers_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Rollers_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Rollers_Edit.UseVisualStyleBackColor = False
        '
        'btn_Rollers_Add
        '
        Me.btn_Rollers_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Rollers_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Rollers_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Rollers_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Rollers_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Rollers_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Rollers_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_Rollers_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_Rollers_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Rollers_Add.Location = New System.Drawing.Point(4, 4)
        Me.btn_Rollers_Add.Name = "btn_Rollers_Add"
        Me.btn_Rollers_Add.Size = New System.Drawing.Size(131, 26)
        Me.btn_Rollers_Add.TabIndex = 48
        Me.btn_Rollers_Add.TabStop = False
        Me.btn_Rollers_Add.Text = "_Hinzufügen"
        Me.btn_Rollers_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Rollers_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Rollers_Add.UseVisualStyleBackColor = False
        '
        'DGV_Rollers
        '
        Me.DGV_Rollers.AllowUserToAddRows = False
        Me.DGV_Rollers.AllowUserToDeleteRows = False
        Me.DGV_Rollers.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Rollers.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV_Rollers.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_Rollers.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Rollers.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Rollers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV_Rollers.ColumnHeadersHeight = 36
        Me.DGV_Rollers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Rollers.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV_Rollers.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Rollers.EnableHeadersVisualStyles = False
        Me.DGV_Rollers.GridColor = System.Drawing.Color.White
        Me.DGV_Rollers.Location = New System.Drawing.Point(10, 30)
        Me.DGV_Rollers.MultiSelect = False
        Me.DGV_Rollers.Name = "DGV_Rollers"
        Me.DGV_Rollers.ReadOnly = True
        Me.DGV_Rollers.RowHeadersVisible = False
        Me.DGV_Rollers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Rollers.ShowCellErrors = False
        Me.DGV_Rollers.ShowEditingIcon = False
        Me.DGV_Rollers.ShowRowErrors = False
        Me.DGV_Rollers.Size = New System.Drawing.Size(820, 251)
        Me.DGV_Rollers.TabIndex = 91
        '
        'Label_Rollers
        '
        Me.Label_Rollers.AutoSize = True
        Me.Label_Rollers.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rollers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Rollers.Location = New System.Drawing.Point(6, 6)
        Me.Label_Rollers.Name = "Label_Rollers"
        Me.Label_Rollers.Size = New System.Drawing.Size(316, 19)
        Me.Label_Rollers.TabIndex = 90
        Me.Label_Rollers.Text = "_Angaben zu sonstigen Trommeln und Rollen"
        '
        'btn_Focus
        '
        Me.btn_Focus.Location = New System.Drawing.Point(848, 426)
        Me.btn_Focus.Name = "btn_Focus"
        Me.btn_Focus.Size = New System.Drawing.Size(50, 28)
        Me.btn_Focus.TabIndex = 11
        Me.btn_Focus.TabStop = False
        Me.btn_Focus.Text = "X"
        Me.btn_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.Panel_GFX_RCounter)
        Me.Panel_Results.Controls.Add(Me.Panel_mGR)
        Me.Panel_Results.Controls.Add(Me.Label_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(2, 527)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(840, 62)
        Me.Panel_Results.TabIndex = 12
        '
        'Panel_GFX_RCounter
        '
        Me.Panel_GFX_RCounter.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_RCounter.BackgroundImage = My.Resources.Resources.rollercounter_grey_32
        Me.Panel_GFX_RCounter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_RCounter.Controls.Add(Me.Label_RCounter)
        Me.Panel_GFX_RCounter.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_RCounter.Name = "Panel_GFX_RCounter"
        Me.Panel_GFX_RCounter.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_RCounter.TabIndex = 96
        '
        'Label_RCounter
        '
        Me.Label_RCounter.BackColor = System.Drawing.Color.Transparent
        Me.Label_RCounter.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RCounter.ForeColor = System.Drawing.Color.Silver
        Me.Label_RCounter.Location = New System.Drawing.Point(0, 19)
        Me.Label_RCounter.Name = "Label_RCounter"
        Me.Label_RCounter.Size = New System.Drawing.Size(32, 12)
        Me.Label_RCounter.TabIndex = 3
        Me.Label_RCounter.Text = "9999"
        Me.Label_RCounter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_mGR
        '
        Me.Panel_mGR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_mGR.Controls.Add(Me.Label_mGR_Result)
        Me.Panel_mGR.Controls.Add(Me.Label_Unit_mGR)
        Me.Panel_mGR.Controls.Add(Me.Label_mGR)
        Me.Panel_mGR.Location = New System.Drawing.Point(10, 30)
        Me.Panel_mGR.Name = "Panel_mGR"
        Me.Panel_mGR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mGR.TabIndex = 93
        '
        'Label_mGR_Result
        '
        Me.Label_mGR_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_mGR_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_mGR_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_mGR_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_mGR_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_mGR_Result.Name = "Label_mGR_Result"
        Me.Label_mGR_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_mGR_Result.TabIndex = 3
        Me.Label_mGR_Result.Text = "0"
        Me.Label_mGR_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_mGR
        '
        Me.Label_Unit_mGR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mGR.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mGR.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mGR.Name = "Label_Unit_mGR"
        Me.Label_Unit_mGR.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mGR.TabIndex = 2
        Me.Label_Unit_mGR.Text = "kg"
        Me.Label_Unit_mGR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mGR
        '
        Me.Label_mGR.BackColor = System.Drawing.Color.Transparent
        Me.Label_mGR.ForeColor = System.Drawing.Color.Black
        Me.Label_mGR.Location = New System.Drawing.Point(5, 2)
        Me.Label_mGR.Name = "Label_mGR"
        Me.Label_mGR.Size = New System.Drawing.Size(255, 18)
        Me.Label_mGR.TabIndex = 0
        Me.Label_mGR.Text = "_Masse aller mitlaufenden Trommeln / Rollen- mGR:"
        Me.Label_mGR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Results
        '
        Me.Label_Results.AutoSize = True
        Me.Label_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Results.Location = New System.Drawing.Point(6, 6)
        Me.Label_Results.Name = "Label_Results"
        Me.Label_Results.Size = New System.Drawing.Size(152, 19)
        Me.Label_Results.TabIndex = 92
        Me.Label_Results.Text = "_Zwischenergebnisse"
        '
        'picOK
        '
        Me.picOK.BackColor = System.Drawing.Color.Transparent
        Me.picOK.Image = My.Resources.Resources.check_ok_16
        Me.picOK.Location = New System.Drawing.Point(880, 376)
        Me.picOK.Name = "picOK"
        Me.picOK.Size = New System.Drawing.Size(16, 16)
        Me.picOK.TabIndex = 42
        Me.picOK.TabStop = False
        '
        'picWarning
        '
        Me.picWarning.BackColor = System.Drawing.Color.Transparent
        Me.picWarning.Image = My.Resources.Resources.warning_16
        Me.picWarning.Location = New System.Drawing.Point(858, 376)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(16, 16)
        Me.picWarning.TabIndex = 41
        Me.picWarning.TabStop = False
        '
        'picChecked
        '
        Me.picChecked.BackColor = System.Drawing.Color.Transparent
        Me.picChecked.Image = My.Resources.Resources.checkbox_checked_16
        Me.picChecked.Location = New System.Drawing.Point(880, 404)
        Me.picChecked.Name = "picChecked"
        Me.picChecked.Size = New System.Drawing.Size(16, 16)
        Me.picChecked.TabIndex = 38
        Me.picChecked.TabStop = False
        Me.picChecked.Visible = False
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(858, 404)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 37
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 591)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(896, 43)
        Me.Panel_Buttonbar.TabIndex = 13
        '
        'Panel_Dec
        '
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.lbl_Dec)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Plus)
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
        'btn_Dec_Minus
        '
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
        '
        'btn_Dec_Plus
        '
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
        Me.btn_Calc.Location = New System.Drawing.Point(104, 10)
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
        Me.btn_Cancel.Location = New System.Drawing.Point(562, 10)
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
        Me.btn_Accept.Location = New System.Drawing.Point(440, 10)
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
        Me.Panel_Head.Size = New System.Drawing.Size(896, 39)
        Me.Panel_Head.TabIndex = 5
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
        Me.lbl_Head.Text = "_TROMMELN UND ROLLEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.rollers_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'PicOK2
        '
        Me.PicOK2.BackColor = System.Drawing.Color.Transparent
        Me.PicOK2.Image = My.Resources.Resources.check_ok2_16
        Me.PicOK2.Location = New System.Drawing.Point(880, 344)
        Me.PicOK2.Name = "PicOK2"
        Me.PicOK2.Size = New System.Drawing.Size(16, 16)
        Me.PicOK2.TabIndex = 43
        Me.PicOK2.TabStop = False
        '
        'frm_cbc_rollers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(897, 646)
        Me.Controls.Add(Me.PicOK2)
        Me.Controls.Add(Me.picOK)
        Me.Controls.Add(Me.picWarning)
        Me.Controls.Add(Me.picChecked)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.btn_Focus)
        Me.Controls.Add(Me.Panel_Rollers)
        Me.Controls.Add(Me.Panel_TensionDrum)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_rollers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_rollers"
        Me.Panel_TensionDrum.ResumeLayout(False)
        Me.Panel_TensionDrum.PerformLayout()
        Me.Panel_RPM.ResumeLayout(False)
        Me.Panel_RPM_max.ResumeLayout(False)
        Me.Panel_z.ResumeLayout(False)
        Me.Panel_z.PerformLayout()
        Me.Panel_Info_FDTS.ResumeLayout(False)
        CType(Me.PictureBox_Info_FDTS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_mST.ResumeLayout(False)
        Me.Panel_mST.PerformLayout()
        Me.Panel_ST_Contact.ResumeLayout(False)
        Me.Panel_ST_Contact.PerformLayout()
        Me.Panel_BetaST.ResumeLayout(False)
        Me.Panel_BetaST.PerformLayout()
        Me.Panel_dST.ResumeLayout(False)
        Me.Panel_dST.PerformLayout()
        CType(Me.PictureBox_Warning_dST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_AT_ST.ResumeLayout(False)
        Me.Panel_AT_ST.PerformLayout()
        Me.Panel_Rollers.ResumeLayout(False)
        Me.Panel_Rollers.PerformLayout()
        Me.Panel_mR.ResumeLayout(False)
        Me.Panel_ButtonBar_Rollers.ResumeLayout(False)
        CType(Me.DGV_Rollers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Results.PerformLayout()
        Me.Panel_GFX_RCounter.ResumeLayout(False)
        Me.Panel_mGR.ResumeLayout(False)
        CType(Me.picOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        CType(Me.PicOK2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_TensionDrum As System.Windows.Forms.Panel
    Friend WithEvents Panel_AT_ST As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_AT_ST As System.Windows.Forms.CheckBox
    Friend WithEvents Label_TensionDrum As System.Windows.Forms.Label
    Friend WithEvents Panel_mST As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_mST As System.Windows.Forms.Label
    Friend WithEvents TextBox_mST As System.Windows.Forms.TextBox
    Friend WithEvents Label_mST As System.Windows.Forms.Label
    Friend WithEvents Panel_ST_Contact As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_C2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_C1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_BetaST As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_BetaST As System.Windows.Forms.Label
    Friend WithEvents TextBox_BetaST As System.Windows.Forms.TextBox
    Friend WithEvents Label_BetaST As System.Windows.Forms.Label
    Friend WithEvents Panel_dST As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dST As System.Windows.Forms.Label
    Friend WithEvents TextBox_dST As System.Windows.Forms.TextBox
    Friend WithEvents Label_dST As System.Windows.Forms.Label
    Friend WithEvents Panel_Rollers As System.Windows.Forms.Panel
    Friend WithEvents Label_Rollers As System.Windows.Forms.Label
    Friend WithEvents btn_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Results As System.Windows.Forms.Panel
    Friend WithEvents Panel_mGR As System.Windows.Forms.Panel
    Friend WithEvents Label_mGR_Result As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_mGR As System.Windows.Forms.Label
    Friend WithEvents Label_mGR As System.Windows.Forms.Label
    Friend WithEvents Label_Results As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
    Friend WithEvents lbl_Dec As System.Windows.Forms.Label
    Friend WithEvents btn_Dec_Minus As System.Windows.Forms.Button
    Friend WithEvents btn_Dec_Plus As System.Windows.Forms.Button
    Friend WithEvents btn_Calc As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents DGV_Rollers As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_ButtonBar_Rollers As System.Windows.Forms.Panel
    Friend WithEvents btn_Rollers_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_Rollers_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_Rollers_Add As System.Windows.Forms.Button
    Friend WithEvents Panel_mR As System.Windows.Forms.Panel
    Friend WithEvents Label_mR_Result As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_mR As System.Windows.Forms.Label
    Friend WithEvents Label_mR As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Warning_dST As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents picChecked As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents picOK As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_GFX_AT_ST As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_RCounter As System.Windows.Forms.Panel
    Friend WithEvents Label_RCounter As System.Windows.Forms.Label
    Friend WithEvents Panel_Info_FDTS As System.Windows.Forms.Panel
    Friend WithEvents Label_Info_FDTS As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Info_FDTS As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_z As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_z As System.Windows.Forms.Label
    Friend WithEvents TextBox_z As System.Windows.Forms.TextBox
    Friend WithEvents Label_z As System.Windows.Forms.Label
    Friend WithEvents Panel_RPM As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_RPM As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_RPM As System.Windows.Forms.Label
    Friend WithEvents Label_RPM As System.Windows.Forms.Label
    Friend WithEvents Panel_RPM_max As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_RPM_max As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_RPM_max As System.Windows.Forms.Label
    Friend WithEvents Label_RPM_max As System.Windows.Forms.Label
    Friend WithEvents PicOK2 As System.Windows.Forms.PictureBox
End Class
