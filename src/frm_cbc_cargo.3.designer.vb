Partial Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Verwenden Sie nicht den Code-Editor zum Bearbeiten.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Panel_GC_plus
        '
        Me.Panel_GC_plus.TabIndex = 10
        '
        'Panel_MultiLane
        '
        Me.Panel_MultiLane.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MultiLane.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_MultiLane.Controls.Add(Me.CheckBox_MultiLane)
        Me.Panel_MultiLane.Location = New System.Drawing.Point(10, 154)
        Me.Panel_MultiLane.Name = "Panel_MultiLane"
        Me.Panel_MultiLane.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MultiLane.TabIndex = 39
        '
        'CheckBox_MultiLane
        '
        Me.CheckBox_MultiLane.AutoSize = True
        Me.CheckBox_MultiLane.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_MultiLane.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_MultiLane.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_MultiLane.Name = "CheckBox_MultiLane"
        Me.CheckBox_MultiLane.Size = New System.Drawing.Size(217, 17)
        Me.CheckBox_MultiLane.TabIndex = 25
        Me.CheckBox_MultiLane.Text = "_mehrspurige Anordnung der Stückgüter"
        Me.CheckBox_MultiLane.UseVisualStyleBackColor = False
        '
        'Panel_GC_MultiLane_dy
        '
        Me.Panel_GC_MultiLane_dy.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_MultiLane_dy.Controls.Add(Me.PictureBox_Warning_dy)
        Me.Panel_GC_MultiLane_dy.Controls.Add(Me.Label_Unit_GC_dy)
        Me.Panel_GC_MultiLane_dy.Controls.Add(Me.TextBox_GC_dy)
        Me.Panel_GC_MultiLane_dy.Controls.Add(Me.Label_GC_dy)
        Me.Panel_GC_MultiLane_dy.Location = New System.Drawing.Point(10, 200)
        Me.Panel_GC_MultiLane_dy.Name = "Panel_GC_MultiLane_dy"
        Me.Panel_GC_MultiLane_dy.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_MultiLane_dy.TabIndex = 37
        '
        'PictureBox_Warning_dy
        '
        Me.PictureBox_Warning_dy.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_dy.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_dy.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_dy.Name = "PictureBox_Warning_dy"
        Me.PictureBox_Warning_dy.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_dy.TabIndex = 38
        Me.PictureBox_Warning_dy.TabStop = False
        '
        'Label_Unit_GC_dy
        '
        Me.Label_Unit_GC_dy.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_dy.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_dy.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_dy.Name = "Label_Unit_GC_dy"
        Me.Label_Unit_GC_dy.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_dy.TabIndex = 2
        Me.Label_Unit_GC_dy.Text = "mm"
        Me.Label_Unit_GC_dy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_dy
        '
        Me.TextBox_GC_dy.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_dy.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_dy.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_dy.MaxLength = 255
        Me.TextBox_GC_dy.Name = "TextBox_GC_dy"
        Me.TextBox_GC_dy.ShortcutsEnabled = False
        Me.TextBox_GC_dy.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_dy.TabIndex = 4
        Me.TextBox_GC_dy.Text = "0"
        Me.TextBox_GC_dy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_dy
        '
        Me.Label_GC_dy.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_dy.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_dy.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_dy.Name = "Label_GC_dy"
        Me.Label_GC_dy.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_dy.TabIndex = 0
        Me.Label_GC_dy.Text = "_Mittenabstand der Spuren - dy:"
        Me.Label_GC_dy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_MultiLane_ny
        '
        Me.Panel_GC_MultiLane_ny.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_MultiLane_ny.Controls.Add(Me.TextBox_GC_ny)
        Me.Panel_GC_MultiLane_ny.Controls.Add(Me.Label_GC_ny)
        Me.Panel_GC_MultiLane_ny.Location = New System.Drawing.Point(10, 177)
        Me.Panel_GC_MultiLane_ny.Name = "Panel_GC_MultiLane_ny"
        Me.Panel_GC_MultiLane_ny.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_MultiLane_ny.TabIndex = 36
        '
        'TextBox_GC_ny
        '
        Me.TextBox_GC_ny.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_ny.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_ny.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_ny.MaxLength = 255
        Me.TextBox_GC_ny.Name = "TextBox_GC_ny"
        Me.TextBox_GC_ny.ShortcutsEnabled = False
        Me.TextBox_GC_ny.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_ny.TabIndex = 4
        Me.TextBox_GC_ny.Text = "1"
        Me.TextBox_GC_ny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_ny
        '
        Me.Label_GC_ny.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_ny.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_ny.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_ny.Name = "Label_GC_ny"
        Me.Label_GC_ny.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_ny.TabIndex = 0
        Me.Label_GC_ny.Text = "_Anzahl der nebeneinander liegenden Spuren ny:"
        Me.Label_GC_ny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_dx
        '
        Me.Panel_GC_dx.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_dx.Controls.Add(Me.Label_Unit_GC_dx)
        Me.Panel_GC_dx.Controls.Add(Me.TextBox_GC_dx)
        Me.Panel_GC_dx.Controls.Add(Me.Label_GC_dx)
        Me.Panel_GC_dx.Location = New System.Drawing.Point(10, 122)
        Me.Panel_GC_dx.Name = "Panel_GC_dx"
        Me.Panel_GC_dx.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_dx.TabIndex = 16
        '
        'Label_Unit_GC_dx
        '
        Me.Label_Unit_GC_dx.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_dx.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_dx.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_dx.Name = "Label_Unit_GC_dx"
        Me.Label_Unit_GC_dx.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_dx.TabIndex = 2
        Me.Label_Unit_GC_dx.Text = "mm"
        Me.Label_Unit_GC_dx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_dx
        '
        Me.TextBox_GC_dx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_dx.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_dx.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_dx.MaxLength = 255
        Me.TextBox_GC_dx.Name = "TextBox_GC_dx"
        Me.TextBox_GC_dx.ShortcutsEnabled = False
        Me.TextBox_GC_dx.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_dx.TabIndex = 4
        Me.TextBox_GC_dx.Text = "0"
        Me.TextBox_GC_dx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_dx
        '
        Me.Label_GC_dx.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_dx.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_dx.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_dx.Name = "Label_GC_dx"
        Me.Label_GC_dx.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_dx.TabIndex = 0
        Me.Label_GC_dx.Text = "_Mittenabstand zwischen den Stückgütern - dx:"
        Me.Label_GC_dx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_gx
        '
        Me.Panel_GC_gx.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_gx.Controls.Add(Me.PictureBox_Warning_gx)
        Me.Panel_GC_gx.Controls.Add(Me.Label_Unit_GC_gx)
        Me.Panel_GC_gx.Controls.Add(Me.TextBox_GC_gx)
        Me.Panel_GC_gx.Controls.Add(Me.Label_GC_gx)
        Me.Panel_GC_gx.Location = New System.Drawing.Point(10, 99)
        Me.Panel_GC_gx.Name = "Panel_GC_gx"
        Me.Panel_GC_gx.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_gx.TabIndex = 15
        '
        'PictureBox_Warning_gx
        '
        Me.PictureBox_Warning_gx.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_gx.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_gx.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_gx.Name = "PictureBox_Warning_gx"
        Me.PictureBox_Warning_gx.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_gx.TabIndex = 37
        Me.PictureBox_Warning_gx.TabStop = False
        '
        'Label_Unit_GC_gx
        '
        Me.Label_Unit_GC_gx.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_gx.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_gx.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_gx.Name = "Label_Unit_GC_gx"
        Me.Label_Unit_GC_gx.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_gx.TabIndex = 2
        Me.Label_Unit_GC_gx.Text = "mm"
        Me.Label_Unit_GC_gx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_gx
        '
        Me.TextBox_GC_gx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_gx.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_gx.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_gx.MaxLength = 255
        Me.TextBox_GC_gx.Name = "TextBox_GC_gx"
        Me.TextBox_GC_gx.ShortcutsEnabled = False
        Me.TextBox_GC_gx.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_gx.TabIndex = 4
        Me.TextBox_GC_gx.Text = "0"
        Me.TextBox_GC_gx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_gx
        '
        Me.Label_GC_gx.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_gx.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_gx.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_gx.Name = "Label_GC_gx"
        Me.Label_GC_gx.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_gx.TabIndex = 0
        Me.Label_GC_gx.Text = "_Freiraum zwischen den Stückgütern - gx:"
        Me.Label_GC_gx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_w
        '
        Me.Panel_GC_w.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_w.Controls.Add(Me.Label_Unit_GC_w)
        Me.Panel_GC_w.Controls.Add(Me.TextBox_GC_w)
        Me.Panel_GC_w.Controls.Add(Me.Label_GC_w)
        Me.Panel_GC_w.Location = New System.Drawing.Point(10, 76)
        Me.Panel_GC_w.Name = "Panel_GC_w"
        Me.Panel_GC_w.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_w.TabIndex = 13
        '
        'Label_Unit_GC_w
        '
        Me.Label_Unit_GC_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_w.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_w.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_w.Name = "Label_Unit_GC_w"
        Me.Label_Unit_GC_w.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_w.TabIndex = 2
        Me.Label_Unit_GC_w.Text = "mm"
        Me.Label_Unit_GC_w.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_w
        '
        Me.TextBox_GC_w.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_w.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_w.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_w.MaxLength = 255
        Me.TextBox_GC_w.Name = "TextBox_GC_w"
        Me.TextBox_GC_w.ShortcutsEnabled = False
        Me.TextBox_GC_w.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_w.TabIndex = 4
        Me.TextBox_GC_w.Text = "0"
        Me.TextBox_GC_w.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_w
        '
        Me.Label_GC_w.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_w.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_w.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_w.Name = "Label_GC_w"
        Me.Label_GC_w.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_w.TabIndex = 0
        Me.Label_GC_w.Text = "_max. Breite des Stückgutes in Förderrichtung - w:"
        Me.Label_GC_w.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GC_l
        '
        Me.Panel_GC_l.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_l.Controls.Add(Me.Label_Unit_GC_l)
        Me.Panel_GC_l.Controls.Add(Me.TextBox_GC_l)
        Me.Panel_GC_l.Controls.Add(Me.Label_GC_l)
        Me.Panel_GC_l.Location = New System.Drawing.Point(10, 53)
        Me.Panel_GC_l.Name = "Panel_GC_l"
        Me.Panel_GC_l.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_l.TabIndex = 12
        '
        'Label_Unit_GC_l
        '
        Me.Label_Unit_GC_l.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_l.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_l.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_l.Name = "Label_Unit_GC_l"
        Me.Label_Unit_GC_l.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_l.TabIndex = 2
        Me.Label_Unit_GC_l.Text = "mm"
        Me.Label_Unit_GC_l.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_l
        '
        Me.TextBox_GC_l.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_l.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_l.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_l.MaxLength = 255
        Me.TextBox_GC_l.Name = "TextBox_GC_l"
        Me.TextBox_GC_l.ShortcutsEnabled = False
        Me.TextBox_GC_l.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_l.TabIndex = 4
        Me.TextBox_GC_l.Text = "0"
        Me.TextBox_GC_l.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_l
        '
        Me.Label_GC_l.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_l.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_l.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_l.Name = "Label_GC_l"
        Me.Label_GC_l.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_l.TabIndex = 0
        Me.Label_GC_l.Text = "_max. Länge des Stückgutes in Förderrichtung - l:"
        Me.Label_GC_l.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GC_plus
        '
        Me.Label_GC_plus.AutoSize = True
        Me.Label_GC_plus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GC_plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_GC_plus.Location = New System.Drawing.Point(6, 6)
        Me.Label_GC_plus.Name = "Label_GC_plus"
        Me.Label_GC_plus.Size = New System.Drawing.Size(230, 19)
        Me.Label_GC_plus.TabIndex = 11
        Me.Label_GC_plus.Text = "_Stückgut - Technische Angaben"
        '
        'Panel_GC_me
        '
        Me.Panel_GC_me.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_me.Controls.Add(Me.Label_Unit_GC_me)
        Me.Panel_GC_me.Controls.Add(Me.TextBox_GC_me)
        Me.Panel_GC_me.Controls.Add(Me.Label_GC_me)
        Me.Panel_GC_me.Location = New System.Drawing.Point(10, 30)
        Me.Panel_GC_me.Name = "Panel_GC_me"
        Me.Panel_GC_me.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_me.TabIndex = 10
        '
        'Label_Unit_GC_me
        '
        Me.Label_Unit_GC_me.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_GC_me.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_GC_me.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_GC_me.Name = "Label_Unit_GC_me"
        Me.Label_Unit_GC_me.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_GC_me.TabIndex = 2
        Me.Label_Unit_GC_me.Text = "kg"
        Me.Label_Unit_GC_me.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_GC_me
        '
        Me.TextBox_GC_me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_GC_me.ForeColor = System.Drawing.Color.Black
        Me.TextBox_GC_me.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_GC_me.MaxLength = 255
        Me.TextBox_GC_me.Name = "TextBox_GC_me"
        Me.TextBox_GC_me.ShortcutsEnabled = False
        Me.TextBox_GC_me.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_GC_me.TabIndex = 4
        Me.TextBox_GC_me.Text = "0"
        Me.TextBox_GC_me.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_GC_me
        '
        Me.Label_GC_me.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_me.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_me.Location = New System.Drawing.Point(5, 2)
        Me.Label_GC_me.Name = "Label_GC_me"
        Me.Label_GC_me.Size = New System.Drawing.Size(255, 18)
        Me.Label_GC_me.TabIndex = 0
        Me.Label_GC_me.Text = "_Stückgut-Einzelmasse - m:"
        Me.Label_GC_me.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_plus
        '
        Me.Panel_BM_plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BM_plus.Controls.Add(Me.Label_BM_plus)
        Me.Panel_BM_plus.Controls.Add(Me.Panel_BM_Epsilon)
        Me.Panel_BM_plus.Controls.Add(Me.Panel_BM_BeltRadius)
        Me.Panel_BM_plus.Controls.Add(Me.Panel_TBC_Ground)
        Me.Panel_BM_plus.Controls.Add(Me.Panel_TBC_Gamma)
        Me.Panel_BM_plus.Controls.Add(Me.Panel_BBeff)
        Me.Panel_BM_plus.Location = New System.Drawing.Point(862, 573)
        Me.Panel_BM_plus.Name = "Panel_BM_plus"
        Me.Panel_BM_plus.Size = New System.Drawing.Size(419, 144)
        Me.Panel_BM_plus.TabIndex = 11
        '
        'Label_BM_plus
        '
        Me.Label_BM_plus.AutoSize = True
        Me.Label_BM_plus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BM_plus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_BM_plus.Location = New System.Drawing.Point(6, 6)
        Me.Label_BM_plus.Name = "Label_BM_plus"
        Me.Label_BM_plus.Size = New System.Drawing.Size(331, 19)
        Me.Label_BM_plus.TabIndex = 57
        Me.Label_BM_plus.Text = "_Weitere Angaben zur technischen Ausführung"
        '
        'Panel_BM_Epsilon
        '
        Me.Panel_BM_Epsilon.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_Epsilon.Controls.Add(Me.PictureBox_Warning_Epsilon)
        Me.Panel_BM_Epsilon.Controls.Add(Me.Label_Unit_BM_Epsilon)
        Me.Panel_BM_Epsilon.Controls.Add(Me.TextBox_BM_Epsilon)
        Me.Panel_BM_Epsilon.Controls.Add(Me.Label_BM_Epsilon)
        Me.Panel_BM_Epsilon.Location = New System.Drawing.Point(10, 20)
        Me.Panel_BM_Epsilon.Name = "Panel_BM_Epsilon"
        Me.Panel_BM_Epsilon.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_Epsilon.TabIndex = 55
        '
        'PictureBox_Warning_Epsilon
        '
        Me.PictureBox_Warning_Epsilon.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_Epsilon.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_Epsilon.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_Epsilon.Name = "PictureBox_Warning_Epsilon"
        Me.PictureBox_Warning_Epsilon.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_Epsilon.TabIndex = 38
        Me.PictureBox_Warning_Epsilon.TabStop = False
        '
        'Label_Unit_BM_Epsilon
        '
        Me.Label_Unit_BM_Epsilon.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_Epsilon.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_Epsilon.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_Epsilon.Name = "Label_Unit_BM_Epsilon"
        Me.Label_Unit_BM_Epsilon.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_Epsilon.TabIndex = 2
        Me.Label_Unit_BM_Epsilon.Text = "°"
        Me.Label_Unit_BM_Epsilon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_Epsilon
        '
        Me.TextBox_BM_Epsilon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_Epsilon.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_Epsilon.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_Epsilon.MaxLength = 255
        Me.TextBox_BM_Epsilon.Name = "TextBox_BM_Epsilon"
        Me.TextBox_BM_Epsilon.ShortcutsEnabled = False
        Me.TextBox_BM_Epsilon.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_Epsilon.TabIndex = 4
        Me.TextBox_BM_Epsilon.Text = "0"
        Me.TextBox_BM_Epsilon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_Epsilon
        '
        Me.Label_BM_Epsilon.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_Epsilon.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_Epsilon.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_Epsilon.Name = "Label_BM_Epsilon"
        Me.Label_BM_Epsilon.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_Epsilon.TabIndex = 0
        Me.Label_BM_Epsilon.Text = "_negativer Neigungswinkel der Seitenwände - ε:"
        Me.Label_BM_Epsilon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BM_BeltRadius
        '
        Me.Panel_BM_BeltRadius.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BM_BeltRadius.Controls.Add(Me.Label_Unit_BM_BeltRadius)
        Me.Panel_BM_BeltRadius.Controls.Add(Me.TextBox_BM_BeltRadius)
        Me.Panel_BM_BeltRadius.Controls.Add(Me.Label_BM_BeltRadius)
        Me.Panel_BM_BeltRadius.Location = New System.Drawing.Point(10, 89)
        Me.Panel_BM_BeltRadius.Name = "Panel_BM_BeltRadius"
        Me.Panel_BM_BeltRadius.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BM_BeltRadius.TabIndex = 52
        '
        'Label_Unit_BM_BeltRadius
        '
        Me.Label_Unit_BM_BeltRadius.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BM_BeltRadius.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BM_BeltRadius.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BM_BeltRadius.Name = "Label_Unit_BM_BeltRadius"
        Me.Label_Unit_BM_BeltRadius.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BM_BeltRadius.TabIndex = 2
        Me.Label_Unit_BM_BeltRadius.Text = "mm"
        Me.Label_Unit_BM_BeltRadius.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BM_BeltRadius
        '
        Me.TextBox_BM_BeltRadius.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BM_BeltRadius.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BM_BeltRadius.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BM_BeltRadius.MaxLength = 255
        Me.TextBox_BM_BeltRadius.Name = "TextBox_BM_BeltRadius"
        Me.TextBox_BM_BeltRadius.ShortcutsEnabled = False
        Me.TextBox_BM_BeltRadius.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BM_BeltRadius.TabIndex = 4
        Me.TextBox_BM_BeltRadius.Text = "0"
        Me.TextBox_BM_BeltRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BM_BeltRadius
        '
        Me.Label_BM_BeltRadius.BackColor = System.Drawing.Color.Transparent
        Me.Label_BM_BeltRadius.ForeColor = System.Drawing.Color.Black
        Me.Label_BM_BeltRadius.Location = New System.Drawing.Point(5, 2)
        Me.Label_BM_BeltRadius.Name = "Label_BM_BeltRadius"
        Me.Label_BM_BeltRadius.Size = New System.Drawing.Size(255, 18)
        Me.Label_BM_BeltRadius.TabIndex = 0
        Me.Label_BM_BeltRadius.Text = "_Muldungsradius des Transportgurtes - R:"
        Me.Label_BM_BeltRadius.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TBC_Ground
        '
        Me.Panel_TBC_Ground.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_TBC_Ground.Controls.Add(Me.Label_Unit_TBC_Ground)
        Me.Panel_TBC_Ground.Controls.Add(Me.TextBox_TBC_Ground)
        Me.Panel_TBC_Ground.Controls.Add(Me.Label_TBC_Ground)
        Me.Panel_TBC_Ground.Location = New System.Drawing.Point(10, 112)
        Me.Panel_TBC_Ground.Name = "Panel_TBC_Ground"
        Me.Panel_TBC_Ground.Size = New System.Drawing.Size(400, 22)
        Me.Panel_TBC_Ground.TabIndex = 20
        '
        'Label_Unit_TBC_Ground
        '
        Me.Label_Unit_TBC_Ground.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_TBC_Ground.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_TBC_Ground.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_TBC_Ground.Name = "Label_Unit_TBC_Ground"
        Me.Label_Unit_TBC_Ground.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_TBC_Ground.TabIndex = 2
        Me.Label_Unit_TBC_Ground.Text = "mm"
        Me.Label_Unit_TBC_Ground.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TBC_Ground
        '
        Me.TextBox_TBC_Ground.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_TBC_Ground.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TBC_Ground.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_TBC_Ground.MaxLength = 255
        Me.TextBox_TBC_Ground.Name = "TextBox_TBC_Ground"
        Me.TextBox_TBC_Ground.ShortcutsEnabled = False
        Me.TextBox_TBC_Ground.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_TBC_Ground.TabIndex = 4
        Me.TextBox_TBC_Ground.Text = "0"
        Me.TextBox_TBC_Ground.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TBC_Ground
        '
        Me.Label_TBC_Ground.BackColor = System.Drawing.Color.Transparent
        Me.Label_TBC_Ground.ForeColor = System.Drawing.Color.Black
        Me.Label_TBC_Ground.Location = New System.Drawing.Point(5, 2)
        Me.Label_TBC_Ground.Name = "Label_TBC_Ground"
        Me.Label_TBC_Ground.Size = New System.Drawing.Size(255, 18)
        Me.Label_TBC_Ground.TabIndex = 0
        Me.Label_TBC_Ground.Text = "_Breite des Muldengrundes - bm:"
        Me.Label_TBC_Ground.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TBC_Gamma
        '
        Me.Panel_TBC_Gamma.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_TBC_Gamma.Controls.Add(Me.Label_Unit_TBC_Gamma)
        Me.Panel_TBC_Gamma.Controls.Add(Me.TextBox_TBC_Gamma)
        Me.Panel_TBC_Gamma.Controls.Add(Me.Label_TBC_Gamma)
        Me.Panel_TBC_Gamma.Location = New System.Drawing.Point(10, 66)
        Me.Panel_TBC_Gamma.Name = "Panel_TBC_Gamma"
        Me.Panel_TBC_Gamma.Size = New System.Drawing.Size(400, 22)
        Me.Panel_TBC_Gamma.TabIndex = 19
        '
        'Label_Unit_TBC_Gamma
        '
        Me.Label_Unit_TBC_Gamma.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_TBC_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_TBC_Gamma.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_TBC_Gamma.Name = "Label_Unit_TBC_Gamma"
        Me.Label_Unit_TBC_Gamma.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_TBC_Gamma.TabIndex = 2
        Me.Label_Unit_TBC_Gamma.Text = "°"
        Me.Label_Unit_TBC_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TBC_Gamma
        '
        Me.TextBox_TBC_Gamma.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_TBC_Gamma.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TBC_Gamma.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_TBC_Gamma.MaxLength = 255
        Me.TextBox_TBC_Gamma.Name = "TextBox_TBC_Gamma"
        Me.TextBox_TBC_Gamma.ShortcutsEnabled = False
        Me.TextBox_TBC_Gamma.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_TBC_Gamma.TabIndex = 4
        Me.TextBox_TBC_Gamma.Text = "0"
        Me.TextBox_TBC_Gamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TBC_Gamma
        '
        Me.Label_TBC_Gamma.BackColor = System.Drawing.Color.Transparent
        Me.Label_TBC_Gamma.ForeColor = System.Drawing.Color.Black
        Me.Label_TBC_Gamma.Location = New System.Drawing.Point(5, 2)
        Me.Label_TBC_Gamma.Name = "Label_TBC_Gamma"
        Me.Label_TBC_Gamma.Size = New System.Drawing.Size(255, 18)
        Me.Label_TBC_Gamma.TabIndex = 0
        Me.Label_TBC_Gamma.Text = "_Muldungswinkel - γ:"
        Me.Label_TBC_Gamma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BBeff
        '
        Me.Panel_BBeff.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BBeff.Controls.Add(Me.Label_Unit_BBeff)
        Me.Panel_BBeff.Controls.Add(Me.TextBox_BBeff)
        Me.Panel_BBeff.Controls.Add(Me.Label_BBeff)
        Me.Panel_BBeff.Location = New System.Drawing.Point(10, 43)
        Me.Panel_BBeff.Name = "Panel_BBeff"
        Me.Panel_BBeff.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BBeff.TabIndex = 18
        '
        'Label_Unit_BBeff
        '
        Me.Label_Unit_BBeff.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BBeff.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BBeff.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BBeff.Name = "Label_Unit_BBeff"
        Me.Label_Unit_BBeff.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BBeff.TabIndex = 2
        Me.Label_Unit_BBeff.Text = "mm"
        Me.Label_Unit_BBeff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BBeff
        '
        Me.TextBox_BBeff.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BBeff.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BBeff.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BBeff.MaxLength = 255
        Me.TextBox_BBeff.Name = "TextBox_BBeff"
        Me.TextBox_BBeff.ShortcutsEnabled = False
        Me.TextBox_BBeff.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BBeff.TabIndex = 4
        Me.TextBox_BBeff.Text = "0"
        Me.TextBox_BBeff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BBeff
        '
        Me.Label_BBeff.BackColor = System.Drawing.Color.Transparent
        Me.Label_BBeff.ForeColor = System.Drawing.Color.Black
        Me.Label_BBeff.Location = New System.Drawing.Point(5, 2)
        Me.Label_BBeff.Name = "Label_BBeff"
        Me.Label_BBeff.Size = New System.Drawing.Size(255, 18)
        Me.Label_BBeff.TabIndex = 0
        Me.Label_BBeff.Text = "_effektive Nutzbreite des Transportgurtes - bw:"
        Me.Label_BBeff.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_PreDesign
        '
        Me.Panel_PreDesign.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_PreDesign.Controls.Add(Me.Panel_GFX_Alpha)
        Me.Panel_PreDesign.Controls.Add(Me.Panel_ButtonBar_PreDesign)
        Me.Panel_PreDesign.Controls.Add(Me.Panel_Alpha_max)
        Me.Panel_PreDesign.Controls.Add(Me.Panel_PreDesign_Info)
        Me.Panel_PreDesign.Controls.Add(Me.Label_PreDesign)
        Me.Panel_PreDesign.Location = New System.Drawing.Point(2, 231)
        Me.Panel_PreDesign.Name = "Panel_PreDesign"
        Me.Panel_PreDesign.Size = New System.Drawing.Size(419, 166)
        Me.Panel_PreDesign.TabIndex = 12
        '
        'Panel_GFX_Alpha
        '
        Me.Panel_GFX_Alpha.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Alpha.BackgroundImage = My.Resources.Resources.cargo_alpha_plus_32
        Me.Panel_GFX_Alpha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_Alpha.Controls.Add(Me.Label_Alpha)
        Me.Panel_GFX_Alpha.Location = New System.Drawing.Point(364, 106)
        Me.Panel_GFX_Alpha.Name = "Panel_GFX_Alpha"
        Me.Panel_GFX_Alpha.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_Alpha.TabIndex = 74
        '
        'Label_Alpha
        '
        Me.Label_Alpha.AutoSize = True
        Me.Label_Alpha.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alpha.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alpha.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_Alpha.Location = New System.Drawing.Point(1, -2)
        Me.Label_Alpha.Name = "Label_Alpha"
        Me.Label_Alpha.Size = New System.Drawing.Size(35, 13)
        Me.Label_Alpha.TabIndex = 6
        Me.Label_Alpha.Text = "-88,5°"
        Me.Label_Alpha.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ButtonBar_PreDesign
        '
        Me.Panel_ButtonBar_PreDesign.BackColor = System.Drawing.Color.DimGray
        Me.Panel_ButtonBar_PreDesign.Controls.Add(Me.Button_DimDrawing)
        Me.Panel_ButtonBar_PreDesign.Controls.Add(Me.Button_D4)
        Me.Panel_ButtonBar_PreDesign.Controls.Add(Me.Button_D3)
        Me.Panel_ButtonBar_PreDesign.Controls.Add(Me.Button_D2)
        Me.Panel_ButtonBar_PreDesign.Controls.Add(Me.Button_D1)
        Me.Panel_ButtonBar_PreDesign.Location = New System.Drawing.Point(10, 52)
        Me.Panel_ButtonBar_PreDesign.Name = "Panel_ButtonBar_PreDesign"
        Me.Panel_ButtonBar_PreDesign.Size = New System.Drawing.Size(400, 74)
        Me.Panel_ButtonBar_PreDesign.TabIndex = 58
        '
        'Button_DimDrawing
        '
        Me.Button_DimDrawing.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_DimDrawing.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_DimDrawing.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_DimDrawing.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_DimDrawing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_DimDrawing.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DimDrawing.ForeColor = System.Drawing.Color.Black
        Me.Button_DimDrawing.Image = My.Resources.Resources.info_16
        Me.Button_DimDrawing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_DimDrawing.Location = New System.Drawing.Point(4, 44)
        Me.Button_DimDrawing.Name = "Button_DimDrawing"
        Me.Button_DimDrawing.Size = New System.Drawing.Size(194, 26)
        Me.Button_DimDrawing.TabIndex = 51
        Me.Button_DimDrawing.TabStop = False
        Me.Button_DimDrawing.Text = "_Info-Maßbild anzeigen"
        Me.Button_DimDrawing.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_DimDrawing.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_DimDrawing.UseVisualStyleBackColor = False
        '
        'Button_D4
        '
        Me.Button_D4.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_D4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_D4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_D4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_D4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_D4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_D4.ForeColor = System.Drawing.Color.Black
        Me.Button_D4.Image = My.Resources.Resources.bc_troughed_3_64x32
        Me.Button_D4.Location = New System.Drawing.Point(301, 4)
        Me.Button_D4.Name = "Button_D4"
        Me.Button_D4.Size = New System.Drawing.Size(95, 36)
        Me.Button_D4.TabIndex = 25
        Me.Button_D4.TabStop = False
        Me.Button_D4.UseVisualStyleBackColor = False
        '
        'Button_D3
        '
        Me.Button_D3.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_D3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_D3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_D3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_D3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_D3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_D3.ForeColor = System.Drawing.Color.Black
        Me.Button_D3.Image = My.Resources.Resources.bc_troughed_2_64x32
        Me.Button_D3.Location = New System.Drawing.Point(202, 4)
        Me.Button_D3.Name = "Button_D3"
        Me.Button_D3.Size = New System.Drawing.Size(95, 36)
        Me.Button_D3.TabIndex = 24
        Me.Button_D3.TabStop = False
        Me.Button_D3.UseVisualStyleBackColor = False
        '
        'Button_D2
        '
        Me.Button_D2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_D2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_D2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_D2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_D2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_D2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_D2.ForeColor = System.Drawing.Color.Black
        Me.Button_D2.Image = My.Resources.Resources.bc_flat_sidewalls_64x32
        Me.Button_D2.Location = New System.Drawing.Point(103, 4)
        Me.Button_D2.Name = "Button_D2"
        Me.Button_D2.Size = New System.Drawing.Size(95, 36)
        Me.Button_D2.TabIndex = 23
        Me.Button_D2.TabStop = False
        Me.Button_D2.UseVisualStyleBackColor = False
        '
        'Button_D1
        '
        Me.Button_D1.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_D1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_D1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_D1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_D1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_D1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_D1.ForeColor = System.Drawing.Color.Black
        Me.Button_D1.Image = My.Resources.Resources.bc_flat_64x32
        Me.Button_D1.Location = New System.Drawing.Point(4, 4)
        Me.Button_D1.Name = "Button_D1"
        Me.Button_D1.Size = New System.Drawing.Size(95, 36)
        Me.Button_D1.TabIndex = 22
        Me.Button_D1.TabStop = False
        Me.Button_D1.UseVisualStyleBackColor = False
        '
        'Panel_Alpha_max
        '
        Me.Panel_Alpha_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Alpha_max.Controls.Add(Me.PictureBox_Warning_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.Label_Unit_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.TextBox_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.Label_Alpha_max)
        Me.Panel_Alpha_max.Location = New System.Drawing.Point(10, 134)
        Me.Panel_Alpha_max.Name = "Panel_Alpha_max"
        Me.Panel_Alpha_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Alpha_max.TabIndex = 57
        '
        'PictureBox_Warning_Alpha_max
        '
        Me.PictureBox_Warning_Alpha_max.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_Alpha_max.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_Alpha_max.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_Alpha_max.Name = "PictureBox_Warning_Alpha_max"
        Me.PictureBox_Warning_Alpha_max.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_Alpha_max.TabIndex = 38
        Me.PictureBox_Warning_Alpha_max.TabStop = False
        '
        'Label_Unit_Alpha_max
        '
        Me.Label_Unit_Alpha_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Alpha_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_Alpha_max.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_Alpha_max.Name = "Label_Unit_Alpha_max"
        Me.Label_Unit_Alpha_max.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_Alpha_max.TabIndex = 2
        Me.Label_Unit_Alpha_max.Text = "°"
        Me.Label_Unit_Alpha_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Alpha_max
        '
        Me.TextBox_Alpha_max.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Alpha_max.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Alpha_max.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Alpha_max.MaxLength = 255
        Me.TextBox_Alpha_max.Name = "TextBox_Alpha_max"
        Me.TextBox_Alpha_max.ShortcutsEnabled = False
        Me.TextBox_Alpha_max.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Alpha_max.TabIndex = 4
        Me.TextBox_Alpha_max.Text = "0"
        Me.TextBox_Alpha_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Alpha_max
        '
        Me.Label_Alpha_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Alpha_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Alpha_max.Location = New System.Drawing.Point(5, 2)
        Me.Label_Alpha_max.Name = "Label_Alpha_max"
        Me.Label_Alpha_max.Size = New System.Drawing.Size(255, 18)
        Me.Label_Alpha_max.TabIndex = 0
        Me.Label_Alpha_max.Text = "_max. Neigungswinkel des Transportbandes - αmax:"
        Me.Label_Alpha_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_PreDesign_Info
        '
        Me.Panel_PreDesign_Info.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_PreDesign_Info.Controls.Add(Me.Label_PreDesign_Info)
        Me.Panel_PreDesign_Info.Location = New System.Drawing.Point(10, 30)
        Me.Panel_PreDesign_Info.Name = "Panel_PreDesign_Info"
        Me.Panel_PreDesign_Info.Size = New System.Drawing.Size(400, 22)
        Me.Panel_PreDesign_Info.TabIndex = 56
        '
        'Label_PreDesign_Info
        '
        Me.Label_PreDesign_Info.BackColor = System.Drawing.Color.Transparent
        Me.Label_PreDesign_Info.ForeColor = System.Drawing.Color.Black
        Me.Label_PreDesign_Info.Location = New System.Drawing.Point(5, 2)
        Me.Label_PreDesign_Info.Name = "Label_PreDesign_Info"
        Me.Label_PreDesign_Info.Size = New System.Drawing.Size(392, 18)
        Me.Label_PreDesign_Info.TabIndex = 0
        Me.Label_PreDesign_Info.Text = "_Muldenbandausführung mit 2-teiligen Muldenstationen"
        Me.Label_PreDesign_Info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PreDesign
        '
        Me.Label_PreDesign.AutoSize = True
        Me.Label_PreDesign.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PreDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_PreDesign.Location = New System.Drawing.Point(6, 6)
        Me.Label_PreDesign.Name = "Label_PreDesign"
        Me.Label_PreDesign.Size = New System.Drawing.Size(280, 19)
        Me.Label_PreDesign.TabIndex = 17
        Me.Label_PreDesign.Text = "_Konstruktive Ausführung - Vorauswahl"
        '
        'Panel_Environment
        '
        Me.Panel_Environment.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Environment.Controls.Add(Me.Panel_GFX_NonFood)
        Me.Panel_Environment.Controls.Add(Me.Panel_GFX_Thermometer)
        Me.Panel_Environment.Controls.Add(Me.Panel_GFX_EC)
        Me.Panel_Environment.Controls.Add(Me.Panel_GFX_FDA)
        Me.Panel_Environment.Controls.Add(Me.Panel_GFX_Halal)
        Me.Panel_Environment.Controls.Add(Me.Label_Environment)
        Me.Panel_Environment.Controls.Add(Me.Panel_Tmax)
        Me.Panel_Environment.Controls.Add(Me.Panel_Tmin)
        Me.Panel_Environment.Controls.Add(Me.Panel_Halal)
        Me.Panel_Environment.Controls.Add(Me.Panel_FDA)
        Me.Panel_Environment.Controls.Add(Me.Panel_EC)
        Me.Panel_Environment.Location = New System.Drawing.Point(423, 121)
        Me.Panel_Environment.Name = "Panel_Environment"
        Me.Panel_Environment.Size = New System.Drawing.Size(419, 276)
        Me.Panel_Environment.TabIndex = 13
        '
        'Panel_GFX_NonFood
        '
        Me.Panel_GFX_NonFood.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_NonFood.BackgroundImage = My.Resources.Resources.cargo_non_food_32
        Me.Panel_GFX_NonFood.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_NonFood.Location = New System.Drawing.Point(364, 2)
        Me.Panel_GFX_NonFood.Name = "Panel_GFX_NonFood"
        Me.Panel_GFX_NonFood.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_NonFood.TabIndex = 73
        '
        'Panel_GFX_Thermometer
        '
        Me.Panel_GFX_Thermometer.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Thermometer.BackgroundImage = My.Resources.Resources.thermometer_32
        Me.Panel_GFX_Thermometer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_TempUnit)
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_GFX_Tmax)
        Me.Panel_GFX_Thermometer.Controls.Add(Me.Label_GFX_Tmin)
        Me.Panel_GFX_Thermometer.Location = New System.Drawing.Point(364, 112)
        Me.Panel_GFX_Thermometer.Name = "Panel_GFX_Thermometer"
        Me.Panel_GFX_Thermometer.Size = New System.Drawing.Size(36, 32)
        Me.Panel_GFX_Thermometer.TabIndex = 72
        '
        'Label_TempUnit
        '
        Me.Label_TempUnit.BackColor = System.Drawing.Color.Transparent
        Me.Label_TempUnit.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TempUnit.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_TempUnit.Location = New System.Drawing.Point(8, -2)
        Me.Label_TempUnit.Name = "Label_TempUnit"
        Me.Label_TempUnit.Size = New System.Drawing.Size(22, 10)
        Me.Label_TempUnit.TabIndex = 6
        Me.Label_TempUnit.Text = "°C"
        Me.Label_TempUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_GFX_Tmax
        '
        Me.Label_GFX_Tmax.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_Tmax.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GFX_Tmax.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_GFX_Tmax.Location = New System.Drawing.Point(5, 9)
        Me.Label_GFX_Tmax.Name = "Label_GFX_Tmax"
        Me.Label_GFX_Tmax.Size = New System.Drawing.Size(32, 10)
        Me.Label_GFX_Tmax.TabIndex = 5
        Me.Label_GFX_Tmax.Text = "123"
        Me.Label_GFX_Tmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GFX_Tmin
        '
        Me.Label_GFX_Tmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_GFX_Tmin.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_GFX_Tmin.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_GFX_Tmin.Location = New System.Drawing.Point(5, 20)
        Me.Label_GFX_Tmin.Name = "Label_GFX_Tmin"
        Me.Label_GFX_Tmin.Size = New System.Drawing.Size(32, 10)
        Me.Label_GFX_Tmin.TabIndex = 4
        Me.Label_GFX_Tmin.Text = "-120"
        Me.Label_GFX_Tmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_EC
        '
        Me.Panel_GFX_EC.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
    End Sub

End Class
