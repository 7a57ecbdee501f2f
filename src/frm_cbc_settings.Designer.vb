<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_settings))
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Language = New System.Windows.Forms.Panel()
        Me.Label_Combo_Language = New System.Windows.Forms.Label()
        Me.Button_Combo_Language = New System.Windows.Forms.Button()
        Me.ComboBox_Language = New System.Windows.Forms.ComboBox()
        Me.Label_Language = New System.Windows.Forms.Label()
        Me.Panel_PD = New System.Windows.Forms.Panel()
        Me.CheckBox_PD = New System.Windows.Forms.CheckBox()
        Me.Panel_VCheck = New System.Windows.Forms.Panel()
        Me.CheckBox_VCheck = New System.Windows.Forms.CheckBox()
        Me.Panel_LoadLast = New System.Windows.Forms.Panel()
        Me.CheckBox_LoadLast = New System.Windows.Forms.CheckBox()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_General.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Language.SuspendLayout()
        Me.Panel_PD.SuspendLayout()
        Me.Panel_VCheck.SuspendLayout()
        Me.Panel_LoadLast.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_General
        '
        Me.Panel_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_General.Controls.Add(Me.Panel_Language)
        Me.Panel_General.Controls.Add(Me.Panel_PD)
        Me.Panel_General.Controls.Add(Me.Panel_VCheck)
        Me.Panel_General.Controls.Add(Me.Panel_LoadLast)
        Me.Panel_General.Location = New System.Drawing.Point(2, 39)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(520, 158)
        Me.Panel_General.TabIndex = 2
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(458, 251)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 19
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
        Me.btn_Cancel.Location = New System.Drawing.Point(392, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 8
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 199)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(530, 43)
        Me.Panel_Buttonbar.TabIndex = 3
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
        Me.btn_Accept.Location = New System.Drawing.Point(270, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 7
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        '
        'Panel_Language
        '
        Me.Panel_Language.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Language.Controls.Add(Me.Label_Combo_Language)
        Me.Panel_Language.Controls.Add(Me.Button_Combo_Language)
        Me.Panel_Language.Controls.Add(Me.ComboBox_Language)
        Me.Panel_Language.Controls.Add(Me.Label_Language)
        Me.Panel_Language.Location = New System.Drawing.Point(10, 120)
        Me.Panel_Language.Name = "Panel_Language"
        Me.Panel_Language.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Language.TabIndex = 4
        '
        'Label_Combo_Language
        '
        Me.Label_Combo_Language.BackColor = System.Drawing.Color.Transparent
        Me.Label_Combo_Language.ForeColor = System.Drawing.Color.Black
        Me.Label_Combo_Language.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Combo_Language.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Combo_Language.Location = New System.Drawing.Point(170, 0)
        Me.Label_Combo_Language.Name = "Label_Combo_Language"
        Me.Label_Combo_Language.Size = New System.Drawing.Size(211, 22)
        Me.Label_Combo_Language.TabIndex = 26
        Me.Label_Combo_Language.Text = " -"
        Me.Label_Combo_Language.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Combo_Language
        '
        Me.Button_Combo_Language.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Language.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Language.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Language.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Language.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Language.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Language.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Language.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Language.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Language.Name = "Button_Combo_Language"
        Me.Button_Combo_Language.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Language.TabIndex = 25
        Me.Button_Combo_Language.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Language.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Language.UseVisualStyleBackColor = False
        '
        'ComboBox_Language
        '
        Me.ComboBox_Language.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Language.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Language.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Language.FormattingEnabled = True
        Me.ComboBox_Language.Location = New System.Drawing.Point(171, 0)
        Me.ComboBox_Language.Name = "ComboBox_Language"
        Me.ComboBox_Language.Size = New System.Drawing.Size(228, 21)
        Me.ComboBox_Language.TabIndex = 1
        '
        'Label_Language
        '
        Me.Label_Language.BackColor = System.Drawing.Color.Transparent
        Me.Label_Language.ForeColor = System.Drawing.Color.Black
        Me.Label_Language.Location = New System.Drawing.Point(5, 2)
        Me.Label_Language.Name = "Label_Language"
        Me.Label_Language.Size = New System.Drawing.Size(160, 18)
        Me.Label_Language.TabIndex = 0
        Me.Label_Language.Text = "_Sprache / Language:"
        Me.Label_Language.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_PD
        '
        Me.Panel_PD.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_PD.Controls.Add(Me.CheckBox_PD)
        Me.Panel_PD.Location = New System.Drawing.Point(10, 80)
        Me.Panel_PD.Name = "Panel_PD"
        Me.Panel_PD.Size = New System.Drawing.Size(500, 22)
        Me.Panel_PD.TabIndex = 3
        '
        'CheckBox_PD
        '
        Me.CheckBox_PD.AutoSize = True
        Me.CheckBox_PD.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_PD.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_PD.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_PD.Name = "CheckBox_PD"
        Me.CheckBox_PD.Size = New System.Drawing.Size(384, 17)
        Me.CheckBox_PD.TabIndex = 0
        Me.CheckBox_PD.Text = "_bei Erstellen eines neuen Projekts automatisch Projektbeschreibung öffnen"
        Me.CheckBox_PD.UseVisualStyleBackColor = False
        '
        'Panel_VCheck
        '
        Me.Panel_VCheck.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_VCheck.Controls.Add(Me.CheckBox_VCheck)
        Me.Panel_VCheck.Location = New System.Drawing.Point(10, 50)
        Me.Panel_VCheck.Name = "Panel_VCheck"
        Me.Panel_VCheck.Size = New System.Drawing.Size(500, 22)
        Me.Panel_VCheck.TabIndex = 2
        '
        'CheckBox_VCheck
        '
        Me.CheckBox_VCheck.AutoSize = True
        Me.CheckBox_VCheck.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_VCheck.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_VCheck.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_VCheck.Name = "CheckBox_VCheck"
        Me.CheckBox_VCheck.Size = New System.Drawing.Size(472, 17)
        Me.CheckBox_VCheck.TabIndex = 0
        Me.CheckBox_VCheck.Text = "_bei Programmstart automatisch Version auf Aktualität prüfen (Internet-Verbindung" & _
            " erforderlich) "
        Me.CheckBox_VCheck.UseVisualStyleBackColor = False
        '
        'Panel_LoadLast
        '
        Me.Panel_LoadLast.BackgroundImage = My.Resources.Resources.input_500x22
        Me.Panel_LoadLast.Controls.Add(Me.CheckBox_LoadLast)
        Me.Panel_LoadLast.Location = New System.Drawing.Point(10, 20)
        Me.Panel_LoadLast.Name = "Panel_LoadLast"
        Me.Panel_LoadLast.Size = New System.Drawing.Size(500, 22)
        Me.Panel_LoadLast.TabIndex = 1
        '
        'CheckBox_LoadLast
        '
        Me.CheckBox_LoadLast.AutoSize = True
        Me.CheckBox_LoadLast.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_LoadLast.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_LoadLast.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_LoadLast.Name = "CheckBox_LoadLast"
        Me.CheckBox_LoadLast.Size = New System.Drawing.Size(327, 17)
        Me.CheckBox_LoadLast.TabIndex = 0
        Me.CheckBox_LoadLast.Text = "_zuletzt geöffnetes Projekt bei Programmstart automatisch laden"
        Me.CheckBox_LoadLast.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(530, 37)
        Me.Panel_Head.TabIndex = 1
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
        Me.lbl_Head.Text = "_ALLGEMEINE EINSTELLUNGEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.settings_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(529, 291)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_General)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_settings"
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Language.ResumeLayout(False)
        Me.Panel_PD.ResumeLayout(False)
        Me.Panel_PD.PerformLayout()
        Me.Panel_VCheck.ResumeLayout(False)
        Me.Panel_VCheck.PerformLayout()
        Me.Panel_LoadLast.ResumeLayout(False)
        Me.Panel_LoadLast.PerformLayout()
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_General As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_LoadLast As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_LoadLast As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_VCheck As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_VCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_PD As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_PD As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Language As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_Language As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Language As System.Windows.Forms.Label
    Friend WithEvents Button_Combo_Language As System.Windows.Forms.Button
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Label_Combo_Language As System.Windows.Forms.Label
End Class
