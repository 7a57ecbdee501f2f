<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_bulkmat_editor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_bulkmat_editor))
        Me.Panel_BM = New System.Windows.Forms.Panel()
        Me.TextBox_Bem = New System.Windows.Forms.TextBox()
        Me.Panel_Bem = New System.Windows.Forms.Panel()
        Me.Label_Bem = New System.Windows.Forms.Label()
        Me.Panel_Delta_max = New System.Windows.Forms.Panel()
        Me.btn_Info_Delta_max = New System.Windows.Forms.Button()
        Me.Label_Unit_Delta_max = New System.Windows.Forms.Label()
        Me.TextBox_Delta_max = New System.Windows.Forms.TextBox()
        Me.Label_Delta_max = New System.Windows.Forms.Label()
        Me.Panel_Beta = New System.Windows.Forms.Panel()
        Me.Label_Unit_Beta = New System.Windows.Forms.Label()
        Me.TextBox_Beta = New System.Windows.Forms.TextBox()
        Me.Label_Beta = New System.Windows.Forms.Label()
        Me.Panel_Rho_max = New System.Windows.Forms.Panel()
        Me.Label_Unit_Rho_max = New System.Windows.Forms.Label()
        Me.TextBox_Rho_max = New System.Windows.Forms.TextBox()
        Me.Label_Rho_max = New System.Windows.Forms.Label()
        Me.Panel_Rho_min = New System.Windows.Forms.Panel()
        Me.Label_Unit_Rho_min = New System.Windows.Forms.Label()
        Me.TextBox_Rho_min = New System.Windows.Forms.TextBox()
        Me.Label_Rho_min = New System.Windows.Forms.Label()
        Me.ComboBox_Unit_Rho = New System.Windows.Forms.ComboBox()
        Me.Panel_Bez = New System.Windows.Forms.Panel()
        Me.TextBox_Bez = New System.Windows.Forms.TextBox()
        Me.Label_Bez = New System.Windows.Forms.Label()
        Me.Label_BM = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Button_Combo_Unit_Rho = New System.Windows.Forms.Button()
        Me.Panel_BM.SuspendLayout()
        Me.Panel_Bem.SuspendLayout()
        Me.Panel_Delta_max.SuspendLayout()
        Me.Panel_Beta.SuspendLayout()
        Me.Panel_Rho_max.SuspendLayout()
        Me.Panel_Rho_min.SuspendLayout()
        Me.Panel_Bez.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_BM
        '
        Me.Panel_BM.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BM.Controls.Add(Me.TextBox_Bem)
        Me.Panel_BM.Controls.Add(Me.Panel_Bem)
        Me.Panel_BM.Controls.Add(Me.Panel_Delta_max)
        Me.Panel_BM.Controls.Add(Me.Panel_Beta)
        Me.Panel_BM.Controls.Add(Me.Panel_Rho_max)
        Me.Panel_BM.Controls.Add(Me.Panel_Rho_min)
        Me.Panel_BM.Controls.Add(Me.Panel_Bez)
        Me.Panel_BM.Controls.Add(Me.Label_BM)
        Me.Panel_BM.Location = New System.Drawing.Point(2, 39)
        Me.Panel_BM.Name = "Panel_BM"
        Me.Panel_BM.Size = New System.Drawing.Size(420, 250)
        Me.Panel_BM.TabIndex = 10
        '
        'TextBox_Bem
        '
        Me.TextBox_Bem.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Bem.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bem.Location = New System.Drawing.Point(130, 166)
        Me.TextBox_Bem.MaxLength = 500
        Me.TextBox_Bem.Multiline = True
        Me.TextBox_Bem.Name = "TextBox_Bem"
        Me.TextBox_Bem.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Bem.Size = New System.Drawing.Size(280, 73)
        Me.TextBox_Bem.TabIndex = 35
        Me.TextBox_Bem.Text = "-"
        '
        'Panel_Bem
        '
        Me.Panel_Bem.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bem.Controls.Add(Me.Label_Bem)
        Me.Panel_Bem.Location = New System.Drawing.Point(10, 166)
        Me.Panel_Bem.Name = "Panel_Bem"
        Me.Panel_Bem.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bem.TabIndex = 34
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
        'Panel_Delta_max
        '
        Me.Panel_Delta_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Delta_max.Controls.Add(Me.btn_Info_Delta_max)
        Me.Panel_Delta_max.Controls.Add(Me.Label_Unit_Delta_max)
        Me.Panel_Delta_max.Controls.Add(Me.TextBox_Delta_max)
        Me.Panel_Delta_max.Controls.Add(Me.Label_Delta_max)
        Me.Panel_Delta_max.Location = New System.Drawing.Point(10, 136)
        Me.Panel_Delta_max.Name = "Panel_Delta_max"
        Me.Panel_Delta_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Delta_max.TabIndex = 33
        '
        'btn_Info_Delta_max
        '
        Me.btn_Info_Delta_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Info_Delta_max.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Info_Delta_max.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Info_Delta_max.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Info_Delta_max.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Info_Delta_max.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Info_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.btn_Info_Delta_max.Image = My.Resources.Resources.info_16
        Me.btn_Info_Delta_max.Location = New System.Drawing.Point(381, 0)
        Me.btn_Info_Delta_max.Name = "btn_Info_Delta_max"
        Me.btn_Info_Delta_max.Size = New System.Drawing.Size(19, 22)
        Me.btn_Info_Delta_max.TabIndex = 43
        Me.btn_Info_Delta_max.TabStop = False
        Me.btn_Info_Delta_max.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Info_Delta_max.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Info_Delta_max.UseVisualStyleBackColor = False
        '
        'Label_Unit_Delta_max
        '
        Me.Label_Unit_Delta_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Delta_max.Location = New System.Drawing.Point(337, 2)
        Me.Label_Unit_Delta_max.Name = "Label_Unit_Delta_max"
        Me.Label_Unit_Delta_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Delta_max.TabIndex = 2
        Me.Label_Unit_Delta_max.Text = "°"
        Me.Label_Unit_Delta_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Delta_max
        '
        Me.TextBox_Delta_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Delta_max.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Delta_max.MaxLength = 255
        Me.TextBox_Delta_max.Name = "TextBox_Delta_max"
        Me.TextBox_Delta_max.ShortcutsEnabled = False
        Me.TextBox_Delta_max.Size = New System.Drawing.Size(79, 20)
        Me.TextBox_Delta_max.TabIndex = 4
        Me.TextBox_Delta_max.Text = "0"
        Me.TextBox_Delta_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delta_max
        '
        Me.Label_Delta_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_Delta_max.Name = "Label_Delta_max"
        Me.Label_Delta_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_Delta_max.TabIndex = 0
        Me.Label_Delta_max.Text = "_max. zulässiger Längsneigungswinkel - δmax:"
        Me.Label_Delta_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Beta
        '
        Me.Panel_Beta.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Beta.Controls.Add(Me.Label_Unit_Beta)
        Me.Panel_Beta.Controls.Add(Me.TextBox_Beta)
        Me.Panel_Beta.Controls.Add(Me.Label_Beta)
        Me.Panel_Beta.Location = New System.Drawing.Point(10, 113)
        Me.Panel_Beta.Name = "Panel_Beta"
        Me.Panel_Beta.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Beta.TabIndex = 32
        '
        'Label_Unit_Beta
        '
        Me.Label_Unit_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Beta.Location = New System.Drawing.Point(337, 2)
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
        Me.TextBox_Beta.Size = New System.Drawing.Size(79, 20)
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
        Me.Label_Beta.Text = "_mittlerer Böschungswinkel (Schüttwinkel) - β:"
        Me.Label_Beta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Rho_max
        '
        Me.Panel_Rho_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Rho_max.Controls.Add(Me.Label_Unit_Rho_max)
        Me.Panel_Rho_max.Controls.Add(Me.TextBox_Rho_max)
        Me.Panel_Rho_max.Controls.Add(Me.Label_Rho_max)
        Me.Panel_Rho_max.Location = New System.Drawing.Point(10, 83)
        Me.Panel_Rho_max.Name = "Panel_Rho_max"
        Me.Panel_Rho_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Rho_max.TabIndex = 31
        '
        'Label_Unit_Rho_max
        '
        Me.Label_Unit_Rho_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Rho_max.Location = New System.Drawing.Point(337, 2)
        Me.Label_Unit_Rho_max.Name = "Label_Unit_Rho_max"
        Me.Label_Unit_Rho_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Rho_max.TabIndex = 2
        Me.Label_Unit_Rho_max.Text = "kg/cm³"
        Me.Label_Unit_Rho_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Rho_max
        '
        Me.TextBox_Rho_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Rho_max.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Rho_max.MaxLength = 255
        Me.TextBox_Rho_max.Name = "TextBox_Rho_max"
        Me.TextBox_Rho_max.ShortcutsEnabled = False
        Me.TextBox_Rho_max.Size = New System.Drawing.Size(79, 20)
        Me.TextBox_Rho_max.TabIndex = 4
        Me.TextBox_Rho_max.Text = "0"
        Me.TextBox_Rho_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Rho_max
        '
        Me.Label_Rho_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Rho_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_Rho_max.Name = "Label_Rho_max"
        Me.Label_Rho_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_Rho_max.TabIndex = 0
        Me.Label_Rho_max.Text = "_max. Schüttdichte - ρmax:"
        Me.Label_Rho_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Rho_min
        '
        Me.Panel_Rho_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Rho_min.Controls.Add(Me.Button_Combo_Unit_Rho)
        Me.Panel_Rho_min.Controls.Add(Me.Label_Unit_Rho_min)
        Me.Panel_Rho_min.Controls.Add(Me.TextBox_Rho_min)
        Me.Panel_Rho_min.Controls.Add(Me.Label_Rho_min)
        Me.Panel_Rho_min.Controls.Add(Me.ComboBox_Unit_Rho)
        Me.Panel_Rho_min.Location = New System.Drawing.Point(10, 60)
        Me.Panel_Rho_min.Name = "Panel_Rho_min"
        Me.Panel_Rho_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Rho_min.TabIndex = 28
        '
        'Label_Unit_Rho_min
        '
        Me.Label_Unit_Rho_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Unit_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Rho_min.Location = New System.Drawing.Point(337, 1)
        Me.Label_Unit_Rho_min.Name = "Label_Unit_Rho_min"
        Me.Label_Unit_Rho_min.Size = New System.Drawing.Size(45, 20)
        Me.Label_Unit_Rho_min.TabIndex = 2
        Me.Label_Unit_Rho_min.Text = "kg/cm³"
        Me.Label_Unit_Rho_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Rho_min
        '
        Me.TextBox_Rho_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Rho_min.Location = New System.Drawing.Point(258, 1)
        Me.TextBox_Rho_min.MaxLength = 255
        Me.TextBox_Rho_min.Name = "TextBox_Rho_min"
        Me.TextBox_Rho_min.ShortcutsEnabled = False
        Me.TextBox_Rho_min.Size = New System.Drawing.Size(79, 20)
        Me.TextBox_Rho_min.TabIndex = 4
        Me.TextBox_Rho_min.Text = "0"
        Me.TextBox_Rho_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Rho_min
        '
        Me.Label_Rho_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Rho_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_Rho_min.Name = "Label_Rho_min"
        Me.Label_Rho_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_Rho_min.TabIndex = 0
        Me.Label_Rho_min.Text = "_min. Schüttdichte - ρmin:"
        Me.Label_Rho_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Unit_Rho
        '
        Me.ComboBox_Unit_Rho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Unit_Rho.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Unit_Rho.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Unit_Rho.FormattingEnabled = True
        Me.ComboBox_Unit_Rho.Location = New System.Drawing.Point(336, 1)
        Me.ComboBox_Unit_Rho.Name = "ComboBox_Unit_Rho"
        Me.ComboBox_Unit_Rho.Size = New System.Drawing.Size(63, 21)
        Me.ComboBox_Unit_Rho.TabIndex = 6
        '
        'Panel_Bez
        '
        Me.Panel_Bez.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bez.Controls.Add(Me.TextBox_Bez)
        Me.Panel_Bez.Controls.Add(Me.Label_Bez)
        Me.Panel_Bez.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Bez.Name = "Panel_Bez"
        Me.Panel_Bez.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bez.TabIndex = 7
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
        Me.TextBox_Bez.Text = "-"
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
        'Label_BM
        '
        Me.Label_BM.AutoSize = True
        Me.Label_BM.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BM.Location = New System.Drawing.Point(6, 6)
        Me.Label_BM.Name = "Label_BM"
        Me.Label_BM.Size = New System.Drawing.Size(156, 19)
        Me.Label_BM.TabIndex = 6
        Me.Label_BM.Text = "_Technische Angaben"
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(236, 349)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 11
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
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
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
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
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 300)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(593, 43)
        Me.Panel_Buttonbar.TabIndex = 5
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
        Me.btn_Accept.Location = New System.Drawing.Point(170, 10)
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
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_redbar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(571, 37)
        Me.Panel_Head.TabIndex = 3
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
        Me.lbl_Head.Text = "_SCHÜTTGUT-EIGENSCHAFTEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.bulk_material_properties_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'Button_Combo_Unit_Rho
        '
        Me.Button_Combo_Unit_Rho.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Unit_Rho.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Unit_Rho.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_Rho.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Unit_Rho.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Unit_Rho.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Unit_Rho.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_Rho.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Unit_Rho.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Unit_Rho.Name = "Button_Combo_Unit_Rho"
        Me.Button_Combo_Unit_Rho.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Unit_Rho.TabIndex = 26
        Me.Button_Combo_Unit_Rho.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Unit_Rho.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Unit_Rho.UseVisualStyleBackColor = False
        '
        'frm_cbc_bulkmat_editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(447, 396)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_BM)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_bulkmat_editor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_bulkmat_editor"
        Me.Panel_BM.ResumeLayout(False)
        Me.Panel_BM.PerformLayout()
        Me.Panel_Bem.ResumeLayout(False)
        Me.Panel_Delta_max.ResumeLayout(False)
        Me.Panel_Delta_max.PerformLayout()
        Me.Panel_Beta.ResumeLayout(False)
        Me.Panel_Beta.PerformLayout()
        Me.Panel_Rho_max.ResumeLayout(False)
        Me.Panel_Rho_max.PerformLayout()
        Me.Panel_Rho_min.ResumeLayout(False)
        Me.Panel_Rho_min.PerformLayout()
        Me.Panel_Bez.ResumeLayout(False)
        Me.Panel_Bez.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_BM As System.Windows.Forms.Panel
    Friend WithEvents Panel_Rho_min As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Rho_min As System.Windows.Forms.Label
    Friend WithEvents TextBox_Rho_min As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rho_min As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Unit_Rho As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Bez As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Bez As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bez As System.Windows.Forms.Label
    Friend WithEvents Label_BM As System.Windows.Forms.Label
    Friend WithEvents Panel_Rho_max As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Rho_max As System.Windows.Forms.Label
    Friend WithEvents TextBox_Rho_max As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rho_max As System.Windows.Forms.Label
    Friend WithEvents Panel_Beta As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Beta As System.Windows.Forms.Label
    Friend WithEvents TextBox_Beta As System.Windows.Forms.TextBox
    Friend WithEvents Label_Beta As System.Windows.Forms.Label
    Friend WithEvents Panel_Delta_max As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Delta_max As System.Windows.Forms.Label
    Friend WithEvents TextBox_Delta_max As System.Windows.Forms.TextBox
    Friend WithEvents Label_Delta_max As System.Windows.Forms.Label
    Friend WithEvents TextBox_Bem As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Bem As System.Windows.Forms.Panel
    Friend WithEvents Label_Bem As System.Windows.Forms.Label
    Friend WithEvents btn_Info_Delta_max As System.Windows.Forms.Button
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Button_Combo_Unit_Rho As System.Windows.Forms.Button
End Class
