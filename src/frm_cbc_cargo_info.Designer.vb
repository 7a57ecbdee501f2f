<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_cargo_info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_cargo_info))
        Me.Panel_Info_GFX = New System.Windows.Forms.Panel()
        Me.Label_Info_GFX = New System.Windows.Forms.Label()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Panel_Head = New System.Windows.Forms.Panel()
        Me.Label_Head = New System.Windows.Forms.Label()
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel()
        Me.Panel_GFX_MB2 = New System.Windows.Forms.Panel()
        Me.Label_MB2_Bmin = New System.Windows.Forms.Label()
        Me.Label_MB2_Gamma = New System.Windows.Forms.Label()
        Me.Label_MB2_Beta = New System.Windows.Forms.Label()
        Me.Label_MB2_Rt = New System.Windows.Forms.Label()
        Me.Label_MB2_Hm = New System.Windows.Forms.Label()
        Me.Label_MB2_F = New System.Windows.Forms.Label()
        Me.Label_MB2_Bu = New System.Windows.Forms.Label()
        Me.Panel_GFX_FB = New System.Windows.Forms.Panel()
        Me.Label_FB_Beta = New System.Windows.Forms.Label()
        Me.Label_FB_Hm = New System.Windows.Forms.Label()
        Me.Label_FB_F = New System.Windows.Forms.Label()
        Me.Label_FB_Bmin = New System.Windows.Forms.Label()
        Me.Panel_GFX_FBS = New System.Windows.Forms.Panel()
        Me.Label_FBS_Bmin = New System.Windows.Forms.Label()
        Me.Label_FBS_Epsilon = New System.Windows.Forms.Label()
        Me.Label_FBS_Beta = New System.Windows.Forms.Label()
        Me.Label_FBS_Hsmin = New System.Windows.Forms.Label()
        Me.Label_FBS_Hm = New System.Windows.Forms.Label()
        Me.Label_FBS_Bs = New System.Windows.Forms.Label()
        Me.Label_FBS_F = New System.Windows.Forms.Label()
        Me.Panel_GFX_MB3 = New System.Windows.Forms.Panel()
        Me.Label_MB3_Bmin = New System.Windows.Forms.Label()
        Me.Label_MB3_Gamma = New System.Windows.Forms.Label()
        Me.Label_MB3_Beta = New System.Windows.Forms.Label()
        Me.Label_MB3_Rt = New System.Windows.Forms.Label()
        Me.Label_MB3_Hm = New System.Windows.Forms.Label()
        Me.Label_MB3_Bm = New System.Windows.Forms.Label()
        Me.Label_MB3_F = New System.Windows.Forms.Label()
        Me.Label_MB3_Bu = New System.Windows.Forms.Label()
        Me.Label_MB2_Ht = New System.Windows.Forms.Label()
        Me.Panel_Info_GFX.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.Panel_GFX_MB2.SuspendLayout()
        Me.Panel_GFX_FB.SuspendLayout()
        Me.Panel_GFX_FBS.SuspendLayout()
        Me.Panel_GFX_MB3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Info_GFX
        '
        Me.Panel_Info_GFX.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Info_GFX.Controls.Add(Me.Panel_GFX_MB2)
        Me.Panel_Info_GFX.Controls.Add(Me.Panel_GFX_FB)
        Me.Panel_Info_GFX.Controls.Add(Me.Panel_GFX_FBS)
        Me.Panel_Info_GFX.Controls.Add(Me.Panel_GFX_MB3)
        Me.Panel_Info_GFX.Controls.Add(Me.Label_Info_GFX)
        Me.Panel_Info_GFX.Location = New System.Drawing.Point(2, 39)
        Me.Panel_Info_GFX.Name = "Panel_Info_GFX"
        Me.Panel_Info_GFX.Size = New System.Drawing.Size(520, 340)
        Me.Panel_Info_GFX.TabIndex = 0
        '
        'Label_Info_GFX
        '
        Me.Label_Info_GFX.AutoSize = True
        Me.Label_Info_GFX.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_GFX.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Info_GFX.Location = New System.Drawing.Point(6, 6)
        Me.Label_Info_GFX.Name = "Label_Info_GFX"
        Me.Label_Info_GFX.Size = New System.Drawing.Size(90, 19)
        Me.Label_Info_GFX.TabIndex = 52
        Me.Label_Info_GFX.Text = "_Info-Grafik"
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_bluebar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Exit)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 400)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(573, 43)
        Me.Panel_Buttonbar.TabIndex = 34
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Exit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Exit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Exit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Black
        Me.Button_Exit.Image = My.Resources.Resources.exit_16
        Me.Button_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Exit.Location = New System.Drawing.Point(392, 10)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(116, 26)
        Me.Button_Exit.TabIndex = 0
        Me.Button_Exit.TabStop = False
        Me.Button_Exit.Text = "_Beenden"
        Me.Button_Exit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_bluebar_8
        Me.Panel_Head.Controls.Add(Me.Label_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(573, 37)
        Me.Panel_Head.TabIndex = 5
        '
        'Label_Head
        '
        Me.Label_Head.BackColor = System.Drawing.Color.Transparent
        Me.Label_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Head.Location = New System.Drawing.Point(48, 9)
        Me.Label_Head.Name = "Label_Head"
        Me.Label_Head.Size = New System.Drawing.Size(460, 23)
        Me.Label_Head.TabIndex = 1
        Me.Label_Head.Text = "_INFO"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.cargo_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'Panel_GFX_MB2
        '
        Me.Panel_GFX_MB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_MB2.BackgroundImage = My.Resources.Resources.cargo_gfx_mb2
        Me.Panel_GFX_MB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_MB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Ht)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Bmin)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Gamma)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Beta)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Rt)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Hm)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_F)
        Me.Panel_GFX_MB2.Controls.Add(Me.Label_MB2_Bu)
        Me.Panel_GFX_MB2.Location = New System.Drawing.Point(10, 20)
        Me.Panel_GFX_MB2.Name = "Panel_GFX_MB2"
        Me.Panel_GFX_MB2.Size = New System.Drawing.Size(500, 300)
        Me.Panel_GFX_MB2.TabIndex = 56
        '
        'Label_MB2_Bmin
        '
        Me.Label_MB2_Bmin.AutoSize = True
        Me.Label_MB2_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Bmin.Location = New System.Drawing.Point(233, 271)
        Me.Label_MB2_Bmin.Name = "Label_MB2_Bmin"
        Me.Label_MB2_Bmin.Size = New System.Drawing.Size(33, 13)
        Me.Label_MB2_Bmin.TabIndex = 12
        Me.Label_MB2_Bmin.Text = "B min"
        '
        'Label_MB2_Gamma
        '
        Me.Label_MB2_Gamma.AutoSize = True
        Me.Label_MB2_Gamma.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Gamma.Location = New System.Drawing.Point(108, 170)
        Me.Label_MB2_Gamma.Name = "Label_MB2_Gamma"
        Me.Label_MB2_Gamma.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB2_Gamma.TabIndex = 11
        Me.Label_MB2_Gamma.Text = "γ"
        '
        'Label_MB2_Beta
        '
        Me.Label_MB2_Beta.AutoSize = True
        Me.Label_MB2_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Beta.Location = New System.Drawing.Point(180, 104)
        Me.Label_MB2_Beta.Name = "Label_MB2_Beta"
        Me.Label_MB2_Beta.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB2_Beta.TabIndex = 10
        Me.Label_MB2_Beta.Text = "β"
        '
        'Label_MB2_Rt
        '
        Me.Label_MB2_Rt.AutoSize = True
        Me.Label_MB2_Rt.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Rt.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Rt.Location = New System.Drawing.Point(215, 145)
        Me.Label_MB2_Rt.Name = "Label_MB2_Rt"
        Me.Label_MB2_Rt.Size = New System.Drawing.Size(18, 13)
        Me.Label_MB2_Rt.TabIndex = 9
        Me.Label_MB2_Rt.Text = "Rt"
        '
        'Label_MB2_Hm
        '
        Me.Label_MB2_Hm.AutoSize = True
        Me.Label_MB2_Hm.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Hm.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Hm.Location = New System.Drawing.Point(315, 110)
        Me.Label_MB2_Hm.Name = "Label_MB2_Hm"
        Me.Label_MB2_Hm.Size = New System.Drawing.Size(23, 13)
        Me.Label_MB2_Hm.TabIndex = 8
        Me.Label_MB2_Hm.Text = "Hm"
        '
        'Label_MB2_F
        '
        Me.Label_MB2_F.AutoSize = True
        Me.Label_MB2_F.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_F.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_F.Location = New System.Drawing.Point(242, 9)
        Me.Label_MB2_F.Name = "Label_MB2_F"
        Me.Label_MB2_F.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB2_F.TabIndex = 7
        Me.Label_MB2_F.Text = "F"
        '
        'Label_MB2_Bu
        '
        Me.Label_MB2_Bu.AutoSize = True
        Me.Label_MB2_Bu.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Bu.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Bu.Location = New System.Drawing.Point(237, 246)
        Me.Label_MB2_Bu.Name = "Label_MB2_Bu"
        Me.Label_MB2_Bu.Size = New System.Drawing.Size(20, 13)
        Me.Label_MB2_Bu.TabIndex = 5
        Me.Label_MB2_Bu.Text = "Bu"
        '
        'Panel_GFX_FB
        '
        Me.Panel_GFX_FB.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_FB.BackgroundImage = My.Resources.Resources.cargo_gfx_fb
        Me.Panel_GFX_FB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_FB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_FB.Controls.Add(Me.Label_FB_Beta)
        Me.Panel_GFX_FB.Controls.Add(Me.Label_FB_Hm)
        Me.Panel_GFX_FB.Controls.Add(Me.Label_FB_F)
        Me.Panel_GFX_FB.Controls.Add(Me.Label_FB_Bmin)
        Me.Panel_GFX_FB.Location = New System.Drawing.Point(10, 30)
        Me.Panel_GFX_FB.Name = "Panel_GFX_FB"
        Me.Panel_GFX_FB.Size = New System.Drawing.Size(500, 300)
        Me.Panel_GFX_FB.TabIndex = 54
        '
        'Label_FB_Beta
        '
        Me.Label_FB_Beta.AutoSize = True
        Me.Label_FB_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_FB_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_FB_Beta.Location = New System.Drawing.Point(214, 160)
        Me.Label_FB_Beta.Name = "Label_FB_Beta"
        Me.Label_FB_Beta.Size = New System.Drawing.Size(13, 13)
        Me.Label_FB_Beta.TabIndex = 10
        Me.Label_FB_Beta.Text = "β"
        '
        'Label_FB_Hm
        '
        Me.Label_FB_Hm.AutoSize = True
        Me.Label_FB_Hm.BackColor = System.Drawing.Color.Transparent
        Me.Label_FB_Hm.ForeColor = System.Drawing.Color.Black
        Me.Label_FB_Hm.Location = New System.Drawing.Point(386, 150)
        Me.Label_FB_Hm.Name = "Label_FB_Hm"
        Me.Label_FB_Hm.Size = New System.Drawing.Size(23, 13)
        Me.Label_FB_Hm.TabIndex = 8
        Me.Label_FB_Hm.Text = "Hm"
        '
        'Label_FB_F
        '
        Me.Label_FB_F.AutoSize = True
        Me.Label_FB_F.BackColor = System.Drawing.Color.Transparent
        Me.Label_FB_F.ForeColor = System.Drawing.Color.Black
        Me.Label_FB_F.Location = New System.Drawing.Point(242, 228)
        Me.Label_FB_F.Name = "Label_FB_F"
        Me.Label_FB_F.Size = New System.Drawing.Size(13, 13)
        Me.Label_FB_F.TabIndex = 7
        Me.Label_FB_F.Text = "F"
        '
        'Label_FB_Bmin
        '
        Me.Label_FB_Bmin.AutoSize = True
        Me.Label_FB_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_FB_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_FB_Bmin.Location = New System.Drawing.Point(235, 252)
        Me.Label_FB_Bmin.Name = "Label_FB_Bmin"
        Me.Label_FB_Bmin.Size = New System.Drawing.Size(33, 13)
        Me.Label_FB_Bmin.TabIndex = 5
        Me.Label_FB_Bmin.Text = "B min"
        '
        'Panel_GFX_FBS
        '
        Me.Panel_GFX_FBS.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_FBS.BackgroundImage = My.Resources.Resources.cargo_gfx_fbs
        Me.Panel_GFX_FBS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_FBS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Bmin)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Epsilon)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Beta)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Hsmin)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Hm)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_Bs)
        Me.Panel_GFX_FBS.Controls.Add(Me.Label_FBS_F)
        Me.Panel_GFX_FBS.Location = New System.Drawing.Point(10, 7050)
        Me.Panel_GFX_FBS.Name = "Panel_GFX_FBS"
        Me.Panel_GFX_FBS.Size = New System.Drawing.Size(500, 300)
        Me.Panel_GFX_FBS.TabIndex = 55
        '
        'Label_FBS_Bmin
        '
        Me.Label_FBS_Bmin.AutoSize = True
        Me.Label_FBS_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Bmin.Location = New System.Drawing.Point(235, 252)
        Me.Label_FBS_Bmin.Name = "Label_FBS_Bmin"
        Me.Label_FBS_Bmin.Size = New System.Drawing.Size(33, 13)
        Me.Label_FBS_Bmin.TabIndex = 12
        Me.Label_FBS_Bmin.Text = "B min"
        '
        'Label_FBS_Epsilon
        '
        Me.Label_FBS_Epsilon.AutoSize = True
        Me.Label_FBS_Epsilon.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Epsilon.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Epsilon.Location = New System.Drawing.Point(132, 114)
        Me.Label_FBS_Epsilon.Name = "Label_FBS_Epsilon"
        Me.Label_FBS_Epsilon.Size = New System.Drawing.Size(13, 13)
        Me.Label_FBS_Epsilon.TabIndex = 11
        Me.Label_FBS_Epsilon.Text = "ε"
        '
        'Label_FBS_Beta
        '
        Me.Label_FBS_Beta.AutoSize = True
        Me.Label_FBS_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Beta.Location = New System.Drawing.Point(222, 118)
        Me.Label_FBS_Beta.Name = "Label_FBS_Beta"
        Me.Label_FBS_Beta.Size = New System.Drawing.Size(13, 13)
        Me.Label_FBS_Beta.TabIndex = 10
        Me.Label_FBS_Beta.Text = "β"
        '
        'Label_FBS_Hsmin
        '
        Me.Label_FBS_Hsmin.AutoSize = True
        Me.Label_FBS_Hsmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Hsmin.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Hsmin.Location = New System.Drawing.Point(43, 150)
        Me.Label_FBS_Hsmin.Name = "Label_FBS_Hsmin"
        Me.Label_FBS_Hsmin.Size = New System.Drawing.Size(39, 13)
        Me.Label_FBS_Hsmin.TabIndex = 9
        Me.Label_FBS_Hsmin.Text = "Hs min"
        '
        'Label_FBS_Hm
        '
        Me.Label_FBS_Hm.AutoSize = True
        Me.Label_FBS_Hm.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Hm.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Hm.Location = New System.Drawing.Point(296, 110)
        Me.Label_FBS_Hm.Name = "Label_FBS_Hm"
        Me.Label_FBS_Hm.Size = New System.Drawing.Size(23, 13)
        Me.Label_FBS_Hm.TabIndex = 8
        Me.Label_FBS_Hm.Text = "Hm"
        '
        'Label_FBS_Bs
        '
        Me.Label_FBS_Bs.AutoSize = True
        Me.Label_FBS_Bs.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_Bs.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_Bs.Location = New System.Drawing.Point(240, 11)
        Me.Label_FBS_Bs.Name = "Label_FBS_Bs"
        Me.Label_FBS_Bs.Size = New System.Drawing.Size(19, 13)
        Me.Label_FBS_Bs.TabIndex = 7
        Me.Label_FBS_Bs.Text = "Bs"
        '
        'Label_FBS_F
        '
        Me.Label_FBS_F.AutoSize = True
        Me.Label_FBS_F.BackColor = System.Drawing.Color.Transparent
        Me.Label_FBS_F.ForeColor = System.Drawing.Color.Black
        Me.Label_FBS_F.Location = New System.Drawing.Point(228, 228)
        Me.Label_FBS_F.Name = "Label_FBS_F"
        Me.Label_FBS_F.Size = New System.Drawing.Size(40, 13)
        Me.Label_FBS_F.TabIndex = 6
        Me.Label_FBS_F.Text = "Bw = F"
        '
        'Panel_GFX_MB3
        '
        Me.Panel_GFX_MB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_MB3.BackgroundImage = My.Resources.Resources.cargo_gfx_mb3
        Me.Panel_GFX_MB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_MB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Bmin)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Gamma)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Beta)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Rt)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Hm)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Bm)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_F)
        Me.Panel_GFX_MB3.Controls.Add(Me.Label_MB3_Bu)
        Me.Panel_GFX_MB3.Location = New System.Drawing.Point(10, 70)
        Me.Panel_GFX_MB3.Name = "Panel_GFX_MB3"
        Me.Panel_GFX_MB3.Size = New System.Drawing.Size(500, 300)
        Me.Panel_GFX_MB3.TabIndex = 53
        '
        'Label_MB3_Bmin
        '
        Me.Label_MB3_Bmin.AutoSize = True
        Me.Label_MB3_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Bmin.Location = New System.Drawing.Point(233, 271)
        Me.Label_MB3_Bmin.Name = "Label_MB3_Bmin"
        Me.Label_MB3_Bmin.Size = New System.Drawing.Size(33, 13)
        Me.Label_MB3_Bmin.TabIndex = 12
        Me.Label_MB3_Bmin.Text = "B min"
        '
        'Label_MB3_Gamma
        '
        Me.Label_MB3_Gamma.AutoSize = True
        Me.Label_MB3_Gamma.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Gamma.Location = New System.Drawing.Point(16, 172)
        Me.Label_MB3_Gamma.Name = "Label_MB3_Gamma"
        Me.Label_MB3_Gamma.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB3_Gamma.TabIndex = 11
        Me.Label_MB3_Gamma.Text = "γ"
        '
        'Label_MB3_Beta
        '
        Me.Label_MB3_Beta.AutoSize = True
        Me.Label_MB3_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Beta.Location = New System.Drawing.Point(208, 148)
        Me.Label_MB3_Beta.Name = "Label_MB3_Beta"
        Me.Label_MB3_Beta.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB3_Beta.TabIndex = 10
        Me.Label_MB3_Beta.Text = "β"
        '
        'Label_MB3_Rt
        '
        Me.Label_MB3_Rt.AutoSize = True
        Me.Label_MB3_Rt.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Rt.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Rt.Location = New System.Drawing.Point(147, 159)
        Me.Label_MB3_Rt.Name = "Label_MB3_Rt"
        Me.Label_MB3_Rt.Size = New System.Drawing.Size(18, 13)
        Me.Label_MB3_Rt.TabIndex = 9
        Me.Label_MB3_Rt.Text = "Rt"
        '
        'Label_MB3_Hm
        '
        Me.Label_MB3_Hm.AutoSize = True
        Me.Label_MB3_Hm.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Hm.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Hm.Location = New System.Drawing.Point(274, 150)
        Me.Label_MB3_Hm.Name = "Label_MB3_Hm"
        Me.Label_MB3_Hm.Size = New System.Drawing.Size(23, 13)
        Me.Label_MB3_Hm.TabIndex = 8
        Me.Label_MB3_Hm.Text = "Hm"
        '
        'Label_MB3_Bm
        '
        Me.Label_MB3_Bm.AutoSize = True
        Me.Label_MB3_Bm.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Bm.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Bm.Location = New System.Drawing.Point(237, 221)
        Me.Label_MB3_Bm.Name = "Label_MB3_Bm"
        Me.Label_MB3_Bm.Size = New System.Drawing.Size(22, 13)
        Me.Label_MB3_Bm.TabIndex = 7
        Me.Label_MB3_Bm.Text = "Bm"
        '
        'Label_MB3_F
        '
        Me.Label_MB3_F.AutoSize = True
        Me.Label_MB3_F.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_F.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_F.Location = New System.Drawing.Point(242, 41)
        Me.Label_MB3_F.Name = "Label_MB3_F"
        Me.Label_MB3_F.Size = New System.Drawing.Size(13, 13)
        Me.Label_MB3_F.TabIndex = 6
        Me.Label_MB3_F.Text = "F"
        '
        'Label_MB3_Bu
        '
        Me.Label_MB3_Bu.AutoSize = True
        Me.Label_MB3_Bu.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB3_Bu.ForeColor = System.Drawing.Color.Black
        Me.Label_MB3_Bu.Location = New System.Drawing.Point(237, 246)
        Me.Label_MB3_Bu.Name = "Label_MB3_Bu"
        Me.Label_MB3_Bu.Size = New System.Drawing.Size(20, 13)
        Me.Label_MB3_Bu.TabIndex = 5
        Me.Label_MB3_Bu.Text = "Bu"
        '
        'Label_MB2_Ht
        '
        Me.Label_MB2_Ht.AutoSize = True
        Me.Label_MB2_Ht.BackColor = System.Drawing.Color.Transparent
        Me.Label_MB2_Ht.ForeColor = System.Drawing.Color.Black
        Me.Label_MB2_Ht.Location = New System.Drawing.Point(347, 125)
        Me.Label_MB2_Ht.Name = "Label_MB2_Ht"
        Me.Label_MB2_Ht.Size = New System.Drawing.Size(18, 13)
        Me.Label_MB2_Ht.TabIndex = 13
        Me.Label_MB2_Ht.Text = "Ht"
        '
        'frm_cbc_cargo_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(524, 450)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.Controls.Add(Me.Panel_Info_GFX)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_cargo_info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_cargo_info"
        Me.TopMost = True
        Me.Panel_Info_GFX.ResumeLayout(False)
        Me.Panel_Info_GFX.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_GFX_MB2.ResumeLayout(False)
        Me.Panel_GFX_MB2.PerformLayout()
        Me.Panel_GFX_FB.ResumeLayout(False)
        Me.Panel_GFX_FB.PerformLayout()
        Me.Panel_GFX_FBS.ResumeLayout(False)
        Me.Panel_GFX_FBS.PerformLayout()
        Me.Panel_GFX_MB3.ResumeLayout(False)
        Me.Panel_GFX_MB3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Info_GFX As System.Windows.Forms.Panel
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents Label_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Label_Info_GFX As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_MB3 As System.Windows.Forms.Panel
    Friend WithEvents Label_MB3_Bu As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Bm As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_F As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Hm As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Rt As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Beta As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Gamma As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_FB As System.Windows.Forms.Panel
    Friend WithEvents Label_FB_Beta As System.Windows.Forms.Label
    Friend WithEvents Label_FB_Hm As System.Windows.Forms.Label
    Friend WithEvents Label_FB_F As System.Windows.Forms.Label
    Friend WithEvents Label_FB_Bmin As System.Windows.Forms.Label
    Friend WithEvents Label_MB3_Bmin As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_FBS As System.Windows.Forms.Panel
    Friend WithEvents Label_FBS_Bmin As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_Epsilon As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_Beta As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_Hsmin As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_Hm As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_Bs As System.Windows.Forms.Label
    Friend WithEvents Label_FBS_F As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_MB2 As System.Windows.Forms.Panel
    Friend WithEvents Label_MB2_Bmin As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Gamma As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Beta As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Rt As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Hm As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_F As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Bu As System.Windows.Forms.Label
    Friend WithEvents Label_MB2_Ht As System.Windows.Forms.Label
End Class
