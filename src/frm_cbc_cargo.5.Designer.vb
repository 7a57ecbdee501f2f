Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label_BM_Rho_max_Result
        '
        Me.Label_BM_Rho_max_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Rho_max_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Rho_max_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Rho_max_Result.Name = "Label_BM_Rho_max_Result"
        Me.Label_BM_Rho_max_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Rho_max_Result.TabIndex = 5
        Me.Label_BM_Rho_max_Result.Text = "0"
        Me.Label_BM_Rho_max_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_Rho_max
        '
        Me.Label_Unit_BM_Rho_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Rho_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Rho_max.Name = "Label_Unit_BM_Rho_max"
        Me.Label_Unit_BM_Rho_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Rho_max.TabIndex = 2
        Me.Label_Unit_BM_Rho_max.Text = "kg/m³"
        Me.Label_Unit_BM_Rho_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Rho_max
        '
        Me.TextBox_BM_Rho_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Rho_max.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Rho_max.MaxLength = 255
        Me.TextBox_BM_Rho_max.Name = "TextBox_BM_Rho_max"
        Me.TextBox_BM_Rho_max.ShortcutsEnabled = False
        Me.TextBox_BM_Rho_max.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Rho_max.TabIndex = 4
        Me.TextBox_BM_Rho_max.Text = "0"
        Me.TextBox_BM_Rho_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Rho_max
        '
        Me.Label_BM_Rho_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Rho_max.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Rho_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Rho_max.Name = "Label_BM_Rho_max"
        Me.Label_BM_Rho_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Rho_max.TabIndex = 0
        Me.Label_BM_Rho_max.Text = "_max. Schüttdichte - ρ max:"
        Me.Label_BM_Rho_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_Rho_min
        '
        Me.Panel_BM_Rho_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Rho_min.Controls.Add(Me.Label_BM_Rho_min_Result)
        Me.Panel_BM_Rho_min.Controls.Add(Me.Label_Unit_BM_Rho_min)
        Me.Panel_BM_Rho_min.Controls.Add(Me.TextBox_BM_Rho_min)
        Me.Panel_BM_Rho_min.Controls.Add(Me.Label_BM_Rho_min)
        Me.Panel_BM_Rho_min.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BM_Rho_min.Name = "Panel_BM_Rho_min"
        Me.Panel_BM_Rho_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Rho_min.TabIndex = 27
        '
        'Label_BM_Rho_min_Result
        '
        Me.Label_BM_Rho_min_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Rho_min_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Rho_min_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Rho_min_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Rho_min_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Rho_min_Result.Name = "Label_BM_Rho_min_Result"
        Me.Label_BM_Rho_min_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Rho_min_Result.TabIndex = 5
        Me.Label_BM_Rho_min_Result.Text = "0"
        Me.Label_BM_Rho_min_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_Rho_min
        '
        Me.Label_Unit_BM_Rho_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Rho_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Rho_min.Name = "Label_Unit_BM_Rho_min"
        Me.Label_Unit_BM_Rho_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Rho_min.TabIndex = 2
        Me.Label_Unit_BM_Rho_min.Text = "kg/m³"
        Me.Label_Unit_BM_Rho_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Rho_min
        '
        Me.TextBox_BM_Rho_min.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Rho_min.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Rho_min.MaxLength = 255
        Me.TextBox_BM_Rho_min.Name = "TextBox_BM_Rho_min"
        Me.TextBox_BM_Rho_min.ShortcutsEnabled = False
        Me.TextBox_BM_Rho_min.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Rho_min.TabIndex = 4
        Me.TextBox_BM_Rho_min.Text = "0"
        Me.TextBox_BM_Rho_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Rho_min
        '
        Me.Label_BM_Rho_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Rho_min.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Rho_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Rho_min.Name = "Label_BM_Rho_min"
        Me.Label_BM_Rho_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Rho_min.TabIndex = 0
        Me.Label_BM_Rho_min.Text = "_min. Schüttdichte - ρ min:"
        Me.Label_BM_Rho_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_BM_plus_BM
        '
        Me.Label_BM_plus_BM.AutoSize = True
        Me.Label_BM_plus_BM.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BM_plus_BM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BM_plus_BM.Location = New System.Drawing.Point(6, 6)
        Me.Label_BM_plus_BM.Name = "Label_BM_plus_BM"
        Me.Label_BM_plus_BM.Size = New System.Drawing.Size(181, 19)
        Me.Label_BM_plus_BM.TabIndex = 26
        Me.Label_BM_plus_BM.Text = "_Angaben zum Schüttgut"
        '
        'Panel_BM_plus_Info
        '
        Me.Panel_BM_plus_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BM_plus_Info.Controls.Add(Me.Label_BM_plus_Info)
        Me.Panel_BM_plus_Info.Controls.Add(Me.PictureBox2)
        Me.Panel_BM_plus_Info.Location = New System.Drawing.Point(1283, 295)
        Me.Panel_BM_plus_Info.Name = "Panel_BM_plus_Info"
        Me.Panel_BM_plus_Info.Size = New System.Drawing.Size(419, 422)
        Me.Panel_BM_plus_Info.TabIndex = 17
        '
        'Label_BM_plus_Info
        '
        Me.Label_BM_plus_Info.AutoSize = True
        Me.Label_BM_plus_Info.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BM_plus_Info.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BM_plus_Info.Location = New System.Drawing.Point(5, 6)
        Me.Label_BM_plus_Info.Name = "Label_BM_plus_Info"
        Me.Label_BM_plus_Info.Size = New System.Drawing.Size(90, 19)
        Me.Label_BM_plus_Info.TabIndex = 50
        Me.Label_BM_plus_Info.Text = "_Info-Grafik"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(9, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(400, 382)
        Me.PictureBox2.TabIndex = 49
        Me.PictureBox2.TabStop = False
        '
        'Panel_BM_plus_Results
        '
        Me.Panel_BM_plus_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_b_SideWalls)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_b_used)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_h_total)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_bmin)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_v)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_hs_min)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_f)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_VL)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_mL)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_Aq_Faktor)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Panel_BM_Aq)
        Me.Panel_BM_plus_Results.Controls.Add(Me.Label_BM_plus_Results)
        Me.Panel_BM_plus_Results.Location = New System.Drawing.Point(862, 719)
        Me.Panel_BM_plus_Results.Name = "Panel_BM_plus_Results"
        Me.Panel_BM_plus_Results.Size = New System.Drawing.Size(840, 206)
        Me.Panel_BM_plus_Results.TabIndex = 18
        '
        'Panel_BM_b_SideWalls
        '
        Me.Panel_BM_b_SideWalls.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_b_SideWalls.Controls.Add(Me.Label_BM_Result_b_SideWalls)
        Me.Panel_BM_b_SideWalls.Controls.Add(Me.Label_Unit_BM_b_SideWalls)
        Me.Panel_BM_b_SideWalls.Controls.Add(Me.Label_BM_b_SideWalls)
        Me.Panel_BM_b_SideWalls.Location = New System.Drawing.Point(430, 122)
        Me.Panel_BM_b_SideWalls.Name = "Panel_BM_b_SideWalls"
        Me.Panel_BM_b_SideWalls.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_b_SideWalls.TabIndex = 63
        '
        'Label_BM_Result_b_SideWalls
        '
        Me.Label_BM_Result_b_SideWalls.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_b_SideWalls.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_b_SideWalls.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_b_SideWalls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_b_SideWalls.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_b_SideWalls.Name = "Label_BM_Result_b_SideWalls"
        Me.Label_BM_Result_b_SideWalls.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_b_SideWalls.TabIndex = 3
        Me.Label_BM_Result_b_SideWalls.Text = "0"
        Me.Label_BM_Result_b_SideWalls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_b_SideWalls
        '
        Me.Label_Unit_BM_b_SideWalls.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_b_SideWalls.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_b_SideWalls.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_b_SideWalls.Name = "Label_Unit_BM_b_SideWalls"
        Me.Label_Unit_BM_b_SideWalls.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_b_SideWalls.TabIndex = 2
        Me.Label_Unit_BM_b_SideWalls.Text = "mm"
        Me.Label_Unit_BM_b_SideWalls.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_b_SideWalls
        '
        Me.Label_BM_b_SideWalls.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_b_SideWalls.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_b_SideWalls.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_b_SideWalls.Name = "Label_BM_b_SideWalls"
        Me.Label_BM_b_SideWalls.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_b_SideWalls.TabIndex = 0
        Me.Label_BM_b_SideWalls.Text = "_l. Breite der Seitenwände an der Oberkante - bs:"
        Me.Label_BM_b_SideWalls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_b_used
        '
        Me.Panel_BM_b_used.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_b_used.Controls.Add(Me.Label_BM_Result_b_used)
        Me.Panel_BM_b_used.Controls.Add(Me.Label_Unit_BM_b_used)
        Me.Panel_BM_b_used.Controls.Add(Me.Label_BM_b_used)
        Me.Panel_BM_b_used.Location = New System.Drawing.Point(430, 53)
        Me.Panel_BM_b_used.Name = "Panel_BM_b_used"
        Me.Panel_BM_b_used.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_b_used.TabIndex = 62
        '
        'Label_BM_Result_b_used
        '
        Me.Label_BM_Result_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_b_used.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_b_used.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_b_used.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_b_used.Name = "Label_BM_Result_b_used"
        Me.Label_BM_Result_b_used.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_b_used.TabIndex = 3
        Me.Label_BM_Result_b_used.Text = "0"
        Me.Label_BM_Result_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_b_used
        '
        Me.Label_Unit_BM_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_b_used.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_b_used.Name = "Label_Unit_BM_b_used"
        Me.Label_Unit_BM_b_used.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_b_used.TabIndex = 2
        Me.Label_Unit_BM_b_used.Text = "mm"
        Me.Label_Unit_BM_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_b_used
        '
        Me.Label_BM_b_used.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_b_used.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_b_used.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_b_used.Name = "Label_BM_b_used"
        Me.Label_BM_b_used.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_b_used.TabIndex = 0
        Me.Label_BM_b_used.Text = "_theoret. belegte Transportgurt-Breite - bu:"
        Me.Label_BM_b_used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_h_total
        '
        Me.Panel_BM_h_total.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_h_total.Controls.Add(Me.Label_BM_Result_h_total)
        Me.Panel_BM_h_total.Controls.Add(Me.Label_Unit_BM_h_total)
        Me.Panel_BM_h_total.Controls.Add(Me.Label_BM_h_total)
        Me.Panel_BM_h_total.Location = New System.Drawing.Point(430, 76)
        Me.Panel_BM_h_total.Name = "Panel_BM_h_total"
        Me.Panel_BM_h_total.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_h_total.TabIndex = 61
        '
        'Label_BM_Result_h_total
        '
        Me.Label_BM_Result_h_total.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_h_total.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_h_total.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_h_total.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_h_total.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_h_total.Name = "Label_BM_Result_h_total"
        Me.Label_BM_Result_h_total.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_h_total.TabIndex = 3
        Me.Label_BM_Result_h_total.Text = "0"
        Me.Label_BM_Result_h_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_h_total
        '
        Me.Label_Unit_BM_h_total.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_h_total.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_h_total.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_h_total.Name = "Label_Unit_BM_h_total"
        Me.Label_Unit_BM_h_total.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_h_total.TabIndex = 2
        Me.Label_Unit_BM_h_total.Text = "mm"
        Me.Label_Unit_BM_h_total.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_h_total
        '
        Me.Label_BM_h_total.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_h_total.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_h_total.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_h_total.Name = "Label_BM_h_total"
        Me.Label_BM_h_total.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_h_total.TabIndex = 0
        Me.Label_BM_h_total.Text = "_resultierende Gesamthöhe - ht:"
        Me.Label_BM_h_total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_bmin
        '
        Me.Panel_BM_bmin.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_bmin.Controls.Add(Me.Label_BM_Result_bmin)
        Me.Panel_BM_bmin.Controls.Add(Me.Label_Unit_BM_bmin)
        Me.Panel_BM_bmin.Controls.Add(Me.Label_BM_bmin)
        Me.Panel_BM_bmin.Location = New System.Drawing.Point(430, 151)
        Me.Panel_BM_bmin.Name = "Panel_BM_bmin"
        Me.Panel_BM_bmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_bmin.TabIndex = 60
        '
        'Label_BM_Result_bmin
        '
        Me.Label_BM_Result_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_bmin.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_bmin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_bmin.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_bmin.Name = "Label_BM_Result_bmin"
        Me.Label_BM_Result_bmin.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_bmin.TabIndex = 3
        Me.Label_BM_Result_bmin.Text = "0"
        Me.Label_BM_Result_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_bmin
        '
        Me.Label_Unit_BM_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_bmin.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_bmin.Name = "Label_Unit_BM_bmin"
        Me.Label_Unit_BM_bmin.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_bmin.TabIndex = 2
        Me.Label_Unit_BM_bmin.Text = "mm"
        Me.Label_Unit_BM_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_bmin
        '
        Me.Label_BM_bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_bmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_bmin.Name = "Label_BM_bmin"
        Me.Label_BM_bmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_bmin.TabIndex = 0
        Me.Label_BM_bmin.Text = "_empfohlene Transportgurt-Mindestbreite - b min:"
        Me.Label_BM_bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_v
        '
        Me.Panel_BM_v.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_v.Controls.Add(Me.Label_BM_Result_v)
        Me.Panel_BM_v.Controls.Add(Me.Label_Unit_BM_v)
        Me.Panel_BM_v.Controls.Add(Me.Label_BM_v)
        Me.Panel_BM_v.Location = New System.Drawing.Point(430, 174)
        Me.Panel_BM_v.Name = "Panel_BM_v"
        Me.Panel_BM_v.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_v.TabIndex = 59
        '
        'Label_BM_Result_v
        '
        Me.Label_BM_Result_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_v.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_v.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_v.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_v.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_v.Name = "Label_BM_Result_v"
        Me.Label_BM_Result_v.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_v.TabIndex = 3
        Me.Label_BM_Result_v.Text = "0"
        Me.Label_BM_Result_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_v
        '
        Me.Label_Unit_BM_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_v.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_v.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_v.Name = "Label_Unit_BM_v"
        Me.Label_Unit_BM_v.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_v.TabIndex = 2
        Me.Label_Unit_BM_v.Text = "m/s"
        Me.Label_Unit_BM_v.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_v
        '
        Me.Label_BM_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_v.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_v.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_v.Name = "Label_BM_v"
        Me.Label_BM_v.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_v.TabIndex = 0
        Me.Label_BM_v.Text = "_minimal erforderliche Fördergeschwindigkeit - v min:"
        Me.Label_BM_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_hs_min
        '
        Me.Panel_BM_hs_min.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_hs_min.Controls.Add(Me.Label_BM_Result_hs_min)
        Me.Panel_BM_hs_min.Controls.Add(Me.Label_Unit_BM_hs_min)
        Me.Panel_BM_hs_min.Controls.Add(Me.Label_BM_hs_min)
        Me.Panel_BM_hs_min.Location = New System.Drawing.Point(430, 99)
        Me.Panel_BM_hs_min.Name = "Panel_BM_hs_min"
        Me.Panel_BM_hs_min.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_hs_min.TabIndex = 58
        '
        'Label_BM_Result_hs_min
        '
        Me.Label_BM_Result_hs_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_hs_min.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_hs_min.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_hs_min.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_hs_min.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_hs_min.Name = "Label_BM_Result_hs_min"
        Me.Label_BM_Result_hs_min.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_hs_min.TabIndex = 3
        Me.Label_BM_Result_hs_min.Text = "0"
        Me.Label_BM_Result_hs_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_hs_min
        '
        Me.Label_Unit_BM_hs_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_hs_min.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_hs_min.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_hs_min.Name = "Label_Unit_BM_hs_min"
        Me.Label_Unit_BM_hs_min.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_hs_min.TabIndex = 2
        Me.Label_Unit_BM_hs_min.Text = "mm"
        Me.Label_Unit_BM_hs_min.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_hs_min
        '
        Me.Label_BM_hs_min.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_hs_min.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_hs_min.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_hs_min.Name = "Label_BM_hs_min"
        Me.Label_BM_hs_min.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_hs_min.TabIndex = 0
        Me.Label_BM_hs_min.Text = "_Mindesthöhe der Seitenbegrenzung - hs min:"
        Me.Label_BM_hs_min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_f
        '
        Me.Panel_BM_f.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_f.Controls.Add(Me.Label_BM_Result_f)
        Me.Panel_BM_f.Controls.Add(Me.Label_Unit_BM_f)
        Me.Panel_BM_f.Controls.Add(Me.Label_BM_f)
        Me.Panel_BM_f.Location = New System.Drawing.Point(430, 30)
        Me.Panel_BM_f.Name = "Panel_BM_f"
        Me.Panel_BM_f.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_f.TabIndex = 57
        '
        'Label_BM_Result_f
        '
        Me.Label_BM_Result_f.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_f.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_f.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_f.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_f.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_f.Name = "Label_BM_Result_f"
        Me.Label_BM_Result_f.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_f.TabIndex = 3
        Me.Label_BM_Result_f.Text = "0"
        Me.Label_BM_Result_f.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_f
        '
        Me.Label_Unit_BM_f.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_f.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_f.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_f.Name = "Label_Unit_BM_f"
        Me.Label_Unit_BM_f.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_f.TabIndex = 2
        Me.Label_Unit_BM_f.Text = "mm"
        Me.Label_Unit_BM_f.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_f
        '
        Me.Label_BM_f.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_f.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_f.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_f.Name = "Label_BM_f"
        Me.Label_BM_f.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_f.TabIndex = 0
        Me.Label_BM_f.Text = "_resultierende Fliesbreite des Schüttgutes - f:"
        Me.Label_BM_f.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_VL
        '
        Me.Panel_BM_VL.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_VL.Controls.Add(Me.Label_BM_Result_VL)
        Me.Panel_BM_VL.Controls.Add(Me.Label_Unit_BM_VL)
        Me.Panel_BM_VL.Controls.Add(Me.Label_BM_VL)
        Me.Panel_BM_VL.Location = New System.Drawing.Point(10, 99)
        Me.Panel_BM_VL.Name = "Panel_BM_VL"
        Me.Panel_BM_VL.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_VL.TabIndex = 56
        '
        'Label_BM_Result_VL
        '
        Me.Label_BM_Result_VL.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_VL.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_VL.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_VL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_VL.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_VL.Name = "Label_BM_Result_VL"
        Me.Label_BM_Result_VL.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_VL.TabIndex = 3
        Me.Label_BM_Result_VL.Text = "0"
        Me.Label_BM_Result_VL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_VL
        '
        Me.Label_Unit_BM_VL.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_VL.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_VL.Location = New System.Drawing.Point(350, 1)
        Me.Label_Unit_BM_VL.Name = "Label_Unit_BM_VL"
        Me.Label_Unit_BM_VL.Size = New System.Drawing.Size(45, 20)
        Me.Label_Unit_BM_VL.TabIndex = 2
        Me.Label_Unit_BM_VL.Text = "m³/m"
        Me.Label_Unit_BM_VL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_VL
        '
        Me.Label_BM_VL.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_VL.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_VL.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_VL.Name = "Label_BM_VL"
        Me.Label_BM_VL.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_VL.TabIndex = 0
        Me.Label_BM_VL.Text = "_mittlere längenbez. Volumen des Fördergutes - V':"
        Me.Label_BM_VL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_mL
        '
        Me.Panel_BM_mL.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_mL.Controls.Add(Me.Label_BM_Result_mL)
        Me.Panel_BM_mL.Controls.Add(Me.Label_Unit_BM_mL)
        Me.Panel_BM_mL.Controls.Add(Me.Label_BM_mL)
        Me.Panel_BM_mL.Location = New System.Drawing.Point(10, 76)
        Me.Panel_BM_mL.Name = "Panel_BM_mL"
        Me.Panel_BM_mL.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_mL.TabIndex = 55
        '
        'Label_BM_Result_mL
        '
        Me.Label_BM_Result_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_mL.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_mL.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_mL.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_mL.Name = "Label_BM_Result_mL"
        Me.Label_BM_Result_mL.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_mL.TabIndex = 3
        Me.Label_BM_Result_mL.Text = "0"
        Me.Label_BM_Result_mL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_mL
        '
        Me.Label_Unit_BM_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_mL.Location = New System.Drawing.Point(350, 1)
        Me.Label_Unit_BM_mL.Name = "Label_Unit_BM_mL"
        Me.Label_Unit_BM_mL.Size = New System.Drawing.Size(45, 20)
        Me.Label_Unit_BM_mL.TabIndex = 2
        Me.Label_Unit_BM_mL.Text = "kg/m"
        Me.Label_Unit_BM_mL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_mL
        '
        Me.Label_BM_mL.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_mL.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_mL.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_mL.Name = "Label_BM_mL"
        Me.Label_BM_mL.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_mL.TabIndex = 0
        Me.Label_BM_mL.Text = "_mittlere längenbez. Masse des Fördergutes - m':"
        Me.Label_BM_mL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_Aq_Faktor
        '
        Me.Panel_BM_Aq_Faktor.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Aq_Faktor.Controls.Add(Me.Label_BM_Result_Aq_Faktor)
        Me.Panel_BM_Aq_Faktor.Controls.Add(Me.Label_BM_Aq_Faktor)
        Me.Panel_BM_Aq_Faktor.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BM_Aq_Faktor.Name = "Panel_BM_Aq_Faktor"
        Me.Panel_BM_Aq_Faktor.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Aq_Faktor.TabIndex = 54
        '
        'Label_BM_Result_Aq_Faktor
        '
        Me.Label_BM_Result_Aq_Faktor.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_Aq_Faktor.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_Aq_Faktor.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_Aq_Faktor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_Aq_Faktor.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_Aq_Faktor.Name = "Label_BM_Result_Aq_Faktor"
        Me.Label_BM_Result_Aq_Faktor.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_Aq_Faktor.TabIndex = 3
        Me.Label_BM_Result_Aq_Faktor.Text = "0"
        Me.Label_BM_Result_Aq_Faktor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_BM_Aq_Faktor
        '
        Me.Label_BM_Aq_Faktor.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Aq_Faktor.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Aq_Faktor.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Aq_Faktor.Name = "Label_BM_Aq_Faktor"
        Me.Label_BM_Aq_Faktor.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Aq_Faktor.TabIndex = 0
        Me.Label_BM_Aq_Faktor.Text = "_neigungsbed. Querschnitts-Abminderungsfaktor - φ:"
        Me.Label_BM_Aq_Faktor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_Aq
        '
        Me.Panel_BM_Aq.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Aq.Controls.Add(Me.Button_Combo_Unit_Aq)
        Me.Panel_BM_Aq.Controls.Add(Me.Label_BM_Result_Aq)
        Me.Panel_BM_Aq.Controls.Add(Me.Label_Unit_BM_Aq)
        Me.Panel_BM_Aq.Controls.Add(Me.Label_BM_Aq)
        Me.Panel_BM_Aq.Controls.Add(Me.ComboBox_Unit_Aq)
        Me.Panel_BM_Aq.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BM_Aq.Name = "Panel_BM_Aq"
        Me.Panel_BM_Aq.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Aq.TabIndex = 53
        '
        'Button_Combo_Unit_Aq
        '
        Me.Button_Combo_Unit_Aq.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Combo_Unit_Aq.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Combo_Unit_Aq.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_Aq.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Combo_Unit_Aq.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Combo_Unit_Aq.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Combo_Unit_Aq.ForeColor = System.Drawing.Color.White
        Me.Button_Combo_Unit_Aq.Image = My.Resources.Resources.combo_dropdown_16
        Me.Button_Combo_Unit_Aq.Location = New System.Drawing.Point(381, 0)
        Me.Button_Combo_Unit_Aq.Name = "Button_Combo_Unit_Aq"
        Me.Button_Combo_Unit_Aq.Size = New System.Drawing.Size(19, 22)
        Me.Button_Combo_Unit_Aq.TabIndex = 25
        Me.Button_Combo_Unit_Aq.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Combo_Unit_Aq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Combo_Unit_Aq.UseVisualStyleBackColor = False
        '
        'Label_BM_Result_Aq
        '
        Me.Label_BM_Result_Aq.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Result_Aq.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Result_Aq.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_BM_Result_Aq.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_BM_Result_Aq.Location = New System.Drawing.Point(258, 0)
        Me.Label_BM_Result_Aq.Name = "Label_BM_Result_Aq"
        Me.Label_BM_Result_Aq.Size = New System.Drawing.Size(90, 22)
        Me.Label_BM_Result_Aq.TabIndex = 3
        Me.Label_BM_Result_Aq.Text = "0"
        Me.Label_BM_Result_Aq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_BM_Aq
        '
        Me.Label_Unit_BM_Aq.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Aq.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Aq.Location = New System.Drawing.Point(348, 1)
        Me.Label_Unit_BM_Aq.Name = "Label_Unit_BM_Aq"
        Me.Label_Unit_BM_Aq.Size = New System.Drawing.Size(34, 20)
        Me.Label_Unit_BM_Aq.TabIndex = 2
        Me.Label_Unit_BM_Aq.Text = "mm²"
        Me.Label_Unit_BM_Aq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_BM_Aq
        '
        Me.Label_BM_Aq.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Aq.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Aq.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Aq.Name = "Label_BM_Aq"
        Me.Label_BM_Aq.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Aq.TabIndex = 0
        Me.Label_BM_Aq.Text = "_Theoret. Querschnittsfl. des Förderstromes - Aq:"
        Me.Label_BM_Aq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Unit_Aq
        '
        Me.ComboBox_Unit_Aq.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBox_Unit_Aq.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBox_Unit_Aq.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Unit_Aq.FormattingEnabled = True
        Me.ComboBox_Unit_Aq.Location = New System.Drawing.Point(347, 1)
        Me.ComboBox_Unit_Aq.Name = "ComboBox_Unit_Aq"
        Me.ComboBox_Unit_Aq.Size = New System.Drawing.Size(52, 21)
        Me.ComboBox_Unit_Aq.TabIndex = 26
        '
        'Label_BM_plus_Results
        '
        Me.Label_BM_plus_Results.AutoSize = True
        Me.Label_BM_plus_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BM_plus_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BM_plus_Results.Location = New System.Drawing.Point(6, 6)
        Me.Label_BM_plus_Results.Name = "Label_BM_plus_Results"
        Me.Label_BM_plus_Results.Size = New System.Drawing.Size(152, 19)
        Me.Label_BM_plus_Results.TabIndex = 52
        Me.Label_BM_plus_Results.Text = "_Zwischenergebnisse"
        '
        'Panel_Results
        '
        Me.Panel_Results.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Results.Controls.Add(Me.Panel_v)
        Me.Panel_Results.Controls.Add(Me.Label_Results)
        Me.Panel_Results.Location = New System.Drawing.Point(862, 287)
        Me.Panel_Results.Name = "Panel_Results"
        Me.Panel_Results.Size = New System.Drawing.Size(419, 62)
        Me.Panel_Results.TabIndex = 19
        '
        'Panel_v
        '
        Me.Panel_v.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_v.Controls.Add(Me.Label_Result_v)
        Me.Panel_v.Controls.Add(Me.Label_Unit_v)
        Me.Panel_v.Controls.Add(Me.Label_v)
        Me.Panel_v.Location = New System.Drawing.Point(9, 30)
        Me.Panel_v.Name = "Panel_v"
        Me.Panel_v.Size = New System.Drawing.Size(400, 22)
        Me.Panel_v.TabIndex = 59
        '
        'Label_Result_v
        '
        Me.Label_Result_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_v.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_v.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_v.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_v.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_v.Name = "Label_Result_v"
        Me.Label_Result_v.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_v.TabIndex = 3
        Me.Label_Result_v.Text = "0"
        Me.Label_Result_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_v
        '
        Me.Label_Unit_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_v.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_v.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_v.Name = "Label_Unit_v"
        Me.Label_Unit_v.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_v.TabIndex = 2
        Me.Label_Unit_v.Text = "m/s"
        Me.Label_Unit_v.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_v
        '
        Me.Label_v.BackColor = System.Drawing.Color.Transparent
        Me.Label_v.ForeColor = System.Drawing.Color.Black
        Me.Label_v.Location = New System.Drawing.Point(5, 2)
        Me.Label_v.Name = "Label_v"
        Me.Label_v.Size = New System.Drawing.Size(255, 18)
        Me.Label_v.TabIndex = 0
        Me.Label_v.Text = "_minimal erforderliche Fördergeschwindigkeit - v:"
        Me.Label_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Results
        '
        Me.Label_Results.AutoSize = True
        Me.Label_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Results.Location = New System.Drawing.Point(5, 6)
        Me.Label_Results.Name = "Label_Results"
        Me.Label_Results.Size = New System.Drawing.Size(138, 19)
        Me.Label_Results.TabIndex = 57
        Me.Label_Results.Text = "_Zwischenergebnis"
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 960)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(970, 43)
        Me.Panel_Buttonbar.TabIndex = 8
        '
        'Panel_Dec
        '
        Me.Panel_Dec.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Dec.Controls.Add(Me.lbl_Dec)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Minus)
        Me.Panel_Dec.Controls.Add(Me.btn_Dec_Plus)
        Me.Panel_Dec.Location = New System.Drawing.Point(11, 9)
        Me.Panel_Dec.Name = "Panel_Dec"
        Me.Panel_Dec.Size = New System.Drawing.Size(90, 28)
        Me.Panel_Dec.TabIndex = 45
        '
        'lbl_Dec
        '
        Me.lbl_Dec.BackColor = System.Drawing.Color.Gainsboro
        Me.lbl_Dec.ForeColor = System.Drawing.Color.Black
        Me.lbl_Dec.Image = My.Resources.Resources.deccounter_26
        Me.lbl_Dec.Location = New System.Drawing.Point(61, 1)
        Me.lbl_Dec.Name = "lbl_Dec"
        Me.lbl_Dec.Size = New System.Drawing.Size(26, 26)
        Me.lbl_Dec.TabIndex = 47
        Me.lbl_Dec.Text = "0"
        Me.lbl_Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Dec_Minus
        '
        Me.btn_Dec_Minus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Dec_Minus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Dec_Minus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Minus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Minus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Minus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dec_Minus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Minus.Image = My.Resources.Resources.decminus_24
        Me.btn_Dec_Minus.Location = New System.Drawing.Point(31, 1)
        Me.btn_Dec_Minus.Name = "btn_Dec_Minus"
        Me.btn_Dec_Minus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Minus.TabIndex = 46
        Me.btn_Dec_Minus.TabStop = False
        Me.btn_Dec_Minus.UseVisualStyleBackColor = False
        '
        'btn_Dec_Plus
        '
        Me.btn_Dec_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Dec_Plus.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Dec_Plus.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Dec_Plus.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Dec_Plus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Dec_Plus.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Dec_Plus.ForeColor = System.Drawing.Color.Black
        Me.btn_Dec_Plus.Image = My.Resources.Resources.decplus_24
        Me.btn_Dec_Plus.Location = New System.Drawing.Point(1, 1)
        Me.btn_Dec_Plus.Name = "btn_Dec_Plus"
        Me.btn_Dec_Plus.Size = New System.Drawing.Size(26, 26)
        Me.btn_Dec_Plus.TabIndex = 45
        Me.btn_Dec_Plus.TabStop = False
        Me.btn_Dec_Plus.UseVisualStyleBackColor = False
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
        Me.btn_Calc.Location = New System.Drawing.Point(104, 10)
        Me.btn_Calc.Name = "btn_Calc"
    End Sub

End Class
