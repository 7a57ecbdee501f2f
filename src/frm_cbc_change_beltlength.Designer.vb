<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class frm_cbc_change_beltlength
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_change_beltlength))
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Label_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Panel_General = New System.Windows.Forms.Panel()
        Me.Label_Select = New System.Windows.Forms.Label()
        Me.Panel_Select_L = New System.Windows.Forms.Panel()
        Me.RadioButton_L2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_L1 = New System.Windows.Forms.RadioButton()
        Me.Panel_Head.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_General.SuspendLayout()
        Me.Panel_Select_L.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = Global.telrato.My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.Label_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(530, 37)
        Me.Panel_Head.TabIndex = 2
        '
        'Label_Head
        '
        Me.Label_Head.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.Label_Head.Location = New System.Drawing.Point(48, 9)
        Me.Label_Head.Name = "Label_Head"
        Me.Label_Head.Size = New System.Drawing.Size(460, 23)
        Me.Label_Head.TabIndex = 1
        Me.Label_Head.Text = "_ABMESSUNGEN ANPASSEN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = Global.telrato.My.Resources.Resources.settings_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = Global.telrato.My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 130)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(530, 43)
        Me.Panel_Buttonbar.TabIndex = 20
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Cancel.Image = Global.telrato.My.Resources.Resources.cancel_16
        Me.Button_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Cancel.Location = New System.Drawing.Point(292, 10)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.Button_Cancel.TabIndex = 8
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
        Me.Button_Accept.Image = Global.telrato.My.Resources.Resources.accept_16
        Me.Button_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Accept.Location = New System.Drawing.Point(170, 10)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(116, 26)
        Me.Button_Accept.TabIndex = 7
        Me.Button_Accept.TabStop = False
        Me.Button_Accept.Text = "_Übernehmen"
        Me.Button_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'Panel_General
        '
        Me.Panel_General.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_General.Controls.Add(Me.Label_Select)
        Me.Panel_General.Controls.Add(Me.Panel_Select_L)
        Me.Panel_General.Location = New System.Drawing.Point(2, 39)
        Me.Panel_General.Name = "Panel_General"
        Me.Panel_General.Size = New System.Drawing.Size(420, 85)
        Me.Panel_General.TabIndex = 22
        '
        'Label_Select
        '
        Me.Label_Select.AutoSize = True
        Me.Label_Select.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Label_Select.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Select.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Select.Location = New System.Drawing.Point(6, 6)
        Me.Label_Select.Name = "Label_Select"
        Me.Label_Select.Size = New System.Drawing.Size(403, 19)
        Me.Label_Select.TabIndex = 85
        Me.Label_Select.Text = "_Transportgurtlänge angepasst an die Wellkanten-Teilung"
        '
        'Panel_Select_L
        '
        Me.Panel_Select_L.BackgroundImage = Global.telrato.My.Resources.Resources.input_2x_400x45
        Me.Panel_Select_L.Controls.Add(Me.RadioButton_L2)
        Me.Panel_Select_L.Controls.Add(Me.RadioButton_L1)
        Me.Panel_Select_L.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Select_L.Name = "Panel_Select_L"
        Me.Panel_Select_L.Size = New System.Drawing.Size(400, 45)
        Me.Panel_Select_L.TabIndex = 84
        '
        'RadioButton_L2
        '
        Me.RadioButton_L2.AutoSize = True
        Me.RadioButton_L2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_L2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_L2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_L2.Name = "RadioButton_L2"
        Me.RadioButton_L2.Size = New System.Drawing.Size(197, 17)
        Me.RadioButton_L2.TabIndex = 1
        Me.RadioButton_L2.Text = "_gewählte Transportgurt-Länge - L ="
        Me.RadioButton_L2.UseVisualStyleBackColor = False
        '
        'RadioButton_L1
        '
        Me.RadioButton_L1.AutoSize = True
        Me.RadioButton_L1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_L1.Checked = True
        Me.RadioButton_L1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_L1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_L1.Name = "RadioButton_L1"
        Me.RadioButton_L1.Size = New System.Drawing.Size(197, 17)
        Me.RadioButton_L1.TabIndex = 0
        Me.RadioButton_L1.TabStop = True
        Me.RadioButton_L1.Text = "_gewählte Transportgurt-Länge - L ="
        Me.RadioButton_L1.UseVisualStyleBackColor = False
        '
        'frm_cbc_change_beltlength
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(428, 177)
        Me.Controls.Add(Me.Panel_General)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_change_beltlength"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frm_cbc_change_beltlength"
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_General.ResumeLayout(False)
        Me.Panel_General.PerformLayout()
        Me.Panel_Select_L.ResumeLayout(False)
        Me.Panel_Select_L.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents Label_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_General As System.Windows.Forms.Panel
    Friend WithEvents Panel_Select_L As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_L2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_L1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Select As System.Windows.Forms.Label
End Class
