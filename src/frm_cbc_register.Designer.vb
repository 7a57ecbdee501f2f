<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_register
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_register))
        Me.Panel_Register = New System.Windows.Forms.Panel()
        Me.btn_PasteCode = New System.Windows.Forms.Button()
        Me.Panel_Key = New System.Windows.Forms.Panel()
        Me.lbl_Key3 = New System.Windows.Forms.Label()
        Me.lbl_Key2 = New System.Windows.Forms.Label()
        Me.txt_Key3 = New System.Windows.Forms.TextBox()
        Me.txt_Key2 = New System.Windows.Forms.TextBox()
        Me.txt_Key1 = New System.Windows.Forms.TextBox()
        Me.lbl_Key1 = New System.Windows.Forms.Label()
        Me.Panel_KdNr = New System.Windows.Forms.Panel()
        Me.txt_KdNr = New System.Windows.Forms.TextBox()
        Me.lbl_KdNr = New System.Windows.Forms.Label()
        Me.Panel_KdName = New System.Windows.Forms.Panel()
        Me.txt_KdName = New System.Windows.Forms.TextBox()
        Me.lbl_KdName = New System.Windows.Forms.Label()
        Me.btn_Focus = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.lbl_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_Register.SuspendLayout()
        Me.Panel_Key.SuspendLayout()
        Me.Panel_KdNr.SuspendLayout()
        Me.Panel_KdName.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Register
        '
        Me.Panel_Register.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Register.Controls.Add(Me.btn_PasteCode)
        Me.Panel_Register.Controls.Add(Me.Panel_Key)
        Me.Panel_Register.Controls.Add(Me.Panel_KdNr)
        Me.Panel_Register.Controls.Add(Me.Panel_KdName)
        Me.Panel_Register.Location = New System.Drawing.Point(2, 39)
        Me.Panel_Register.Name = "Panel_Register"
        Me.Panel_Register.Size = New System.Drawing.Size(412, 80)
        Me.Panel_Register.TabIndex = 2
        '
        'btn_PasteCode
        '
        Me.btn_PasteCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_PasteCode.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_PasteCode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_PasteCode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_PasteCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_PasteCode.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PasteCode.ForeColor = System.Drawing.Color.Black
        Me.btn_PasteCode.Image = My.Resources.Resources.paste_16
        Me.btn_PasteCode.Location = New System.Drawing.Point(327, 52)
        Me.btn_PasteCode.Name = "btn_PasteCode"
        Me.btn_PasteCode.Size = New System.Drawing.Size(22, 22)
        Me.btn_PasteCode.TabIndex = 9
        Me.btn_PasteCode.TabStop = False
        Me.btn_PasteCode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_PasteCode.UseVisualStyleBackColor = False
        '
        'Panel_Key
        '
        Me.Panel_Key.BackgroundImage = My.Resources.Resources.input_305x22
        Me.Panel_Key.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Key.Controls.Add(Me.lbl_Key3)
        Me.Panel_Key.Controls.Add(Me.lbl_Key2)
        Me.Panel_Key.Controls.Add(Me.txt_Key3)
        Me.Panel_Key.Controls.Add(Me.txt_Key2)
        Me.Panel_Key.Controls.Add(Me.txt_Key1)
        Me.Panel_Key.Controls.Add(Me.lbl_Key1)
        Me.Panel_Key.Location = New System.Drawing.Point(6, 52)
        Me.Panel_Key.Name = "Panel_Key"
        Me.Panel_Key.Size = New System.Drawing.Size(305, 22)
        Me.Panel_Key.TabIndex = 4
        '
        'lbl_Key3
        '
        Me.lbl_Key3.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Key3.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key3.Location = New System.Drawing.Point(240, 2)
        Me.lbl_Key3.Name = "lbl_Key3"
        Me.lbl_Key3.Size = New System.Drawing.Size(10, 18)
        Me.lbl_Key3.TabIndex = 5
        Me.lbl_Key3.Text = "-"
        Me.lbl_Key3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Key2
        '
        Me.lbl_Key2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Key2.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key2.Location = New System.Drawing.Point(175, 2)
        Me.lbl_Key2.Name = "lbl_Key2"
        Me.lbl_Key2.Size = New System.Drawing.Size(10, 18)
        Me.lbl_Key2.TabIndex = 4
        Me.lbl_Key2.Text = "-"
        Me.lbl_Key2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Key3
        '
        Me.txt_Key3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key3.ForeColor = System.Drawing.Color.Black
        Me.txt_Key3.Location = New System.Drawing.Point(250, 1)
        Me.txt_Key3.MaxLength = 5
        Me.txt_Key3.Name = "txt_Key3"
        Me.txt_Key3.Size = New System.Drawing.Size(55, 20)
        Me.txt_Key3.TabIndex = 3
        '
        'txt_Key2
        '
        Me.txt_Key2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key2.ForeColor = System.Drawing.Color.Black
        Me.txt_Key2.Location = New System.Drawing.Point(185, 1)
        Me.txt_Key2.MaxLength = 5
        Me.txt_Key2.Name = "txt_Key2"
        Me.txt_Key2.Size = New System.Drawing.Size(55, 20)
        Me.txt_Key2.TabIndex = 2
        '
        'txt_Key1
        '
        Me.txt_Key1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_Key1.ForeColor = System.Drawing.Color.Black
        Me.txt_Key1.Location = New System.Drawing.Point(120, 1)
        Me.txt_Key1.MaxLength = 5
        Me.txt_Key1.Name = "txt_Key1"
        Me.txt_Key1.Size = New System.Drawing.Size(55, 20)
        Me.txt_Key1.TabIndex = 1
        '
        'lbl_Key1
        '
        Me.lbl_Key1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Key1.ForeColor = System.Drawing.Color.Black
        Me.lbl_Key1.Location = New System.Drawing.Point(5, 2)
        Me.lbl_Key1.Name = "lbl_Key1"
        Me.lbl_Key1.Size = New System.Drawing.Size(115, 18)
        Me.lbl_Key1.TabIndex = 0
        Me.lbl_Key1.Text = "_Freischalt-Code:"
        Me.lbl_Key1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_KdNr
        '
        Me.Panel_KdNr.BackgroundImage = My.Resources.Resources.input_200x22
        Me.Panel_KdNr.Controls.Add(Me.txt_KdNr)
        Me.Panel_KdNr.Controls.Add(Me.lbl_KdNr)
        Me.Panel_KdNr.Location = New System.Drawing.Point(6, 29)
        Me.Panel_KdNr.Name = "Panel_KdNr"
        Me.Panel_KdNr.Size = New System.Drawing.Size(200, 22)
        Me.Panel_KdNr.TabIndex = 3
        '
        'txt_KdNr
        '
        Me.txt_KdNr.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_KdNr.ForeColor = System.Drawing.Color.Black
        Me.txt_KdNr.Location = New System.Drawing.Point(120, 1)
        Me.txt_KdNr.MaxLength = 5
        Me.txt_KdNr.Name = "txt_KdNr"
        Me.txt_KdNr.Size = New System.Drawing.Size(80, 20)
        Me.txt_KdNr.TabIndex = 1
        '
        'lbl_KdNr
        '
        Me.lbl_KdNr.BackColor = System.Drawing.Color.Transparent
        Me.lbl_KdNr.ForeColor = System.Drawing.Color.Black
        Me.lbl_KdNr.Location = New System.Drawing.Point(5, 2)
        Me.lbl_KdNr.Name = "lbl_KdNr"
        Me.lbl_KdNr.Size = New System.Drawing.Size(115, 18)
        Me.lbl_KdNr.TabIndex = 0
        Me.lbl_KdNr.Text = "_Kunden-Nr.:"
        Me.lbl_KdNr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_KdName
        '
        Me.Panel_KdName.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_KdName.Controls.Add(Me.txt_KdName)
        Me.Panel_KdName.Controls.Add(Me.lbl_KdName)
        Me.Panel_KdName.Location = New System.Drawing.Point(6, 6)
        Me.Panel_KdName.Name = "Panel_KdName"
        Me.Panel_KdName.Size = New System.Drawing.Size(400, 22)
        Me.Panel_KdName.TabIndex = 2
        '
        'txt_KdName
        '
        Me.txt_KdName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txt_KdName.ForeColor = System.Drawing.Color.Black
        Me.txt_KdName.Location = New System.Drawing.Point(120, 1)
        Me.txt_KdName.MaxLength = 255
        Me.txt_KdName.Name = "txt_KdName"
        Me.txt_KdName.Size = New System.Drawing.Size(280, 20)
        Me.txt_KdName.TabIndex = 1
        '
        'lbl_KdName
        '
        Me.lbl_KdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_KdName.ForeColor = System.Drawing.Color.Black
        Me.lbl_KdName.Location = New System.Drawing.Point(5, 2)
        Me.lbl_KdName.Name = "lbl_KdName"
        Me.lbl_KdName.Size = New System.Drawing.Size(115, 18)
        Me.lbl_KdName.TabIndex = 0
        Me.lbl_KdName.Text = "_Registriert für:"
        Me.lbl_KdName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Focus
        '
        Me.btn_Focus.Location = New System.Drawing.Point(480, 192)
        Me.btn_Focus.Name = "btn_Focus"
        Me.btn_Focus.Size = New System.Drawing.Size(50, 28)
        Me.btn_Focus.TabIndex = 4
        Me.btn_Focus.TabStop = False
        Me.btn_Focus.Text = "X"
        Me.btn_Focus.UseVisualStyleBackColor = True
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
        Me.btn_Cancel.Location = New System.Drawing.Point(298, 10)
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
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_bluebar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 120)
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
        Me.btn_Accept.Location = New System.Drawing.Point(176, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 7
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_bluebar_8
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
        Me.lbl_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(207, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_SOFTWARE AKTIVIEREN"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.activate_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(652, 241)
        Me.Controls.Add(Me.btn_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Register)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_register"
        Me.Panel_Register.ResumeLayout(False)
        Me.Panel_Key.ResumeLayout(False)
        Me.Panel_Key.PerformLayout()
        Me.Panel_KdNr.ResumeLayout(False)
        Me.Panel_KdNr.PerformLayout()
        Me.Panel_KdName.ResumeLayout(False)
        Me.Panel_KdName.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Register As System.Windows.Forms.Panel
    Friend WithEvents Panel_KdName As System.Windows.Forms.Panel
    Friend WithEvents txt_KdName as Windows.Forms.TextBox
    Friend WithEvents lbl_KdName As System.Windows.Forms.Label
    Friend WithEvents Panel_KdNr As System.Windows.Forms.Panel
    Friend WithEvents txt_KdNr as Windows.Forms.TextBox
    Friend WithEvents lbl_KdNr As System.Windows.Forms.Label
    Friend WithEvents Panel_Key As System.Windows.Forms.Panel
    Friend WithEvents txt_Key1 as Windows.Forms.TextBox
    Friend WithEvents lbl_Key1 As System.Windows.Forms.Label
    Friend WithEvents txt_Key3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Key2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Key2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Key3 As System.Windows.Forms.Label
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel as Windows.Forms.Button
    Friend WithEvents btn_Accept as Windows.Forms.Button
    Friend WithEvents btn_PasteCode as Windows.Forms.Button
    Friend WithEvents btn_Focus As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
