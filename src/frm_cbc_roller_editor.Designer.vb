<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_roller_editor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_roller_editor))
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_RE = New System.Windows.Forms.Panel()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Panel_Usage = New System.Windows.Forms.Panel()
        Me.Button_Combo_Usage = New System.Windows.Forms.Button()
        Me.Label_Combo_Usage = New System.Windows.Forms.Label()
        Me.ComboBox_Usage = New System.Windows.Forms.ComboBox()
        Me.Label_Usage = New System.Windows.Forms.Label()
        Me.Panel_Contact = New System.Windows.Forms.Panel()
        Me.RadioButton_C2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_C1 = New System.Windows.Forms.RadioButton()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Label_Result = New System.Windows.Forms.Label()
        Me.Panel_mG = New System.Windows.Forms.Panel()
        Me.Label_Result_mG = New System.Windows.Forms.Label()
        Me.Label_Unit_mG = New System.Windows.Forms.Label()
        Me.Label_mG = New System.Windows.Forms.Label()
        Me.Panel_mE = New System.Windows.Forms.Panel()
        Me.Label_Unit_mE = New System.Windows.Forms.Label()
        Me.TextBox_mE = New System.Windows.Forms.TextBox()
        Me.Label_mE = New System.Windows.Forms.Label()
        Me.Panel_Beta = New System.Windows.Forms.Panel()
        Me.Label_Unit_Beta = New System.Windows.Forms.Label()
        Me.TextBox_Beta = New System.Windows.Forms.TextBox()
        Me.Label_Beta = New System.Windows.Forms.Label()
        Me.Panel_dR = New System.Windows.Forms.Panel()
        Me.Label_Unit_dR = New System.Windows.Forms.Label()
        Me.TextBox_dR = New System.Windows.Forms.TextBox()
        Me.Label_dR = New System.Windows.Forms.Label()
        Me.Panel_Stck = New System.Windows.Forms.Panel()
        Me.TextBox_Stck = New System.Windows.Forms.TextBox()
        Me.Label_Stck = New System.Windows.Forms.Label()
        Me.Panel_General_2 = New System.Windows.Forms.Panel()
        Me.TextBox_Bez = New System.Windows.Forms.TextBox()
        Me.Label_Bez = New System.Windows.Forms.Label()
        Me.Panel_General_1 = New System.Windows.Forms.Panel()
        Me.TextBox_Herst = New System.Windows.Forms.TextBox()
        Me.Label_Herst = New System.Windows.Forms.Label()
        Me.Panel_Pos = New System.Windows.Forms.Panel()
        Me.TextBox_Pos = New System.Windows.Forms.TextBox()
        Me.Label_Pos = New System.Windows.Forms.Label()
        Me.Label_RE = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_RPM_max = New System.Windows.Forms.Panel()
        Me.Label_Result_RPM_max = New System.Windows.Forms.Label()
        Me.Label_Unit_RPM_max = New System.Windows.Forms.Label()
        Me.Label_RPM_max = New System.Windows.Forms.Label()
        Me.Panel_RPM = New System.Windows.Forms.Panel()
        Me.Label_Result_RPM = New System.Windows.Forms.Label()
        Me.Label_Unit_RPM = New System.Windows.Forms.Label()
        Me.Label_RPM = New System.Windows.Forms.Label()
        Me.Panel_Head.SuspendLayout()
        Me.Panel_RE.SuspendLayout()
        Me.Panel_Usage.SuspendLayout()
        Me.Panel_Contact.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_mG.SuspendLayout()
        Me.Panel_mE.SuspendLayout()
        Me.Panel_Beta.SuspendLayout()
        Me.Panel_dR.SuspendLayout()
        Me.Panel_Stck.SuspendLayout()
        Me.Panel_General_2.SuspendLayout()
        Me.Panel_General_1.SuspendLayout()
        Me.Panel_Pos.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_RPM_max.SuspendLayout()
        Me.Panel_RPM.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(433, 39)
        Me.Panel_Head.TabIndex = 6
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
        Me.lbl_Head.Text = "_TROMMELN / ROLLEN HINZUFÜGEN"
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
        'Panel_RE
        '
        Me.Panel_RE.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_RE.Controls.Add(Me.Panel_RPM)
        Me.Panel_RE.Controls.Add(Me.Panel_RPM_max)
        Me.Panel_RE.Controls.Add(Me.TextBox_Bem)
        Me.Panel_RE.Controls.Add(Me.Panel_Usage)
        Me.Panel_RE.Controls.Add(Me.Panel_mG)
        Me.Panel_RE.Controls.Add(Me.Panel_Contact)
        Me.Panel_RE.Controls.Add(Me.Panel_Bem)
        Me.Panel_RE.Controls.Add(Me.Label_Result)
        Me.Panel_RE.Controls.Add(Me.Panel_mE)
        Me.Panel_RE.Controls.Add(Me.Panel_Beta)
        Me.Panel_RE.Controls.Add(Me.Panel_dR)
        Me.Panel_RE.Controls.Add(Me.Panel_Stck)
        Me.Panel_RE.Controls.Add(Me.Panel_General_2)
        Me.Panel_RE.Controls.Add(Me.Panel_General_1)
        Me.Panel_RE.Controls.Add(Me.Panel_Pos)
        Me.Panel_RE.Controls.Add(Me.Label_RE)
        Me.Panel_RE.Location = New System.Drawing.Point(2, 39)
        Me.Panel_RE.Name = "Panel_RE"
        Me.Panel_RE.Size = New System.Drawing.Size(420, 422)
        Me.Panel_RE.TabIndex = 7
        '
        'TextBox_Bem
        '
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(130, 260)
        Me.TextBox_Bem.MaxLength = 500
        Me.TextBox_Bem.Multiline = True
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 50)
        Me.TextBox_Bem.TabIndex = 103
        '
        'Panel_Usage
        '
        Me.Panel_Usage.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Usage.Controls.Add(Me.Button_Combo_Usage)
        Me.Panel_Usage.Controls.Add(Me.Label_Combo_Usage)
        Me.Panel_Usage.Controls.Add(Me.ComboBox_Usage)
        Me.Panel_Usage.Controls.Add(Me.Label_Usage)
        Me.Panel_Usage.Location = New System.Drawing.Point(10, 237)
        Me.Panel_Usage.Name = "Panel_Usage"
        Me.Panel_Usage.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Usage.TabIndex = 101
        '
        'Button_Combo_Usage
        '
        Me.Button_Combo_Usage.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Usage.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Usage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Usage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Usage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Usage.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Usage.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Usage.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Usage.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Usage.Name = "Button_Combo_Usage"
        Me.Button_Combo_Usage.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Usage.TabIndex = 25
        Me.Button_Combo_Usage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Usage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Usage.UseVisualStyleBackColor = False
        '
        'Label_Combo_Usage
        '
        Me.Label_Combo_Usage.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_Usage.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_Usage.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Combo_Usage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Combo_Usage.Location = New System.Drawing.Point(118, 0)
        Me.Label_Combo_Usage.Name = "Label_Combo_Usage"
        Me.Label_Combo_Usage.Size = New System.Drawing.Size(264, 22)
        Me.Label_Combo_Usage.TabIndex = 11
        Me.Label_Combo_Usage.Text = " -"
        Me.Label_Combo_Usage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Usage
        '
        Me.ComboBox_Usage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Usage.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Usage.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Usage.FormattingEnabled = True
        Me.ComboBox_Usage.Location = New System.Drawing.Point(120, 0)
        Me.ComboBox_Usage.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Me.ComboBox_Usage.Name = "ComboBox_Usage"
        Me.ComboBox_Usage.Size = New System.Drawing.Size(279, 21)
        Me.ComboBox_Usage.TabIndex = 3
        '
        'Label_Usage
        '
        Me.Label_Usage.BackColor = System.Drawing.Color.Transparent
        Me.Label_Usage.ForeColor = System.Drawing.Color.Black
        Me.Label_Usage.Location = New System.Drawing.Point(5, 2)
        Me.Label_Usage.Name = "Label_Usage"
        Me.Label_Usage.Size = New System.Drawing.Size(115, 18)
        Me.Label_Usage.TabIndex = 0
        Me.Label_Usage.Text = "_Verwendungszweck:"
        Me.Label_Usage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Contact
        '
        Me.Panel_Contact.BackgroundImage = My.Resources.Resources.input_2x_400x45
        Me.Panel_Contact.Controls.Add(Me.RadioButton_C2)
        Me.Panel_Contact.Controls.Add(Me.RadioButton_C1)
        Me.Panel_Contact.Location = New System.Drawing.Point(10, 191)
        Me.Panel_Contact.Name = "Panel_Contact"
        Me.Panel_Contact.Size = New System.Drawing.Size(400, 45)
        Me.Panel_Contact.TabIndex = 100
        '
        'RadioButton_C2
        '
        Me.RadioButton_C2.AutoSize = True
        Me.RadioButton_C2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_C2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_C2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_C2.Name = "RadioButton_C2"
        Me.RadioButton_C2.Size = New System.Drawing.Size(246, 17)
        Me.RadioButton_C2.TabIndex = 1
        Me.RadioButton_C2.Text = "_Kontakt mit der Tragseite des Transportgurtes"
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
        Me.RadioButton_C1.Size = New System.Drawing.Size(245, 17)
        Me.RadioButton_C1.TabIndex = 0
        Me.RadioButton_C1.TabStop = True
        Me.RadioButton_C1.Text = "_Kontakt mit der Laufseite des Transportgurtes"
        Me.RadioButton_C1.UseVisualStyleBackColor = False
        '
        'Panel_Bem
        '
        Me.Panel_Bem.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(10, 260)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 102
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
        'Label_Result
        '
        Me.Label_Result.AutoSize = True
        Me.Label_Result.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Result.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Result.Location = New System.Drawing.Point(6, 320)
        Me.Label_Result.Name = "Label_Result"
        Me.Label_Result.Size = New System.Drawing.Size(152, 19)
        Me.Label_Result.TabIndex = 99
        Me.Label_Result.Text = "_Zwischenergebnisse"
        '
        'Panel_mG
        '
        Me.Panel_mG.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_mG.Controls.Add(Me.Label_Result_mG)
        Me.Panel_mG.Controls.Add(Me.Label_Unit_mG)
        Me.Panel_mG.Controls.Add(Me.Label_mG)
        Me.Panel_mG.Location = New System.Drawing.Point(10, 390)
        Me.Panel_mG.Name = "Panel_mG"
        Me.Panel_mG.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mG.TabIndex = 98
        '
        'Label_Result_mG
        '
        Me.Label_Result_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_mG.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_mG.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_mG.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_mG.Name = "Label_Result_mG"
        Me.Label_Result_mG.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_mG.TabIndex = 3
        Me.Label_Result_mG.Text = "0"
        Me.Label_Result_mG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_mG
        '
        Me.Label_Unit_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_mG.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_mG.Name = "Label_Unit_mG"
        Me.Label_Unit_mG.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_mG.TabIndex = 2
        Me.Label_Unit_mG.Text = "kg"
        Me.Label_Unit_mG.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_mG
        '
        Me.Label_mG.BackColor = System.Drawing.Color.Transparent
        Me.Label_mG.ForeColor = System.Drawing.Color.Black
        Me.Label_mG.Location = New System.Drawing.Point(5, 2)
        Me.Label_mG.Name = "Label_mG"
        Me.Label_mG.Size = New System.Drawing.Size(255, 18)
        Me.Label_mG.TabIndex = 0
        Me.Label_mG.Text = "_Gesamtmasse der Rollen dieser Position - mG:"
        Me.Label_mG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_mE
        '
        Me.Panel_mE.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_mE.Controls.Add(Me.Label_Unit_mE)
        Me.Panel_mE.Controls.Add(Me.TextBox_mE)
        Me.Panel_mE.Controls.Add(Me.Label_mE)
        Me.Panel_mE.Location = New System.Drawing.Point(10, 168)
        Me.Panel_mE.Name = "Panel_mE"
        Me.Panel_mE.Size = New System.Drawing.Size(400, 22)
        Me.Panel_mE.TabIndex = 97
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
        Me.TextBox_mE.Size = New System.Drawing.Size(90, 20)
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
        Me.Label_mE.Text = "_Rollen- / Trommel-Einzelmasse - mE:"
        Me.Label_mE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Beta
        '
        Me.Panel_Beta.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Beta.Controls.Add(Me.Label_Unit_Beta)
        Me.Panel_Beta.Controls.Add(Me.TextBox_Beta)
        Me.Panel_Beta.Controls.Add(Me.Label_Beta)
        Me.Panel_Beta.Location = New System.Drawing.Point(10, 145)
        Me.Panel_Beta.Name = "Panel_Beta"
        Me.Panel_Beta.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Beta.TabIndex = 96
        '
        'Label_Unit_Beta
        '
        Me.Label_Unit_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Beta.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Beta.Name = "Label_Unit_Beta"
        Me.Label_Unit_Beta.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Beta.TabIndex = 2
        Me.Label_Unit_Beta.Text = "°"
        Me.Label_Unit_Beta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Beta
        '
        Me.TextBox_Beta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Beta.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Beta.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Beta.MaxLength = 255
        Me.TextBox_Beta.Name = "TextBox_Beta"
        Me.TextBox_Beta.ShortcutsEnabled = False
        Me.TextBox_Beta.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_Beta.TabIndex = 4
        Me.TextBox_Beta.Text = "0"
        Me.TextBox_Beta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Beta
        '
        Me.Label_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_Beta.Location = New System.Drawing.Point(5, 2)
        Me.Label_Beta.Name = "Label_Beta"
        Me.Label_Beta.Size = New System.Drawing.Size(255, 18)
        Me.Label_Beta.TabIndex = 0
        Me.Label_Beta.Text = "_Umschlingungswinkel - β:"
        Me.Label_Beta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_dR
        '
        Me.Panel_dR.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_dR.Controls.Add(Me.Label_Unit_dR)
        Me.Panel_dR.Controls.Add(Me.TextBox_dR)
        Me.Panel_dR.Controls.Add(Me.Label_dR)
        Me.Panel_dR.Location = New System.Drawing.Point(10, 122)
        Me.Panel_dR.Name = "Panel_dR"
        Me.Panel_dR.Size = New System.Drawing.Size(400, 22)
        Me.Panel_dR.TabIndex = 95
        '
        'Label_Unit_dR
        '
        Me.Label_Unit_dR.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_dR.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_dR.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_dR.Name = "Label_Unit_dR"
        Me.Label_Unit_dR.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_dR.TabIndex = 2
        Me.Label_Unit_dR.Text = "mm"
        Me.Label_Unit_dR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_dR
        '
        Me.TextBox_dR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_dR.ForeColor = System.Drawing.Color.Black
        Me.TextBox_dR.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_dR.MaxLength = 255
        Me.TextBox_dR.Name = "TextBox_dR"
        Me.TextBox_dR.ShortcutsEnabled = False
        Me.TextBox_dR.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_dR.TabIndex = 4
        Me.TextBox_dR.Text = "0"
        Me.TextBox_dR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_dR
        '
        Me.Label_dR.BackColor = System.Drawing.Color.Transparent
        Me.Label_dR.ForeColor = System.Drawing.Color.Black
        Me.Label_dR.Location = New System.Drawing.Point(5, 2)
        Me.Label_dR.Name = "Label_dR"
        Me.Label_dR.Size = New System.Drawing.Size(255, 18)
        Me.Label_dR.TabIndex = 0
        Me.Label_dR.Text = "_Rollendurchmesser - dR:"
        Me.Label_dR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Stck
        '
        Me.Panel_Stck.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_Stck.Controls.Add(Me.TextBox_Stck)
        Me.Panel_Stck.Controls.Add(Me.Label_Stck)
        Me.Panel_Stck.Location = New System.Drawing.Point(10, 53)
        Me.Panel_Stck.Name = "Panel_Stck"
        Me.Panel_Stck.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Stck.TabIndex = 94
        '
        'TextBox_Stck
        '
        Me.TextBox_Stck.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Stck.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Stck.Location = New System.Drawing.Point(120, 1)
        Me.TextBox_Stck.MaxLength = 255
        Me.TextBox_Stck.Name = "TextBox_Stck"
        Me.TextBox_Stck.ShortcutsEnabled = False
        Me.TextBox_Stck.Size = New System.Drawing.Size(80, 20)
        Me.TextBox_Stck.TabIndex = 1
        Me.TextBox_Stck.Text = "1"
        Me.TextBox_Stck.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stck
        '
        Me.Label_Stck.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stck.ForeColor = System.Drawing.Color.Black
        Me.Label_Stck.Location = New System.Drawing.Point(5, 2)
        Me.Label_Stck.Name = "Label_Stck"
        Me.Label_Stck.Size = New System.Drawing.Size(115, 18)
        Me.Label_Stck.TabIndex = 0
        Me.Label_Stck.Text = "_Stückzahl:"
        Me.Label_Stck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_General_2
        '
        Me.Panel_General_2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_General_2.Controls.Add(Me.TextBox_Bez)
        Me.Panel_General_2.Controls.Add(Me.Label_Bez)
        Me.Panel_General_2.Location = New System.Drawing.Point(10, 99)
        Me.Panel_General_2.Name = "Panel_General_2"
        Me.Panel_General_2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_2.TabIndex = 93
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
        Me.Panel_General_1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_General_1.Controls.Add(Me.TextBox_Herst)
        Me.Panel_General_1.Controls.Add(Me.Label_Herst)
        Me.Panel_General_1.Location = New System.Drawing.Point(10, 76)
        Me.Panel_General_1.Name = "Panel_General_1"
        Me.Panel_General_1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_General_1.TabIndex = 92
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
        Me.Panel_Pos.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_Pos.Controls.Add(Me.TextBox_Pos)
        Me.Panel_Pos.Controls.Add(Me.Label_Pos)
        Me.Panel_Pos.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Pos.Name = "Panel_Pos"
        Me.Panel_Pos.Size = New System.Drawing.Size(200, 22)
        Me.Panel_Pos.TabIndex = 91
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
        'Label_RE
        '
        Me.Label_RE.AutoSize = True
        Me.Label_RE.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_RE.Location = New System.Drawing.Point(6, 6)
        Me.Label_RE.Name = "Label_RE"
        Me.Label_RE.Size = New System.Drawing.Size(156, 19)
        Me.Label_RE.TabIndex = 90
        Me.Label_RE.Text = "_Technische Angaben"
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(174, 514)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 14
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 463)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(454, 43)
        Me.Panel_Buttonbar.TabIndex = 13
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
        'Panel_RPM_max
        '
        Me.Panel_RPM_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RPM_max.Controls.Add(Me.Label_Result_RPM_max)
        Me.Panel_RPM_max.Controls.Add(Me.Label_Unit_RPM_max)
        Me.Panel_RPM_max.Controls.Add(Me.Label_RPM_max)
        Me.Panel_RPM_max.Location = New System.Drawing.Point(10, 367)
        Me.Panel_RPM_max.Name = "Panel_RPM_max"
        Me.Panel_RPM_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RPM_max.TabIndex = 104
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
        Me.Label_RPM_max.Text = "_max. Drehzahl der Rolle / Trommel - nR max:"
        Me.Label_RPM_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_RPM
        '
        Me.Panel_RPM.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RPM.Controls.Add(Me.Label_Result_RPM)
        Me.Panel_RPM.Controls.Add(Me.Label_Unit_RPM)
        Me.Panel_RPM.Controls.Add(Me.Label_RPM)
        Me.Panel_RPM.Location = New System.Drawing.Point(10, 344)
        Me.Panel_RPM.Name = "Panel_RPM"
        Me.Panel_RPM.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RPM.TabIndex = 105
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
        Me.Label_RPM.Text = "_Drehzahl der Rolle / Trommel - nR:"
        Me.Label_RPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frm_cbc_roller_editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 554)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_RE)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_roller_editor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_roller_editor"
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_RE.ResumeLayout(False)
        Me.Panel_RE.PerformLayout()
        Me.Panel_Usage.ResumeLayout(False)
        Me.Panel_Contact.ResumeLayout(False)
        Me.Panel_Contact.PerformLayout()
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_mG.ResumeLayout(False)
        Me.Panel_mE.ResumeLayout(False)
        Me.Panel_mE.PerformLayout()
        Me.Panel_Beta.ResumeLayout(False)
        Me.Panel_Beta.PerformLayout()
        Me.Panel_dR.ResumeLayout(False)
        Me.Panel_dR.PerformLayout()
        Me.Panel_Stck.ResumeLayout(False)
        Me.Panel_Stck.PerformLayout()
        Me.Panel_General_2.ResumeLayout(False)
        Me.Panel_General_2.PerformLayout()
        Me.Panel_General_1.ResumeLayout(False)
        Me.Panel_General_1.PerformLayout()
        Me.Panel_Pos.ResumeLayout(False)
        Me.Panel_Pos.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_RPM_max.ResumeLayout(False)
        Me.Panel_RPM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_RE As System.Windows.Forms.Panel
    Friend WithEvents Label_RE As System.Windows.Forms.Label
    Friend WithEvents Panel_dR As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dR As System.Windows.Forms.Label
    Friend WithEvents TextBox_dR As System.Windows.Forms.TextBox
    Friend WithEvents Label_dR As System.Windows.Forms.Label
    Friend WithEvents Panel_Stck As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Stck As System.Windows.Forms.TextBox
    Friend WithEvents Label_Stck As System.Windows.Forms.Label
    Friend WithEvents Panel_General_2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Bez As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bez As System.Windows.Forms.Label
    Friend WithEvents Panel_General_1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Herst As System.Windows.Forms.TextBox
    Friend WithEvents Label_Herst As System.Windows.Forms.Label
    Friend WithEvents Panel_Pos As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Pos As System.Windows.Forms.TextBox
    Friend WithEvents Label_Pos As System.Windows.Forms.Label
    Friend WithEvents Panel_mE As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_mE As System.Windows.Forms.Label
    Friend WithEvents TextBox_mE As System.Windows.Forms.TextBox
    Friend WithEvents Label_mE As System.Windows.Forms.Label
    Friend WithEvents Panel_Beta As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Beta As System.Windows.Forms.Label
    Friend WithEvents TextBox_Beta As System.Windows.Forms.TextBox
    Friend WithEvents Label_Beta As System.Windows.Forms.Label
    Friend WithEvents Label_Result As System.Windows.Forms.Label
    Friend WithEvents Panel_mG As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_mG As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_mG As System.Windows.Forms.Label
    Friend WithEvents Label_mG As System.Windows.Forms.Label
    Friend WithEvents Panel_Contact As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_C2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_C1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Usage As System.Windows.Forms.Panel
    Friend WithEvents Label_Combo_Usage As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Usage As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Usage As System.Windows.Forms.Label
    Friend WithEvents TextBox_Bem As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Bem As System.Windows.Forms.Panel
    Friend WithEvents Label_Bem As System.Windows.Forms.Label
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Calc As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Combo_Usage As System.Windows.Forms.Button
    Friend WithEvents Panel_RPM As Windows.Forms.Panel
    Friend WithEvents Label_Result_RPM As Windows.Forms.Label
    Friend WithEvents Label_Unit_RPM As Windows.Forms.Label
    Friend WithEvents Label_RPM As Windows.Forms.Label
    Friend WithEvents Panel_RPM_max As Windows.Forms.Panel
    Friend WithEvents Label_Result_RPM_max As Windows.Forms.Label
    Friend WithEvents Label_Unit_RPM_max As Windows.Forms.Label
    Friend WithEvents Label_RPM_max As Windows.Forms.Label
End Class
