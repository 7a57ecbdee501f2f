Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Panel_GFX_EC
        '
        Me.Panel_GFX_EC.BackgroundImage = My.Resources.Resources.cargo_ec_32
        Me.Panel_GFX_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_EC.Location = New System.Drawing.Point(244, 2)
        Me.Panel_GFX_EC.Name = "Panel_GFX_EC"
        Me.Panel_GFX_EC.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_EC.TabIndex = 71
        '
        'Panel_GFX_FDA
        '
        Me.Panel_GFX_FDA.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_FDA.BackgroundImage = My.Resources.Resources.cargo_fda_32
        Me.Panel_GFX_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_FDA.Location = New System.Drawing.Point(284, 2)
        Me.Panel_GFX_FDA.Name = "Panel_GFX_FDA"
        Me.Panel_GFX_FDA.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_FDA.TabIndex = 70
        '
        'Panel_GFX_Halal
        '
        Me.Panel_GFX_Halal.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Halal.BackgroundImage = My.Resources.Resources.cargo_halal_32
        Me.Panel_GFX_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_Halal.Location = New System.Drawing.Point(324, 2)
        Me.Panel_GFX_Halal.Name = "Panel_GFX_Halal"
        Me.Panel_GFX_Halal.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_Halal.TabIndex = 69
        '
        'Label_Environment
        '
        Me.Label_Environment.AutoSize = True
        Me.Label_Environment.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Environment.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Environment.Location = New System.Drawing.Point(5, 6)
        Me.Label_Environment.Name = "Label_Environment"
        Me.Label_Environment.Size = New System.Drawing.Size(154, 19)
        Me.Label_Environment.TabIndex = 38
        Me.Label_Environment.Text = "_Einsatzbedingungen"
        '
        'Panel_Tmax
        '
        Me.Panel_Tmax.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Tmax.Controls.Add(Me.Label_Unit_Tmax)
        Me.Panel_Tmax.Controls.Add(Me.TextBox_Tmax)
        Me.Panel_Tmax.Controls.Add(Me.Label_Tmax)
        Me.Panel_Tmax.Location = New System.Drawing.Point(9, 163)
        Me.Panel_Tmax.Name = "Panel_Tmax"
        Me.Panel_Tmax.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Tmax.TabIndex = 37
        '
        'Label_Unit_Tmax
        '
        Me.Label_Unit_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmax.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmax.Name = "Label_Unit_Tmax"
        Me.Label_Unit_Tmax.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmax.TabIndex = 2
        Me.Label_Unit_Tmax.Text = "°C"
        Me.Label_Unit_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Tmax
        '
        Me.TextBox_Tmax.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmax.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmax.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Tmax.MaxLength = 255
        Me.TextBox_Tmax.Name = "TextBox_Tmax"
        Me.TextBox_Tmax.ShortcutsEnabled = False
        Me.TextBox_Tmax.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Tmax.TabIndex = 10
        Me.TextBox_Tmax.Text = "30"
        Me.TextBox_Tmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Tmax
        '
        Me.Label_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmax.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmax.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmax.Name = "Label_Tmax"
        Me.Label_Tmax.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmax.TabIndex = 0
        Me.Label_Tmax.Text = "_Maximale Betriebstemperatur - Tmax:"
        Me.Label_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Tmin
        '
        Me.Panel_Tmin.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Tmin.Controls.Add(Me.Label_Unit_Tmin)
        Me.Panel_Tmin.Controls.Add(Me.TextBox_Tmin)
        Me.Panel_Tmin.Controls.Add(Me.Label_Tmin)
        Me.Panel_Tmin.Location = New System.Drawing.Point(9, 140)
        Me.Panel_Tmin.Name = "Panel_Tmin"
        Me.Panel_Tmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Tmin.TabIndex = 36
        '
        'Label_Unit_Tmin
        '
        Me.Label_Unit_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Tmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Tmin.Name = "Label_Unit_Tmin"
        Me.Label_Unit_Tmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Tmin.TabIndex = 2
        Me.Label_Unit_Tmin.Text = "°C"
        Me.Label_Unit_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Tmin
        '
        Me.TextBox_Tmin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Tmin.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tmin.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Tmin.MaxLength = 255
        Me.TextBox_Tmin.Name = "TextBox_Tmin"
        Me.TextBox_Tmin.ShortcutsEnabled = False
        Me.TextBox_Tmin.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Tmin.TabIndex = 9
        Me.TextBox_Tmin.Text = "0"
        Me.TextBox_Tmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Tmin
        '
        Me.Label_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Tmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Tmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_Tmin.Name = "Label_Tmin"
        Me.Label_Tmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_Tmin.TabIndex = 0
        Me.Label_Tmin.Text = "_Minimale Betriebstemperatur - Tmin:"
        Me.Label_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Halal
        '
        Me.Panel_Halal.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Halal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Halal.Controls.Add(Me.CheckBox_Halal)
        Me.Panel_Halal.Location = New System.Drawing.Point(9, 76)
        Me.Panel_Halal.Name = "Panel_Halal"
        Me.Panel_Halal.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Halal.TabIndex = 35
        '
        'CheckBox_Halal
        '
        Me.CheckBox_Halal.AutoSize = True
        Me.CheckBox_Halal.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Halal.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Halal.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Halal.Name = "CheckBox_Halal"
        Me.CheckBox_Halal.Size = New System.Drawing.Size(255, 17)
        Me.CheckBox_Halal.TabIndex = 30
        Me.CheckBox_Halal.Text = "_Lebensmittel (Berücksichtigung Halal-Richtlinie)"
        Me.CheckBox_Halal.UseVisualStyleBackColor = False
        '
        'Panel_FDA
        '
        Me.Panel_FDA.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FDA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FDA.Controls.Add(Me.CheckBox_FDA)
        Me.Panel_FDA.Location = New System.Drawing.Point(9, 53)
        Me.Panel_FDA.Name = "Panel_FDA"
        Me.Panel_FDA.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FDA.TabIndex = 34
        '
        'CheckBox_FDA
        '
        Me.CheckBox_FDA.AutoSize = True
        Me.CheckBox_FDA.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FDA.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_FDA.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_FDA.Name = "CheckBox_FDA"
        Me.CheckBox_FDA.Size = New System.Drawing.Size(252, 17)
        Me.CheckBox_FDA.TabIndex = 29
        Me.CheckBox_FDA.Text = "_Lebensmittel (Berücksichtigung FDA-Richtlinie)"
        Me.CheckBox_FDA.UseVisualStyleBackColor = False
        '
        'Panel_EC
        '
        Me.Panel_EC.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_EC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_EC.Controls.Add(Me.CheckBox_EC)
        Me.Panel_EC.Location = New System.Drawing.Point(9, 30)
        Me.Panel_EC.Name = "Panel_EC"
        Me.Panel_EC.Size = New System.Drawing.Size(400, 22)
        Me.Panel_EC.TabIndex = 33
        '
        'CheckBox_EC
        '
        Me.CheckBox_EC.AutoSize = True
        Me.CheckBox_EC.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_EC.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_EC.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_EC.Name = "CheckBox_EC"
        Me.CheckBox_EC.Size = New System.Drawing.Size(402, 17)
        Me.CheckBox_EC.TabIndex = 28
        Me.CheckBox_EC.Text = "_Lebensmittel (Berücksichtigung EC-Richtlinie EU 10/2011 und EG 1935/2004)"
        Me.CheckBox_EC.UseVisualStyleBackColor = False
        '
        'Panel_GC_plus_Results
        '
        Me.Panel_GC_plus_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_b_used)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_bmin)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_mL_max)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_mL)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_n_max)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_v)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Panel_GC_n)
        Me.Panel_GC_plus_Results.Controls.Add(Me.Label_GC_plus_Results)
        Me.Panel_GC_plus_Results.Location = New System.Drawing.Point(423, 399)
        Me.Panel_GC_plus_Results.Name = "Panel_GC_plus_Results"
        Me.Panel_GC_plus_Results.Size = New System.Drawing.Size(419, 232)
        Me.Panel_GC_plus_Results.TabIndex = 14
        '
        'Panel_GC_b_used
        '
        Me.Panel_GC_b_used.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_b_used.Controls.Add(Me.Label_GC_Result_b_used)
        Me.Panel_GC_b_used.Controls.Add(Me.Label_Unit_GC_b_used)
        Me.Panel_GC_b_used.Controls.Add(Me.Label_GC_b_used)
        Me.Panel_GC_b_used.Location = New System.Drawing.Point(9, 154)
        Me.Panel_GC_b_used.Name = "Panel_GC_b_used"
        Me.Panel_GC_b_used.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_b_used.TabIndex = 63
        '
        'Label_GC_Result_b_used
        '
        Me.Label_GC_Result_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_b_used.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_b_used.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_b_used.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_b_used.Name = "Label_GC_Result_b_used"
        Me.Label_GC_Result_b_used.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_b_used.TabIndex = 3
        Me.Label_GC_Result_b_used.Text = "0"
        Me.Label_GC_Result_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_b_used
        '
        Me.Label_Unit_GC_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_b_used.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_b_used.Name = "Label_Unit_GC_b_used"
        Me.Label_Unit_GC_b_used.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_b_used.TabIndex = 2
        Me.Label_Unit_GC_b_used.Text = "mm"
        Me.Label_Unit_GC_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_b_used
        '
        Me.Label_GC_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_b_used.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_b_used.Name = "Label_GC_b_used"
        Me.Label_GC_b_used.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_b_used.TabIndex = 0
        Me.Label_GC_b_used.Text = "_theoret. belegte Transportgurt-Breite - b u:"
        Me.Label_GC_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_bmin
        '
        Me.Panel_GC_bmin.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_bmin.Controls.Add(Me.Label_GC_Result_bmin)
        Me.Panel_GC_bmin.Controls.Add(Me.Label_Unit_GC_bmin)
        Me.Panel_GC_bmin.Controls.Add(Me.Label_GC_bmin)
        Me.Panel_GC_bmin.Location = New System.Drawing.Point(9, 177)
        Me.Panel_GC_bmin.Name = "Panel_GC_bmin"
        Me.Panel_GC_bmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_bmin.TabIndex = 62
        '
        'Label_GC_Result_bmin
        '
        Me.Label_GC_Result_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_bmin.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_bmin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_bmin.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_bmin.Name = "Label_GC_Result_bmin"
        Me.Label_GC_Result_bmin.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_bmin.TabIndex = 3
        Me.Label_GC_Result_bmin.Text = "0"
        Me.Label_GC_Result_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_bmin
        '
        Me.Label_Unit_GC_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_bmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_bmin.Name = "Label_Unit_GC_bmin"
        Me.Label_Unit_GC_bmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_bmin.TabIndex = 2
        Me.Label_Unit_GC_bmin.Text = "mm"
        Me.Label_Unit_GC_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_bmin
        '
        Me.Label_GC_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_bmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_bmin.Name = "Label_GC_bmin"
        Me.Label_GC_bmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_bmin.TabIndex = 0
        Me.Label_GC_bmin.Text = "_empfohlene Transportgurt-Mindestbreite - bmin:"
        Me.Label_GC_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_mL_max
        '
        Me.Panel_GC_mL_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_mL_max.Controls.Add(Me.Label_GC_Result_mL_max)
        Me.Panel_GC_mL_max.Controls.Add(Me.Label_Unit_GC_mL_max)
        Me.Panel_GC_mL_max.Controls.Add(Me.Label_GC_mL_max)
        Me.Panel_GC_mL_max.Location = New System.Drawing.Point(9, 99)
        Me.Panel_GC_mL_max.Name = "Panel_GC_mL_max"
        Me.Panel_GC_mL_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_mL_max.TabIndex = 61
        '
        'Label_GC_Result_mL_max
        '
        Me.Label_GC_Result_mL_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_mL_max.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_mL_max.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_mL_max.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_mL_max.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_mL_max.Name = "Label_GC_Result_mL_max"
        Me.Label_GC_Result_mL_max.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_mL_max.TabIndex = 3
        Me.Label_GC_Result_mL_max.Text = "0"
        Me.Label_GC_Result_mL_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_mL_max
        '
        Me.Label_Unit_GC_mL_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_mL_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_mL_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_mL_max.Name = "Label_Unit_GC_mL_max"
        Me.Label_Unit_GC_mL_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_mL_max.TabIndex = 2
        Me.Label_Unit_GC_mL_max.Text = "kg/m"
        Me.Label_Unit_GC_mL_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_mL_max
        '
        Me.Label_GC_mL_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_mL_max.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_mL_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_mL_max.Name = "Label_GC_mL_max"
        Me.Label_GC_mL_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_mL_max.TabIndex = 0
        Me.Label_GC_mL_max.Text = "_max. gleichzeitige Masse des Fördergutes - m'max:"
        Me.Label_GC_mL_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_mL
        '
        Me.Panel_GC_mL.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_mL.Controls.Add(Me.Label_GC_Result_mL)
        Me.Panel_GC_mL.Controls.Add(Me.Label_Unit_GC_mL)
        Me.Panel_GC_mL.Controls.Add(Me.Label_GC_mL)
        Me.Panel_GC_mL.Location = New System.Drawing.Point(9, 76)
        Me.Panel_GC_mL.Name = "Panel_GC_mL"
        Me.Panel_GC_mL.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_mL.TabIndex = 60
        '
        'Label_GC_Result_mL
        '
        Me.Label_GC_Result_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_mL.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_mL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_mL.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_mL.Name = "Label_GC_Result_mL"
        Me.Label_GC_Result_mL.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_mL.TabIndex = 3
        Me.Label_GC_Result_mL.Text = "0"
        Me.Label_GC_Result_mL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_mL
        '
        Me.Label_Unit_GC_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_mL.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_mL.Name = "Label_Unit_GC_mL"
        Me.Label_Unit_GC_mL.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_mL.TabIndex = 2
        Me.Label_Unit_GC_mL.Text = "kg/m"
        Me.Label_Unit_GC_mL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_mL
        '
        Me.Label_GC_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_mL.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_mL.Name = "Label_GC_mL"
        Me.Label_GC_mL.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_mL.TabIndex = 0
        Me.Label_GC_mL.Text = "_mittlere längenbez. Masse des Fördergutes - m':"
        Me.Label_GC_mL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_n_max
        '
        Me.Panel_GC_n_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_n_max.Controls.Add(Me.Label_GC_Result_n_max)
        Me.Panel_GC_n_max.Controls.Add(Me.Label_Unit_GC_n_max)
        Me.Panel_GC_n_max.Controls.Add(Me.Label_GC_n_max)
        Me.Panel_GC_n_max.Location = New System.Drawing.Point(9, 53)
        Me.Panel_GC_n_max.Name = "Panel_GC_n_max"
        Me.Panel_GC_n_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_n_max.TabIndex = 59
        '
        'Label_GC_Result_n_max
        '
        Me.Label_GC_Result_n_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_n_max.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_n_max.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_n_max.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_n_max.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_n_max.Name = "Label_GC_Result_n_max"
        Me.Label_GC_Result_n_max.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_n_max.TabIndex = 3
        Me.Label_GC_Result_n_max.Text = "0"
        Me.Label_GC_Result_n_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_n_max
        '
        Me.Label_Unit_GC_n_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_n_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_n_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_n_max.Name = "Label_Unit_GC_n_max"
        Me.Label_Unit_GC_n_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_n_max.TabIndex = 2
        Me.Label_Unit_GC_n_max.Text = "mˉ¹"
        Me.Label_Unit_GC_n_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_n_max
        '
        Me.Label_GC_n_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_n_max.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_n_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_n_max.Name = "Label_GC_n_max"
        Me.Label_GC_n_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_n_max.TabIndex = 0
        Me.Label_GC_n_max.Text = "_max. gleichzeitige Anzahl der Stückgüter - n'max:"
        Me.Label_GC_n_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_v
        '
        Me.Panel_GC_v.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_v.Controls.Add(Me.Label_GC_Result_v)
        Me.Panel_GC_v.Controls.Add(Me.Label_Unit_GC_v)
        Me.Panel_GC_v.Controls.Add(Me.Label_GC_v)
        Me.Panel_GC_v.Location = New System.Drawing.Point(9, 200)
        Me.Panel_GC_v.Name = "Panel_GC_v"
        Me.Panel_GC_v.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_v.TabIndex = 58
        '
        'Label_GC_Result_v
        '
        Me.Label_GC_Result_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_v.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_v.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_v.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_v.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_v.Name = "Label_GC_Result_v"
        Me.Label_GC_Result_v.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_v.TabIndex = 3
        Me.Label_GC_Result_v.Text = "0"
        Me.Label_GC_Result_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_v
        '
        Me.Label_Unit_GC_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_v.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_v.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_v.Name = "Label_Unit_GC_v"
        Me.Label_Unit_GC_v.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_v.TabIndex = 2
        Me.Label_Unit_GC_v.Text = "m/s"
        Me.Label_Unit_GC_v.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_v
        '
        Me.Label_GC_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_v.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_v.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_v.Name = "Label_GC_v"
        Me.Label_GC_v.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_v.TabIndex = 0
        Me.Label_GC_v.Text = "_minimal erforderliche Fördergeschwindigkeit - v:"
        Me.Label_GC_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_n
        '
        Me.Panel_GC_n.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_n.Controls.Add(Me.Label_GC_Result_n)
        Me.Panel_GC_n.Controls.Add(Me.Label_Unit_GC_n)
        Me.Panel_GC_n.Controls.Add(Me.Label_GC_n)
        Me.Panel_GC_n.Location = New System.Drawing.Point(9, 30)
        Me.Panel_GC_n.Name = "Panel_GC_n"
        Me.Panel_GC_n.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_n.TabIndex = 57
        '
        'Label_GC_Result_n
        '
        Me.Label_GC_Result_n.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_Result_n.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_Result_n.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_GC_Result_n.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_GC_Result_n.Location = New System.Drawing.Point(258, 0)
        Me.Label_GC_Result_n.Name = "Label_GC_Result_n"
        Me.Label_GC_Result_n.Size = New System.Drawing.Size(90, 22)
        Me.Label_GC_Result_n.TabIndex = 3
        Me.Label_GC_Result_n.Text = "0"
        Me.Label_GC_Result_n.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_GC_n
        '
        Me.Label_Unit_GC_n.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_n.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_n.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_n.Name = "Label_Unit_GC_n"
        Me.Label_Unit_GC_n.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_n.TabIndex = 2
        Me.Label_Unit_GC_n.Text = "mˉ¹"
        Me.Label_Unit_GC_n.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GC_n
        '
        Me.Label_GC_n.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_n.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_n.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_n.Name = "Label_GC_n"
        Me.Label_GC_n.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_n.TabIndex = 0
        Me.Label_GC_n.Text = "_mittlere längenbez. Anzahl der Stückgüter - n':"
        Me.Label_GC_n.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GC_plus_Results
        '
        Me.Label_GC_plus_Results.AutoSize = True
        Me.Label_GC_plus_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GC_plus_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_GC_plus_Results.Location = New System.Drawing.Point(5, 6)
        Me.Label_GC_plus_Results.Name = "Label_GC_plus_Results"
        Me.Label_GC_plus_Results.Size = New System.Drawing.Size(152, 19)
        Me.Label_GC_plus_Results.TabIndex = 56
        Me.Label_GC_plus_Results.Text = "_Zwischenergebnisse"
        '
        'Panel_GC_plus_Info
        '
        Me.Panel_GC_plus_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_GC_plus_Info.Controls.Add(Me.PictureBox1)
        Me.Panel_GC_plus_Info.Controls.Add(Me.Label_GC_plus_Info)
        Me.Panel_GC_plus_Info.Location = New System.Drawing.Point(2, 633)
        Me.Panel_GC_plus_Info.Name = "Panel_GC_plus_Info"
        Me.Panel_GC_plus_Info.Size = New System.Drawing.Size(840, 320)
        Me.Panel_GC_plus_Info.TabIndex = 15
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(10, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(820, 280)
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'Label_GC_plus_Info
        '
        Me.Label_GC_plus_Info.AutoSize = True
        Me.Label_GC_plus_Info.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GC_plus_Info.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_GC_plus_Info.Location = New System.Drawing.Point(6, 6)
        Me.Label_GC_plus_Info.Name = "Label_GC_plus_Info"
        Me.Label_GC_plus_Info.Size = New System.Drawing.Size(90, 19)
        Me.Label_GC_plus_Info.TabIndex = 41
        Me.Label_GC_plus_Info.Text = "_Info-Grafik"
        '
        'Panel_BM_plus_BulkMat
        '
        Me.Panel_BM_plus_BulkMat.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_Rho)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_CargoDim_max)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_Delta_max)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_Height_mid)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_Beta)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_Rho_max)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Panel_BM_Rho_min)
        Me.Panel_BM_plus_BulkMat.Controls.Add(Me.Label_BM_plus_BM)
        Me.Panel_BM_plus_BulkMat.Location = New System.Drawing.Point(862, 371)
        Me.Panel_BM_plus_BulkMat.Name = "Panel_BM_plus_BulkMat"
        Me.Panel_BM_plus_BulkMat.Size = New System.Drawing.Size(419, 200)
        Me.Panel_BM_plus_BulkMat.TabIndex = 16
        '
        'Panel_BM_Rho
        '
        Me.Panel_BM_Rho.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Rho.Controls.Add(Me.Button_Equate_Rho_x_bar)
        Me.Panel_BM_Rho.Controls.Add(Me.Button_Equate_Rho_max)
        Me.Panel_BM_Rho.Controls.Add(Me.Button_Equate_Rho_min)
        Me.Panel_BM_Rho.Controls.Add(Me.Label_Unit_BM_Rho)
        Me.Panel_BM_Rho.Controls.Add(Me.TextBox_BM_Rho)
        Me.Panel_BM_Rho.Controls.Add(Me.Label_BM_Rho)
        Me.Panel_BM_Rho.Location = New System.Drawing.Point(10, 76)
        Me.Panel_BM_Rho.Name = "Panel_BM_Rho"
        Me.Panel_BM_Rho.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Rho.TabIndex = 36
        '
        'Button_Equate_Rho_x_bar
        '
        Me.Button_Equate_Rho_x_bar.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_Rho_x_bar.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_Rho_x_bar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_Rho_x_bar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_Rho_x_bar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_Rho_x_bar.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_Rho_x_bar.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_Rho_x_bar.Image = My.Resources.Resources.equate_x_16
        Me.Button_Equate_Rho_x_bar.Location = New System.Drawing.Point(42, 0)
        Me.Button_Equate_Rho_x_bar.Name = "Button_Equate_Rho_x_bar"
        Me.Button_Equate_Rho_x_bar.Size = New System.Drawing.Size(19, 22)
        Me.Button_Equate_Rho_x_bar.TabIndex = 48
        Me.Button_Equate_Rho_x_bar.TabStop = False
        Me.Button_Equate_Rho_x_bar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_Rho_x_bar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_Rho_x_bar.UseVisualStyleBackColor = False
        '
        'Button_Equate_Rho_max
        '
        Me.Button_Equate_Rho_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_Rho_max.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_Rho_max.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_Rho_max.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_Rho_max.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_Rho_max.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_Rho_max.Image = My.Resources.Resources.equate_max_16
        Me.Button_Equate_Rho_max.Location = New System.Drawing.Point(21, 0)
        Me.Button_Equate_Rho_max.Name = "Button_Equate_Rho_max"
        Me.Button_Equate_Rho_max.Size = New System.Drawing.Size(19, 22)
        Me.Button_Equate_Rho_max.TabIndex = 47
        Me.Button_Equate_Rho_max.TabStop = False
        Me.Button_Equate_Rho_max.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_Rho_max.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_Rho_max.UseVisualStyleBackColor = False
        '
        'Button_Equate_Rho_min
        '
        Me.Button_Equate_Rho_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_Rho_min.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_Rho_min.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_Rho_min.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_Rho_min.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_Rho_min.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_Rho_min.Image = My.Resources.Resources.equate_min_16
        Me.Button_Equate_Rho_min.Location = New System.Drawing.Point(0, 0)
        Me.Button_Equate_Rho_min.Name = "Button_Equate_Rho_min"
        Me.Button_Equate_Rho_min.Size = New System.Drawing.Size(19, 22)
        Me.Button_Equate_Rho_min.TabIndex = 46
        Me.Button_Equate_Rho_min.TabStop = False
        Me.Button_Equate_Rho_min.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_Rho_min.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_Rho_min.UseVisualStyleBackColor = False
        '
        'Label_Unit_BM_Rho
        '
        Me.Label_Unit_BM_Rho.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Rho.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Rho.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Rho.Name = "Label_Unit_BM_Rho"
        Me.Label_Unit_BM_Rho.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Rho.TabIndex = 2
        Me.Label_Unit_BM_Rho.Text = "kg/m³"
        Me.Label_Unit_BM_Rho.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Rho
        '
        Me.TextBox_BM_Rho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Rho.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Rho.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Rho.MaxLength = 255
        Me.TextBox_BM_Rho.Name = "TextBox_BM_Rho"
        Me.TextBox_BM_Rho.ShortcutsEnabled = False
        Me.TextBox_BM_Rho.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Rho.TabIndex = 4
        Me.TextBox_BM_Rho.Text = "0"
        Me.TextBox_BM_Rho.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Rho
        '
        Me.Label_BM_Rho.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Rho.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Rho.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Rho.Name = "Label_BM_Rho"
        Me.Label_BM_Rho.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Rho.TabIndex = 0
        Me.Label_BM_Rho.Text = "_gewählte Schüttdichte - ρ:"
        Me.Label_BM_Rho.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_CargoDim_max
        '
        Me.Panel_BM_CargoDim_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_CargoDim_max.Controls.Add(Me.Button_Info_BM_lk)
        Me.Panel_BM_CargoDim_max.Controls.Add(Me.Label_Unit_BM_CargoDim_max)
        Me.Panel_BM_CargoDim_max.Controls.Add(Me.TextBox_BM_CargoDim_max)
        Me.Panel_BM_CargoDim_max.Controls.Add(Me.Label_BM_CargoDim_max)
        Me.Panel_BM_CargoDim_max.Location = New System.Drawing.Point(10, 145)
        Me.Panel_BM_CargoDim_max.Name = "Panel_BM_CargoDim_max"
        Me.Panel_BM_CargoDim_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_CargoDim_max.TabIndex = 35
        '
        'Button_Info_BM_lk
        '
        Me.Button_Info_BM_lk.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Info_BM_lk.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Info_BM_lk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Info_BM_lk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Info_BM_lk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Info_BM_lk.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info_BM_lk.ForeColor = System.Drawing.Color.Black
        Me.Button_Info_BM_lk.Image = My.Resources.Resources.info_16
        Me.Button_Info_BM_lk.Location = New System.Drawing.Point(381, 0)
        Me.Button_Info_BM_lk.Name = "Button_Info_BM_lk"
        Me.Button_Info_BM_lk.Size = New System.Drawing.Size(19, 22)
        Me.Button_Info_BM_lk.TabIndex = 45
        Me.Button_Info_BM_lk.TabStop = False
        Me.Button_Info_BM_lk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Info_BM_lk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Info_BM_lk.UseVisualStyleBackColor = False
        '
        'Label_Unit_BM_CargoDim_max
        '
        Me.Label_Unit_BM_CargoDim_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_CargoDim_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_CargoDim_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_CargoDim_max.Name = "Label_Unit_BM_CargoDim_max"
        Me.Label_Unit_BM_CargoDim_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_CargoDim_max.TabIndex = 2
        Me.Label_Unit_BM_CargoDim_max.Text = "mm"
        Me.Label_Unit_BM_CargoDim_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_CargoDim_max
        '
        Me.TextBox_BM_CargoDim_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_CargoDim_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_CargoDim_max.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_CargoDim_max.MaxLength = 255
        Me.TextBox_BM_CargoDim_max.Name = "TextBox_BM_CargoDim_max"
        Me.TextBox_BM_CargoDim_max.ShortcutsEnabled = False
        Me.TextBox_BM_CargoDim_max.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_CargoDim_max.TabIndex = 4
        Me.TextBox_BM_CargoDim_max.Text = "0"
        Me.TextBox_BM_CargoDim_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_CargoDim_max
        '
        Me.Label_BM_CargoDim_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_CargoDim_max.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_CargoDim_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_CargoDim_max.Name = "Label_BM_CargoDim_max"
        Me.Label_BM_CargoDim_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_CargoDim_max.TabIndex = 0
        Me.Label_BM_CargoDim_max.Text = "_max. Kantenlänge von Schütttgut-Stücken - lk:"
        Me.Label_BM_CargoDim_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Delta_max
        '
        Me.Panel_Delta_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Delta_max.Controls.Add(Me.Label_Result_Delta_max)
        Me.Panel_Delta_max.Controls.Add(Me.Label_Unit_Delta_max)
        Me.Panel_Delta_max.Controls.Add(Me.Label_Delta_max)
        Me.Panel_Delta_max.Location = New System.Drawing.Point(10, 168)
        Me.Panel_Delta_max.Name = "Panel_Delta_max"
        Me.Panel_Delta_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Delta_max.TabIndex = 34
        '
        'Label_Result_Delta_max
        '
        Me.Label_Result_Delta_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Delta_max.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Delta_max.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Delta_max.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Delta_max.Name = "Label_Result_Delta_max"
        Me.Label_Result_Delta_max.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Delta_max.TabIndex = 4
        Me.Label_Result_Delta_max.Text = "0"
        Me.Label_Result_Delta_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Delta_max
        '
        Me.Label_Unit_Delta_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Delta_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Delta_max.Name = "Label_Unit_Delta_max"
        Me.Label_Unit_Delta_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Delta_max.TabIndex = 2
        Me.Label_Unit_Delta_max.Text = "°"
        Me.Label_Unit_Delta_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Panel_BM_Height_mid
        '
        Me.Panel_BM_Height_mid.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Height_mid.Controls.Add(Me.Label_Unit_BM_Height_mid)
        Me.Panel_BM_Height_mid.Controls.Add(Me.TextBox_BM_Height_mid)
        Me.Panel_BM_Height_mid.Controls.Add(Me.Label_BM_Height_mid)
        Me.Panel_BM_Height_mid.Location = New System.Drawing.Point(10, 99)
        Me.Panel_BM_Height_mid.Name = "Panel_BM_Height_mid"
        Me.Panel_BM_Height_mid.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Height_mid.TabIndex = 30
        '
        'Label_Unit_BM_Height_mid
        '
        Me.Label_Unit_BM_Height_mid.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Height_mid.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Height_mid.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Height_mid.Name = "Label_Unit_BM_Height_mid"
        Me.Label_Unit_BM_Height_mid.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Height_mid.TabIndex = 2
        Me.Label_Unit_BM_Height_mid.Text = "mm"
        Me.Label_Unit_BM_Height_mid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Height_mid
        '
        Me.TextBox_BM_Height_mid.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Height_mid.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Height_mid.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Height_mid.MaxLength = 255
        Me.TextBox_BM_Height_mid.Name = "TextBox_BM_Height_mid"
        Me.TextBox_BM_Height_mid.ShortcutsEnabled = False
        Me.TextBox_BM_Height_mid.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Height_mid.TabIndex = 4
        Me.TextBox_BM_Height_mid.Text = "0"
        Me.TextBox_BM_Height_mid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Height_mid
        '
        Me.Label_BM_Height_mid.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Height_mid.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Height_mid.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Height_mid.Name = "Label_BM_Height_mid"
        Me.Label_BM_Height_mid.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Height_mid.TabIndex = 0
        Me.Label_BM_Height_mid.Text = "_geplante Schütthöhe in Bandmitte - hm:"
        Me.Label_BM_Height_mid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_Beta
        '
        Me.Panel_BM_Beta.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Beta.Controls.Add(Me.Label_Unit_BM_Beta)
        Me.Panel_BM_Beta.Controls.Add(Me.TextBox_BM_Beta)
        Me.Panel_BM_Beta.Controls.Add(Me.Label_BM_Beta)
        Me.Panel_BM_Beta.Location = New System.Drawing.Point(10, 122)
        Me.Panel_BM_Beta.Name = "Panel_BM_Beta"
        Me.Panel_BM_Beta.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Beta.TabIndex = 29
        '
        'Label_Unit_BM_Beta
        '
        Me.Label_Unit_BM_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Beta.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Beta.Name = "Label_Unit_BM_Beta"
        Me.Label_Unit_BM_Beta.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Beta.TabIndex = 2
        Me.Label_Unit_BM_Beta.Text = "°"
        Me.Label_Unit_BM_Beta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Beta
        '
        Me.TextBox_BM_Beta.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Beta.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Beta.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Beta.MaxLength = 255
        Me.TextBox_BM_Beta.Name = "TextBox_BM_Beta"
        Me.TextBox_BM_Beta.ShortcutsEnabled = False
        Me.TextBox_BM_Beta.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Beta.TabIndex = 4
        Me.TextBox_BM_Beta.Text = "0"
        Me.TextBox_BM_Beta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Beta
        '
        Me.Label_BM_Beta.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Beta.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Beta.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Beta.Name = "Label_BM_Beta"
        Me.Label_BM_Beta.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Beta.TabIndex = 0
        Me.Label_BM_Beta.Text = "_mittlerer Böschungswinkel (Schüttwinkel) - β:"
        Me.Label_BM_Beta.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_Rho_max
        '
        Me.Panel_BM_Rho_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Rho_max.Controls.Add(Me.Label_BM_Rho_max_Result)
        Me.Panel_BM_Rho_max.Controls.Add(Me.Label_Unit_BM_Rho_max)
        Me.Panel_BM_Rho_max.Controls.Add(Me.TextBox_BM_Rho_max)
        Me.Panel_BM_Rho_max.Controls.Add(Me.Label_BM_Rho_max)
        Me.Panel_BM_Rho_max.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BM_Rho_max.Name = "Panel_BM_Rho_max"
        Me.Panel_BM_Rho_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Rho_max.TabIndex = 28
        '
        'Label_BM_Rho_max_Result
        '
        Me.Label_BM_Rho_max_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Rho_max_Result.ForeColor = System.Drawing.Color.Black
    End Sub

End Class
