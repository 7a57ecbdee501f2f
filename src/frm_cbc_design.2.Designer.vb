Partial Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist NICHT möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_design))
        Me.Panel_Design = New System.Windows.Forms.Panel
        Me.Label_Head_TecSpec = New System.Windows.Forms.Label
        Me.Panel_Scrapers = New System.Windows.Forms.Panel
        Me.Panel_ButtonBar_Rollers = New System.Windows.Forms.Panel
        Me.DGV_Scrapers = New System.Windows.Forms.DataGridView
        Me.Label_Head_Scrapers = New System.Windows.Forms.Label
        Me.Button_Focus = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel_Barriers = New System.Windows.Forms.Panel
        Me.Label_Head_Results = New System.Windows.Forms.Label
        Me.Label_Head_Deflector = New System.Windows.Forms.Label
        Me.Label_Head_Barriers = New System.Windows.Forms.Label
        Me.Panel_KnifeEdge = New System.Windows.Forms.Panel
        Me.Label_Head_KnifeEdge = New System.Windows.Forms.Label
        Me.Panel_BeltSupport = New System.Windows.Forms.Panel
        Me.Label_Head_BeltSupport = New System.Windows.Forms.Label
        Me.Panel_DriveSpec = New System.Windows.Forms.Panel
        Me.Label_Head_DriveSpec = New System.Windows.Forms.Label
        Me.Panel_Hide_Barriers = New System.Windows.Forms.Panel
        Me.picLock = New System.Windows.Forms.PictureBox
        Me.picWarning = New System.Windows.Forms.PictureBox
        Me.picEmpty = New System.Windows.Forms.PictureBox
        Me.Panel_GFX_Reversing = New System.Windows.Forms.Panel
        Me.Panel_Reversing = New System.Windows.Forms.Panel
        Me.CheckBox_Reversing = New System.Windows.Forms.CheckBox
        Me.Panel_GFX_FDTS = New System.Windows.Forms.Panel
        Me.Panel_FDTS = New System.Windows.Forms.Panel
        Me.CheckBox_FDTS = New System.Windows.Forms.CheckBox
        Me.Panel_Abst_Unterflur = New System.Windows.Forms.Panel
        Me.Button_Info_Abst_Unterflur = New System.Windows.Forms.Button
        Me.Label_Abst_Unterflur_Unit = New System.Windows.Forms.Label
        Me.TextBox_Abst_Unterflur = New System.Windows.Forms.TextBox
        Me.Label_Abst_Unterflur = New System.Windows.Forms.Label
        Me.Panel_GFX_DrivePos = New System.Windows.Forms.Panel
        Me.Panel_DrivePos = New System.Windows.Forms.Panel
        Me.RadioButton_DP3 = New System.Windows.Forms.RadioButton
        Me.RadioButton_DP2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_DP1 = New System.Windows.Forms.RadioButton
        Me.Panel_ST_Mode = New System.Windows.Forms.Panel
        Me.RadioButton_ST2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_ST1 = New System.Windows.Forms.RadioButton
        Me.Panel_MyL = New System.Windows.Forms.Panel
        Me.Button_Info_MyL = New System.Windows.Forms.Button
        Me.TextBox_MyL = New System.Windows.Forms.TextBox
        Me.Label_MyL = New System.Windows.Forms.Label
        Me.Panel_TR_Abstand_OT = New System.Windows.Forms.Panel
        Me.PictureBox_Warning_TR_Abstand_OT = New System.Windows.Forms.PictureBox
        Me.Label_TR_Abstand_OT_Unit = New System.Windows.Forms.Label
        Me.TextBox_TR_Abstand_OT = New System.Windows.Forms.TextBox
        Me.Label_TR_Abstand_OT = New System.Windows.Forms.Label
        Me.Panel_ST = New System.Windows.Forms.Panel
        Me.Label_ST_Unit = New System.Windows.Forms.Label
        Me.TextBox_ST = New System.Windows.Forms.TextBox
        Me.Label_ST = New System.Windows.Forms.Label
        Me.Panel_ST_proz = New System.Windows.Forms.Panel
        Me.Label_Result_ST_proz = New System.Windows.Forms.Label
        Me.Label_ST_proz_Unit = New System.Windows.Forms.Label
        Me.Label_ST_proz = New System.Windows.Forms.Label
        Me.Panel_GFX_BeltSupport = New System.Windows.Forms.Panel
        Me.Panel_BS = New System.Windows.Forms.Panel
        Me.RadioButton_BS3 = New System.Windows.Forms.RadioButton
        Me.RadioButton_BS2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_BS1 = New System.Windows.Forms.RadioButton
        Me.Panel_FS_MK = New System.Windows.Forms.Panel
        Me.Button_Info_FS = New System.Windows.Forms.Button
        Me.Label_FS_MK_Unit = New System.Windows.Forms.Label
        Me.TextBox_FS_MK = New System.Windows.Forms.TextBox
        Me.Label_FS_MK = New System.Windows.Forms.Label
        Me.Panel_GFX_MK1 = New System.Windows.Forms.Panel
        Me.Panel_SMK2 = New System.Windows.Forms.Panel
        Me.CheckBox_SMK2 = New System.Windows.Forms.CheckBox
        Me.Panel_SMK1 = New System.Windows.Forms.Panel
        Me.CheckBox_SMK1 = New System.Windows.Forms.CheckBox
        Me.Panel_RMK2 = New System.Windows.Forms.Panel
        Me.CheckBox_RMK2 = New System.Windows.Forms.CheckBox
        Me.Panel_GFX_MK2 = New System.Windows.Forms.Panel
        Me.Panel_RMK1 = New System.Windows.Forms.Panel
        Me.CheckBox_RMK1 = New System.Windows.Forms.CheckBox
        Me.Panel_FZ1 = New System.Windows.Forms.Panel
        Me.Label_Result_FZ1 = New System.Windows.Forms.Label
        Me.Label_FZ1_Unit = New System.Windows.Forms.Label
        Me.Label_FZ1 = New System.Windows.Forms.Label
        Me.Panel_MyStau = New System.Windows.Forms.Panel
        Me.TextBox_MyStau = New System.Windows.Forms.TextBox
        Me.Label_MyStau = New System.Windows.Forms.Label
        Me.Panel_MyStau_DB = New System.Windows.Forms.Panel
        Me.Label_Result_MyStau_DB = New System.Windows.Forms.Label
        Me.Label_MyStau_DB = New System.Windows.Forms.Label
        Me.Panel_Anz_Deflector = New System.Windows.Forms.Panel
        Me.TextBox_Anz_Deflector = New System.Windows.Forms.TextBox
        Me.Label_Anz_Deflector = New System.Windows.Forms.Label
        Me.Panel_GFX_Deflector = New System.Windows.Forms.Panel
        Me.Panel_Deflector = New System.Windows.Forms.Panel
        Me.CheckBox_Deflector = New System.Windows.Forms.CheckBox
        Me.Panel_Stck_pro_Stausperre = New System.Windows.Forms.Panel
        Me.TextBox_Stck_pro_Stausperre = New System.Windows.Forms.TextBox
        Me.Label_Stck_pro_Stausperre = New System.Windows.Forms.Label
        Me.Panel_Anz_Stausperren = New System.Windows.Forms.Panel
        Me.TextBox_Anz_Stausperren = New System.Windows.Forms.TextBox
        Me.Label_Anz_Stausperren = New System.Windows.Forms.Label
        Me.Panel_GFX_JamBarrier = New System.Windows.Forms.Panel
        Me.Panel_JamBarrier = New System.Windows.Forms.Panel
        Me.CheckBox_JamBarrier = New System.Windows.Forms.CheckBox
        Me.Panel_GC_me = New System.Windows.Forms.Panel
        Me.Label_Result_GC_me = New System.Windows.Forms.Label
        Me.Label_GC_me_Unit = New System.Windows.Forms.Label
        Me.Label_GC_me = New System.Windows.Forms.Label
        Me.Button_Equate_C = New System.Windows.Forms.Button
        Me.Panel_C = New System.Windows.Forms.Panel
        Me.TextBox_C = New System.Windows.Forms.TextBox
        Me.Label_C = New System.Windows.Forms.Label
        Me.Panel_C_calc = New System.Windows.Forms.Panel
        Me.Button_Info_C = New System.Windows.Forms.Button
        Me.Label_C_calc_Result = New System.Windows.Forms.Label
        Me.Label_C_calc = New System.Windows.Forms.Label
        Me.Panel_BeltWidth = New System.Windows.Forms.Panel
        Me.PictureBox_Warning_B = New System.Windows.Forms.PictureBox
        Me.Label_Unit_BeltWidth = New System.Windows.Forms.Label
        Me.TextBox_BeltWidth = New System.Windows.Forms.TextBox
        Me.Label_BeltWidth = New System.Windows.Forms.Label
        Me.Panel_Bmin = New System.Windows.Forms.Panel
        Me.Label_Result_Bmin = New System.Windows.Forms.Label
        Me.Label_Bmin_Unit = New System.Windows.Forms.Label
        Me.Label_Bmin = New System.Windows.Forms.Label
        Me.Panel_LT = New System.Windows.Forms.Panel
        Me.TextBox_LT = New System.Windows.Forms.TextBox
        Me.Label_Unit_LT = New System.Windows.Forms.Label
        Me.Label_LT = New System.Windows.Forms.Label
        Me.Panel_Alpha_max = New System.Windows.Forms.Panel
        Me.Label_Result_Alpha_max = New System.Windows.Forms.Label
        Me.PictureBox_Warning_Alpha_max = New System.Windows.Forms.PictureBox
        Me.Label_Unit_Alpha_max = New System.Windows.Forms.Label
        Me.Label_Alpha_max = New System.Windows.Forms.Label
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel
        Me.Panel_Dec = New System.Windows.Forms.Panel
        Me.lbl_Dec = New System.Windows.Forms.Label
        Me.btn_Dec_Minus = New System.Windows.Forms.Button
        Me.btn_Dec_Plus = New System.Windows.Forms.Button
        Me.btn_Calc = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_Accept = New System.Windows.Forms.Button
        Me.Panel_GFX_Scraper = New System.Windows.Forms.Panel
        Me.Panel_FZ2 = New System.Windows.Forms.Panel
        Me.Label_Result_FZ2 = New System.Windows.Forms.Label
        Me.Label_FZ2_Unit = New System.Windows.Forms.Label
        Me.Label_FZ2 = New System.Windows.Forms.Label
        Me.btn_Scrapers_Remove = New System.Windows.Forms.Button
        Me.btn_Scrapers_Edit = New System.Windows.Forms.Button
        Me.btn_Scrapers_Add = New System.Windows.Forms.Button
        Me.Panel_Head = New System.Windows.Forms.Panel
        Me.Label_DesignStyle = New System.Windows.Forms.Label
        Me.PictureBox_DesignStyle = New System.Windows.Forms.PictureBox
        Me.lbl_Head = New System.Windows.Forms.Label
        Me.Panel_HeadIcon = New System.Windows.Forms.Panel
        Me.Panel_Design.SuspendLayout()
        Me.Panel_Scrapers.SuspendLayout()
        Me.Panel_ButtonBar_Rollers.SuspendLayout()
        CType(Me.DGV_Scrapers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Barriers.SuspendLayout()
        Me.Panel_KnifeEdge.SuspendLayout()
        Me.Panel_BeltSupport.SuspendLayout()
        Me.Panel_DriveSpec.SuspendLayout()
        CType(Me.picLock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Reversing.SuspendLayout()
        Me.Panel_FDTS.SuspendLayout()
        Me.Panel_Abst_Unterflur.SuspendLayout()
        Me.Panel_DrivePos.SuspendLayout()
        Me.Panel_ST_Mode.SuspendLayout()
        Me.Panel_MyL.SuspendLayout()
        Me.Panel_TR_Abstand_OT.SuspendLayout()
        CType(Me.PictureBox_Warning_TR_Abstand_OT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ST.SuspendLayout()
        Me.Panel_ST_proz.SuspendLayout()
        Me.Panel_BS.SuspendLayout()
        Me.Panel_FS_MK.SuspendLayout()
        Me.Panel_SMK2.SuspendLayout()
        Me.Panel_SMK1.SuspendLayout()
        Me.Panel_RMK2.SuspendLayout()
        Me.Panel_RMK1.SuspendLayout()
        Me.Panel_FZ1.SuspendLayout()
        Me.Panel_MyStau.SuspendLayout()
        Me.Panel_MyStau_DB.SuspendLayout()
        Me.Panel_Anz_Deflector.SuspendLayout()
        Me.Panel_Deflector.SuspendLayout()
        Me.Panel_Stck_pro_Stausperre.SuspendLayout()
        Me.Panel_Anz_Stausperren.SuspendLayout()
        Me.Panel_JamBarrier.SuspendLayout()
        Me.Panel_GC_me.SuspendLayout()
        Me.Panel_C.SuspendLayout()
        Me.Panel_C_calc.SuspendLayout()
        Me.Panel_BeltWidth.SuspendLayout()
        CType(Me.PictureBox_Warning_B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Bmin.SuspendLayout()
        Me.Panel_LT.SuspendLayout()
        Me.Panel_Alpha_max.SuspendLayout()
        CType(Me.PictureBox_Warning_Alpha_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.Panel_Dec.SuspendLayout()
        Me.Panel_FZ2.SuspendLayout()
        Me.Panel_Head.SuspendLayout()
        CType(Me.PictureBox_DesignStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_Design
        '
        Me.Panel_Design.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Design.Controls.Add(Me.Button_Equate_C)
        Me.Panel_Design.Controls.Add(Me.Panel_C)
        Me.Panel_Design.Controls.Add(Me.Panel_C_calc)
        Me.Panel_Design.Controls.Add(Me.Panel_BeltWidth)
        Me.Panel_Design.Controls.Add(Me.Panel_Bmin)
        Me.Panel_Design.Controls.Add(Me.Panel_LT)
        Me.Panel_Design.Controls.Add(Me.Panel_Alpha_max)
        Me.Panel_Design.Controls.Add(Me.Label_Head_TecSpec)
        Me.Panel_Design.Location = New System.Drawing.Point(2, 39)
        Me.Panel_Design.Name = "Panel_Design"
        Me.Panel_Design.Size = New System.Drawing.Size(840, 108)
        Me.Panel_Design.TabIndex = 5
        '
        'Label_Head_TecSpec
        '
        Me.Label_Head_TecSpec.AutoSize = True
        Me.Label_Head_TecSpec.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_TecSpec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_TecSpec.Location = New System.Drawing.Point(6, 6)
        Me.Label_Head_TecSpec.Name = "Label_Head_TecSpec"
        Me.Label_Head_TecSpec.Size = New System.Drawing.Size(156, 19)
        Me.Label_Head_TecSpec.TabIndex = 18
        Me.Label_Head_TecSpec.Text = "_Technische Angaben"
        '
        'Panel_Scrapers
        '
        Me.Panel_Scrapers.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Scrapers.Controls.Add(Me.Panel_GFX_Scraper)
        Me.Panel_Scrapers.Controls.Add(Me.Panel_FZ2)
        Me.Panel_Scrapers.Controls.Add(Me.Panel_ButtonBar_Rollers)
        Me.Panel_Scrapers.Controls.Add(Me.DGV_Scrapers)
        Me.Panel_Scrapers.Controls.Add(Me.Label_Head_Scrapers)
        Me.Panel_Scrapers.Location = New System.Drawing.Point(2, 655)
        Me.Panel_Scrapers.Name = "Panel_Scrapers"
        Me.Panel_Scrapers.Size = New System.Drawing.Size(840, 207)
        Me.Panel_Scrapers.TabIndex = 8
        '
        'Panel_ButtonBar_Rollers
        '
        Me.Panel_ButtonBar_Rollers.BackColor = System.Drawing.Color.DimGray
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Scrapers_Remove)
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Scrapers_Edit)
        Me.Panel_ButtonBar_Rollers.Controls.Add(Me.btn_Scrapers_Add)
        Me.Panel_ButtonBar_Rollers.Location = New System.Drawing.Point(10, 163)
        Me.Panel_ButtonBar_Rollers.Name = "Panel_ButtonBar_Rollers"
        Me.Panel_ButtonBar_Rollers.Size = New System.Drawing.Size(410, 34)
        Me.Panel_ButtonBar_Rollers.TabIndex = 92
        '
        'DGV_Scrapers
        '
        Me.DGV_Scrapers.AllowUserToAddRows = False
        Me.DGV_Scrapers.AllowUserToDeleteRows = False
        Me.DGV_Scrapers.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Scrapers.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Scrapers.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_Scrapers.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Scrapers.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Scrapers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Scrapers.ColumnHeadersHeight = 24
        Me.DGV_Scrapers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Scrapers.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Scrapers.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Scrapers.EnableHeadersVisualStyles = False
        Me.DGV_Scrapers.GridColor = System.Drawing.Color.White
        Me.DGV_Scrapers.Location = New System.Drawing.Point(10, 30)
        Me.DGV_Scrapers.MultiSelect = False
        Me.DGV_Scrapers.Name = "DGV_Scrapers"
        Me.DGV_Scrapers.ReadOnly = True
        Me.DGV_Scrapers.RowHeadersVisible = False
        Me.DGV_Scrapers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Scrapers.ShowCellErrors = False
        Me.DGV_Scrapers.ShowEditingIcon = False
        Me.DGV_Scrapers.ShowRowErrors = False
        Me.DGV_Scrapers.Size = New System.Drawing.Size(820, 128)
        Me.DGV_Scrapers.TabIndex = 91
        '
        'Label_Head_Scrapers
        '
        Me.Label_Head_Scrapers.AutoSize = True
        Me.Label_Head_Scrapers.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Scrapers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_Scrapers.Location = New System.Drawing.Point(6, 6)
        Me.Label_Head_Scrapers.Name = "Label_Head_Scrapers"
        Me.Label_Head_Scrapers.Size = New System.Drawing.Size(508, 19)
        Me.Label_Head_Scrapers.TabIndex = 90
        Me.Label_Head_Scrapers.Text = "_Angaben zu Zusatzelementen (Abstreifern / Bürsten / Dichtstreifen etc.)"
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(854, 784)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 15
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_Barriers
        '
        Me.Panel_Barriers.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Barriers.Controls.Add(Me.Panel_FZ1)
        Me.Panel_Barriers.Controls.Add(Me.Label_Head_Results)
        Me.Panel_Barriers.Controls.Add(Me.Label_Head_Deflector)
        Me.Panel_Barriers.Controls.Add(Me.Label_Head_Barriers)
        Me.Panel_Barriers.Controls.Add(Me.Panel_MyStau)
        Me.Panel_Barriers.Controls.Add(Me.Panel_MyStau_DB)
        Me.Panel_Barriers.Controls.Add(Me.Panel_Anz_Deflector)
        Me.Panel_Barriers.Controls.Add(Me.Panel_GFX_Deflector)
        Me.Panel_Barriers.Controls.Add(Me.Panel_Deflector)
        Me.Panel_Barriers.Controls.Add(Me.Panel_Stck_pro_Stausperre)
        Me.Panel_Barriers.Controls.Add(Me.Panel_Anz_Stausperren)
        Me.Panel_Barriers.Controls.Add(Me.Panel_GFX_JamBarrier)
        Me.Panel_Barriers.Controls.Add(Me.Panel_JamBarrier)
        Me.Panel_Barriers.Controls.Add(Me.Panel_GC_me)
        Me.Panel_Barriers.Location = New System.Drawing.Point(423, 305)
        Me.Panel_Barriers.Name = "Panel_Barriers"
        Me.Panel_Barriers.Size = New System.Drawing.Size(419, 348)
        Me.Panel_Barriers.TabIndex = 117
        '
        'Label_Head_Results
        '
        Me.Label_Head_Results.AutoSize = True
        Me.Label_Head_Results.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Results.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_Results.Location = New System.Drawing.Point(5, 271)
        Me.Label_Head_Results.Name = "Label_Head_Results"
        Me.Label_Head_Results.Size = New System.Drawing.Size(138, 19)
        Me.Label_Head_Results.TabIndex = 108
        Me.Label_Head_Results.Text = "_Zwischenergebnis"
        '
        'Label_Head_Deflector
        '
        Me.Label_Head_Deflector.AutoSize = True
        Me.Label_Head_Deflector.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Deflector.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_Deflector.Location = New System.Drawing.Point(5, 112)
        Me.Label_Head_Deflector.Name = "Label_Head_Deflector"
        Me.Label_Head_Deflector.Size = New System.Drawing.Size(225, 19)
        Me.Label_Head_Deflector.TabIndex = 107
        Me.Label_Head_Deflector.Text = "_Stückgut - Abweiser (optional)"
        '
        'Label_Head_Barriers
        '
        Me.Label_Head_Barriers.AutoSize = True
        Me.Label_Head_Barriers.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_Barriers.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_Barriers.Location = New System.Drawing.Point(5, 6)
        Me.Label_Head_Barriers.Name = "Label_Head_Barriers"
        Me.Label_Head_Barriers.Size = New System.Drawing.Size(245, 19)
        Me.Label_Head_Barriers.TabIndex = 106
        Me.Label_Head_Barriers.Text = "_Stückgut - Stausperren (optional)"
        '
        'Panel_KnifeEdge
        '
        Me.Panel_KnifeEdge.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_KnifeEdge.Controls.Add(Me.Label_Head_KnifeEdge)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_FS_MK)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_GFX_MK1)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_SMK2)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_SMK1)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_RMK2)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_GFX_MK2)
        Me.Panel_KnifeEdge.Controls.Add(Me.Panel_RMK1)
        Me.Panel_KnifeEdge.Location = New System.Drawing.Point(423, 149)
        Me.Panel_KnifeEdge.Name = "Panel_KnifeEdge"
        Me.Panel_KnifeEdge.Size = New System.Drawing.Size(419, 154)
        Me.Panel_KnifeEdge.TabIndex = 118
        '
        'Label_Head_KnifeEdge
        '
        Me.Label_Head_KnifeEdge.AutoSize = True
        Me.Label_Head_KnifeEdge.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_KnifeEdge.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_KnifeEdge.Location = New System.Drawing.Point(5, 6)
        Me.Label_Head_KnifeEdge.Name = "Label_Head_KnifeEdge"
        Me.Label_Head_KnifeEdge.Size = New System.Drawing.Size(268, 19)
        Me.Label_Head_KnifeEdge.TabIndex = 114
        Me.Label_Head_KnifeEdge.Text = "_Angaben zu Messerkanten (optional)"
        '
        'Panel_BeltSupport
        '
        Me.Panel_BeltSupport.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_ST_Mode)
        Me.Panel_BeltSupport.Controls.Add(Me.Label_Head_BeltSupport)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_MyL)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_TR_Abstand_OT)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_ST)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_ST_proz)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_GFX_BeltSupport)
        Me.Panel_BeltSupport.Controls.Add(Me.Panel_BS)
        Me.Panel_BeltSupport.Location = New System.Drawing.Point(2, 396)
        Me.Panel_BeltSupport.Name = "Panel_BeltSupport"
        Me.Panel_BeltSupport.Size = New System.Drawing.Size(419, 257)
        Me.Panel_BeltSupport.TabIndex = 119
        '
        'Label_Head_BeltSupport
        '
        Me.Label_Head_BeltSupport.AutoSize = True
        Me.Label_Head_BeltSupport.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_BeltSupport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_BeltSupport.Location = New System.Drawing.Point(6, 6)
        Me.Label_Head_BeltSupport.Name = "Label_Head_BeltSupport"
        Me.Label_Head_BeltSupport.Size = New System.Drawing.Size(223, 19)
        Me.Label_Head_BeltSupport.TabIndex = 107
        Me.Label_Head_BeltSupport.Text = "_Transportgurt - Unterstützung"
        '
        'Panel_DriveSpec
        '
        Me.Panel_DriveSpec.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_GFX_Reversing)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_Reversing)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_GFX_FDTS)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_FDTS)
        Me.Panel_DriveSpec.Controls.Add(Me.Label_Head_DriveSpec)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_Abst_Unterflur)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_GFX_DrivePos)
        Me.Panel_DriveSpec.Controls.Add(Me.Panel_DrivePos)
        Me.Panel_DriveSpec.Location = New System.Drawing.Point(2, 149)
        Me.Panel_DriveSpec.Name = "Panel_DriveSpec"
        Me.Panel_DriveSpec.Size = New System.Drawing.Size(419, 245)
        Me.Panel_DriveSpec.TabIndex = 120
        '
        'Label_Head_DriveSpec
        '
        Me.Label_Head_DriveSpec.AutoSize = True
        Me.Label_Head_DriveSpec.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Head_DriveSpec.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.Label_Head_DriveSpec.Location = New System.Drawing.Point(6, 6)
        Me.Label_Head_DriveSpec.Name = "Label_Head_DriveSpec"
        Me.Label_Head_DriveSpec.Size = New System.Drawing.Size(243, 19)
        Me.Label_Head_DriveSpec.TabIndex = 108
        Me.Label_Head_DriveSpec.Text = "_Angaben zur Antriebsausführung"
        '
        'Panel_Hide_Barriers
        '
        Me.Panel_Hide_Barriers.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Panel_Hide_Barriers.Location = New System.Drawing.Point(866, 280)
        Me.Panel_Hide_Barriers.Name = "Panel_Hide_Barriers"
        Me.Panel_Hide_Barriers.Size = New System.Drawing.Size(32, 54)
        Me.Panel_Hide_Barriers.TabIndex = 121
        '
        'picLock
        '
        Me.picLock.BackColor = System.Drawing.Color.Transparent
        Me.picLock.Image = My.Resources.Resources.lock_16
        Me.picLock.Location = New System.Drawing.Point(888, 724)
        Me.picLock.Name = "picLock"
        Me.picLock.Size = New System.Drawing.Size(16, 16)
        Me.picLock.TabIndex = 124
        Me.picLock.TabStop = False
        '
        'picWarning
        '
        Me.picWarning.BackColor = System.Drawing.Color.Transparent
        Me.picWarning.Image = My.Resources.Resources.warning_16
        Me.picWarning.Location = New System.Drawing.Point(866, 724)
        Me.picWarning.Name = "picWarning"
        Me.picWarning.Size = New System.Drawing.Size(16, 16)
        Me.picWarning.TabIndex = 123
        Me.picWarning.TabStop = False
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(866, 752)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 122
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'Panel_GFX_Reversing
        '
        Me.Panel_GFX_Reversing.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Reversing.BackgroundImage = My.Resources.Resources.design_reversible_grey_32
        Me.Panel_GFX_Reversing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Reversing.Location = New System.Drawing.Point(370, 186)
        Me.Panel_GFX_Reversing.Name = "Panel_GFX_Reversing"
        Me.Panel_GFX_Reversing.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Reversing.TabIndex = 112
        '
        'Panel_Reversing
        '
        Me.Panel_Reversing.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Reversing.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Reversing.Controls.Add(Me.CheckBox_Reversing)
        Me.Panel_Reversing.Location = New System.Drawing.Point(10, 213)
        Me.Panel_Reversing.Name = "Panel_Reversing"
        Me.Panel_Reversing.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Reversing.TabIndex = 111
        '
        'CheckBox_Reversing
        '
        Me.CheckBox_Reversing.AutoSize = True
        Me.CheckBox_Reversing.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Reversing.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Reversing.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Reversing.Name = "CheckBox_Reversing"
        Me.CheckBox_Reversing.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox_Reversing.TabIndex = 28
        Me.CheckBox_Reversing.Text = "_Reversierbetrieb"
        Me.CheckBox_Reversing.UseVisualStyleBackColor = False
        '
        'Panel_GFX_FDTS
        '
        Me.Panel_GFX_FDTS.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_FDTS.BackgroundImage = My.Resources.Resources.design_fdts_grey_32
        Me.Panel_GFX_FDTS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_FDTS.Location = New System.Drawing.Point(370, 132)
        Me.Panel_GFX_FDTS.Name = "Panel_GFX_FDTS"
        Me.Panel_GFX_FDTS.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_FDTS.TabIndex = 110
        '
        'Panel_FDTS
        '
        Me.Panel_FDTS.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FDTS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_FDTS.Controls.Add(Me.CheckBox_FDTS)
        Me.Panel_FDTS.Location = New System.Drawing.Point(10, 159)
        Me.Panel_FDTS.Name = "Panel_FDTS"
        Me.Panel_FDTS.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FDTS.TabIndex = 109
        '
        'CheckBox_FDTS
        '
        Me.CheckBox_FDTS.AutoSize = True
        Me.CheckBox_FDTS.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_FDTS.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_FDTS.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_FDTS.Name = "CheckBox_FDTS"
        Me.CheckBox_FDTS.Size = New System.Drawing.Size(324, 17)
        Me.CheckBox_FDTS.TabIndex = 28
        Me.CheckBox_FDTS.Text = "_Spanntrommel / Spannrolle mit kraftabhängigem Spannsystem"
        Me.CheckBox_FDTS.UseVisualStyleBackColor = False
        '
        'Panel_Abst_Unterflur
        '
        Me.Panel_Abst_Unterflur.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Abst_Unterflur.Controls.Add(Me.Button_Info_Abst_Unterflur)
        Me.Panel_Abst_Unterflur.Controls.Add(Me.Label_Abst_Unterflur_Unit)
        Me.Panel_Abst_Unterflur.Controls.Add(Me.TextBox_Abst_Unterflur)
        Me.Panel_Abst_Unterflur.Controls.Add(Me.Label_Abst_Unterflur)
        Me.Panel_Abst_Unterflur.Location = New System.Drawing.Point(10, 99)
        Me.Panel_Abst_Unterflur.Name = "Panel_Abst_Unterflur"
        Me.Panel_Abst_Unterflur.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Abst_Unterflur.TabIndex = 98
        '
        'Button_Info_Abst_Unterflur
        '
        Me.Button_Info_Abst_Unterflur.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Info_Abst_Unterflur.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Info_Abst_Unterflur.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Info_Abst_Unterflur.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Info_Abst_Unterflur.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Info_Abst_Unterflur.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info_Abst_Unterflur.ForeColor = System.Drawing.Color.Black
        Me.Button_Info_Abst_Unterflur.Image = My.Resources.Resources.info_16
        Me.Button_Info_Abst_Unterflur.Location = New System.Drawing.Point(381, 0)
        Me.Button_Info_Abst_Unterflur.Name = "Button_Info_Abst_Unterflur"
        Me.Button_Info_Abst_Unterflur.Size = New System.Drawing.Size(19, 22)
        Me.Button_Info_Abst_Unterflur.TabIndex = 46
        Me.Button_Info_Abst_Unterflur.TabStop = False
        Me.Button_Info_Abst_Unterflur.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Info_Abst_Unterflur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Info_Abst_Unterflur.UseVisualStyleBackColor = False
        '
        'Label_Abst_Unterflur_Unit
        '
        Me.Label_Abst_Unterflur_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Abst_Unterflur_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_Abst_Unterflur_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_Abst_Unterflur_Unit.Name = "Label_Abst_Unterflur_Unit"
        Me.Label_Abst_Unterflur_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_Abst_Unterflur_Unit.TabIndex = 2
        Me.Label_Abst_Unterflur_Unit.Text = "mm"
        Me.Label_Abst_Unterflur_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Abst_Unterflur
        '
        Me.TextBox_Abst_Unterflur.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Abst_Unterflur.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Abst_Unterflur.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Abst_Unterflur.MaxLength = 255
        Me.TextBox_Abst_Unterflur.Name = "TextBox_Abst_Unterflur"
        Me.TextBox_Abst_Unterflur.ShortcutsEnabled = False
        Me.TextBox_Abst_Unterflur.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Abst_Unterflur.TabIndex = 4
        Me.TextBox_Abst_Unterflur.Text = "0"
        Me.TextBox_Abst_Unterflur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Abst_Unterflur
        '
        Me.Label_Abst_Unterflur.BackColor = System.Drawing.Color.Transparent
        Me.Label_Abst_Unterflur.ForeColor = System.Drawing.Color.Black
        Me.Label_Abst_Unterflur.Location = New System.Drawing.Point(5, 2)
        Me.Label_Abst_Unterflur.Name = "Label_Abst_Unterflur"
        Me.Label_Abst_Unterflur.Size = New System.Drawing.Size(255, 18)
        Me.Label_Abst_Unterflur.TabIndex = 0
        Me.Label_Abst_Unterflur.Text = "_Abstand Unterflurantriebstrommel zur Abgabe - au:"
        Me.Label_Abst_Unterflur.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_DrivePos
        '
        Me.Panel_GFX_DrivePos.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_DrivePos.BackgroundImage = My.Resources.Resources.design_head_drive_32
        Me.Panel_GFX_DrivePos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_DrivePos.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_DrivePos.Name = "Panel_GFX_DrivePos"
        Me.Panel_GFX_DrivePos.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_DrivePos.TabIndex = 73
        '
        'Panel_DrivePos
        '
        Me.Panel_DrivePos.BackgroundImage = My.Resources.Resources.input_3x_400x68
        Me.Panel_DrivePos.Controls.Add(Me.RadioButton_DP3)
        Me.Panel_DrivePos.Controls.Add(Me.RadioButton_DP2)
        Me.Panel_DrivePos.Controls.Add(Me.RadioButton_DP1)
        Me.Panel_DrivePos.Location = New System.Drawing.Point(10, 30)
        Me.Panel_DrivePos.Name = "Panel_DrivePos"
        Me.Panel_DrivePos.Size = New System.Drawing.Size(400, 68)
        Me.Panel_DrivePos.TabIndex = 72
        '
        'RadioButton_DP3
        '
        Me.RadioButton_DP3.AutoSize = True
        Me.RadioButton_DP3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DP3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DP3.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_DP3.Name = "RadioButton_DP3"
        Me.RadioButton_DP3.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton_DP3.TabIndex = 2
        Me.RadioButton_DP3.Text = "_Unterflurantrieb"
        Me.RadioButton_DP3.UseVisualStyleBackColor = False
        '
        'RadioButton_DP2
        '
        Me.RadioButton_DP2.AutoSize = True
        Me.RadioButton_DP2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DP2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DP2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_DP2.Name = "RadioButton_DP2"
        Me.RadioButton_DP2.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton_DP2.TabIndex = 1
        Me.RadioButton_DP2.Text = "_Heckantrieb"
        Me.RadioButton_DP2.UseVisualStyleBackColor = False
        '
        'RadioButton_DP1
        '
        Me.RadioButton_DP1.AutoSize = True
        Me.RadioButton_DP1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_DP1.Checked = True
        Me.RadioButton_DP1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_DP1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_DP1.Name = "RadioButton_DP1"
        Me.RadioButton_DP1.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton_DP1.TabIndex = 0
        Me.RadioButton_DP1.TabStop = True
        Me.RadioButton_DP1.Text = "_Kopfantrieb"
        Me.RadioButton_DP1.UseVisualStyleBackColor = False
        '
        'Panel_ST_Mode
        '
        Me.Panel_ST_Mode.BackgroundImage = My.Resources.Resources.input_2x_400x45
        Me.Panel_ST_Mode.Controls.Add(Me.RadioButton_ST2)
        Me.Panel_ST_Mode.Controls.Add(Me.RadioButton_ST1)
        Me.Panel_ST_Mode.Location = New System.Drawing.Point(10, 99)
        Me.Panel_ST_Mode.Name = "Panel_ST_Mode"
        Me.Panel_ST_Mode.Size = New System.Drawing.Size(400, 45)
        Me.Panel_ST_Mode.TabIndex = 108
        '
        'RadioButton_ST2
        '
        Me.RadioButton_ST2.AutoSize = True
        Me.RadioButton_ST2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_ST2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_ST2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_ST2.Name = "RadioButton_ST2"
        Me.RadioButton_ST2.Size = New System.Drawing.Size(324, 17)
        Me.RadioButton_ST2.TabIndex = 1
        Me.RadioButton_ST2.Text = "_Gleittisch - Anteil auf die Gesamtlänge des Obertrums bezogen"
        Me.RadioButton_ST2.UseVisualStyleBackColor = False
        '
        'RadioButton_ST1
        '
        Me.RadioButton_ST1.AutoSize = True
        Me.RadioButton_ST1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_ST1.Checked = True
        Me.RadioButton_ST1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_ST1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_ST1.Name = "RadioButton_ST1"
        Me.RadioButton_ST1.Size = New System.Drawing.Size(350, 17)
        Me.RadioButton_ST1.TabIndex = 0
        Me.RadioButton_ST1.TabStop = True
        Me.RadioButton_ST1.Text = "_Gleittisch - Anteil auf die Auflagebreite des Transportgurtes bezogen"
        Me.RadioButton_ST1.UseVisualStyleBackColor = False
        '
        'Panel_MyL
        '
        Me.Panel_MyL.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyL.Controls.Add(Me.Button_Info_MyL)
        Me.Panel_MyL.Controls.Add(Me.TextBox_MyL)
        Me.Panel_MyL.Controls.Add(Me.Label_MyL)
        Me.Panel_MyL.Location = New System.Drawing.Point(10, 225)
        Me.Panel_MyL.Name = "Panel_MyL"
        Me.Panel_MyL.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyL.TabIndex = 99
        '
        'Button_Info_MyL
        '
        Me.Button_Info_MyL.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Info_MyL.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Info_MyL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Info_MyL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Info_MyL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Info_MyL.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info_MyL.ForeColor = System.Drawing.Color.Black
        Me.Button_Info_MyL.Image = My.Resources.Resources.info_16
        Me.Button_Info_MyL.Location = New System.Drawing.Point(381, 0)
        Me.Button_Info_MyL.Name = "Button_Info_MyL"
        Me.Button_Info_MyL.Size = New System.Drawing.Size(19, 22)
        Me.Button_Info_MyL.TabIndex = 45
        Me.Button_Info_MyL.TabStop = False
        Me.Button_Info_MyL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Info_MyL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Info_MyL.UseVisualStyleBackColor = False
        '
        'TextBox_MyL
        '
        Me.TextBox_MyL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyL.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyL.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_MyL.MaxLength = 255
        Me.TextBox_MyL.Name = "TextBox_MyL"
        Me.TextBox_MyL.ShortcutsEnabled = False
        Me.TextBox_MyL.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_MyL.TabIndex = 4
        Me.TextBox_MyL.Text = "0"
        Me.TextBox_MyL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyL
        '
        Me.Label_MyL.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyL.ForeColor = System.Drawing.Color.Black
        Me.Label_MyL.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyL.Name = "Label_MyL"
        Me.Label_MyL.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyL.TabIndex = 0
        Me.Label_MyL.Text = "_fiktiver Reibungsbeiwert für Tragrollen-Lager - ƒ:"
        Me.Label_MyL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TR_Abstand_OT
        '
        Me.Panel_TR_Abstand_OT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_TR_Abstand_OT.Controls.Add(Me.PictureBox_Warning_TR_Abstand_OT)
        Me.Panel_TR_Abstand_OT.Controls.Add(Me.Label_TR_Abstand_OT_Unit)
        Me.Panel_TR_Abstand_OT.Controls.Add(Me.TextBox_TR_Abstand_OT)
        Me.Panel_TR_Abstand_OT.Controls.Add(Me.Label_TR_Abstand_OT)
        Me.Panel_TR_Abstand_OT.Location = New System.Drawing.Point(10, 202)
        Me.Panel_TR_Abstand_OT.Name = "Panel_TR_Abstand_OT"
        Me.Panel_TR_Abstand_OT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_TR_Abstand_OT.TabIndex = 98
        '
        'PictureBox_Warning_TR_Abstand_OT
        '
        Me.PictureBox_Warning_TR_Abstand_OT.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_TR_Abstand_OT.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_TR_Abstand_OT.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_TR_Abstand_OT.Name = "PictureBox_Warning_TR_Abstand_OT"
        Me.PictureBox_Warning_TR_Abstand_OT.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_TR_Abstand_OT.TabIndex = 40
        Me.PictureBox_Warning_TR_Abstand_OT.TabStop = False
        '
        'Label_TR_Abstand_OT_Unit
        '
        Me.Label_TR_Abstand_OT_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_TR_Abstand_OT_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_TR_Abstand_OT_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_TR_Abstand_OT_Unit.Name = "Label_TR_Abstand_OT_Unit"
        Me.Label_TR_Abstand_OT_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_TR_Abstand_OT_Unit.TabIndex = 2
        Me.Label_TR_Abstand_OT_Unit.Text = "mm"
        Me.Label_TR_Abstand_OT_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TR_Abstand_OT
        '
        Me.TextBox_TR_Abstand_OT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_TR_Abstand_OT.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TR_Abstand_OT.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_TR_Abstand_OT.MaxLength = 255
        Me.TextBox_TR_Abstand_OT.Name = "TextBox_TR_Abstand_OT"
        Me.TextBox_TR_Abstand_OT.ShortcutsEnabled = False
        Me.TextBox_TR_Abstand_OT.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_TR_Abstand_OT.TabIndex = 4
        Me.TextBox_TR_Abstand_OT.Text = "0"
        Me.TextBox_TR_Abstand_OT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TR_Abstand_OT
        '
        Me.Label_TR_Abstand_OT.BackColor = System.Drawing.Color.Transparent
        Me.Label_TR_Abstand_OT.ForeColor = System.Drawing.Color.Black
        Me.Label_TR_Abstand_OT.Location = New System.Drawing.Point(5, 2)
        Me.Label_TR_Abstand_OT.Name = "Label_TR_Abstand_OT"
        Me.Label_TR_Abstand_OT.Size = New System.Drawing.Size(255, 18)
        Me.Label_TR_Abstand_OT.TabIndex = 0
        Me.Label_TR_Abstand_OT.Text = "_gewählter Tragrollenabstand im Obertrum - at:"
        Me.Label_TR_Abstand_OT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ST
        '
        Me.Panel_ST.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_ST.Controls.Add(Me.Label_ST_Unit)
        Me.Panel_ST.Controls.Add(Me.TextBox_ST)
        Me.Panel_ST.Controls.Add(Me.Label_ST)
        Me.Panel_ST.Location = New System.Drawing.Point(10, 145)
        Me.Panel_ST.Name = "Panel_ST"
        Me.Panel_ST.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ST.TabIndex = 97
        '
        'Label_ST_Unit
        '
        Me.Label_ST_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_ST_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_ST_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_ST_Unit.Name = "Label_ST_Unit"
        Me.Label_ST_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_ST_Unit.TabIndex = 2
        Me.Label_ST_Unit.Text = "mm"
        Me.Label_ST_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_ST
        '
        Me.TextBox_ST.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_ST.ForeColor = System.Drawing.Color.Black
        Me.TextBox_ST.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_ST.MaxLength = 255
        Me.TextBox_ST.Name = "TextBox_ST"
        Me.TextBox_ST.ShortcutsEnabled = False
        Me.TextBox_ST.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_ST.TabIndex = 4
        Me.TextBox_ST.Text = "0"
        Me.TextBox_ST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_ST
        '
        Me.Label_ST.BackColor = System.Drawing.Color.Transparent
        Me.Label_ST.ForeColor = System.Drawing.Color.Black
        Me.Label_ST.Location = New System.Drawing.Point(5, 2)
        Me.Label_ST.Name = "Label_ST"
        Me.Label_ST.Size = New System.Drawing.Size(255, 18)
        Me.Label_ST.TabIndex = 0
        Me.Label_ST.Text = "_Gleittisch - Gesamtanteil - G:"
        Me.Label_ST.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_ST_proz
        '
        Me.Panel_ST_proz.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_ST_proz.Controls.Add(Me.Label_Result_ST_proz)
        Me.Panel_ST_proz.Controls.Add(Me.Label_ST_proz_Unit)
        Me.Panel_ST_proz.Controls.Add(Me.Label_ST_proz)
        Me.Panel_ST_proz.Location = New System.Drawing.Point(10, 168)
        Me.Panel_ST_proz.Name = "Panel_ST_proz"
        Me.Panel_ST_proz.Size = New System.Drawing.Size(400, 22)
        Me.Panel_ST_proz.TabIndex = 96
        '
        'Label_Result_ST_proz
        '
        Me.Label_Result_ST_proz.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_ST_proz.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_ST_proz.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_ST_proz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_ST_proz.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_ST_proz.Name = "Label_Result_ST_proz"
        Me.Label_Result_ST_proz.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_ST_proz.TabIndex = 3
        Me.Label_Result_ST_proz.Text = "0"
        Me.Label_Result_ST_proz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ST_proz_Unit
        '
        Me.Label_ST_proz_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_ST_proz_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_ST_proz_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_ST_proz_Unit.Name = "Label_ST_proz_Unit"
        Me.Label_ST_proz_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_ST_proz_Unit.TabIndex = 2
        Me.Label_ST_proz_Unit.Text = "%"
        Me.Label_ST_proz_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ST_proz
        '
        Me.Label_ST_proz.BackColor = System.Drawing.Color.Transparent
        Me.Label_ST_proz.ForeColor = System.Drawing.Color.Black
        Me.Label_ST_proz.Location = New System.Drawing.Point(5, 2)
        Me.Label_ST_proz.Name = "Label_ST_proz"
        Me.Label_ST_proz.Size = New System.Drawing.Size(255, 18)
        Me.Label_ST_proz.TabIndex = 0
        Me.Label_ST_proz.Text = "_prozentualer Gleittisch - Gesamtanteil - Gp:"
        Me.Label_ST_proz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_BeltSupport
        '
        Me.Panel_GFX_BeltSupport.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_BeltSupport.BackgroundImage = My.Resources.Resources.design_sliding_table_32
        Me.Panel_GFX_BeltSupport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_BeltSupport.Location = New System.Drawing.Point(370, 3)
        Me.Panel_GFX_BeltSupport.Name = "Panel_GFX_BeltSupport"
        Me.Panel_GFX_BeltSupport.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_BeltSupport.TabIndex = 94
        '
        'Panel_BS
        '
        Me.Panel_BS.BackgroundImage = My.Resources.Resources.input_3x_400x68
        Me.Panel_BS.Controls.Add(Me.RadioButton_BS3)
        Me.Panel_BS.Controls.Add(Me.RadioButton_BS2)
        Me.Panel_BS.Controls.Add(Me.RadioButton_BS1)
        Me.Panel_BS.Location = New System.Drawing.Point(10, 30)
        Me.Panel_BS.Name = "Panel_BS"
        Me.Panel_BS.Size = New System.Drawing.Size(400, 68)
        Me.Panel_BS.TabIndex = 93
        '
        'RadioButton_BS3
        '
        Me.RadioButton_BS3.AutoSize = True
        Me.RadioButton_BS3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_BS3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_BS3.Location = New System.Drawing.Point(5, 49)
        Me.RadioButton_BS3.Name = "RadioButton_BS3"
        Me.RadioButton_BS3.Size = New System.Drawing.Size(316, 17)
        Me.RadioButton_BS3.TabIndex = 2
        Me.RadioButton_BS3.Text = "_Transportgurt - Unterstützung durch Gleittisch und Tragrollen"
        Me.RadioButton_BS3.UseVisualStyleBackColor = False
        '
        'RadioButton_BS2
        '
        Me.RadioButton_BS2.AutoSize = True
        Me.RadioButton_BS2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_BS2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_BS2.Location = New System.Drawing.Point(5, 26)
        Me.RadioButton_BS2.Name = "RadioButton_BS2"
        Me.RadioButton_BS2.Size = New System.Drawing.Size(249, 17)
        Me.RadioButton_BS2.TabIndex = 1
        Me.RadioButton_BS2.Text = "_Transportgurt - Unterstützung durch Tragrollen"
        Me.RadioButton_BS2.UseVisualStyleBackColor = False
        '
        'RadioButton_BS1
        '
        Me.RadioButton_BS1.AutoSize = True
        Me.RadioButton_BS1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_BS1.Checked = True
        Me.RadioButton_BS1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_BS1.Location = New System.Drawing.Point(5, 3)
        Me.RadioButton_BS1.Name = "RadioButton_BS1"
        Me.RadioButton_BS1.Size = New System.Drawing.Size(245, 17)
        Me.RadioButton_BS1.TabIndex = 0
        Me.RadioButton_BS1.TabStop = True
        Me.RadioButton_BS1.Text = "_Transportgurt - Unterstützung durch Gleittisch"
        Me.RadioButton_BS1.UseVisualStyleBackColor = False
        '
        'Panel_FS_MK
        '
        Me.Panel_FS_MK.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FS_MK.Controls.Add(Me.Button_Info_FS)
        Me.Panel_FS_MK.Controls.Add(Me.Label_FS_MK_Unit)
        Me.Panel_FS_MK.Controls.Add(Me.TextBox_FS_MK)
        Me.Panel_FS_MK.Controls.Add(Me.Label_FS_MK)
        Me.Panel_FS_MK.Location = New System.Drawing.Point(9, 122)
        Me.Panel_FS_MK.Name = "Panel_FS_MK"
        Me.Panel_FS_MK.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FS_MK.TabIndex = 113
        '
        'Button_Info_FS
        '
        Me.Button_Info_FS.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Info_FS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Info_FS.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Info_FS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Info_FS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Info_FS.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info_FS.ForeColor = System.Drawing.Color.Black
        Me.Button_Info_FS.Image = My.Resources.Resources.info_16
        Me.Button_Info_FS.Location = New System.Drawing.Point(381, 0)
        Me.Button_Info_FS.Name = "Button_Info_FS"
        Me.Button_Info_FS.Size = New System.Drawing.Size(19, 22)
        Me.Button_Info_FS.TabIndex = 44
        Me.Button_Info_FS.TabStop = False
        Me.Button_Info_FS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Info_FS.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Info_FS.UseVisualStyleBackColor = False
        '
        'Label_FS_MK_Unit
        '
        Me.Label_FS_MK_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_FS_MK_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_FS_MK_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_FS_MK_Unit.Name = "Label_FS_MK_Unit"
        Me.Label_FS_MK_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_FS_MK_Unit.TabIndex = 2
        Me.Label_FS_MK_Unit.Text = "N"
        Me.Label_FS_MK_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_FS_MK
        '
        Me.TextBox_FS_MK.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_FS_MK.ForeColor = System.Drawing.Color.Black
        Me.TextBox_FS_MK.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_FS_MK.MaxLength = 255
        Me.TextBox_FS_MK.Name = "TextBox_FS_MK"
        Me.TextBox_FS_MK.ShortcutsEnabled = False
        Me.TextBox_FS_MK.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_FS_MK.TabIndex = 4
        Me.TextBox_FS_MK.Text = "0"
        Me.TextBox_FS_MK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_FS_MK
        '
        Me.Label_FS_MK.BackColor = System.Drawing.Color.Transparent
        Me.Label_FS_MK.ForeColor = System.Drawing.Color.Black
        Me.Label_FS_MK.Location = New System.Drawing.Point(5, 2)
        Me.Label_FS_MK.Name = "Label_FS_MK"
        Me.Label_FS_MK.Size = New System.Drawing.Size(255, 18)
        Me.Label_FS_MK.TabIndex = 0
        Me.Label_FS_MK.Text = "_zusätzlicher Widerstand der Messerkante(n) - FS:"
        Me.Label_FS_MK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_MK1
        '
        Me.Panel_GFX_MK1.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_MK1.BackgroundImage = My.Resources.Resources.design_rolling_knife_edge_grey_32
        Me.Panel_GFX_MK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_MK1.Location = New System.Drawing.Point(333, 3)
        Me.Panel_GFX_MK1.Name = "Panel_GFX_MK1"
        Me.Panel_GFX_MK1.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_MK1.TabIndex = 112
        '
        'Panel_SMK2
        '
        Me.Panel_SMK2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_SMK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_SMK2.Controls.Add(Me.CheckBox_SMK2)
        Me.Panel_SMK2.Location = New System.Drawing.Point(9, 99)
        Me.Panel_SMK2.Name = "Panel_SMK2"
        Me.Panel_SMK2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_SMK2.TabIndex = 111
        '
        'CheckBox_SMK2
        '
        Me.CheckBox_SMK2.AutoSize = True
        Me.CheckBox_SMK2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_SMK2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_SMK2.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_SMK2.Name = "CheckBox_SMK2"
        Me.CheckBox_SMK2.Size = New System.Drawing.Size(228, 17)
        Me.CheckBox_SMK2.TabIndex = 28
        Me.CheckBox_SMK2.Text = "_stehende Messerkante im Abgabebereich"
        Me.CheckBox_SMK2.UseVisualStyleBackColor = False
        '
        'Panel_SMK1
        '
        Me.Panel_SMK1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_SMK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_SMK1.Controls.Add(Me.CheckBox_SMK1)
        Me.Panel_SMK1.Location = New System.Drawing.Point(9, 53)
        Me.Panel_SMK1.Name = "Panel_SMK1"
        Me.Panel_SMK1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_SMK1.TabIndex = 110
        '
        'CheckBox_SMK1
        '
        Me.CheckBox_SMK1.AutoSize = True
        Me.CheckBox_SMK1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_SMK1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_SMK1.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_SMK1.Name = "CheckBox_SMK1"
        Me.CheckBox_SMK1.Size = New System.Drawing.Size(231, 17)
        Me.CheckBox_SMK1.TabIndex = 28
        Me.CheckBox_SMK1.Text = "_stehende Messerkante im Aufgabebereich"
        Me.CheckBox_SMK1.UseVisualStyleBackColor = False
        '
        'Panel_RMK2
        '
        Me.Panel_RMK2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RMK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_RMK2.Controls.Add(Me.CheckBox_RMK2)
        Me.Panel_RMK2.Location = New System.Drawing.Point(9, 76)
        Me.Panel_RMK2.Name = "Panel_RMK2"
        Me.Panel_RMK2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RMK2.TabIndex = 109
        '
        'CheckBox_RMK2
        '
        Me.CheckBox_RMK2.AutoSize = True
        Me.CheckBox_RMK2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_RMK2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_RMK2.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_RMK2.Name = "CheckBox_RMK2"
        Me.CheckBox_RMK2.Size = New System.Drawing.Size(221, 17)
        Me.CheckBox_RMK2.TabIndex = 28
        Me.CheckBox_RMK2.Text = "_rollende Messerkante im Abgabebereich"
        Me.CheckBox_RMK2.UseVisualStyleBackColor = False
        '
        'Panel_GFX_MK2
        '
        Me.Panel_GFX_MK2.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_MK2.BackgroundImage = My.Resources.Resources.design_rolling_knife_edge_discharging_grey_32
        Me.Panel_GFX_MK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_MK2.Location = New System.Drawing.Point(369, 3)
        Me.Panel_GFX_MK2.Name = "Panel_GFX_MK2"
        Me.Panel_GFX_MK2.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_MK2.TabIndex = 108
        '
        'Panel_RMK1
        '
        Me.Panel_RMK1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_RMK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_RMK1.Controls.Add(Me.CheckBox_RMK1)
        Me.Panel_RMK1.Location = New System.Drawing.Point(9, 30)
        Me.Panel_RMK1.Name = "Panel_RMK1"
        Me.Panel_RMK1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_RMK1.TabIndex = 107
        '
        'CheckBox_RMK1
        '
        Me.CheckBox_RMK1.AutoSize = True
        Me.CheckBox_RMK1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_RMK1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_RMK1.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_RMK1.Name = "CheckBox_RMK1"
        Me.CheckBox_RMK1.Size = New System.Drawing.Size(224, 17)
        Me.CheckBox_RMK1.TabIndex = 28
        Me.CheckBox_RMK1.Text = "_rollende Messerkante im Aufgabebereich"
        Me.CheckBox_RMK1.UseVisualStyleBackColor = False
        '
        'Panel_FZ1
        '
        Me.Panel_FZ1.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FZ1.Controls.Add(Me.Label_Result_FZ1)
        Me.Panel_FZ1.Controls.Add(Me.Label_FZ1_Unit)
        Me.Panel_FZ1.Controls.Add(Me.Label_FZ1)
        Me.Panel_FZ1.Location = New System.Drawing.Point(9, 295)
        Me.Panel_FZ1.Name = "Panel_FZ1"
        Me.Panel_FZ1.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FZ1.TabIndex = 109
        '
        'Label_Result_FZ1
        '
        Me.Label_Result_FZ1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_FZ1.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_FZ1.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_FZ1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_FZ1.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_FZ1.Name = "Label_Result_FZ1"
        Me.Label_Result_FZ1.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_FZ1.TabIndex = 3
        Me.Label_Result_FZ1.Text = "0"
        Me.Label_Result_FZ1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FZ1_Unit
        '
        Me.Label_FZ1_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_FZ1_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_FZ1_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_FZ1_Unit.Name = "Label_FZ1_Unit"
        Me.Label_FZ1_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_FZ1_Unit.TabIndex = 2
        Me.Label_FZ1_Unit.Text = "N"
        Me.Label_FZ1_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_FZ1
        '
        Me.Label_FZ1.BackColor = System.Drawing.Color.Transparent
        Me.Label_FZ1.ForeColor = System.Drawing.Color.Black
        Me.Label_FZ1.Location = New System.Drawing.Point(5, 2)
        Me.Label_FZ1.Name = "Label_FZ1"
        Me.Label_FZ1.Size = New System.Drawing.Size(255, 18)
        Me.Label_FZ1.TabIndex = 0
        Me.Label_FZ1.Text = "_Gesamtwiderstand der Sperren / Abweiser - FZ1:"
        Me.Label_FZ1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyStau
        '
        Me.Panel_MyStau.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyStau.Controls.Add(Me.TextBox_MyStau)
        Me.Panel_MyStau.Controls.Add(Me.Label_MyStau)
        Me.Panel_MyStau.Location = New System.Drawing.Point(9, 235)
        Me.Panel_MyStau.Name = "Panel_MyStau"
        Me.Panel_MyStau.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyStau.TabIndex = 105
        '
        'TextBox_MyStau
        '
        Me.TextBox_MyStau.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_MyStau.ForeColor = System.Drawing.Color.Black
        Me.TextBox_MyStau.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_MyStau.MaxLength = 255
        Me.TextBox_MyStau.Name = "TextBox_MyStau"
        Me.TextBox_MyStau.ShortcutsEnabled = False
        Me.TextBox_MyStau.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_MyStau.TabIndex = 4
        Me.TextBox_MyStau.Text = "0"
        Me.TextBox_MyStau.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_MyStau
        '
        Me.Label_MyStau.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyStau.ForeColor = System.Drawing.Color.Black
        Me.Label_MyStau.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyStau.Name = "Label_MyStau"
        Me.Label_MyStau.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyStau.TabIndex = 0
        Me.Label_MyStau.Text = "_gewählter Reibwert (für Stau) - µSt:"
        Me.Label_MyStau.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_MyStau_DB
        '
        Me.Panel_MyStau_DB.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_MyStau_DB.Controls.Add(Me.Label_Result_MyStau_DB)
        Me.Panel_MyStau_DB.Controls.Add(Me.Label_MyStau_DB)
        Me.Panel_MyStau_DB.Location = New System.Drawing.Point(9, 212)
        Me.Panel_MyStau_DB.Name = "Panel_MyStau_DB"
        Me.Panel_MyStau_DB.Size = New System.Drawing.Size(400, 22)
        Me.Panel_MyStau_DB.TabIndex = 104
        '
        'Label_Result_MyStau_DB
        '
        Me.Label_Result_MyStau_DB.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_MyStau_DB.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_MyStau_DB.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_MyStau_DB.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_MyStau_DB.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_MyStau_DB.Name = "Label_Result_MyStau_DB"
        Me.Label_Result_MyStau_DB.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_MyStau_DB.TabIndex = 4
        Me.Label_Result_MyStau_DB.Text = "0"
        Me.Label_Result_MyStau_DB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MyStau_DB
        '
        Me.Label_MyStau_DB.BackColor = System.Drawing.Color.Transparent
        Me.Label_MyStau_DB.ForeColor = System.Drawing.Color.Black
        Me.Label_MyStau_DB.Location = New System.Drawing.Point(5, 2)
        Me.Label_MyStau_DB.Name = "Label_MyStau_DB"
        Me.Label_MyStau_DB.Size = New System.Drawing.Size(255, 18)
        Me.Label_MyStau_DB.TabIndex = 0
        Me.Label_MyStau_DB.Text = "_DB - Reibwert für Gurt-Tragseite ( bei Stau) - µSt:"
        Me.Label_MyStau_DB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Anz_Deflector
        '
        Me.Panel_Anz_Deflector.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Anz_Deflector.Controls.Add(Me.TextBox_Anz_Deflector)
        Me.Panel_Anz_Deflector.Controls.Add(Me.Label_Anz_Deflector)
        Me.Panel_Anz_Deflector.Location = New System.Drawing.Point(9, 159)
        Me.Panel_Anz_Deflector.Name = "Panel_Anz_Deflector"
        Me.Panel_Anz_Deflector.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Anz_Deflector.TabIndex = 103
        '
        'TextBox_Anz_Deflector
        '
        Me.TextBox_Anz_Deflector.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Anz_Deflector.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Anz_Deflector.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Anz_Deflector.MaxLength = 255
        Me.TextBox_Anz_Deflector.Name = "TextBox_Anz_Deflector"
        Me.TextBox_Anz_Deflector.ShortcutsEnabled = False
        Me.TextBox_Anz_Deflector.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Anz_Deflector.TabIndex = 4
        Me.TextBox_Anz_Deflector.Text = "0"
        Me.TextBox_Anz_Deflector.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Anz_Deflector
        '
        Me.Label_Anz_Deflector.BackColor = System.Drawing.Color.Transparent
        Me.Label_Anz_Deflector.ForeColor = System.Drawing.Color.Black
        Me.Label_Anz_Deflector.Location = New System.Drawing.Point(5, 2)
        Me.Label_Anz_Deflector.Name = "Label_Anz_Deflector"
        Me.Label_Anz_Deflector.Size = New System.Drawing.Size(255, 18)
        Me.Label_Anz_Deflector.TabIndex = 0
        Me.Label_Anz_Deflector.Text = "_Anzahl der Stückgut-Abweiser - nD:"
        Me.Label_Anz_Deflector.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_Deflector
        '
        Me.Panel_GFX_Deflector.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Deflector.BackgroundImage = My.Resources.Resources.design_deflector_grey_32
        Me.Panel_GFX_Deflector.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Deflector.Location = New System.Drawing.Point(369, 109)
        Me.Panel_GFX_Deflector.Name = "Panel_GFX_Deflector"
        Me.Panel_GFX_Deflector.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Deflector.TabIndex = 102
        '
        'Panel_Deflector
        '
        Me.Panel_Deflector.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Deflector.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_Deflector.Controls.Add(Me.CheckBox_Deflector)
        Me.Panel_Deflector.Location = New System.Drawing.Point(9, 136)
        Me.Panel_Deflector.Name = "Panel_Deflector"
        Me.Panel_Deflector.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Deflector.TabIndex = 101
        '
        'CheckBox_Deflector
        '
        Me.CheckBox_Deflector.AutoSize = True
        Me.CheckBox_Deflector.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Deflector.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Deflector.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_Deflector.Name = "CheckBox_Deflector"
        Me.CheckBox_Deflector.Size = New System.Drawing.Size(241, 17)
        Me.CheckBox_Deflector.TabIndex = 28
        Me.CheckBox_Deflector.Text = "_Transportband besitzt Abweiser für Stückgut"
        Me.CheckBox_Deflector.UseVisualStyleBackColor = False
        '
        'Panel_Stck_pro_Stausperre
        '
        Me.Panel_Stck_pro_Stausperre.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Stck_pro_Stausperre.Controls.Add(Me.TextBox_Stck_pro_Stausperre)
        Me.Panel_Stck_pro_Stausperre.Controls.Add(Me.Label_Stck_pro_Stausperre)
        Me.Panel_Stck_pro_Stausperre.Location = New System.Drawing.Point(9, 76)
        Me.Panel_Stck_pro_Stausperre.Name = "Panel_Stck_pro_Stausperre"
        Me.Panel_Stck_pro_Stausperre.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Stck_pro_Stausperre.TabIndex = 100
        '
        'TextBox_Stck_pro_Stausperre
        '
        Me.TextBox_Stck_pro_Stausperre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Stck_pro_Stausperre.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Stck_pro_Stausperre.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Stck_pro_Stausperre.MaxLength = 255
        Me.TextBox_Stck_pro_Stausperre.Name = "TextBox_Stck_pro_Stausperre"
        Me.TextBox_Stck_pro_Stausperre.ShortcutsEnabled = False
        Me.TextBox_Stck_pro_Stausperre.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Stck_pro_Stausperre.TabIndex = 4
        Me.TextBox_Stck_pro_Stausperre.Text = "0"
        Me.TextBox_Stck_pro_Stausperre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stck_pro_Stausperre
        '
        Me.Label_Stck_pro_Stausperre.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stck_pro_Stausperre.ForeColor = System.Drawing.Color.Black
        Me.Label_Stck_pro_Stausperre.Location = New System.Drawing.Point(5, 2)
        Me.Label_Stck_pro_Stausperre.Name = "Label_Stck_pro_Stausperre"
        Me.Label_Stck_pro_Stausperre.Size = New System.Drawing.Size(255, 18)
        Me.Label_Stck_pro_Stausperre.TabIndex = 0
        Me.Label_Stck_pro_Stausperre.Text = "_Anzahl der Stückgüter pro Stausperre - nC:"
        Me.Label_Stck_pro_Stausperre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Anz_Stausperren
        '
        Me.Panel_Anz_Stausperren.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Anz_Stausperren.Controls.Add(Me.TextBox_Anz_Stausperren)
        Me.Panel_Anz_Stausperren.Controls.Add(Me.Label_Anz_Stausperren)
        Me.Panel_Anz_Stausperren.Location = New System.Drawing.Point(9, 53)
        Me.Panel_Anz_Stausperren.Name = "Panel_Anz_Stausperren"
        Me.Panel_Anz_Stausperren.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Anz_Stausperren.TabIndex = 99
        '
        'TextBox_Anz_Stausperren
        '
        Me.TextBox_Anz_Stausperren.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_Anz_Stausperren.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Anz_Stausperren.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_Anz_Stausperren.MaxLength = 255
        Me.TextBox_Anz_Stausperren.Name = "TextBox_Anz_Stausperren"
        Me.TextBox_Anz_Stausperren.ShortcutsEnabled = False
        Me.TextBox_Anz_Stausperren.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_Anz_Stausperren.TabIndex = 4
        Me.TextBox_Anz_Stausperren.Text = "0"
        Me.TextBox_Anz_Stausperren.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Anz_Stausperren
        '
        Me.Label_Anz_Stausperren.BackColor = System.Drawing.Color.Transparent
        Me.Label_Anz_Stausperren.ForeColor = System.Drawing.Color.Black
        Me.Label_Anz_Stausperren.Location = New System.Drawing.Point(5, 2)
        Me.Label_Anz_Stausperren.Name = "Label_Anz_Stausperren"
        Me.Label_Anz_Stausperren.Size = New System.Drawing.Size(255, 18)
        Me.Label_Anz_Stausperren.TabIndex = 0
        Me.Label_Anz_Stausperren.Text = "_Anzahl der Stausperren - nJB:"
        Me.Label_Anz_Stausperren.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_GFX_JamBarrier
        '
        Me.Panel_GFX_JamBarrier.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_JamBarrier.BackgroundImage = My.Resources.Resources.design_jam_barrier_grey_32
        Me.Panel_GFX_JamBarrier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_JamBarrier.Location = New System.Drawing.Point(369, 3)
        Me.Panel_GFX_JamBarrier.Name = "Panel_GFX_JamBarrier"
        Me.Panel_GFX_JamBarrier.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_JamBarrier.TabIndex = 98
        '
        'Panel_JamBarrier
        '
        Me.Panel_JamBarrier.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_JamBarrier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_JamBarrier.Controls.Add(Me.CheckBox_JamBarrier)
        Me.Panel_JamBarrier.Location = New System.Drawing.Point(9, 30)
        Me.Panel_JamBarrier.Name = "Panel_JamBarrier"
        Me.Panel_JamBarrier.Size = New System.Drawing.Size(400, 22)
        Me.Panel_JamBarrier.TabIndex = 97
        '
        'CheckBox_JamBarrier
        '
        Me.CheckBox_JamBarrier.AutoSize = True
        Me.CheckBox_JamBarrier.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_JamBarrier.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_JamBarrier.Location = New System.Drawing.Point(4, 4)
        Me.CheckBox_JamBarrier.Name = "CheckBox_JamBarrier"
        Me.CheckBox_JamBarrier.Size = New System.Drawing.Size(261, 17)
        Me.CheckBox_JamBarrier.TabIndex = 28
        Me.CheckBox_JamBarrier.Text = "_Transportband besitzt Stausperre(n) für Stückgut"
        Me.CheckBox_JamBarrier.UseVisualStyleBackColor = False
        '
        'Panel_GC_me
        '
        Me.Panel_GC_me.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_GC_me.Controls.Add(Me.Label_Result_GC_me)
        Me.Panel_GC_me.Controls.Add(Me.Label_GC_me_Unit)
        Me.Panel_GC_me.Controls.Add(Me.Label_GC_me)
        Me.Panel_GC_me.Location = New System.Drawing.Point(9, 189)
        Me.Panel_GC_me.Name = "Panel_GC_me"
        Me.Panel_GC_me.Size = New System.Drawing.Size(400, 22)
        Me.Panel_GC_me.TabIndex = 96
        '
        'Label_Result_GC_me
        '
        Me.Label_Result_GC_me.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_GC_me.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_GC_me.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_GC_me.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_GC_me.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_GC_me.Name = "Label_Result_GC_me"
        Me.Label_Result_GC_me.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_GC_me.TabIndex = 3
        Me.Label_Result_GC_me.Text = "0"
        Me.Label_Result_GC_me.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GC_me_Unit
        '
        Me.Label_GC_me_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_GC_me_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_GC_me_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_GC_me_Unit.Name = "Label_GC_me_Unit"
        Me.Label_GC_me_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_GC_me_Unit.TabIndex = 2
        Me.Label_GC_me_Unit.Text = "kg"
        Me.Label_GC_me_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Button_Equate_C
        '
        Me.Button_Equate_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Equate_C.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Equate_C.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Equate_C.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Equate_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Equate_C.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Equate_C.ForeColor = System.Drawing.Color.Black
        Me.Button_Equate_C.Image = My.Resources.Resources.equate_16x44
        Me.Button_Equate_C.Location = New System.Drawing.Point(811, 53)
        Me.Button_Equate_C.Name = "Button_Equate_C"
        Me.Button_Equate_C.Size = New System.Drawing.Size(19, 45)
        Me.Button_Equate_C.TabIndex = 105
        Me.Button_Equate_C.TabStop = False
        Me.Button_Equate_C.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Equate_C.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Equate_C.UseVisualStyleBackColor = False
        '
        'Panel_C
        '
        Me.Panel_C.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_C.Controls.Add(Me.TextBox_C)
        Me.Panel_C.Controls.Add(Me.Label_C)
        Me.Panel_C.Location = New System.Drawing.Point(430, 76)
        Me.Panel_C.Name = "Panel_C"
        Me.Panel_C.Size = New System.Drawing.Size(400, 22)
        Me.Panel_C.TabIndex = 104
        '
        'TextBox_C
        '
        Me.TextBox_C.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_C.ForeColor = System.Drawing.Color.Black
        Me.TextBox_C.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_C.MaxLength = 255
        Me.TextBox_C.Name = "TextBox_C"
        Me.TextBox_C.ShortcutsEnabled = False
        Me.TextBox_C.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_C.TabIndex = 5
        Me.TextBox_C.Text = "0"
        Me.TextBox_C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_C
        '
        Me.Label_C.BackColor = System.Drawing.Color.Transparent
        Me.Label_C.ForeColor = System.Drawing.Color.Black
        Me.Label_C.Location = New System.Drawing.Point(5, 2)
        Me.Label_C.Name = "Label_C"
        Me.Label_C.Size = New System.Drawing.Size(255, 18)
        Me.Label_C.TabIndex = 0
        Me.Label_C.Text = "_gewählter Nebenwiderstandsbeiwert - C:"
        Me.Label_C.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_C_calc
        '
        Me.Panel_C_calc.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_C_calc.Controls.Add(Me.Button_Info_C)
        Me.Panel_C_calc.Controls.Add(Me.Label_C_calc_Result)
        Me.Panel_C_calc.Controls.Add(Me.Label_C_calc)
        Me.Panel_C_calc.Location = New System.Drawing.Point(430, 53)
        Me.Panel_C_calc.Name = "Panel_C_calc"
        Me.Panel_C_calc.Size = New System.Drawing.Size(400, 22)
        Me.Panel_C_calc.TabIndex = 103
        '
        'Button_Info_C
        '
        Me.Button_Info_C.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Button_Info_C.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Button_Info_C.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.Button_Info_C.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.Button_Info_C.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Info_C.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Info_C.ForeColor = System.Drawing.Color.Black
        Me.Button_Info_C.Image = My.Resources.Resources.info_16
        Me.Button_Info_C.Location = New System.Drawing.Point(360, 0)
        Me.Button_Info_C.Name = "Button_Info_C"
        Me.Button_Info_C.Size = New System.Drawing.Size(19, 22)
        Me.Button_Info_C.TabIndex = 45
        Me.Button_Info_C.TabStop = False
        Me.Button_Info_C.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Info_C.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Info_C.UseVisualStyleBackColor = False
        '
        'Label_C_calc_Result
        '
        Me.Label_C_calc_Result.BackColor = System.Drawing.Color.Transparent
        Me.Label_C_calc_Result.ForeColor = System.Drawing.Color.Black
        Me.Label_C_calc_Result.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_C_calc_Result.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_C_calc_Result.Location = New System.Drawing.Point(258, 0)
        Me.Label_C_calc_Result.Name = "Label_C_calc_Result"
        Me.Label_C_calc_Result.Size = New System.Drawing.Size(90, 22)
        Me.Label_C_calc_Result.TabIndex = 39
        Me.Label_C_calc_Result.Text = "0"
        Me.Label_C_calc_Result.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_C_calc
        '
        Me.Label_C_calc.BackColor = System.Drawing.Color.Transparent
        Me.Label_C_calc.ForeColor = System.Drawing.Color.Black
        Me.Label_C_calc.Location = New System.Drawing.Point(5, 2)
        Me.Label_C_calc.Name = "Label_C_calc"
        Me.Label_C_calc.Size = New System.Drawing.Size(255, 18)
        Me.Label_C_calc.TabIndex = 0
        Me.Label_C_calc.Text = "_errechneter Nebenwiderstandsbeiwert - C:"
        Me.Label_C_calc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_BeltWidth
        '
        Me.Panel_BeltWidth.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_BeltWidth.Controls.Add(Me.PictureBox_Warning_B)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_Unit_BeltWidth)
        Me.Panel_BeltWidth.Controls.Add(Me.TextBox_BeltWidth)
        Me.Panel_BeltWidth.Controls.Add(Me.Label_BeltWidth)
        Me.Panel_BeltWidth.Location = New System.Drawing.Point(10, 53)
        Me.Panel_BeltWidth.Name = "Panel_BeltWidth"
        Me.Panel_BeltWidth.Size = New System.Drawing.Size(400, 22)
        Me.Panel_BeltWidth.TabIndex = 102
        '
        'PictureBox_Warning_B
        '
        Me.PictureBox_Warning_B.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_Warning_B.Image = My.Resources.Resources.warning_16
        Me.PictureBox_Warning_B.Location = New System.Drawing.Point(380, 4)
        Me.PictureBox_Warning_B.Name = "PictureBox_Warning_B"
        Me.PictureBox_Warning_B.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox_Warning_B.TabIndex = 39
        Me.PictureBox_Warning_B.TabStop = False
        '
        'Label_Unit_BeltWidth
        '
        Me.Label_Unit_BeltWidth.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_BeltWidth.ForeColor = System.Drawing.Color.Black
        Me.Label_Unit_BeltWidth.Location = New System.Drawing.Point(350, 2)
        Me.Label_Unit_BeltWidth.Name = "Label_Unit_BeltWidth"
        Me.Label_Unit_BeltWidth.Size = New System.Drawing.Size(45, 18)
        Me.Label_Unit_BeltWidth.TabIndex = 2
        Me.Label_Unit_BeltWidth.Text = "mm"
        Me.Label_Unit_BeltWidth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_BeltWidth
        '
        Me.TextBox_BeltWidth.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox_BeltWidth.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BeltWidth.Location = New System.Drawing.Point(260, 1)
        Me.TextBox_BeltWidth.MaxLength = 255
        Me.TextBox_BeltWidth.Name = "TextBox_BeltWidth"
        Me.TextBox_BeltWidth.ShortcutsEnabled = False
        Me.TextBox_BeltWidth.Size = New System.Drawing.Size(88, 20)
        Me.TextBox_BeltWidth.TabIndex = 4
        Me.TextBox_BeltWidth.Text = "0"
        Me.TextBox_BeltWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_BeltWidth
        '
        Me.Label_BeltWidth.BackColor = System.Drawing.Color.Transparent
        Me.Label_BeltWidth.ForeColor = System.Drawing.Color.Black
        Me.Label_BeltWidth.Location = New System.Drawing.Point(5, 2)
        Me.Label_BeltWidth.Name = "Label_BeltWidth"
        Me.Label_BeltWidth.Size = New System.Drawing.Size(255, 18)
        Me.Label_BeltWidth.TabIndex = 0
        Me.Label_BeltWidth.Text = "_gewählte Transportgurt-Breite - B:"
        Me.Label_BeltWidth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Bmin
        '
        Me.Panel_Bmin.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Bmin.Controls.Add(Me.Label_Result_Bmin)
        Me.Panel_Bmin.Controls.Add(Me.Label_Bmin_Unit)
        Me.Panel_Bmin.Controls.Add(Me.Label_Bmin)
        Me.Panel_Bmin.Location = New System.Drawing.Point(10, 30)
        Me.Panel_Bmin.Name = "Panel_Bmin"
        Me.Panel_Bmin.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Bmin.TabIndex = 101
        '
        'Label_Result_Bmin
        '
        Me.Label_Result_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Bmin.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Bmin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Bmin.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Bmin.Name = "Label_Result_Bmin"
        Me.Label_Result_Bmin.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Bmin.TabIndex = 3
        Me.Label_Result_Bmin.Text = "0"
        Me.Label_Result_Bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Bmin_Unit
        '
        Me.Label_Bmin_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bmin_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_Bmin_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_Bmin_Unit.Name = "Label_Bmin_Unit"
        Me.Label_Bmin_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_Bmin_Unit.TabIndex = 2
        Me.Label_Bmin_Unit.Text = "mm"
        Me.Label_Bmin_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Bmin
        '
        Me.Label_Bmin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bmin.ForeColor = System.Drawing.Color.Black
        Me.Label_Bmin.Location = New System.Drawing.Point(5, 2)
        Me.Label_Bmin.Name = "Label_Bmin"
        Me.Label_Bmin.Size = New System.Drawing.Size(255, 18)
        Me.Label_Bmin.TabIndex = 0
        Me.Label_Bmin.Text = "_empfohlene Transportgurt-Mindestbreite - B min:"
        Me.Label_Bmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_LT
        '
        Me.Panel_LT.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_LT.Controls.Add(Me.TextBox_LT)
        Me.Panel_LT.Controls.Add(Me.Label_Unit_LT)
        Me.Panel_LT.Controls.Add(Me.Label_LT)
        Me.Panel_LT.Location = New System.Drawing.Point(10, 76)
        Me.Panel_LT.Name = "Panel_LT"
        Me.Panel_LT.Size = New System.Drawing.Size(400, 22)
        Me.Panel_LT.TabIndex = 96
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
        Me.TextBox_LT.TabIndex = 5
        Me.TextBox_LT.Text = "0"
        Me.TextBox_LT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Label_LT
        '
        Me.Label_LT.BackColor = System.Drawing.Color.Transparent
        Me.Label_LT.ForeColor = System.Drawing.Color.Black
        Me.Label_LT.Location = New System.Drawing.Point(5, 2)
        Me.Label_LT.Name = "Label_LT"
        Me.Label_LT.Size = New System.Drawing.Size(255, 18)
        Me.Label_LT.TabIndex = 0
        Me.Label_LT.Text = "_Gesamtlänge des Obertrums (Förderstrecke) - LT:"
        Me.Label_LT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Alpha_max
        '
        Me.Panel_Alpha_max.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_Alpha_max.Controls.Add(Me.Label_Result_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.PictureBox_Warning_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.Label_Unit_Alpha_max)
        Me.Panel_Alpha_max.Controls.Add(Me.Label_Alpha_max)
        Me.Panel_Alpha_max.Location = New System.Drawing.Point(430, 30)
        Me.Panel_Alpha_max.Name = "Panel_Alpha_max"
        Me.Panel_Alpha_max.Size = New System.Drawing.Size(400, 22)
        Me.Panel_Alpha_max.TabIndex = 23
        '
        'Label_Result_Alpha_max
        '
        Me.Label_Result_Alpha_max.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_Alpha_max.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_Alpha_max.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_Alpha_max.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_Alpha_max.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_Alpha_max.Name = "Label_Result_Alpha_max"
        Me.Label_Result_Alpha_max.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_Alpha_max.TabIndex = 39
        Me.Label_Result_Alpha_max.Text = "0"
        Me.Label_Result_Alpha_max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_greybar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Panel_Dec)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Calc)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 864)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(896, 43)
        Me.Panel_Buttonbar.TabIndex = 16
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
        Me.btn_Calc.Size = New System.Drawing.Size(116, 26)
        Me.btn_Calc.TabIndex = 43
        Me.btn_Calc.TabStop = False
        Me.btn_Calc.Text = "_Berechnung"
        Me.btn_Calc.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Calc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Calc.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Cancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Image = My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(562, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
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
        Me.btn_Accept.Location = New System.Drawing.Point(440, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
        '
        'Panel_GFX_Scraper
        '
        Me.Panel_GFX_Scraper.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Panel_GFX_Scraper.BackgroundImage = My.Resources.Resources.design_scraper_grey_32
        Me.Panel_GFX_Scraper.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel_GFX_Scraper.Location = New System.Drawing.Point(790, 3)
        Me.Panel_GFX_Scraper.Name = "Panel_GFX_Scraper"
        Me.Panel_GFX_Scraper.Size = New System.Drawing.Size(32, 31)
        Me.Panel_GFX_Scraper.TabIndex = 94
        '
        'Panel_FZ2
        '
        Me.Panel_FZ2.BackgroundImage = My.Resources.Resources.input_400x22
        Me.Panel_FZ2.Controls.Add(Me.Label_Result_FZ2)
        Me.Panel_FZ2.Controls.Add(Me.Label_FZ2_Unit)
        Me.Panel_FZ2.Controls.Add(Me.Label_FZ2)
        Me.Panel_FZ2.Location = New System.Drawing.Point(430, 175)
        Me.Panel_FZ2.Name = "Panel_FZ2"
        Me.Panel_FZ2.Size = New System.Drawing.Size(400, 22)
        Me.Panel_FZ2.TabIndex = 93
        '
        'Label_Result_FZ2
        '
        Me.Label_Result_FZ2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Result_FZ2.ForeColor = System.Drawing.Color.Black
        Me.Label_Result_FZ2.Image = My.Resources.Resources.combo_label_300x22
        Me.Label_Result_FZ2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Result_FZ2.Location = New System.Drawing.Point(258, 0)
        Me.Label_Result_FZ2.Name = "Label_Result_FZ2"
        Me.Label_Result_FZ2.Size = New System.Drawing.Size(90, 22)
        Me.Label_Result_FZ2.TabIndex = 3
        Me.Label_Result_FZ2.Text = "0"
        Me.Label_Result_FZ2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_FZ2_Unit
        '
        Me.Label_FZ2_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_FZ2_Unit.ForeColor = System.Drawing.Color.Black
        Me.Label_FZ2_Unit.Location = New System.Drawing.Point(350, 2)
        Me.Label_FZ2_Unit.Name = "Label_FZ2_Unit"
        Me.Label_FZ2_Unit.Size = New System.Drawing.Size(45, 18)
        Me.Label_FZ2_Unit.TabIndex = 2
        Me.Label_FZ2_Unit.Text = "N"
        Me.Label_FZ2_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_FZ2
        '
        Me.Label_FZ2.BackColor = System.Drawing.Color.Transparent
        Me.Label_FZ2.ForeColor = System.Drawing.Color.Black
        Me.Label_FZ2.Location = New System.Drawing.Point(5, 2)
        Me.Label_FZ2.Name = "Label_FZ2"
        Me.Label_FZ2.Size = New System.Drawing.Size(255, 18)
        Me.Label_FZ2.TabIndex = 0
        Me.Label_FZ2.Text = "_Gesamtwiderstand der Zusatzelemente - FZ2:"
        Me.Label_FZ2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Scrapers_Remove
        '
        Me.btn_Scrapers_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Scrapers_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Scrapers_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Scrapers_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Scrapers_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Scrapers_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Scrapers_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_Scrapers_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_Scrapers_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Scrapers_Remove.Location = New System.Drawing.Point(275, 4)
        Me.btn_Scrapers_Remove.Name = "btn_Scrapers_Remove"
        Me.btn_Scrapers_Remove.Size = New System.Drawing.Size(131, 26)
        Me.btn_Scrapers_Remove.TabIndex = 50
        Me.btn_Scrapers_Remove.TabStop = False
        Me.btn_Scrapers_Remove.Text = "_Entfernen"
        Me.btn_Scrapers_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Scrapers_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Scrapers_Remove.UseVisualStyleBackColor = False
        '
        'btn_Scrapers_Edit
        '
        Me.btn_Scrapers_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Scrapers_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Scrapers_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Scrapers_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Scrapers_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Scrapers_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Scrapers_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_Scrapers_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_Scrapers_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Scrapers_Edit.Location = New System.Drawing.Point(139, 4)
        Me.btn_Scrapers_Edit.Name = "btn_Scrapers_Edit"
        Me.btn_Scrapers_Edit.Size = New System.Drawing.Size(132, 26)
        Me.btn_Scrapers_Edit.TabIndex = 49
        Me.btn_Scrapers_Edit.TabStop = False
        Me.btn_Scrapers_Edit.Text = "_Editieren"
        Me.btn_Scrapers_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Scrapers_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Scrapers_Edit.UseVisualStyleBackColor = False
        '
        'btn_Scrapers_Add
        '
        Me.btn_Scrapers_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Scrapers_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Scrapers_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Scrapers_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Scrapers_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Scrapers_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Scrapers_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_Scrapers_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_Scrapers_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Scrapers_Add.Location = New System.Drawing.Point(4, 4)
        Me.btn_Scrapers_Add.Name = "btn_Scrapers_Add"
        Me.btn_Scrapers_Add.Size = New System.Drawing.Size(131, 26)
        Me.btn_Scrapers_Add.TabIndex = 48
        Me.btn_Scrapers_Add.TabStop = False
        Me.btn_Scrapers_Add.Text = "_Hinzufügen"
        Me.btn_Scrapers_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Scrapers_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Scrapers_Add.UseVisualStyleBackColor = False
        '
        'Panel_Head
        '
        Me.Panel_Head.BackgroundImage = My.Resources.Resources.head_greybar_8
        Me.Panel_Head.Controls.Add(Me.Label_DesignStyle)
        Me.Panel_Head.Controls.Add(Me.PictureBox_DesignStyle)
        Me.Panel_Head.Controls.Add(Me.lbl_Head)
        Me.Panel_Head.Controls.Add(Me.Panel_HeadIcon)
        Me.Panel_Head.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Head.Name = "Panel_Head"
        Me.Panel_Head.Size = New System.Drawing.Size(847, 39)
        Me.Panel_Head.TabIndex = 4
        '
        'Label_DesignStyle
        '
        Me.Label_DesignStyle.BackColor = System.Drawing.Color.Transparent
        Me.Label_DesignStyle.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DesignStyle.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label_DesignStyle.Location = New System.Drawing.Point(334, 15)
        Me.Label_DesignStyle.Name = "Label_DesignStyle"
        Me.Label_DesignStyle.Size = New System.Drawing.Size(428, 15)
        Me.Label_DesignStyle.TabIndex = 116
        Me.Label_DesignStyle.Text = "_Muldenbandausführung mit 2-teiligen Muldenstationen"
        Me.Label_DesignStyle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox_DesignStyle
        '
        Me.PictureBox_DesignStyle.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_DesignStyle.Image = My.Resources.Resources.bc_flat_sidewalls_64x32
        Me.PictureBox_DesignStyle.Location = New System.Drawing.Point(768, 2)
        Me.PictureBox_DesignStyle.Name = "PictureBox_DesignStyle"
        Me.PictureBox_DesignStyle.Size = New System.Drawing.Size(64, 32)
        Me.PictureBox_DesignStyle.TabIndex = 115
        Me.PictureBox_DesignStyle.TabStop = False
        '
        'lbl_Head
        '
        Me.lbl_Head.AutoSize = True
        Me.lbl_Head.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Head.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Head.ForeColor = System.Drawing.Color.SlateGray
        Me.lbl_Head.Location = New System.Drawing.Point(48, 9)
        Me.lbl_Head.Name = "lbl_Head"
        Me.lbl_Head.Size = New System.Drawing.Size(253, 23)
        Me.lbl_Head.TabIndex = 1
        Me.lbl_Head.Text = "_KONSTRUKTIVE AUSFÜHRUNG"
        '
        'Panel_HeadIcon
        '
        Me.Panel_HeadIcon.BackColor = System.Drawing.Color.Transparent
        Me.Panel_HeadIcon.BackgroundImage = My.Resources.Resources.design_32
        Me.Panel_HeadIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel_HeadIcon.Location = New System.Drawing.Point(12, 2)
        Me.Panel_HeadIcon.Name = "Panel_HeadIcon"
        Me.Panel_HeadIcon.Size = New System.Drawing.Size(32, 32)
        Me.Panel_HeadIcon.TabIndex = 0
        '
        'frm_cbc_design
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(914, 911)
        Me.Controls.Add(Me.picLock)
        Me.Controls.Add(Me.picWarning)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.Panel_Hide_Barriers)
        Me.Controls.Add(Me.Panel_DriveSpec)
        Me.Controls.Add(Me.Panel_BeltSupport)
        Me.Controls.Add(Me.Panel_KnifeEdge)
        Me.Controls.Add(Me.Panel_Barriers)
        Me.Controls.Add(Me.Panel_Design)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_Scrapers)
        Me.Controls.Add(Me.Panel_Head)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_cbc_design"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_design"
        Me.Panel_Design.ResumeLayout(False)
        Me.Panel_Design.PerformLayout()
        Me.Panel_Scrapers.ResumeLayout(False)
        Me.Panel_Scrapers.PerformLayout()
        Me.Panel_ButtonBar_Rollers.ResumeLayout(False)
        CType(Me.DGV_Scrapers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Barriers.ResumeLayout(False)
        Me.Panel_Barriers.PerformLayout()
        Me.Panel_KnifeEdge.ResumeLayout(False)
        Me.Panel_KnifeEdge.PerformLayout()
        Me.Panel_BeltSupport.ResumeLayout(False)
        Me.Panel_BeltSupport.PerformLayout()
        Me.Panel_DriveSpec.ResumeLayout(False)
        Me.Panel_DriveSpec.PerformLayout()
        CType(Me.picLock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Reversing.ResumeLayout(False)
        Me.Panel_Reversing.PerformLayout()
        Me.Panel_FDTS.ResumeLayout(False)
        Me.Panel_FDTS.PerformLayout()
        Me.Panel_Abst_Unterflur.ResumeLayout(False)
        Me.Panel_Abst_Unterflur.PerformLayout()
        Me.Panel_DrivePos.ResumeLayout(False)
        Me.Panel_DrivePos.PerformLayout()
        Me.Panel_ST_Mode.ResumeLayout(False)
        Me.Panel_ST_Mode.PerformLayout()
        Me.Panel_MyL.ResumeLayout(False)
        Me.Panel_MyL.PerformLayout()
        Me.Panel_TR_Abstand_OT.ResumeLayout(False)
        Me.Panel_TR_Abstand_OT.PerformLayout()
        CType(Me.PictureBox_Warning_TR_Abstand_OT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ST.ResumeLayout(False)
        Me.Panel_ST.PerformLayout()
        Me.Panel_ST_proz.ResumeLayout(False)
        Me.Panel_BS.ResumeLayout(False)
        Me.Panel_BS.PerformLayout()
        Me.Panel_FS_MK.ResumeLayout(False)
        Me.Panel_FS_MK.PerformLayout()
        Me.Panel_SMK2.ResumeLayout(False)
        Me.Panel_SMK2.PerformLayout()
        Me.Panel_SMK1.ResumeLayout(False)
        Me.Panel_SMK1.PerformLayout()
        Me.Panel_RMK2.ResumeLayout(False)
        Me.Panel_RMK2.PerformLayout()
        Me.Panel_RMK1.ResumeLayout(False)
        Me.Panel_RMK1.PerformLayout()
        Me.Panel_FZ1.ResumeLayout(False)
        Me.Panel_MyStau.ResumeLayout(False)
        Me.Panel_MyStau.PerformLayout()
        Me.Panel_MyStau_DB.ResumeLayout(False)
        Me.Panel_Anz_Deflector.ResumeLayout(False)
        Me.Panel_Anz_Deflector.PerformLayout()
        Me.Panel_Deflector.ResumeLayout(False)
        Me.Panel_Deflector.PerformLayout()
        Me.Panel_Stck_pro_Stausperre.ResumeLayout(False)
        Me.Panel_Stck_pro_Stausperre.PerformLayout()
        Me.Panel_Anz_Stausperren.ResumeLayout(False)
        Me.Panel_Anz_Stausperren.PerformLayout()
        Me.Panel_JamBarrier.ResumeLayout(False)
        Me.Panel_JamBarrier.PerformLayout()
        Me.Panel_GC_me.ResumeLayout(False)
        Me.Panel_C.ResumeLayout(False)
        Me.Panel_C.PerformLayout()
        Me.Panel_C_calc.ResumeLayout(False)
        Me.Panel_BeltWidth.ResumeLayout(False)
        Me.Panel_BeltWidth.PerformLayout()
        CType(Me.PictureBox_Warning_B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Bmin.ResumeLayout(False)
        Me.Panel_LT.ResumeLayout(False)
        Me.Panel_LT.PerformLayout()
        Me.Panel_Alpha_max.ResumeLayout(False)
        CType(Me.PictureBox_Warning_Alpha_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Dec.ResumeLayout(False)
        Me.Panel_FZ2.ResumeLayout(False)
        Me.Panel_Head.ResumeLayout(False)
        Me.Panel_Head.PerformLayout()
        CType(Me.PictureBox_DesignStyle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
