<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_scraper_editor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_scraper_editor))
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Calc = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_RE = New System.Windows.Forms.Panel()
        Me.Panel_LS_Link = New System.Windows.Forms.Panel()
        Me.RadioButton_LS3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_LS2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_LS1 = New System.Windows.Forms.RadioButton()
        Me.Panel_F_add_E = New System.Windows.Forms.Panel()
        Me.Label_Result_F_add_E = New System.Windows.Forms.Label()
        Me.Label_Unit_F_add_E = New System.Windows.Forms.Label()
        Me.Label_FU_S_add_E = New System.Windows.Forms.Label()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Panel_Usage = New System.Windows.Forms.Panel()
        Me.Label_Combo_Usage = New System.Windows.Forms.Label()
        Me.ComboBox_Usage = New System.Windows.Forms.ComboBox()
        Me.Label_Usage = New System.Windows.Forms.Label()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Label_Result = New System.Windows.Forms.Label()
        Me.Panel_F_add_G = New System.Windows.Forms.Panel()
        Me.Label_Result_F_add_G = New System.Windows.Forms.Label()
        Me.Label_Unit_F_add_G = New System.Windows.Forms.Label()
        Me.Label_FU_S_add_G = New System.Windows.Forms.Label()
        Me.Panel_LS = New System.Windows.Forms.Panel()
        Me.PictureBox_Warning_LS = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_LS = New System.Windows.Forms.Label()
        Me.TextBox_LS = New System.Windows.Forms.TextBox()
        Me.Label_LS = New System.Windows.Forms.Label()
        Me.Panel_MyS = New System.Windows.Forms.Panel()
        Me.TextBox_MyS = New System.Windows.Forms.TextBox()
        Me.Label_MyS = New System.Windows.Forms.Label()
        Me.Panel_FS_spec = New System.Windows.Forms.Panel()
        Me.Label_Unit_FS_spec = New System.Windows.Forms.Label()
        Me.TextBox_FS_spec = New System.Windows.Forms.TextBox()
        Me.Label_FS_spec = New System.Windows.Forms.Label()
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
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Combo_Usage = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_RE.SuspendLayout()
        Me.Panel_LS_Link.SuspendLayout()
        Me.Panel_F_add_E.SuspendLayout()
        Me.Panel_Usage.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_F_add_G.SuspendLayout()
        Me.Panel_LS.SuspendLayout()
        CType(Me.PictureBox_Warning_LS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_MyS.SuspendLayout()
        Me.Panel_FS_spec.SuspendLayout()
        Me.Panel_Stck.SuspendLayout()
        Me.Panel_General_2.SuspendLayout()
        Me.Panel_General_1.SuspendLayout()
        Me.Panel_Pos.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(212, 512)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 18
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
        Me.Panel_Buttonbar.TabIndex = 17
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
        'Panel_RE
        '
        Me.Panel_RE.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_RE.Controls.Add(Me.Panel_LS_Link)
        Me.Panel_RE.Controls.Add(Me.Panel_F_add_E)
        Me.Panel_RE.Controls.Add(Me.TextBox_Bem)
        Me.Panel_RE.Controls.Add(Me.Panel_Usage)
        Me.Panel_RE.Controls.Add(Me.Panel_Bem)
        Me.Panel_RE.Controls.Add(Me.Label_Result)
        Me.Panel_RE.Controls.Add(Me.Panel_F_add_G)
        Me.Panel_RE.Controls.Add(Me.Panel_LS)
        Me.Panel_RE.Controls.Add(Me.Panel_MyS)
        Me.Panel_RE.Controls.Add(Me.Panel_FS_spec)
        Me.Panel_RE.Controls.Add(Me.Panel_Stck)
        Me.Panel_RE.Controls.Add(Me.Panel_General_2)
        Me.Panel_RE.Controls.Add(Me.Panel_General_1)
        Me.Panel_RE.Controls.Add(Me.Panel_Pos)
        Me.Panel_RE.Controls.Add(Me.Label_RE)
        Me.Panel_RE.Location = New System.Drawing.Point(2, 39)
        Me.Panel_RE.Name = "Panel_RE"
        Me.Panel_RE.Size = New System.Drawing.Size(420, 422)
        Me.Panel_RE.TabIndex = 16
        '
        'Panel_LS_Link
        '
        Me.Panel_LS_Link.BackgroundImage = My.Resources.Resources.input_3x_400x68
        Me.Panel_LS_Link.Controls.Add(Me.RadioButton_LS3)
        Me.Panel_LS_Link.Controls.Add(Me.RadioButton_LS2)
        Me.Panel_LS_Link.Controls.Add(Me.RadioButton_LS1)
        Me.Panel_LS_Link.Location = New System.Drawing.Point(10, 168)
        Me.Panel_LS_Link.Name = "Panel_LS_Link"
        Me.Panel_LS_Link.Size = New System.Drawing.Size(400, 68)
        Me.Panel_LS_Link.TabIndex = 105
        '
        'RadioButton_LS3
        '
        Me.RadioButton_LS3.AutoSize = True
        Me.RadioButton_LS3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_LS3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_LS3.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_LS3.Name = "RadioButton_LS3"
        Me.RadioButton_LS3.Size = New System.Drawing.Size(308, 17)
        Me.RadioButton_LS3.TabIndex = 2
        Me.RadioButton_LS3.Text = "_Abstreifer-Einzellänge immer mit Förderstrecke gleichsetzen"
        Me.RadioButton_LS3.UseVisualStyleBackColor = False
        '
        'RadioButton_LS2
        '
        Me.RadioButton_LS2.AutoSize = True
        Me.RadioButton_LS2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_LS2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_LS2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_LS2.Name = "RadioButton_LS2"
        Me.RadioButton_LS2.Size = New System.Drawing.Size(289, 17)
        Me.RadioButton_LS2.TabIndex = 1
        Me.RadioButton_LS2.Text = "_Abstreifer-Einzellänge immer mit Gurtbreite gleichsetzen"
        Me.RadioButton_LS2.UseVisualStyleBackColor = False
        '
        'RadioButton_LS1
        '
        Me.RadioButton_LS1.AutoSize = True
        Me.RadioButton_LS1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_LS1.Checked = True
        Me.RadioButton_LS1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_LS1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_LS1.Name = "RadioButton_LS1"
        Me.RadioButton_LS1.Size = New System.Drawing.Size(202, 17)
        Me.RadioButton_LS1.TabIndex = 0
        Me.RadioButton_LS1.TabStop = True
        Me.RadioButton_LS1.Text = "_Abstreifer-Einzellänge - Werteingabe"
        Me.RadioButton_LS1.UseVisualStyleBackColor = False
        '
        'Panel_F_add_E
        '
        Me.Panel_F_add_E.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_F_add_E.Controls.Add(Me.Label_Result_F_add_E)
        Me.Panel_F_add_E.Controls.Add(Me.Label_Unit_F_add_E)
        Me.Panel_F_add_E.Controls.Add(Me.Label_FU_S_add_E)
        Me.Panel_F_add_E.Location = New System.Drawing.Point(10, 367)
        Me.Panel_F_add_E.Name = "Panel_F_add_E"
        Me.Panel_F_add_E.Size = New System.Drawing.Size(400, 22)
        Me.Panel_F_add_E.TabIndex = 104
        '
        'Label_Result_F_add_E
        '
        Me.Label_Result_F_add_E.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_F_add_E.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_F_add_E.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_F_add_E.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_F_add_E.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_F_add_E.Name = "Label_Result_F_add_E"
        Me.Label_Result_F_add_E.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_F_add_E.TabIndex = 3
        Me.Label_Result_F_add_E.Text = "0"
        Me.Label_Result_F_add_E.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_F_add_E
        '
        Me.Label_Unit_F_add_E.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_F_add_E.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_F_add_E.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_F_add_E.Name = "Label_Unit_F_add_E"
        Me.Label_Unit_F_add_E.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_F_add_E.TabIndex = 2
        Me.Label_Unit_F_add_E.Text = "N"
        Me.Label_Unit_F_add_E.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_FU_S_add_E
        '
        Me.Label_FU_S_add_E.BackColor = System.Drawing.Color.Transparent
        Me.Label_FU_S_add_E.ForeColor = System.Drawing.Color.Black
        Me.Label_FU_S_add_E.Location = New System.Drawing.Point(5, 2)
        Me.Label_FU_S_add_E.Name = "Label_FU_S_add_E"
        Me.Label_FU_S_add_E.Size = New System.Drawing.Size(255, 18)
        Me.Label_FU_S_add_E.TabIndex = 0
        Me.Label_FU_S_add_E.Text = "_Abstreifer-Einzelwiderstand - FSE:"
        Me.Label_FU_S_add_E.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Bem
        '
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(130, 283)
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
        Me.Panel_Usage.Location = New System.Drawing.Point(10, 260)
        Me.Panel_Usage.Name = "Panel_Usage"
        Me.Panel_Usage.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Usage.TabIndex = 101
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
        'Panel_Bem
        '
        Me.Panel_Bem.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(10, 283)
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
        Me.Label_Result.Location = New System.Drawing.Point(6, 343)
        Me.Label_Result.Name = "Label_Result"
        Me.Label_Result.Size = New System.Drawing.Size(152, 19)
        Me.Label_Result.TabIndex = 99
        Me.Label_Result.Text = "_Zwischenergebnisse"
        '
        'Panel_F_add_G
        '
        Me.Panel_F_add_G.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_F_add_G.Controls.Add(Me.Label_Result_F_add_G)
        Me.Panel_F_add_G.Controls.Add(Me.Label_Unit_F_add_G)
        Me.Panel_F_add_G.Controls.Add(Me.Label_FU_S_add_G)
        Me.Panel_F_add_G.Location = New System.Drawing.Point(10, 390)
        Me.Panel_F_add_G.Name = "Panel_F_add_G"
        Me.Panel_F_add_G.Size = New System.Drawing.Size(400, 22)
        Me.Panel_F_add_G.TabIndex = 98
        '
        'Label_Result_F_add_G
        '
        Me.Label_Result_F_add_G.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_F_add_G.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_F_add_G.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_F_add_G.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_F_add_G.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_F_add_G.Name = "Label_Result_F_add_G"
        Me.Label_Result_F_add_G.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_F_add_G.TabIndex = 3
        Me.Label_Result_F_add_G.Text = "0"
        Me.Label_Result_F_add_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_F_add_G
        '
        Me.Label_Unit_F_add_G.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_F_add_G.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_F_add_G.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_F_add_G.Name = "Label_Unit_F_add_G"
        Me.Label_Unit_F_add_G.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_F_add_G.TabIndex = 2
        Me.Label_Unit_F_add_G.Text = "N"
        Me.Label_Unit_F_add_G.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_FU_S_add_G
        '
        Me.Label_FU_S_add_G.BackColor = System.Drawing.Color.Transparent
        Me.Label_FU_S_add_G.ForeColor = System.Drawing.Color.Black
        Me.Label_FU_S_add_G.Location = New System.Drawing.Point(5, 2)
        Me.Label_FU_S_add_G.Name = "Label_FU_S_add_G"
        Me.Label_FU_S_add_G.Size = New System.Drawing.Size(255, 18)
        Me.Label_FU_S_add_G.TabIndex = 0
        Me.Label_FU_S_add_G.Text = "_Abstreifer-Gesamtwiderstand - FSG:"
        Me.Label_FU_S_add_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_LS
        '
        Me.Panel_LS.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LS.Controls.Add(Me.PictureBox_Warning_LS)
        Me.Panel_LS.Controls.Add(Me.Label_Unit_LS)
        Me.Panel_LS.Controls.Add(Me.TextBox_LS)
        Me.Panel_LS.Controls.Add(Me.Label_LS)
        Me.Panel_LS.Location = New System.Drawing.Point(10, 237)
        Me.Panel_LS.Name = "Panel_LS"
        Me.Panel_LS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LS.TabIndex = 97
        '
        'PictureBox_Warning_LS
        '
        Me.PictureBox_Warning_LS.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_LS.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_LS.Location = New System.Drawing.Point(380, 3)
        Me.PictureBox_Warning_LS.Name = "PictureBox_Warning_LS"
        Me.PictureBox_Warning_LS.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_LS.TabIndex = 40
        Me.PictureBox_Warning_LS.TabStop = False
        '
        'Label_Unit_LS
        '
        Me.Label_Unit_LS.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_LS.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LS.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_LS.Name = "Label_Unit_LS"
        Me.Label_Unit_LS.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_LS.TabIndex = 2
        Me.Label_Unit_LS.Text = "mm"
        Me.Label_Unit_LS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_LS
        '
        Me.TextBox_LS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_LS.ForeColor = System.Drawing.Color.Black
        Me.TextBox_LS.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_LS.MaxLength = 255
        Me.TextBox_LS.Name = "TextBox_LS"
        Me.TextBox_LS.ShortcutsEnabled = False
        Me.TextBox_LS.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_LS.TabIndex = 4
        Me.TextBox_LS.Text = "100"
        Me.TextBox_LS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_LS
        '
        Me.Label_LS.BackColor = System.Drawing.Color.Transparent
        Me.Label_LS.ForeColor = System.Drawing.Color.Black
        Me.Label_LS.Location = New System.Drawing.Point(5, 2)
        Me.Label_LS.Name = "Label_LS"
        Me.Label_LS.Size = New System.Drawing.Size(255, 18)
        Me.Label_LS.TabIndex = 0
        Me.Label_LS.Text = "_Einzellänge des Abstreifers - LS:"
        Me.Label_LS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyS
        '
        Me.Panel_MyS.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyS.Controls.Add(Me.TextBox_MyS)
        Me.Panel_MyS.Controls.Add(Me.Label_MyS)
        Me.Panel_MyS.Location = New System.Drawing.Point(10, 145)
        Me.Panel_MyS.Name = "Panel_MyS"
        Me.Panel_MyS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyS.TabIndex = 96
        '
        'TextBox_MyS
        '
        Me.TextBox_MyS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyS.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyS.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_MyS.MaxLength = 255
        Me.TextBox_MyS.Name = "TextBox_MyS"
        Me.TextBox_MyS.ShortcutsEnabled = False
        Me.TextBox_MyS.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_MyS.TabIndex = 4
        Me.TextBox_MyS.Text = "0.5"
        Me.TextBox_MyS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyS
        '
        Me.Label_MyS.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyS.ForeColor = System.Drawing.Color.Black
        Me.Label_MyS.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyS.Name = "Label_MyS"
        Me.Label_MyS.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyS.TabIndex = 0
        Me.Label_MyS.Text = "_Reibwert zwischen Transportgurt u. Abstreifer - µS:"
        Me.Label_MyS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_FS_spec
        '
        Me.Panel_FS_spec.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FS_spec.Controls.Add(Me.Label_Unit_FS_spec)
        Me.Panel_FS_spec.Controls.Add(Me.TextBox_FS_spec)
        Me.Panel_FS_spec.Controls.Add(Me.Label_FS_spec)
        Me.Panel_FS_spec.Location = New System.Drawing.Point(10, 122)
        Me.Panel_FS_spec.Name = "Panel_FS_spec"
        Me.Panel_FS_spec.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FS_spec.TabIndex = 95
        '
        'Label_Unit_FS_spec
        '
        Me.Label_Unit_FS_spec.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_FS_spec.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_FS_spec.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_FS_spec.Name = "Label_Unit_FS_spec"
        Me.Label_Unit_FS_spec.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_FS_spec.TabIndex = 2
        Me.Label_Unit_FS_spec.Text = "N/m"
        Me.Label_Unit_FS_spec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_FS_spec
        '
        Me.TextBox_FS_spec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_FS_spec.ForeColor = System.Drawing.Color.Black
        Me.TextBox_FS_spec.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_FS_spec.MaxLength = 255
        Me.TextBox_FS_spec.Name = "TextBox_FS_spec"
        Me.TextBox_FS_spec.ShortcutsEnabled = False
        Me.TextBox_FS_spec.Size = New System.Drawing.Size(90, 20)
        Me.TextBox_FS_spec.TabIndex = 4
        Me.TextBox_FS_spec.Text = "100"
        Me.TextBox_FS_spec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_FS_spec
        '
        Me.Label_FS_spec.BackColor = System.Drawing.Color.Transparent
        Me.Label_FS_spec.ForeColor = System.Drawing.Color.Black
        Me.Label_FS_spec.Location = New System.Drawing.Point(5, 2)
        Me.Label_FS_spec.Name = "Label_FS_spec"
        Me.Label_FS_spec.Size = New System.Drawing.Size(255, 18)
        Me.Label_FS_spec.TabIndex = 0
        Me.Label_FS_spec.Text = "_spez. längenbezogene Andruckkraft - FS spec:"
        Me.Label_FS_spec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(433, 39)
        Me.Panel_Head.TabIndex = 15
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
        Me.lbl_Head.Text = "_ABSTREIFER HINZUFÜGEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.design_scraper_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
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
        Me.Button_Combo_Usage.TabIndex = 24
        Me.Button_Combo_Usage.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Usage.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Usage.UseVisualStyleBackColor = False
        '
        'frm_cbc_scraper_editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(424, 548)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_RE)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_scraper_editor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_scraper_editor"
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_RE.ResumeLayout(False)
        Me.Panel_RE.PerformLayout()
        Me.Panel_LS_Link.ResumeLayout(False)
        Me.Panel_LS_Link.PerformLayout()
        Me.Panel_F_add_E.ResumeLayout(False)
        Me.Panel_Usage.ResumeLayout(False)
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_F_add_G.ResumeLayout(False)
        Me.Panel_LS.ResumeLayout(False)
        Me.Panel_LS.PerformLayout()
        CType(Me.PictureBox_Warning_LS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_MyS.ResumeLayout(False)
        Me.Panel_MyS.PerformLayout()
        Me.Panel_FS_spec.ResumeLayout(False)
        Me.Panel_FS_spec.PerformLayout()
        Me.Panel_Stck.ResumeLayout(False)
        Me.Panel_Stck.PerformLayout()
        Me.Panel_General_2.ResumeLayout(False)
        Me.Panel_General_2.PerformLayout()
        Me.Panel_General_1.ResumeLayout(False)
        Me.Panel_General_1.PerformLayout()
        Me.Panel_Pos.ResumeLayout(False)
        Me.Panel_Pos.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Calc As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_RE As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Bem As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Usage As System.Windows.Forms.Panel
    Friend WithEvents Label_Combo_Usage As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Usage As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Usage As System.Windows.Forms.Label
    Friend WithEvents Panel_Bem As System.Windows.Forms.Panel
    Friend WithEvents Label_Bem As System.Windows.Forms.Label
    Friend WithEvents Label_Result As System.Windows.Forms.Label
    Friend WithEvents Panel_F_add_G As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_F_add_G As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_F_add_G As System.Windows.Forms.Label
    Friend WithEvents Label_FU_S_add_G As System.Windows.Forms.Label
    Friend WithEvents Panel_LS As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_LS As System.Windows.Forms.Label
    Friend WithEvents TextBox_LS As System.Windows.Forms.TextBox
    Friend WithEvents Label_LS As System.Windows.Forms.Label
    Friend WithEvents Panel_MyS As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyS As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyS As System.Windows.Forms.Label
    Friend WithEvents Panel_FS_spec As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_FS_spec As System.Windows.Forms.Label
    Friend WithEvents TextBox_FS_spec As System.Windows.Forms.TextBox
    Friend WithEvents Label_FS_spec As System.Windows.Forms.Label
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
    Friend WithEvents Label_RE As System.Windows.Forms.Label
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_F_add_E As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_F_add_E As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_F_add_E As System.Windows.Forms.Label
    Friend WithEvents Label_FU_S_add_E As System.Windows.Forms.Label
    Friend WithEvents Panel_LS_Link As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_LS3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_LS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_LS1 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox_Warning_LS As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button_Combo_Usage As System.Windows.Forms.Button
End Class
