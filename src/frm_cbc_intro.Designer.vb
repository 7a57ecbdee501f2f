<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_intro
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_intro))
        Me.Label_Product = New System.Windows.Forms.Label()
        Me.Label_RegInfo = New System.Windows.Forms.Label()
        Me.Label_Shareware = New System.Windows.Forms.Label()
        Me.Label_Kunde = New System.Windows.Forms.Label()
        Me.Label_Copyright = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label_Product
        '
        Me.Label_Product.BackColor = System.Drawing.Color.Transparent
        Me.Label_Product.Font = New System.Drawing.Font("Calibri", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Product.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Product.Location = New System.Drawing.Point(2, 145)
        Me.Label_Product.Name = "Label_Product"
        Me.Label_Product.Size = New System.Drawing.Size(498, 40)
        Me.Label_Product.TabIndex = 2
        Me.Label_Product.Text = "_Calculator for Belt Conveyors"
        Me.Label_Product.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_RegInfo
        '
        Me.Label_RegInfo.BackColor = System.Drawing.Color.Transparent
        Me.Label_RegInfo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RegInfo.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_RegInfo.Location = New System.Drawing.Point(5, 215)
        Me.Label_RegInfo.Name = "Label_RegInfo"
        Me.Label_RegInfo.Size = New System.Drawing.Size(492, 20)
        Me.Label_RegInfo.TabIndex = 3
        Me.Label_RegInfo.Text = "_Dieses Produkt ist lizenziert für:"
        Me.Label_RegInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Shareware
        '
        Me.Label_Shareware.BackColor = System.Drawing.Color.Transparent
        Me.Label_Shareware.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Shareware.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label_Shareware.Location = New System.Drawing.Point(5, 220)
        Me.Label_Shareware.Name = "Label_Shareware"
        Me.Label_Shareware.Size = New System.Drawing.Size(492, 35)
        Me.Label_Shareware.TabIndex = 4
        Me.Label_Shareware.Text = "_unregistrierte Test-Version"
        Me.Label_Shareware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Kunde
        '
        Me.Label_Kunde.BackColor = System.Drawing.Color.Transparent
        Me.Label_Kunde.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kunde.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_Kunde.Location = New System.Drawing.Point(5, 237)
        Me.Label_Kunde.Name = "Label_Kunde"
        Me.Label_Kunde.Size = New System.Drawing.Size(492, 20)
        Me.Label_Kunde.TabIndex = 5
        Me.Label_Kunde.Text = "_Kunde"
        Me.Label_Kunde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Copyright
        '
        Me.Label_Copyright.BackColor = System.Drawing.Color.Transparent
        Me.Label_Copyright.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Copyright.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_Copyright.Location = New System.Drawing.Point(5, 275)
        Me.Label_Copyright.Name = "Label_Copyright"
        Me.Label_Copyright.Size = New System.Drawing.Size(492, 20)
        Me.Label_Copyright.TabIndex = 6
        Me.Label_Copyright.Text = "_Copyright © 1999-2021 by Cydelio Pelmevo"
        Me.Label_Copyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.Transparent
        Me.Label_Version.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Version.Location = New System.Drawing.Point(384, 188)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(113, 20)
        Me.Label_Version.TabIndex = 7
        Me.Label_Version.Text = "_Version 4.0"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 4000
        '
        'frm_cbc_intro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.telrato.My.Resources.Resources.intro_cbc
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(502, 302)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label_Copyright)
        Me.Controls.Add(Me.Label_RegInfo)
        Me.Controls.Add(Me.Label_Product)
        Me.Controls.Add(Me.Label_Kunde)
        Me.Controls.Add(Me.Label_Shareware)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_cbc_intro"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_intro"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_Product As System.Windows.Forms.Label
    Friend WithEvents Label_RegInfo As System.Windows.Forms.Label
    Friend WithEvents Label_Shareware As System.Windows.Forms.Label
    Friend WithEvents Label_Kunde As System.Windows.Forms.Label
    Friend WithEvents Label_Copyright As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
