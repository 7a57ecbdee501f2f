<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_alphacalc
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_alphacalc))
        Me.Button_Focus = New System.Windows.Forms.Button
        Me.Panel_Input = New System.Windows.Forms.Panel
        Me.Label_Input = New System.Windows.Forms.Label
        Me.Panel_TB = New System.Windows.Forms.Panel
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label
        Me.Panel_Results = New System.Windows.Forms.Panel
        Me.Label_Results = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_GFX = New System.Windows.Forms.Panel
        Me.Panel_GFX_2 = New System.Windows.Forms.Panel
        Me.Panel_GFX_BG_2 = New System.Windows.Forms.Panel
        Me.Label_GFX_2_Delta_H = New System.Windows.Forms.Label
        Me.Label_GFX_2_H2 = New System.Windows.Forms.Label
        Me.Label_GFX_2_H1 = New System.Windows.Forms.Label
        Me.Label_GFX_2_A = New System.Windows.Forms.Label
        Me.Label_GFX_2_Alpha = New System.Windows.Forms.Label
        Me.Label_GFX_2_LT = New System.Windows.Forms.Label
        Me.Panel_GFX_BG = New System.Windows.Forms.Panel
        Me.Label_GFX_Delta_H = New System.Windows.Forms.Label
        Me.Label_GFX_H1 = New System.Windows.Forms.Label
        Me.Label_GFX_H2 = New System.Windows.Forms.Label
        Me.Label_GFX_A = New System.Windows.Forms.Label
        Me.Label_GFX_Alpha = New System.Windows.Forms.Label
        Me.Label_GFX_LT = New System.Windows.Forms.Label
        Me.Panel_R_H2 = New System.Windows.Forms.Panel
        Me.Label_Result_H2 = New System.Windows.Forms.Label
        Me.Label_R_Unit_H2 = New System.Windows.Forms.Label
        Me.Label_R_H2 = New System.Windows.Forms.Label
        Me.Panel_R_H1 = New System.Windows.Forms.Panel
        Me.Label_Result_H1 = New System.Windows.Forms.Label
        Me.Label_R_Unit_H1 = New System.Windows.Forms.Label
        Me.Label_R_H1 = New System.Windows.Forms.Label
        Me.Panel_R_Alpha = New System.Windows.Forms.Panel
        Me.Label_Result_Alpha = New System.Windows.Forms.Label
        Me.Label_R_Unit_Alpha = New System.Windows.Forms.Label
        Me.Label_R_Alpha = New System.Windows.Forms.Label
        Me.Panel_R_LT = New System.Windows.Forms.Panel
        Me.Label_Result_LT = New System.Windows.Forms.Label
        Me.Label_R_Unit_LT = New System.Windows.Forms.Label
        Me.Label_R_LT = New System.Windows.Forms.Label
        Me.Panel_R_A = New System.Windows.Forms.Panel
        Me.Label_Result_A = New System.Windows.Forms.Label
        Me.Label_R_Unit_A = New System.Windows.Forms.Label
        Me.Label_R_A = New System.Windows.Forms.Label
        Me.Panel_Delta_H = New System.Windows.Forms.Panel
        Me.Label_Result_Delta_H = New System.Windows.Forms.Label
        Me.Label_Unit_Delta_H = New System.Windows.Forms.Label
        Me.Label_Delta_H = New System.Windows.Forms.Label
        Me.Button_H2_Alpha_A = New System.Windows.Forms.Button
        Me.Button_H2_Alpha_LT = New System.Windows.Forms.Button
        Me.Button_H1_Alpha_A = New System.Windows.Forms.Button
        Me.Button_H1_Alpha_LT = New System.Windows.Forms.Button
        Me.Button_H1_H2_A = New System.Windows.Forms.Button
        Me.Button_H1_H2_LT = New System.Windows.Forms.Button
        Me.Panel_Alpha = New System.Windows.Forms.Panel
        Me.Label_Unit_Alpha = New System.Windows.Forms.Label
        Me.TextBox_Alpha = New System.Windows.Forms.TextBox
        Me.Label_Alpha = New System.Windows.Forms.Label
        Me.Panel_A = New System.Windows.Forms.Panel
        Me.Label_Unit_A = New System.Windows.Forms.Label
        Me.TextBox_A = New System.Windows.Forms.TextBox
        Me.Label_A = New System.Windows.Forms.Label
        Me.Panel_LT = New System.Windows.Forms.Panel
        Me.Label_Unit_LT = New System.Windows.Forms.Label
        Me.TextBox_LT = New System.Windows.Forms.TextBox
        Me.Label_LT = New System.Windows.Forms.Label
        Me.Panel_H2 = New System.Windows.Forms.Panel
        Me.Label_Unit_H2 = New System.Windows.Forms.Label
        Me.TextBox_H2 = New System.Windows.Forms.TextBox
        Me.Label_H2 = New System.Windows.Forms.Label
        Me.Panel_H1 = New System.Windows.Forms.Panel
        Me.Label_Unit_H1 = New System.Windows.Forms.Label
        Me.TextBox_H1 = New System.Windows.Forms.TextBox
        Me.Label_H1 = New System.Windows.Forms.Label
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel
        Me.Panel_Dec = New System.Windows.Forms.Panel
        Me.Label_Dec = New System.Windows.Forms.Label
        Me.Button_Dec_Minus = New System.Windows.Forms.Button
        Me.Button_Dec_Plus = New System.Windows.Forms.Button
        Me.Button_Calc = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Label_Head = New System.Windows.Forms.Label
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel
        Me.Panel_Input.SuspendLayout()
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        Me.Panel_Results.SuspendLayout()
        Me.Panel_GFX.SuspendLayout()
        Me.Panel_GFX_2.SuspendLayout()
        Me.Panel_GFX_BG_2.SuspendLayout()
        Me.Panel_GFX_BG.SuspendLayout()
        Me.Panel_R_H2.SuspendLayout()
        Me.Panel_R_H1.SuspendLayout()
        Me.Panel_R_Alpha.SuspendLayout()
        Me.Panel_R_LT.SuspendLayout()
        Me.Panel_R_A.SuspendLayout()
        Me.Panel_Delta_H.SuspendLayout()
        Me.Panel_Alpha.SuspendLayout()
        Me.Panel_A.SuspendLayout()
        Me.Panel_LT.SuspendLayout()
        Me.Panel_H2.SuspendLayout()
        Me.Panel_H1.SuspendLayout()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Focus
        '
        Me.Button_Focus.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Focus.Location = New System.Drawing.Point(605, 401)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 35
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Input
        '
        Me.Panel_Input.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Input.Controls.Add(Me.Panel_Alpha)
        Me.Panel_Input.Controls.Add(Me.Panel_A)
        Me.Panel_Input.Controls.Add(Me.Panel_LT)
        Me.Panel_Input.Controls.Add(Me.Panel_H2)
        Me.Panel_Input.Controls.Add(Me.Panel_H1)
        Me.Panel_Input.Controls.Add(Me.Label_Input)
        Me.Panel_Input.Location = New System.Drawing.Point(2, 121)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(420, 108)
        Me.Panel_Input.TabIndex = 36
        '
        'Label_Input
        '
        Me.Label_Input.AutoSize = True
        Me.Label_Input.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Input.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Input.Location = New System.Drawing.Point(6, 6)
        Me.Label_Input.Name = "Label_Input"
        Me.Label_Input.Size = New System.Drawing.Size(111, 19)
        Me.Label_Input.TabIndex = 91
        Me.Label_Input.Text = "_Eingabewerte"
        '
        'Panel_TB
        '
        Me.Panel_TB.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub1)
        Me.Panel_TB.Location = New System.Drawing.Point(2, 39)
        Me.Panel_TB.Name = "Panel_TB"
        Me.Panel_TB.Size = New System.Drawing.Size(845, 80)
        Me.Panel_TB.TabIndex = 37
        '
        'Panel_TB_Sub1
        '
        Me.Panel_TB_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H2_Alpha_A)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H2_Alpha_LT)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H1_Alpha_A)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H1_Alpha_LT)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H1_H2_A)
        Me.Panel_TB_Sub1.Controls.Add(Me.Button_H1_H2_LT)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(694, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        '
        'Label_TB_Sub1
        '
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(678, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Berechnungsvariante"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.Panel_R_H2)
        Me.Panel_Results.Controls.Add(Me.Panel_R_H1)
        Me.Panel_Results.Controls.Add(Me.Panel_R_Alpha)
        Me.Panel_Results.Controls.Add(Me.Panel_R_LT)
        Me.Panel_Results.Controls.Add(Me.Panel_R_A)
        Me.Panel_Results.Controls.Add(Me.Panel_Delta_H)
        Me.Panel_Results.Controls.Add(Me.Label_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(2, 231)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(420, 108)
        Me.Panel_Results.TabIndex = 38
        '
        'Label_Results
        '
        Me.Label_Results.AutoSize = True
        Me.Label_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Results.Location = New System.Drawing.Point(6, 6)
        Me.Label_Results.Name = "Label_Results"
        Me.Label_Results.Size = New System.Drawing.Size(89, 19)
        Me.Label_Results.TabIndex = 92
        Me.Label_Results.Text = "_Ergebnisse"
        '
        'Panel_GFX
        '
        Me.Panel_GFX.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_GFX.Controls.Add(Me.Panel_GFX_BG)
        Me.Panel_GFX.Location = New System.Drawing.Point(424, 121)
        Me.Panel_GFX.Name = "Panel_GFX"
        Me.Panel_GFX.Size = New System.Drawing.Size(250, 218)
        Me.Panel_GFX.TabIndex = 39
        '
        'Panel_GFX_2
        '
        Me.Panel_GFX_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_GFX_2.Controls.Add(Me.Panel_GFX_BG_2)
        Me.Panel_GFX_2.Location = New System.Drawing.Point(714, 121)
        Me.Panel_GFX_2.Name = "Panel_GFX_2"
        Me.Panel_GFX_2.Size = New System.Drawing.Size(250, 218)
        Me.Panel_GFX_2.TabIndex = 40
        '
        'Panel_GFX_BG_2
        '
        Me.Panel_GFX_BG_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_BG_2.BackgroundImage = My.Resources.Resources.alphacalc_gfx_02
        Me.Panel_GFX_BG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_BG_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_Delta_H)
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_H2)
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_H1)
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_A)
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_Alpha)
        Me.Panel_GFX_BG_2.Controls.Add(Me.Label_GFX_2_LT)
        Me.Panel_GFX_BG_2.Location = New System.Drawing.Point(10, 10)
        Me.Panel_GFX_BG_2.Name = "Panel_GFX_BG_2"
        Me.Panel_GFX_BG_2.Size = New System.Drawing.Size(230, 198)
        Me.Panel_GFX_BG_2.TabIndex = 4
        '
        'Label_GFX_2_Delta_H
        '
        Me.Label_GFX_2_Delta_H.AutoSize = True
        Me.Label_GFX_2_Delta_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_Delta_H.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_Delta_H.Location = New System.Drawing.Point(197, 72)
        Me.Label_GFX_2_Delta_H.Name = "Label_GFX_2_Delta_H"
        Me.Label_GFX_2_Delta_H.Size = New System.Drawing.Size(22, 13)
        Me.Label_GFX_2_Delta_H.TabIndex = 7
        Me.Label_GFX_2_Delta_H.Text = "ΔH"
        '
        'Label_GFX_2_H2
        '
        Me.Label_GFX_2_H2.AutoSize = True
        Me.Label_GFX_2_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_H2.Location = New System.Drawing.Point(197, 135)
        Me.Label_GFX_2_H2.Name = "Label_GFX_2_H2"
        Me.Label_GFX_2_H2.Size = New System.Drawing.Size(21, 13)
        Me.Label_GFX_2_H2.TabIndex = 6
        Me.Label_GFX_2_H2.Text = "H2"
        '
        'Label_GFX_2_H1
        '
        Me.Label_GFX_2_H1.AutoSize = True
        Me.Label_GFX_2_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_H1.Location = New System.Drawing.Point(2, 100)
        Me.Label_GFX_2_H1.Name = "Label_GFX_2_H1"
        Me.Label_GFX_2_H1.Size = New System.Drawing.Size(21, 13)
        Me.Label_GFX_2_H1.TabIndex = 5
        Me.Label_GFX_2_H1.Text = "H1"
        '
        'Label_GFX_2_A
        '
        Me.Label_GFX_2_A.AutoSize = True
        Me.Label_GFX_2_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_A.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_A.Location = New System.Drawing.Point(105, 122)
        Me.Label_GFX_2_A.Name = "Label_GFX_2_A"
        Me.Label_GFX_2_A.Size = New System.Drawing.Size(14, 13)
        Me.Label_GFX_2_A.TabIndex = 4
        Me.Label_GFX_2_A.Text = "A"
        '
        'Label_GFX_2_Alpha
        '
        Me.Label_GFX_2_Alpha.AutoSize = True
        Me.Label_GFX_2_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_Alpha.Location = New System.Drawing.Point(90, 85)
        Me.Label_GFX_2_Alpha.Name = "Label_GFX_2_Alpha"
        Me.Label_GFX_2_Alpha.Size = New System.Drawing.Size(14, 13)
        Me.Label_GFX_2_Alpha.TabIndex = 3
        Me.Label_GFX_2_Alpha.Text = "α"
        '
        'Label_GFX_2_LT
        '
        Me.Label_GFX_2_LT.AutoSize = True
        Me.Label_GFX_2_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_2_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_2_LT.Location = New System.Drawing.Point(130, 55)
        Me.Label_GFX_2_LT.Name = "Label_GFX_2_LT"
        Me.Label_GFX_2_LT.Size = New System.Drawing.Size(20, 13)
        Me.Label_GFX_2_LT.TabIndex = 2
        Me.Label_GFX_2_LT.Text = "LT"
        '
        'Panel_GFX_BG
        '
        Me.Panel_GFX_BG.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Panel_GFX_BG.BackgroundImage = My.Resources.Resources.alphacalc_gfx_01
        Me.Panel_GFX_BG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_BG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_Delta_H)
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_H1)
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_H2)
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_A)
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_Alpha)
        Me.Panel_GFX_BG.Controls.Add(Me.Label_GFX_LT)
        Me.Panel_GFX_BG.Location = New System.Drawing.Point(10, 10)
        Me.Panel_GFX_BG.Name = "Panel_GFX_BG"
        Me.Panel_GFX_BG.Size = New System.Drawing.Size(230, 198)
        Me.Panel_GFX_BG.TabIndex = 4
        '
        'Label_GFX_Delta_H
        '
        Me.Label_GFX_Delta_H.AutoSize = True
        Me.Label_GFX_Delta_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_Delta_H.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_Delta_H.Location = New System.Drawing.Point(3, 72)
        Me.Label_GFX_Delta_H.Name = "Label_GFX_Delta_H"
        Me.Label_GFX_Delta_H.Size = New System.Drawing.Size(22, 13)
        Me.Label_GFX_Delta_H.TabIndex = 7
        Me.Label_GFX_Delta_H.Text = "ΔH"
        '
        'Label_GFX_H1
        '
        Me.Label_GFX_H1.AutoSize = True
        Me.Label_GFX_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_H1.Location = New System.Drawing.Point(4, 135)
        Me.Label_GFX_H1.Name = "Label_GFX_H1"
        Me.Label_GFX_H1.Size = New System.Drawing.Size(21, 13)
        Me.Label_GFX_H1.TabIndex = 6
        Me.Label_GFX_H1.Text = "H1"
        '
        'Label_GFX_H2
        '
        Me.Label_GFX_H2.AutoSize = True
        Me.Label_GFX_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_H2.Location = New System.Drawing.Point(197, 100)
        Me.Label_GFX_H2.Name = "Label_GFX_H2"
        Me.Label_GFX_H2.Size = New System.Drawing.Size(21, 13)
        Me.Label_GFX_H2.TabIndex = 5
        Me.Label_GFX_H2.Text = "H2"
        '
        'Label_GFX_A
        '
        Me.Label_GFX_A.AutoSize = True
        Me.Label_GFX_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_A.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_A.Location = New System.Drawing.Point(110, 122)
        Me.Label_GFX_A.Name = "Label_GFX_A"
        Me.Label_GFX_A.Size = New System.Drawing.Size(14, 13)
        Me.Label_GFX_A.TabIndex = 4
        Me.Label_GFX_A.Text = "A"
        '
        'Label_GFX_Alpha
        '
        Me.Label_GFX_Alpha.AutoSize = True
        Me.Label_GFX_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_Alpha.Location = New System.Drawing.Point(112, 86)
        Me.Label_GFX_Alpha.Name = "Label_GFX_Alpha"
        Me.Label_GFX_Alpha.Size = New System.Drawing.Size(14, 13)
        Me.Label_GFX_Alpha.TabIndex = 3
        Me.Label_GFX_Alpha.Text = "α"
        '
        'Label_GFX_LT
        '
        Me.Label_GFX_LT.AutoSize = True
        Me.Label_GFX_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_GFX_LT.Location = New System.Drawing.Point(80, 55)
        Me.Label_GFX_LT.Name = "Label_GFX_LT"
        Me.Label_GFX_LT.Size = New System.Drawing.Size(20, 13)
        Me.Label_GFX_LT.TabIndex = 2
        Me.Label_GFX_LT.Text = "LT"
        '
        'Panel_R_H2
        '
        Me.Panel_R_H2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_R_H2.Controls.Add(Me.Label_Result_H2)
        Me.Panel_R_H2.Controls.Add(Me.Label_R_Unit_H2)
        Me.Panel_R_H2.Controls.Add(Me.Label_R_H2)
        Me.Panel_R_H2.Location = New System.Drawing.Point(40, 66)
        Me.Panel_R_H2.Name = "Panel_R_H2"
        Me.Panel_R_H2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_R_H2.TabIndex = 99
        '
        'Label_Result_H2
        '
        Me.Label_Result_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_H2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Result_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_H2.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_H2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_H2.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_H2.Name = "Label_Result_H2"
        Me.Label_Result_H2.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_H2.TabIndex = 3
        Me.Label_Result_H2.Text = "0"
        Me.Label_Result_H2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_R_Unit_H2
        '
        Me.Label_R_Unit_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Unit_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Unit_H2.Location = New System.Drawing.Point(350, 2)
        Me.Label_R_Unit_H2.Name = "Label_R_Unit_H2"
        Me.Label_R_Unit_H2.Size = New System.Drawing.Size(45, 18)
        Me.Label_R_Unit_H2.TabIndex = 2
        Me.Label_R_Unit_H2.Text = "mm"
        Me.Label_R_Unit_H2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_R_H2
        '
        Me.Label_R_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_R_H2.Location = New System.Drawing.Point(5, 2)
        Me.Label_R_H2.Name = "Label_R_H2"
        Me.Label_R_H2.Size = New System.Drawing.Size(255, 18)
        Me.Label_R_H2.TabIndex = 0
        Me.Label_R_H2.Text = "_Höhe an der Abgabestelle - h2:"
        Me.Label_R_H2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_R_H1
        '
        Me.Panel_R_H1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_R_H1.Controls.Add(Me.Label_Result_H1)
        Me.Panel_R_H1.Controls.Add(Me.Label_R_Unit_H1)
        Me.Panel_R_H1.Controls.Add(Me.Label_R_H1)
        Me.Panel_R_H1.Location = New System.Drawing.Point(40, 43)
        Me.Panel_R_H1.Name = "Panel_R_H1"
        Me.Panel_R_H1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_R_H1.TabIndex = 98
        '
        'Label_Result_H1
        '
        Me.Label_Result_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_H1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Result_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_H1.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_H1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_H1.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_H1.Name = "Label_Result_H1"
        Me.Label_Result_H1.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_H1.TabIndex = 3
        Me.Label_Result_H1.Text = "0"
        Me.Label_Result_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_R_Unit_H1
        '
        Me.Label_R_Unit_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Unit_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Unit_H1.Location = New System.Drawing.Point(350, 2)
        Me.Label_R_Unit_H1.Name = "Label_R_Unit_H1"
        Me.Label_R_Unit_H1.Size = New System.Drawing.Size(45, 18)
        Me.Label_R_Unit_H1.TabIndex = 2
        Me.Label_R_Unit_H1.Text = "mm"
        Me.Label_R_Unit_H1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_R_H1
        '
        Me.Label_R_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_R_H1.Location = New System.Drawing.Point(5, 2)
        Me.Label_R_H1.Name = "Label_R_H1"
        Me.Label_R_H1.Size = New System.Drawing.Size(255, 18)
        Me.Label_R_H1.TabIndex = 0
        Me.Label_R_H1.Text = "_Höhe an der Aufgabestelle - h1:"
        Me.Label_R_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_R_Alpha
        '
        Me.Panel_R_Alpha.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_R_Alpha.Controls.Add(Me.Label_Result_Alpha)
        Me.Panel_R_Alpha.Controls.Add(Me.Label_R_Unit_Alpha)
        Me.Panel_R_Alpha.Controls.Add(Me.Label_R_Alpha)
        Me.Panel_R_Alpha.Location = New System.Drawing.Point(10, 76)
        Me.Panel_R_Alpha.Name = "Panel_R_Alpha"
        Me.Panel_R_Alpha.Size = New System.Drawing.Size(400, 22)
        Me.Panel_R_Alpha.TabIndex = 97
        '
        'Label_Result_Alpha
        '
        Me.Label_Result_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Alpha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Result_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Alpha.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Alpha.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Alpha.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Alpha.Name = "Label_Result_Alpha"
        Me.Label_Result_Alpha.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Alpha.TabIndex = 3
        Me.Label_Result_Alpha.Text = "0"
        Me.Label_Result_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_R_Unit_Alpha
        '
        Me.Label_R_Unit_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Unit_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Unit_Alpha.Location = New System.Drawing.Point(350, 2)
        Me.Label_R_Unit_Alpha.Name = "Label_R_Unit_Alpha"
        Me.Label_R_Unit_Alpha.Size = New System.Drawing.Size(45, 18)
        Me.Label_R_Unit_Alpha.TabIndex = 2
        Me.Label_R_Unit_Alpha.Text = "°"
        Me.Label_R_Unit_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_R_Alpha
        '
        Me.Label_R_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Alpha.Location = New System.Drawing.Point(5, 2)
        Me.Label_R_Alpha.Name = "Label_R_Alpha"
        Me.Label_R_Alpha.Size = New System.Drawing.Size(255, 18)
        Me.Label_R_Alpha.TabIndex = 0
        Me.Label_R_Alpha.Text = "_Neigungswinkel des Bandes in Förderrichtung - α:"
        Me.Label_R_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_R_LT
        '
        Me.Panel_R_LT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_R_LT.Controls.Add(Me.Label_Result_LT)
        Me.Panel_R_LT.Controls.Add(Me.Label_R_Unit_LT)
        Me.Panel_R_LT.Controls.Add(Me.Label_R_LT)
        Me.Panel_R_LT.Location = New System.Drawing.Point(45, 4)
        Me.Panel_R_LT.Name = "Panel_R_LT"
        Me.Panel_R_LT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_R_LT.TabIndex = 96
        '
        'Label_Result_LT
        '
        Me.Label_Result_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_LT.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_LT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_LT.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_LT.Name = "Label_Result_LT"
        Me.Label_Result_LT.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_LT.TabIndex = 3
        Me.Label_Result_LT.Text = "0"
        Me.Label_Result_LT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_R_Unit_LT
        '
        Me.Label_R_Unit_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Unit_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Unit_LT.Location = New System.Drawing.Point(350, 2)
        Me.Label_R_Unit_LT.Name = "Label_R_Unit_LT"
        Me.Label_R_Unit_LT.Size = New System.Drawing.Size(45, 18)
        Me.Label_R_Unit_LT.TabIndex = 2
        Me.Label_R_Unit_LT.Text = "mm"
        Me.Label_R_Unit_LT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_R_LT
        '
        Me.Label_R_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_R_LT.Location = New System.Drawing.Point(5, 2)
        Me.Label_R_LT.Name = "Label_R_LT"
        Me.Label_R_LT.Size = New System.Drawing.Size(255, 18)
        Me.Label_R_LT.TabIndex = 0
        Me.Label_R_LT.Text = "_resultierende Förderstrecke (Achsabstand) - LT:"
        Me.Label_R_LT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_R_A
        '
        Me.Panel_R_A.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_R_A.Controls.Add(Me.Label_Result_A)
        Me.Panel_R_A.Controls.Add(Me.Label_R_Unit_A)
        Me.Panel_R_A.Controls.Add(Me.Label_R_A)
        Me.Panel_R_A.Location = New System.Drawing.Point(10, 53)
        Me.Panel_R_A.Name = "Panel_R_A"
        Me.Panel_R_A.Size = New System.Drawing.Size(400, 22)
        Me.Panel_R_A.TabIndex = 95
        '
        'Label_Result_A
        '
        Me.Label_Result_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_A.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_A.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_A.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_A.Name = "Label_Result_A"
        Me.Label_Result_A.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_A.TabIndex = 3
        Me.Label_Result_A.Text = "0"
        Me.Label_Result_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_R_Unit_A
        '
        Me.Label_R_Unit_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_Unit_A.ForeColor = System.Drawing.Color.Black
        Me.Label_R_Unit_A.Location = New System.Drawing.Point(350, 2)
        Me.Label_R_Unit_A.Name = "Label_R_Unit_A"
        Me.Label_R_Unit_A.Size = New System.Drawing.Size(45, 18)
        Me.Label_R_Unit_A.TabIndex = 2
        Me.Label_R_Unit_A.Text = "mm"
        Me.Label_R_Unit_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_R_A
        '
        Me.Label_R_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_R_A.ForeColor = System.Drawing.Color.Black
        Me.Label_R_A.Location = New System.Drawing.Point(5, 2)
        Me.Label_R_A.Name = "Label_R_A"
        Me.Label_R_A.Size = New System.Drawing.Size(255, 18)
        Me.Label_R_A.TabIndex = 0
        Me.Label_R_A.Text = "_resultierender Horizontalabstand - a:"
        Me.Label_R_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Delta_H
        '
        Me.Panel_Delta_H.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Delta_H.Controls.Add(Me.Label_Result_Delta_H)
        Me.Panel_Delta_H.Controls.Add(Me.Label_Unit_Delta_H)
        Me.Panel_Delta_H.Controls.Add(Me.Label_Delta_H)
        Me.Panel_Delta_H.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Delta_H.Name = "Panel_Delta_H"
        Me.Panel_Delta_H.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Delta_H.TabIndex = 94
        '
        'Label_Result_Delta_H
        '
        Me.Label_Result_Delta_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Delta_H.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Delta_H.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Delta_H.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Delta_H.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Delta_H.Name = "Label_Result_Delta_H"
        Me.Label_Result_Delta_H.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Delta_H.TabIndex = 3
        Me.Label_Result_Delta_H.Text = "0"
        Me.Label_Result_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Delta_H
        '
        Me.Label_Unit_Delta_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_H.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Delta_H.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Delta_H.Name = "Label_Unit_Delta_H"
        Me.Label_Unit_Delta_H.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Delta_H.TabIndex = 2
        Me.Label_Unit_Delta_H.Text = "mm"
        Me.Label_Unit_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Delta_H
        '
        Me.Label_Delta_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_H.Location = New System.Drawing.Point(5, 2)
        Me.Label_Delta_H.Name = "Label_Delta_H"
        Me.Label_Delta_H.Size = New System.Drawing.Size(255, 18)
        Me.Label_Delta_H.TabIndex = 0
        Me.Label_Delta_H.Text = "_resultierende Höhendifferenz - Δh:"
        Me.Label_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_H2_Alpha_A
        '
        Me.Button_H2_Alpha_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H2_Alpha_A.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H2_Alpha_A.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H2_Alpha_A.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H2_Alpha_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H2_Alpha_A.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H2_Alpha_A.ForeColor = System.Drawing.Color.Black
        Me.Button_H2_Alpha_A.Image = My.Resources.Resources.alphacalc_h2_alpha_a_64x32
        Me.Button_H2_Alpha_A.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H2_Alpha_A.Location = New System.Drawing.Point(558, 6)
        Me.Button_H2_Alpha_A.Name = "Button_H2_Alpha_A"
        Me.Button_H2_Alpha_A.Size = New System.Drawing.Size(106, 56)
        Me.Button_H2_Alpha_A.TabIndex = 6
        Me.Button_H2_Alpha_A.TabStop = False
        Me.Button_H2_Alpha_A.Text = "_H2_Alpha_A"
        Me.Button_H2_Alpha_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H2_Alpha_A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H2_Alpha_A.UseVisualStyleBackColor = False
        '
        'Button_H2_Alpha_LT
        '
        Me.Button_H2_Alpha_LT.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H2_Alpha_LT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H2_Alpha_LT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H2_Alpha_LT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H2_Alpha_LT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H2_Alpha_LT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H2_Alpha_LT.ForeColor = System.Drawing.Color.Black
        Me.Button_H2_Alpha_LT.Image = My.Resources.Resources.alphacalc_h2_alpha_lt_64x32
        Me.Button_H2_Alpha_LT.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H2_Alpha_LT.Location = New System.Drawing.Point(448, 6)
        Me.Button_H2_Alpha_LT.Name = "Button_H2_Alpha_LT"
        Me.Button_H2_Alpha_LT.Size = New System.Drawing.Size(106, 56)
        Me.Button_H2_Alpha_LT.TabIndex = 5
        Me.Button_H2_Alpha_LT.TabStop = False
        Me.Button_H2_Alpha_LT.Text = "_H2_Alpha_LT"
        Me.Button_H2_Alpha_LT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H2_Alpha_LT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H2_Alpha_LT.UseVisualStyleBackColor = False
        '
        'Button_H1_Alpha_A
        '
        Me.Button_H1_Alpha_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H1_Alpha_A.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H1_Alpha_A.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H1_Alpha_A.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H1_Alpha_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H1_Alpha_A.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H1_Alpha_A.ForeColor = System.Drawing.Color.Black
        Me.Button_H1_Alpha_A.Image = My.Resources.Resources.alphacalc_h1_alpha_a_64x32
        Me.Button_H1_Alpha_A.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H1_Alpha_A.Location = New System.Drawing.Point(338, 6)
        Me.Button_H1_Alpha_A.Name = "Button_H1_Alpha_A"
        Me.Button_H1_Alpha_A.Size = New System.Drawing.Size(106, 56)
        Me.Button_H1_Alpha_A.TabIndex = 4
        Me.Button_H1_Alpha_A.TabStop = False
        Me.Button_H1_Alpha_A.Text = "_H1_Alpha_A"
        Me.Button_H1_Alpha_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H1_Alpha_A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H1_Alpha_A.UseVisualStyleBackColor = False
        '
        'Button_H1_Alpha_LT
        '
        Me.Button_H1_Alpha_LT.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H1_Alpha_LT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H1_Alpha_LT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H1_Alpha_LT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H1_Alpha_LT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H1_Alpha_LT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H1_Alpha_LT.ForeColor = System.Drawing.Color.Black
        Me.Button_H1_Alpha_LT.Image = My.Resources.Resources.alphacalc_h1_alpha_lt_64x32
        Me.Button_H1_Alpha_LT.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H1_Alpha_LT.Location = New System.Drawing.Point(228, 6)
        Me.Button_H1_Alpha_LT.Name = "Button_H1_Alpha_LT"
        Me.Button_H1_Alpha_LT.Size = New System.Drawing.Size(106, 56)
        Me.Button_H1_Alpha_LT.TabIndex = 3
        Me.Button_H1_Alpha_LT.TabStop = False
        Me.Button_H1_Alpha_LT.Text = "_H1_Alpha_LT"
        Me.Button_H1_Alpha_LT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H1_Alpha_LT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H1_Alpha_LT.UseVisualStyleBackColor = False
        '
        'Button_H1_H2_A
        '
        Me.Button_H1_H2_A.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H1_H2_A.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H1_H2_A.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H1_H2_A.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H1_H2_A.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H1_H2_A.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H1_H2_A.ForeColor = System.Drawing.Color.Black
        Me.Button_H1_H2_A.Image = My.Resources.Resources.alphacalc_h1_h2_a_64x32
        Me.Button_H1_H2_A.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H1_H2_A.Location = New System.Drawing.Point(118, 6)
        Me.Button_H1_H2_A.Name = "Button_H1_H2_A"
        Me.Button_H1_H2_A.Size = New System.Drawing.Size(106, 56)
        Me.Button_H1_H2_A.TabIndex = 2
        Me.Button_H1_H2_A.TabStop = False
        Me.Button_H1_H2_A.Text = "_H1_H2_A"
        Me.Button_H1_H2_A.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H1_H2_A.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H1_H2_A.UseVisualStyleBackColor = False
        '
        'Button_H1_H2_LT
        '
        Me.Button_H1_H2_LT.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_H1_H2_LT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_H1_H2_LT.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_H1_H2_LT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_H1_H2_LT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_H1_H2_LT.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_H1_H2_LT.ForeColor = System.Drawing.Color.Black
        Me.Button_H1_H2_LT.Image = My.Resources.Resources.alphacalc_h1_h2_lt_64x32
        Me.Button_H1_H2_LT.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button_H1_H2_LT.Location = New System.Drawing.Point(8, 6)
        Me.Button_H1_H2_LT.Name = "Button_H1_H2_LT"
        Me.Button_H1_H2_LT.Size = New System.Drawing.Size(106, 56)
        Me.Button_H1_H2_LT.TabIndex = 1
        Me.Button_H1_H2_LT.TabStop = False
        Me.Button_H1_H2_LT.Text = "_H1_H2_LT"
        Me.Button_H1_H2_LT.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_H1_H2_LT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_H1_H2_LT.UseVisualStyleBackColor = False
        '
        'Panel_Alpha
        '
        Me.Panel_Alpha.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Alpha.Controls.Add(Me.Label_Unit_Alpha)
        Me.Panel_Alpha.Controls.Add(Me.TextBox_Alpha)
        Me.Panel_Alpha.Controls.Add(Me.Label_Alpha)
        Me.Panel_Alpha.Location = New System.Drawing.Point(3, 83)
        Me.Panel_Alpha.Name = "Panel_Alpha"
        Me.Panel_Alpha.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Alpha.TabIndex = 99
        '
        'Label_Unit_Alpha
        '
        Me.Label_Unit_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Alpha.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Alpha.Name = "Label_Unit_Alpha"
        Me.Label_Unit_Alpha.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Alpha.TabIndex = 2
        Me.Label_Unit_Alpha.Text = "°"
        Me.Label_Unit_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Alpha
        '
        Me.TextBox_Alpha.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Alpha.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Alpha.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Alpha.MaxLength = 255
        Me.TextBox_Alpha.Name = "TextBox_Alpha"
        Me.TextBox_Alpha.ShortcutsEnabled = False
        Me.TextBox_Alpha.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Alpha.TabIndex = 4
        Me.TextBox_Alpha.Text = "0"
        Me.TextBox_Alpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Alpha
        '
        Me.Label_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alpha.ForeColor = System.Drawing.Color.Black
        Me.Label_Alpha.Location = New System.Drawing.Point(5, 2)
        Me.Label_Alpha.Name = "Label_Alpha"
        Me.Label_Alpha.Size = New System.Drawing.Size(255, 18)
        Me.Label_Alpha.TabIndex = 0
        Me.Label_Alpha.Text = "_Neigungswinkel des Bandes in Förderrichtung - α:"
        Me.Label_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_A
        '
        Me.Panel_A.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_A.Controls.Add(Me.Label_Unit_A)
        Me.Panel_A.Controls.Add(Me.TextBox_A)
        Me.Panel_A.Controls.Add(Me.Label_A)
        Me.Panel_A.Location = New System.Drawing.Point(45, 4)
        Me.Panel_A.Name = "Panel_A"
        Me.Panel_A.Size = New System.Drawing.Size(400, 22)
        Me.Panel_A.TabIndex = 98
        '
        'Label_Unit_A
        '
        Me.Label_Unit_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_A.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_A.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_A.Name = "Label_Unit_A"
        Me.Label_Unit_A.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_A.TabIndex = 2
        Me.Label_Unit_A.Text = "mm"
        Me.Label_Unit_A.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_A
        '
        Me.TextBox_A.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_A.ForeColor = System.Drawing.Color.Black
        Me.TextBox_A.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_A.MaxLength = 255
        Me.TextBox_A.Name = "TextBox_A"
        Me.TextBox_A.ShortcutsEnabled = False
        Me.TextBox_A.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_A.TabIndex = 4
        Me.TextBox_A.Text = "0"
        Me.TextBox_A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_A
        '
        Me.Label_A.BackColor = System.Drawing.Color.Transparent
        Me.Label_A.ForeColor = System.Drawing.Color.Black
        Me.Label_A.Location = New System.Drawing.Point(5, 2)
        Me.Label_A.Name = "Label_A"
        Me.Label_A.Size = New System.Drawing.Size(255, 18)
        Me.Label_A.TabIndex = 0
        Me.Label_A.Text = "_Horizontalabstand - a:"
        Me.Label_A.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_LT
        '
        Me.Panel_LT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LT.Controls.Add(Me.Label_Unit_LT)
        Me.Panel_LT.Controls.Add(Me.TextBox_LT)
        Me.Panel_LT.Controls.Add(Me.Label_LT)
        Me.Panel_LT.Location = New System.Drawing.Point(10, 76)
        Me.Panel_LT.Name = "Panel_LT"
        Me.Panel_LT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LT.TabIndex = 97
        '
        'Label_Unit_LT
        '
        Me.Label_Unit_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_LT.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_LT.Name = "Label_Unit_LT"
        Me.Label_Unit_LT.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_LT.TabIndex = 2
        Me.Label_Unit_LT.Text = "mm"
        Me.Label_Unit_LT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_LT
        '
        Me.TextBox_LT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_LT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_LT.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_LT.MaxLength = 255
        Me.TextBox_LT.Name = "TextBox_LT"
        Me.TextBox_LT.ShortcutsEnabled = False
        Me.TextBox_LT.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_LT.TabIndex = 4
        Me.TextBox_LT.Text = "0"
        Me.TextBox_LT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_LT
        '
        Me.Label_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_LT.Location = New System.Drawing.Point(5, 2)
        Me.Label_LT.Name = "Label_LT"
        Me.Label_LT.Size = New System.Drawing.Size(255, 18)
        Me.Label_LT.TabIndex = 0
        Me.Label_LT.Text = "_Förderstrecke (Achsabstand) - LT:"
        Me.Label_LT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_H2
        '
        Me.Panel_H2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_H2.Controls.Add(Me.Label_Unit_H2)
        Me.Panel_H2.Controls.Add(Me.TextBox_H2)
        Me.Panel_H2.Controls.Add(Me.Label_H2)
        Me.Panel_H2.Location = New System.Drawing.Point(10, 53)
        Me.Panel_H2.Name = "Panel_H2"
        Me.Panel_H2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_H2.TabIndex = 96
        '
        'Label_Unit_H2
        '
        Me.Label_Unit_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_H2.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_H2.Name = "Label_Unit_H2"
        Me.Label_Unit_H2.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_H2.TabIndex = 2
        Me.Label_Unit_H2.Text = "mm"
        Me.Label_Unit_H2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_H2
        '
        Me.TextBox_H2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_H2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_H2.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_H2.MaxLength = 255
        Me.TextBox_H2.Name = "TextBox_H2"
        Me.TextBox_H2.ShortcutsEnabled = False
        Me.TextBox_H2.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_H2.TabIndex = 4
        Me.TextBox_H2.Text = "0"
        Me.TextBox_H2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_H2
        '
        Me.Label_H2.BackColor = System.Drawing.Color.Transparent
        Me.Label_H2.ForeColor = System.Drawing.Color.Black
        Me.Label_H2.Location = New System.Drawing.Point(5, 2)
        Me.Label_H2.Name = "Label_H2"
        Me.Label_H2.Size = New System.Drawing.Size(255, 18)
        Me.Label_H2.TabIndex = 0
        Me.Label_H2.Text = "_Höhe an der Abgabestelle - h2:"
        Me.Label_H2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_H1
        '
        Me.Panel_H1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_H1.Controls.Add(Me.Label_Unit_H1)
        Me.Panel_H1.Controls.Add(Me.TextBox_H1)
        Me.Panel_H1.Controls.Add(Me.Label_H1)
        Me.Panel_H1.Location = New System.Drawing.Point(10, 30)
        Me.Panel_H1.Name = "Panel_H1"
        Me.Panel_H1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_H1.TabIndex = 95
        '
        'Label_Unit_H1
        '
        Me.Label_Unit_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_H1.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_H1.Name = "Label_Unit_H1"
        Me.Label_Unit_H1.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_H1.TabIndex = 2
        Me.Label_Unit_H1.Text = "mm"
        Me.Label_Unit_H1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_H1
        '
        Me.TextBox_H1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_H1.ForeColor = System.Drawing.Color.Black
        Me.TextBox_H1.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_H1.MaxLength = 255
        Me.TextBox_H1.Name = "TextBox_H1"
        Me.TextBox_H1.ShortcutsEnabled = False
        Me.TextBox_H1.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_H1.TabIndex = 4
        Me.TextBox_H1.Text = "0"
        Me.TextBox_H1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_H1
        '
        Me.Label_H1.BackColor = System.Drawing.Color.Transparent
        Me.Label_H1.ForeColor = System.Drawing.Color.Black
        Me.Label_H1.Location = New System.Drawing.Point(5, 2)
        Me.Label_H1.Name = "Label_H1"
        Me.Label_H1.Size = New System.Drawing.Size(255, 18)
        Me.Label_H1.TabIndex = 0
        Me.Label_H1.Text = "_Höhe an der Aufgabestelle - h1:"
        Me.Label_H1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_bluebar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 350)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(775, 43)
        Me.Panel_Buttonbar.TabIndex = 33
        '
        'Panel_Dec
        '
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.Label_Dec)
        Me.Panel_Dec.Controls.Add(Me.Button_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.Button_Dec_Plus)
        Me.Panel_Dec.Location = New System.Drawing.Point(11, 9)
        Me.Panel_Dec.Name = "Panel_Dec"
        Me.Panel_Dec.Size = New System.Drawing.Size(90, 28)
        Me.Panel_Dec.TabIndex = 47
        '
        'Label_Dec
        '
        Me.Label_Dec.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Dec.ForeColor = System.Drawing.Color.Black
        Me.Label_Dec.Image = My.Resources.Resources.deccounter_26
        Me.Label_Dec.Location = New System.Drawing.Point(61, 1)
        Me.Label_Dec.Name = "Label_Dec"
        Me.Label_Dec.Size = New System.Drawing.Size(26, 26)
        Me.Label_Dec.TabIndex = 47
        Me.Label_Dec.Text = "0"
        Me.Label_Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Dec_Minus
        '
        Me.Button_Dec_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Dec_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Dec_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Dec_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Dec_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dec_Minus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dec_Minus.ForeColor = System.Drawing.Color.Black
        Me.Button_Dec_Minus.Image = My.Resources.Resources.decminus_24
        Me.Button_Dec_Minus.Location = New System.Drawing.Point(31, 1)
        Me.Button_Dec_Minus.Name = "Button_Dec_Minus"
        Me.Button_Dec_Minus.Size = New System.Drawing.Size(26, 26)
        Me.Button_Dec_Minus.TabIndex = 46
        Me.Button_Dec_Minus.TabStop = False
        Me.Button_Dec_Minus.UseVisualStyleBackColor = False
        '
        'Button_Dec_Plus
        '
        Me.Button_Dec_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Dec_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Dec_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Dec_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Dec_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Dec_Plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dec_Plus.ForeColor = System.Drawing.Color.Black
        Me.Button_Dec_Plus.Image = My.Resources.Resources.decplus_24
        Me.Button_Dec_Plus.Location = New System.Drawing.Point(1, 1)
        Me.Button_Dec_Plus.Name = "Button_Dec_Plus"
        Me.Button_Dec_Plus.Size = New System.Drawing.Size(26, 26)
        Me.Button_Dec_Plus.TabIndex = 45
        Me.Button_Dec_Plus.TabStop = False
        Me.Button_Dec_Plus.UseVisualStyleBackColor = False
        '
        'Button_Calc
        '
        Me.Button_Calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Calc.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Calc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Calc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Calc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Calc.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Calc.ForeColor = System.Drawing.Color.Black
        Me.Button_Calc.Image = My.Resources.Resources.calc_16
        Me.Button_Calc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Calc.Location = New System.Drawing.Point(104, 10)
        Me.Button_Calc.Name = "Button_Calc"
        Me.Button_Calc.Size = New System.Drawing.Size(116, 26)
        Me.Button_Calc.TabIndex = 46
        Me.Button_Calc.TabStop = False
        Me.Button_Calc.Text = "_Berechnung"
        Me.Button_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Calc.UseVisualStyleBackColor = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_Cancel.Image = My.Resources.Resources.cancel_16
        Me.Button_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Cancel.Location = New System.Drawing.Point(592, 10)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.Button_Cancel.TabIndex = 0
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
        Me.Button_Accept.Image = My.Resources.Resources.accept_16
        Me.Button_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_Accept.Location = New System.Drawing.Point(470, 10)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(116, 26)
        Me.Button_Accept.TabIndex = 42
        Me.Button_Accept.TabStop = False
        Me.Button_Accept.Text = "_Übernehmen"
        Me.Button_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_bluebar_8
        Me.Panel_Head.Controls.Add(Me.Label_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(775, 37)
        Me.Panel_Head.TabIndex = 4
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
        Me.Label_Head.Text = "_ALPHA.CALC"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.alphacalc_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(10, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_alphacalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1060, 450)
        Me.Controls.Add(Me.Panel_GFX_2)
        Me.Controls.Add(Me.Panel_GFX)
        Me.Controls.Add(Me.Panel_Results)
        Me.Controls.Add(Me.Panel_TB)
        Me.Controls.Add(Me.Panel_Input)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_alphacalc"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_alphacalc"
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        Me.Panel_Results.ResumeLayout(False)
        Me.Panel_Results.PerformLayout()
        Me.Panel_GFX.ResumeLayout(False)
        Me.Panel_GFX_2.ResumeLayout(False)
        Me.Panel_GFX_BG_2.ResumeLayout(False)
        Me.Panel_GFX_BG_2.PerformLayout()
        Me.Panel_GFX_BG.ResumeLayout(False)
        Me.Panel_GFX_BG.PerformLayout()
        Me.Panel_R_H2.ResumeLayout(False)
        Me.Panel_R_H1.ResumeLayout(False)
        Me.Panel_R_Alpha.ResumeLayout(False)
        Me.Panel_R_LT.ResumeLayout(False)
        Me.Panel_R_A.ResumeLayout(False)
        Me.Panel_Delta_H.ResumeLayout(False)
        Me.Panel_Alpha.ResumeLayout(False)
        Me.Panel_Alpha.PerformLayout()
        Me.Panel_A.ResumeLayout(False)
        Me.Panel_A.PerformLayout()
        Me.Panel_LT.ResumeLayout(False)
        Me.Panel_LT.PerformLayout()
        Me.Panel_H2.ResumeLayout(False)
        Me.Panel_H2.PerformLayout()
        Me.Panel_H1.ResumeLayout(False)
        Me.Panel_H1.PerformLayout()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents Label_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents Panel_TB As System.Windows.Forms.Panel
    Friend WithEvents Panel_TB_Sub1 As System.Windows.Forms.Panel
    Friend WithEvents Button_H1_H2_A As System.Windows.Forms.Button
    Friend WithEvents Button_H1_H2_LT As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub1 As System.Windows.Forms.Label
    Friend WithEvents Label_Input As System.Windows.Forms.Label
    Friend WithEvents Panel_H1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_H1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_H1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_H1 As System.Windows.Forms.Label
    Friend WithEvents Panel_A As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_A As System.Windows.Forms.Label
    Friend WithEvents TextBox_A As System.Windows.Forms.TextBox
    Friend WithEvents Label_A As System.Windows.Forms.Label
    Friend WithEvents Panel_LT As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_LT As System.Windows.Forms.Label
    Friend WithEvents TextBox_LT As System.Windows.Forms.TextBox
    Friend WithEvents Label_LT As System.Windows.Forms.Label
    Friend WithEvents Panel_H2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_H2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_H2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_H2 As System.Windows.Forms.Label
    Friend WithEvents Panel_Results As System.Windows.Forms.Panel
    Friend WithEvents Label_Results As System.Windows.Forms.Label
    Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
    Friend WithEvents Label_Dec As System.Windows.Forms.Label
    Friend WithEvents Button_Dec_Minus As System.Windows.Forms.Button
    Friend WithEvents Button_Dec_Plus As System.Windows.Forms.Button
    Friend WithEvents Button_Calc As System.Windows.Forms.Button
    Friend WithEvents Panel_Delta_H As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Panel_R_A As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_A As System.Windows.Forms.Label
    Friend WithEvents Label_R_Unit_A As System.Windows.Forms.Label
    Friend WithEvents Label_R_A As System.Windows.Forms.Label
    Friend WithEvents Panel_R_LT As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_LT As System.Windows.Forms.Label
    Friend WithEvents Label_R_Unit_LT As System.Windows.Forms.Label
    Friend WithEvents Label_R_LT As System.Windows.Forms.Label
    Friend WithEvents Panel_R_Alpha As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_Alpha As System.Windows.Forms.Label
    Friend WithEvents Label_R_Unit_Alpha As System.Windows.Forms.Label
    Friend WithEvents Label_R_Alpha As System.Windows.Forms.Label
    Friend WithEvents Button_H2_Alpha_A As System.Windows.Forms.Button
    Friend WithEvents Button_H2_Alpha_LT As System.Windows.Forms.Button
    Friend WithEvents Button_H1_Alpha_A As System.Windows.Forms.Button
    Friend WithEvents Button_H1_Alpha_LT As System.Windows.Forms.Button
    Friend WithEvents Panel_Alpha As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Alpha As System.Windows.Forms.Label
    Friend WithEvents TextBox_Alpha As System.Windows.Forms.TextBox
    Friend WithEvents Label_Alpha As System.Windows.Forms.Label
    Friend WithEvents Panel_R_H2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_H2 As System.Windows.Forms.Label
    Friend WithEvents Label_R_Unit_H2 As System.Windows.Forms.Label
    Friend WithEvents Label_R_H2 As System.Windows.Forms.Label
    Friend WithEvents Panel_R_H1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_H1 As System.Windows.Forms.Label
    Friend WithEvents Label_R_Unit_H1 As System.Windows.Forms.Label
    Friend WithEvents Label_R_H1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_GFX_BG As System.Windows.Forms.Panel
    Friend WithEvents Label_GFX_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_H1 As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_H2 As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_A As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_Alpha As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_LT As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_BG_2 As System.Windows.Forms.Panel
    Friend WithEvents Label_GFX_2_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_2_H2 As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_2_H1 As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_2_A As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_2_Alpha As System.Windows.Forms.Label
    Friend WithEvents Label_GFX_2_LT As System.Windows.Forms.Label
End Class
