<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_print))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Sub1 = New System.Windows.Forms.Label()
        Me.Button_Print = New System.Windows.Forms.Button()
        Me.Button_PrintPreview = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Label_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Panel1.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.Button_Print)
        Me.Panel1.Controls.Add(Me.Button_PrintPreview)
        Me.Panel1.Controls.Add(Me.Label_Sub1)
        Me.Panel1.Location = New System.Drawing.Point(2, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(232, 80)
        Me.Panel1.TabIndex = 7
        '
        'Label_Sub1
        '
        Me.Label_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_Sub1.Name = "Label_Sub1"
        Me.Label_Sub1.Size = New System.Drawing.Size(220, 16)
        Me.Label_Sub1.TabIndex = 3
        Me.Label_Sub1.Text = "_Berechnungsprotokoll"
        Me.Label_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Print
        '
        Me.Button_Print.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Print.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Print.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Print.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Print.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Print.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Print.ForeColor = System.Drawing.Color.Black
        Me.Button_Print.Image = My.Resources.Resources.printer_32
        Me.Button_Print.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_Print.Location = New System.Drawing.Point(118, 6)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(106, 56)
        Me.Button_Print.TabIndex = 5
        Me.Button_Print.TabStop = False
        Me.Button_Print.Text = "_Drucken"
        Me.Button_Print.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Print.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Print.UseVisualStyleBackColor = False
        '
        'Button_PrintPreview
        '
        Me.Button_PrintPreview.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_PrintPreview.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_PrintPreview.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_PrintPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_PrintPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_PrintPreview.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_PrintPreview.ForeColor = System.Drawing.Color.Black
        Me.Button_PrintPreview.Image = My.Resources.Resources.printpreview_32
        Me.Button_PrintPreview.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_PrintPreview.Location = New System.Drawing.Point(8, 6)
        Me.Button_PrintPreview.Name = "Button_PrintPreview"
        Me.Button_PrintPreview.Size = New System.Drawing.Size(106, 56)
        Me.Button_PrintPreview.TabIndex = 4
        Me.Button_PrintPreview.TabStop = False
        Me.Button_PrintPreview.Text = "_Druckvorschau"
        Me.Button_PrintPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_PrintPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_PrintPreview.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_bluebar_8
        Me.Panel_Head.Controls.Add(Me.Label_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(286, 37)
        Me.Panel_Head.TabIndex = 6
        '
        'Label_Head
        '
        Me.Label_Head.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Head.Location = New System.Drawing.Point(48, 9)
        Me.Label_Head.Name = "Label_Head"
        Me.Label_Head.Size = New System.Drawing.Size(238, 23)
        Me.Label_Head.TabIndex = 1
        Me.Label_Head.Text = "_DRUCK-MENÜ"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.printer_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(269, 74)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 15
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_bluebar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 120)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(286, 43)
        Me.Panel_Buttonbar.TabIndex = 16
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
        Me.Button_Cancel.Image = My.Resources.Resources.cancel_16
        Me.Button_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Cancel.Location = New System.Drawing.Point(147, 10)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.Button_Cancel.TabIndex = 0
        Me.Button_Cancel.TabStop = False
        Me.Button_Cancel.Text = "_Abbrechen"
        Me.Button_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Cancel.UseVisualStyleBackColor = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frm_cbc_print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(340, 165)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_print"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_print"
        Me.Panel1.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents Label_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_PrintPreview As System.Windows.Forms.Button
    Friend WithEvents Label_Sub1 As System.Windows.Forms.Label
    Friend WithEvents Button_Print As System.Windows.Forms.Button
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
