Partial Class frm_cbc_editor_belts
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''Die InitializeComponent-Methode wird vom Windows Form-Designer benötigt.
    '''Der Inhalt der Methode kann mit dem Code-Editor geändert werden.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_editor_belts))
        Me.Panel_TB = New System.Windows.Forms.Panel()
        Me.Panel_TB_Sub3 = New System.Windows.Forms.Panel()
        Me.TextBox_Search = New System.Windows.Forms.TextBox()
        Me.Label_TB_Sub3_Separator = New System.Windows.Forms.Label()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.Label_TB_Sub3 = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub2 = New System.Windows.Forms.Panel()
        Me.Label_TB_Sub2_Separator = New System.Windows.Forms.Label()
        Me.btn_RemoveFlag = New System.Windows.Forms.Button()
        Me.btn_SetDisabled = New System.Windows.Forms.Button()
        Me.btn_SetFav = New System.Windows.Forms.Button()
        Me.btn_Belt_Remove = New System.Windows.Forms.Button()
        Me.btn_Belt_Edit = New System.Windows.Forms.Button()
        Me.btn_Belt_AddCopy = New System.Windows.Forms.Button()
        Me.btn_Belt_Add = New System.Windows.Forms.Button()
        Me.Label_TB_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel()
        Me.PictureBox_DB_Icon = New System.Windows.Forms.PictureBox()
        Me.btn_ShowFavsOnly = New System.Windows.Forms.Button()
        Me.btn_View_Filter = New System.Windows.Forms.Button()
        Me.btn_View_Custom_Belts = New System.Windows.Forms.Button()
        Me.btn_View_Standard_Belts = New System.Windows.Forms.Button()
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label()
        Me.Button_Focus = New System.Windows.Forms.Button()
        Me.Panel_DGV_Belts = New System.Windows.Forms.Panel()
        Me.DGV_Belts = New System.Windows.Forms.DataGridView()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Accept = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Label_Info_User = New System.Windows.Forms.Label()
        Me.Label_Info_Standard = New System.Windows.Forms.Label()
        Me.btn_Exit = New System.Windows.Forms.Button()
        Me.picColor_20 = New System.Windows.Forms.PictureBox()
        Me.picColor_18 = New System.Windows.Forms.PictureBox()
        Me.picColor_17 = New System.Windows.Forms.PictureBox()
        Me.picColor_16 = New System.Windows.Forms.PictureBox()
        Me.picChecked = New System.Windows.Forms.PictureBox()
        Me.picColor_15 = New System.Windows.Forms.PictureBox()
        Me.picColor_14 = New System.Windows.Forms.PictureBox()
        Me.picColor_13 = New System.Windows.Forms.PictureBox()
        Me.picColor_12 = New System.Windows.Forms.PictureBox()
        Me.picColor_11 = New System.Windows.Forms.PictureBox()
        Me.picColor_10 = New System.Windows.Forms.PictureBox()
        Me.picColor_9 = New System.Windows.Forms.PictureBox()
        Me.picColor_8 = New System.Windows.Forms.PictureBox()
        Me.picColor_7 = New System.Windows.Forms.PictureBox()
        Me.picColor_6 = New System.Windows.Forms.PictureBox()
        Me.picColor_5 = New System.Windows.Forms.PictureBox()
        Me.picColor_4 = New System.Windows.Forms.PictureBox()
        Me.picColor_3 = New System.Windows.Forms.PictureBox()
        Me.picColor_2 = New System.Windows.Forms.PictureBox()
        Me.picColor_1 = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
        Me.picDisabled = New System.Windows.Forms.PictureBox()
        Me.picFav = New System.Windows.Forms.PictureBox()
        Me.picColor_19 = New System.Windows.Forms.PictureBox()
        Me.picChecked_2 = New System.Windows.Forms.PictureBox()
        Me.Label_SW_Advice = New System.Windows.Forms.Label()
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Sub3.SuspendLayout()
        Me.Panel_TB_Sub2.SuspendLayout()
        Me.Panel_TB_SubEnd.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_DGV_Belts.SuspendLayout()
        CType(Me.DGV_Belts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        CType(Me.picColor_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChecked_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_TB
        '
        Me.Panel_TB.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub3)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub2)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_SubEnd)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub1)
        Me.Panel_TB.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB.Name = "Panel_TB"
        Me.Panel_TB.Size = New System.Drawing.Size(1333, 80)
        Me.Panel_TB.TabIndex = 5
        '
        'Panel_TB_Sub3
        '
        Me.Panel_TB_Sub3.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub3.Controls.Add(Me.TextBox_Search)
        Me.Panel_TB_Sub3.Controls.Add(Me.Label_TB_Sub3_Separator)
        Me.Panel_TB_Sub3.Controls.Add(Me.btn_Search)
        Me.Panel_TB_Sub3.Controls.Add(Me.Label_TB_Sub3)
        Me.Panel_TB_Sub3.Location = New System.Drawing.Point(890, 0)
        Me.Panel_TB_Sub3.Name = "Panel_TB_Sub3"
        Me.Panel_TB_Sub3.Size = New System.Drawing.Size(211, 80)
        Me.Panel_TB_Sub3.TabIndex = 4
        '
        'TextBox_Search
        '
        Me.TextBox_Search.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox_Search.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Search.Location = New System.Drawing.Point(10, 40)
        Me.TextBox_Search.MaxLength = 255
        Me.TextBox_Search.Name = "TextBox_Search"
        Me.TextBox_Search.Size = New System.Drawing.Size(132, 20)
        Me.TextBox_Search.TabIndex = 10
        Me.TextBox_Search.TabStop = False
        '
        'Label_TB_Sub3_Separator
        '
        Me.Label_TB_Sub3_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub3_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Sub3_Separator.Name = "Label_TB_Sub3_Separator"
        Me.Label_TB_Sub3_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Sub3_Separator.TabIndex = 9
        '
        'btn_Search
        '
        Me.btn_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Search.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Search.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = Global.telrato.My.Resources.Resources.search_16
        Me.btn_Search.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Search.Location = New System.Drawing.Point(146, 36)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(26, 26)
        Me.btn_Search.TabIndex = 1
        Me.btn_Search.TabStop = False
        Me.btn_Search.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Search.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'Label_TB_Sub3
        '
        Me.Label_TB_Sub3.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub3.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub3.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Sub3.Name = "Label_TB_Sub3"
        Me.Label_TB_Sub3.Size = New System.Drawing.Size(183, 16)
        Me.Label_TB_Sub3.TabIndex = 0
        Me.Label_TB_Sub3.Text = "_Suchen"
        Me.Label_TB_Sub3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_Sub2
        '
        Me.Panel_TB_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2_Separator)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_RemoveFlag)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_SetDisabled)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_SetFav)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Belt_Remove)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Belt_Edit)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Belt_AddCopy)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Belt_Add)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2)
        Me.Panel_TB_Sub2.Location = New System.Drawing.Point(430, 0)
        Me.Panel_TB_Sub2.Name = "Panel_TB_Sub2"
        Me.Panel_TB_Sub2.Size = New System.Drawing.Size(450, 80)
        Me.Panel_TB_Sub2.TabIndex = 3
        '
        'Label_TB_Sub2_Separator
        '
        Me.Label_TB_Sub2_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_Sub2_Separator.Name = "Label_TB_Sub2_Separator"
        Me.Label_TB_Sub2_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_Sub2_Separator.TabIndex = 9
        '
        'btn_RemoveFlag
        '
        Me.btn_RemoveFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_RemoveFlag.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_RemoveFlag.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_RemoveFlag.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_RemoveFlag.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_RemoveFlag.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RemoveFlag.ForeColor = System.Drawing.Color.Black
        Me.btn_RemoveFlag.Image = Global.telrato.My.Resources.Resources.remove_flag_16
        Me.btn_RemoveFlag.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_RemoveFlag.Location = New System.Drawing.Point(70, 36)
        Me.btn_RemoveFlag.Name = "btn_RemoveFlag"
        Me.btn_RemoveFlag.Size = New System.Drawing.Size(26, 26)
        Me.btn_RemoveFlag.TabIndex = 8
        Me.btn_RemoveFlag.TabStop = False
        Me.btn_RemoveFlag.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_RemoveFlag.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_RemoveFlag.UseVisualStyleBackColor = False
        '
        'btn_SetDisabled
        '
        Me.btn_SetDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_SetDisabled.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_SetDisabled.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_SetDisabled.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_SetDisabled.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_SetDisabled.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SetDisabled.ForeColor = System.Drawing.Color.Black
        Me.btn_SetDisabled.Image = Global.telrato.My.Resources.Resources.disableadd_16
        Me.btn_SetDisabled.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SetDisabled.Location = New System.Drawing.Point(40, 36)
        Me.btn_SetDisabled.Name = "btn_SetDisabled"
        Me.btn_SetDisabled.Size = New System.Drawing.Size(26, 26)
        Me.btn_SetDisabled.TabIndex = 7
        Me.btn_SetDisabled.TabStop = False
        Me.btn_SetDisabled.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_SetDisabled.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_SetDisabled.UseVisualStyleBackColor = False
        '
        'btn_SetFav
        '
        Me.btn_SetFav.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_SetFav.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_SetFav.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_SetFav.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_SetFav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_SetFav.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SetFav.ForeColor = System.Drawing.Color.Black
        Me.btn_SetFav.Image = Global.telrato.My.Resources.Resources.favadd_16
        Me.btn_SetFav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_SetFav.Location = New System.Drawing.Point(10, 36)
        Me.btn_SetFav.Name = "btn_SetFav"
        Me.btn_SetFav.Size = New System.Drawing.Size(26, 26)
        Me.btn_SetFav.TabIndex = 6
        Me.btn_SetFav.TabStop = False
        Me.btn_SetFav.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_SetFav.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_SetFav.UseVisualStyleBackColor = False
        '
        'btn_Belt_Remove
        '
        Me.btn_Belt_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Belt_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Belt_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Belt_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Belt_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Belt_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Belt_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_Belt_Remove.Image = Global.telrato.My.Resources.Resources.editor_data_remove_16
        Me.btn_Belt_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Belt_Remove.Location = New System.Drawing.Point(265, 36)
        Me.btn_Belt_Remove.Name = "btn_Belt_Remove"
        Me.btn_Belt_Remove.Size = New System.Drawing.Size(161, 26)
        Me.btn_Belt_Remove.TabIndex = 4
        Me.btn_Belt_Remove.TabStop = False
        Me.btn_Belt_Remove.Text = "_Gurt entfernen"
        Me.btn_Belt_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Belt_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Belt_Remove.UseVisualStyleBackColor = False
        '
        'btn_Belt_Edit
        '
        Me.btn_Belt_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Belt_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Belt_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Belt_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Belt_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Belt_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Belt_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_Belt_Edit.Image = Global.telrato.My.Resources.Resources.editor_data_edit_16
        Me.btn_Belt_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Belt_Edit.Location = New System.Drawing.Point(265, 6)
        Me.btn_Belt_Edit.Name = "btn_Belt_Edit"
        Me.btn_Belt_Edit.Size = New System.Drawing.Size(161, 26)
        Me.btn_Belt_Edit.TabIndex = 3
        Me.btn_Belt_Edit.TabStop = False
        Me.btn_Belt_Edit.Text = "_Gurt editieren"
        Me.btn_Belt_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Belt_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Belt_Edit.UseVisualStyleBackColor = False
        '
        'btn_Belt_AddCopy
        '
        Me.btn_Belt_AddCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Belt_AddCopy.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Belt_AddCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Belt_AddCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Belt_AddCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Belt_AddCopy.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Belt_AddCopy.ForeColor = System.Drawing.Color.Black
        Me.btn_Belt_AddCopy.Image = Global.telrato.My.Resources.Resources.editor_data_addcopy_16
        Me.btn_Belt_AddCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Belt_AddCopy.Location = New System.Drawing.Point(100, 36)
        Me.btn_Belt_AddCopy.Name = "btn_Belt_AddCopy"
        Me.btn_Belt_AddCopy.Size = New System.Drawing.Size(161, 26)
        Me.btn_Belt_AddCopy.TabIndex = 2
        Me.btn_Belt_AddCopy.TabStop = False
        Me.btn_Belt_AddCopy.Text = "_Gurt kopieren"
        Me.btn_Belt_AddCopy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Belt_AddCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Belt_AddCopy.UseVisualStyleBackColor = False
        '
        'btn_Belt_Add
        '
        Me.btn_Belt_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Belt_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Belt_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Belt_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Belt_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Belt_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Belt_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_Belt_Add.Image = Global.telrato.My.Resources.Resources.editor_data_add_16
        Me.btn_Belt_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Belt_Add.Location = New System.Drawing.Point(100, 6)
        Me.btn_Belt_Add.Name = "btn_Belt_Add"
        Me.btn_Belt_Add.Size = New System.Drawing.Size(161, 26)
        Me.btn_Belt_Add.TabIndex = 1
        Me.btn_Belt_Add.TabStop = False
        Me.btn_Belt_Add.Text = "_Gurt hinzufügen"
        Me.btn_Belt_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Belt_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Belt_Add.UseVisualStyleBackColor = False
        '
        'Label_TB_Sub2
        '
        Me.Label_TB_Sub2.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub2.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub2.Location = New System.Drawing.Point(10, 64)
        Me.Label_TB_Sub2.Name = "Label_TB_Sub2"
        Me.Label_TB_Sub2.Size = New System.Drawing.Size(425, 16)
        Me.Label_TB_Sub2.TabIndex = 0
        Me.Label_TB_Sub2.Text = "_Bearbeiten"
        Me.Label_TB_Sub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TB_SubEnd
        '
        Me.Panel_TB_SubEnd.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_SubEnd.Controls.Add(Me.Label_TB_SubEnd_Separator)
        Me.Panel_TB_SubEnd.Location = New System.Drawing.Point(1160, 0)
        Me.Panel_TB_SubEnd.Name = "Panel_TB_SubEnd"
        Me.Panel_TB_SubEnd.Size = New System.Drawing.Size(26, 80)
        Me.Panel_TB_SubEnd.TabIndex = 2
        '
        'Label_TB_SubEnd_Separator
        '
        Me.Label_TB_SubEnd_Separator.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_SubEnd_Separator.Location = New System.Drawing.Point(4, 4)
        Me.Label_TB_SubEnd_Separator.Name = "Label_TB_SubEnd_Separator"
        Me.Label_TB_SubEnd_Separator.Size = New System.Drawing.Size(1, 76)
        Me.Label_TB_SubEnd_Separator.TabIndex = 3
        '
        'Panel_TB_Sub1
        '
        Me.Panel_TB_Sub1.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub1.Controls.Add(Me.PictureBox_DB_Icon)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_ShowFavsOnly)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Filter)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Custom_Belts)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Standard_Belts)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(424, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        '
        'PictureBox_DB_Icon
        '
        Me.PictureBox_DB_Icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox_DB_Icon.BackgroundImage = Global.telrato.My.Resources.Resources.belt_list_32
        Me.PictureBox_DB_Icon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_DB_Icon.Image = Global.telrato.My.Resources.Resources.icon_bg_56x10
        Me.PictureBox_DB_Icon.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox_DB_Icon.Name = "PictureBox_DB_Icon"
        Me.PictureBox_DB_Icon.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox_DB_Icon.TabIndex = 6
        Me.PictureBox_DB_Icon.TabStop = False
        '
        'btn_ShowFavsOnly
        '
        Me.btn_ShowFavsOnly.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_ShowFavsOnly.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_ShowFavsOnly.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_ShowFavsOnly.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_ShowFavsOnly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ShowFavsOnly.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ShowFavsOnly.ForeColor = System.Drawing.Color.Black
        Me.btn_ShowFavsOnly.Image = Global.telrato.My.Resources.Resources.fav_16
        Me.btn_ShowFavsOnly.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ShowFavsOnly.Location = New System.Drawing.Point(233, 36)
        Me.btn_ShowFavsOnly.Name = "btn_ShowFavsOnly"
        Me.btn_ShowFavsOnly.Size = New System.Drawing.Size(161, 26)
        Me.btn_ShowFavsOnly.TabIndex = 4
        Me.btn_ShowFavsOnly.TabStop = False
        Me.btn_ShowFavsOnly.Text = "_Nur Favoriten"
        Me.btn_ShowFavsOnly.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_ShowFavsOnly.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_ShowFavsOnly.UseVisualStyleBackColor = False
        '
        'btn_View_Filter
        '
        Me.btn_View_Filter.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Filter.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Filter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Filter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Filter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Filter.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Filter.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Filter.Image = Global.telrato.My.Resources.Resources.filter_16
        Me.btn_View_Filter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Filter.Location = New System.Drawing.Point(233, 6)
        Me.btn_View_Filter.Name = "btn_View_Filter"
        Me.btn_View_Filter.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Filter.TabIndex = 3
        Me.btn_View_Filter.TabStop = False
        Me.btn_View_Filter.Text = "_Nur geeignete Gurte"
        Me.btn_View_Filter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Filter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Filter.UseVisualStyleBackColor = False
        '
        'btn_View_Custom_Belts
        '
        Me.btn_View_Custom_Belts.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Custom_Belts.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Custom_Belts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Custom_Belts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Custom_Belts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Custom_Belts.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Custom_Belts.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Custom_Belts.Image = Global.telrato.My.Resources.Resources.belt_user_16
        Me.btn_View_Custom_Belts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Custom_Belts.Location = New System.Drawing.Point(68, 36)
        Me.btn_View_Custom_Belts.Name = "btn_View_Custom_Belts"
        Me.btn_View_Custom_Belts.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Custom_Belts.TabIndex = 2
        Me.btn_View_Custom_Belts.TabStop = False
        Me.btn_View_Custom_Belts.Text = "_Benutzerdef. Gurte"
        Me.btn_View_Custom_Belts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Custom_Belts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Custom_Belts.UseVisualStyleBackColor = False
        '
        'btn_View_Standard_Belts
        '
        Me.btn_View_Standard_Belts.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Standard_Belts.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Standard_Belts.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Standard_Belts.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Standard_Belts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Standard_Belts.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Standard_Belts.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Standard_Belts.Image = Global.telrato.My.Resources.Resources.belt_standard_16
        Me.btn_View_Standard_Belts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Standard_Belts.Location = New System.Drawing.Point(68, 6)
        Me.btn_View_Standard_Belts.Name = "btn_View_Standard_Belts"
        Me.btn_View_Standard_Belts.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Standard_Belts.TabIndex = 1
        Me.btn_View_Standard_Belts.TabStop = False
        Me.btn_View_Standard_Belts.Text = "_Standard-Gurte"
        Me.btn_View_Standard_Belts.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Standard_Belts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Standard_Belts.UseVisualStyleBackColor = False
        '
        'Label_TB_Sub1
        '
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(406, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Auswahlfilter"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Focus
        '
        Me.Button_Focus.Location = New System.Drawing.Point(1196, 99)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 6
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_DGV_Belts
        '
        Me.Panel_DGV_Belts.BackColor = System.Drawing.Color.DimGray
        Me.Panel_DGV_Belts.Controls.Add(Me.DGV_Belts)
        Me.Panel_DGV_Belts.Location = New System.Drawing.Point(7, 86)
        Me.Panel_DGV_Belts.Name = "Panel_DGV_Belts"
        Me.Panel_DGV_Belts.Size = New System.Drawing.Size(1074, 242)
        Me.Panel_DGV_Belts.TabIndex = 7
        '
        'DGV_Belts
        '
        Me.DGV_Belts.AllowUserToAddRows = False
        Me.DGV_Belts.AllowUserToDeleteRows = False
        Me.DGV_Belts.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_Belts.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_Belts.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_Belts.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_Belts.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_Belts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_Belts.ColumnHeadersHeight = 58
        Me.DGV_Belts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Belts.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_Belts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_Belts.EnableHeadersVisualStyles = False
        Me.DGV_Belts.GridColor = System.Drawing.Color.White
        Me.DGV_Belts.Location = New System.Drawing.Point(6, 6)
        Me.DGV_Belts.MultiSelect = False
        Me.DGV_Belts.Name = "DGV_Belts"
        Me.DGV_Belts.ReadOnly = True
        Me.DGV_Belts.RowHeadersVisible = False
        Me.DGV_Belts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Belts.ShowCellErrors = False
        Me.DGV_Belts.ShowCellToolTips = False
        Me.DGV_Belts.ShowEditingIcon = False
        Me.DGV_Belts.ShowRowErrors = False
        Me.DGV_Belts.Size = New System.Drawing.Size(537, 139)
        Me.DGV_Belts.TabIndex = 2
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
        Me.btn_Accept.Image = Global.telrato.My.Resources.Resources.accept_16
        Me.btn_Accept.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Accept.Location = New System.Drawing.Point(670, 10)
        Me.btn_Accept.Name = "btn_Accept"
        Me.btn_Accept.Size = New System.Drawing.Size(116, 26)
        Me.btn_Accept.TabIndex = 42
        Me.btn_Accept.TabStop = False
        Me.btn_Accept.Text = "_Übernehmen"
        Me.btn_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Accept.UseVisualStyleBackColor = False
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
        Me.btn_Cancel.Image = Global.telrato.My.Resources.Resources.cancel_16
        Me.btn_Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Cancel.Location = New System.Drawing.Point(792, 10)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(116, 26)
        Me.btn_Cancel.TabIndex = 0
        Me.btn_Cancel.TabStop = False
        Me.btn_Cancel.Text = "_Abbrechen"
        Me.btn_Cancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Cancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = Global.telrato.My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Label_SW_Advice)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_User)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_Standard)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 350)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(970, 43)
        Me.Panel_Buttonbar.TabIndex = 31
        '
        'Label_Info_User
        '
        Me.Label_Info_User.AutoSize = True
        Me.Label_Info_User.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_User.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_User.ForeColor = System.Drawing.Color.Gray
        Me.Label_Info_User.Location = New System.Drawing.Point(200, 22)
        Me.Label_Info_User.Name = "Label_Info_User"
        Me.Label_Info_User.Size = New System.Drawing.Size(144, 14)
        Me.Label_Info_User.TabIndex = 48
        Me.Label_Info_User.Text = "_Benutzerdef. Gurte: 1234"
        '
        'Label_Info_Standard
        '
        Me.Label_Info_Standard.AutoSize = True
        Me.Label_Info_Standard.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_Standard.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_Standard.ForeColor = System.Drawing.Color.Gray
        Me.Label_Info_Standard.Location = New System.Drawing.Point(200, 9)
        Me.Label_Info_Standard.Name = "Label_Info_Standard"
        Me.Label_Info_Standard.Size = New System.Drawing.Size(126, 14)
        Me.Label_Info_Standard.TabIndex = 47
        Me.Label_Info_Standard.Text = "_Standard-Gurte: 1234"
        '
        'btn_Exit
        '
        Me.btn_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Exit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Exit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Exit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Exit.ForeColor = System.Drawing.Color.Black
        Me.btn_Exit.Image = Global.telrato.My.Resources.Resources.exit_16
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(8, 10)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(161, 26)
        Me.btn_Exit.TabIndex = 46
        Me.btn_Exit.TabStop = False
        Me.btn_Exit.Text = "_Editor beenden"
        Me.btn_Exit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Exit.UseVisualStyleBackColor = False
        '
        'picColor_20
        '
        Me.picColor_20.BackColor = System.Drawing.Color.Transparent
        Me.picColor_20.Image = Global.telrato.My.Resources.Resources.color_blue_yellow_16
        Me.picColor_20.Location = New System.Drawing.Point(1194, 340)
        Me.picColor_20.Name = "picColor_20"
        Me.picColor_20.Size = New System.Drawing.Size(20, 12)
        Me.picColor_20.TabIndex = 30
        Me.picColor_20.TabStop = False
        Me.picColor_20.Visible = False
        '
        'picColor_18
        '
        Me.picColor_18.BackColor = System.Drawing.Color.Transparent
        Me.picColor_18.Image = Global.telrato.My.Resources.Resources.color_brown_16
        Me.picColor_18.Location = New System.Drawing.Point(1194, 304)
        Me.picColor_18.Name = "picColor_18"
        Me.picColor_18.Size = New System.Drawing.Size(20, 12)
        Me.picColor_18.TabIndex = 29
        Me.picColor_18.TabStop = False
        Me.picColor_18.Visible = False
        '
        'picColor_17
        '
        Me.picColor_17.BackColor = System.Drawing.Color.Transparent
        Me.picColor_17.Image = Global.telrato.My.Resources.Resources.color_amber_16
        Me.picColor_17.Location = New System.Drawing.Point(1194, 286)
        Me.picColor_17.Name = "picColor_17"
        Me.picColor_17.Size = New System.Drawing.Size(20, 12)
        Me.picColor_17.TabIndex = 28
        Me.picColor_17.TabStop = False
        Me.picColor_17.Visible = False
        '
        'picColor_16
        '
        Me.picColor_16.BackColor = System.Drawing.Color.Transparent
        Me.picColor_16.Image = Global.telrato.My.Resources.Resources.color_caramel_16
        Me.picColor_16.Location = New System.Drawing.Point(1194, 268)
        Me.picColor_16.Name = "picColor_16"
        Me.picColor_16.Size = New System.Drawing.Size(20, 12)
        Me.picColor_16.TabIndex = 27
        Me.picColor_16.TabStop = False
        Me.picColor_16.Visible = False
        '
        'picChecked
        '
        Me.picChecked.BackColor = System.Drawing.Color.Transparent
        Me.picChecked.Image = Global.telrato.My.Resources.Resources.checkbox_checked_16
        Me.picChecked.Location = New System.Drawing.Point(1226, 229)
        Me.picChecked.Name = "picChecked"
        Me.picChecked.Size = New System.Drawing.Size(16, 16)
        Me.picChecked.TabIndex = 26
        Me.picChecked.TabStop = False
        Me.picChecked.Visible = False
        '
        'picColor_15
        '
        Me.picColor_15.BackColor = System.Drawing.Color.Transparent
        Me.picColor_15.Image = Global.telrato.My.Resources.Resources.color_red_16
        Me.picColor_15.Location = New System.Drawing.Point(1168, 340)
        Me.picColor_15.Name = "picColor_15"
        Me.picColor_15.Size = New System.Drawing.Size(20, 12)
        Me.picColor_15.TabIndex = 25
        Me.picColor_15.TabStop = False
        Me.picColor_15.Visible = False
        '
        'picColor_14
        '
        Me.picColor_14.BackColor = System.Drawing.Color.Transparent
        Me.picColor_14.Image = Global.telrato.My.Resources.Resources.color_orange_16
        Me.picColor_14.Location = New System.Drawing.Point(1168, 322)
        Me.picColor_14.Name = "picColor_14"
        Me.picColor_14.Size = New System.Drawing.Size(20, 12)
        Me.picColor_14.TabIndex = 24
        Me.picColor_14.TabStop = False
        Me.picColor_14.Visible = False
        '
        'picColor_13
        '
        Me.picColor_13.BackColor = System.Drawing.Color.Transparent
        Me.picColor_13.Image = Global.telrato.My.Resources.Resources.color_yellow_16
        Me.picColor_13.Location = New System.Drawing.Point(1168, 304)
        Me.picColor_13.Name = "picColor_13"
        Me.picColor_13.Size = New System.Drawing.Size(20, 12)
        Me.picColor_13.TabIndex = 23
        Me.picColor_13.TabStop = False
        Me.picColor_13.Visible = False
        '
        'picColor_12
        '
        Me.picColor_12.BackColor = System.Drawing.Color.Transparent
        Me.picColor_12.Image = Global.telrato.My.Resources.Resources.color_blue_dark_16
        Me.picColor_12.Location = New System.Drawing.Point(1168, 286)
        Me.picColor_12.Name = "picColor_12"
        Me.picColor_12.Size = New System.Drawing.Size(20, 12)
        Me.picColor_12.TabIndex = 22
        Me.picColor_12.TabStop = False
        Me.picColor_12.Visible = False
        '
        'picColor_11
        '
        Me.picColor_11.BackColor = System.Drawing.Color.Transparent
        Me.picColor_11.Image = Global.telrato.My.Resources.Resources.color_blue_16
        Me.picColor_11.Location = New System.Drawing.Point(1168, 268)
        Me.picColor_11.Name = "picColor_11"
        Me.picColor_11.Size = New System.Drawing.Size(20, 12)
        Me.picColor_11.TabIndex = 21
        Me.picColor_11.TabStop = False
        Me.picColor_11.Visible = False
        '
        'picColor_10
        '
        Me.picColor_10.BackColor = System.Drawing.Color.Transparent
        Me.picColor_10.Image = Global.telrato.My.Resources.Resources.color_blue_light_16
        Me.picColor_10.Location = New System.Drawing.Point(1142, 340)
        Me.picColor_10.Name = "picColor_10"
        Me.picColor_10.Size = New System.Drawing.Size(20, 12)
        Me.picColor_10.TabIndex = 20
        Me.picColor_10.TabStop = False
        Me.picColor_10.Visible = False
        '
        'picColor_9
        '
        Me.picColor_9.BackColor = System.Drawing.Color.Transparent
        Me.picColor_9.Image = Global.telrato.My.Resources.Resources.color_green_dark_16
        Me.picColor_9.Location = New System.Drawing.Point(1142, 322)
        Me.picColor_9.Name = "picColor_9"
        Me.picColor_9.Size = New System.Drawing.Size(20, 12)
        Me.picColor_9.TabIndex = 19
        Me.picColor_9.TabStop = False
        Me.picColor_9.Visible = False
        '
        'picColor_8
        '
        Me.picColor_8.BackColor = System.Drawing.Color.Transparent
        Me.picColor_8.Image = Global.telrato.My.Resources.Resources.color_green_16
        Me.picColor_8.Location = New System.Drawing.Point(1142, 304)
        Me.picColor_8.Name = "picColor_8"
        Me.picColor_8.Size = New System.Drawing.Size(20, 12)
        Me.picColor_8.TabIndex = 18
        Me.picColor_8.TabStop = False
        Me.picColor_8.Visible = False
        '
        'picColor_7
        '
        Me.picColor_7.BackColor = System.Drawing.Color.Transparent
        Me.picColor_7.Image = Global.telrato.My.Resources.Resources.color_green_light_16
        Me.picColor_7.Location = New System.Drawing.Point(1142, 286)
        Me.picColor_7.Name = "picColor_7"
        Me.picColor_7.Size = New System.Drawing.Size(20, 12)
        Me.picColor_7.TabIndex = 17
        Me.picColor_7.TabStop = False
        Me.picColor_7.Visible = False
        '
        'picColor_6
        '
        Me.picColor_6.BackColor = System.Drawing.Color.Transparent
        Me.picColor_6.Image = Global.telrato.My.Resources.Resources.color_beige_16
        Me.picColor_6.Location = New System.Drawing.Point(1142, 268)
        Me.picColor_6.Name = "picColor_6"
        Me.picColor_6.Size = New System.Drawing.Size(20, 12)
        Me.picColor_6.TabIndex = 16
        Me.picColor_6.TabStop = False
        Me.picColor_6.Visible = False
        '
        'picColor_5
        '
        Me.picColor_5.BackColor = System.Drawing.Color.Transparent
        Me.picColor_5.Image = Global.telrato.My.Resources.Resources.color_black_16
        Me.picColor_5.Location = New System.Drawing.Point(1116, 340)
        Me.picColor_5.Name = "picColor_5"
        Me.picColor_5.Size = New System.Drawing.Size(20, 12)
        Me.picColor_5.TabIndex = 15
        Me.picColor_5.TabStop = False
        Me.picColor_5.Visible = False
        '
        'picColor_4
        '
        Me.picColor_4.BackColor = System.Drawing.Color.Transparent
        Me.picColor_4.Image = Global.telrato.My.Resources.Resources.color_anthracite_16
        Me.picColor_4.Location = New System.Drawing.Point(1116, 322)
        Me.picColor_4.Name = "picColor_4"
        Me.picColor_4.Size = New System.Drawing.Size(20, 12)
        Me.picColor_4.TabIndex = 14
        Me.picColor_4.TabStop = False
        Me.picColor_4.Visible = False
        '
        'picColor_3
        '
        Me.picColor_3.BackColor = System.Drawing.Color.Transparent
        Me.picColor_3.Image = Global.telrato.My.Resources.Resources.color_grey_16
        Me.picColor_3.Location = New System.Drawing.Point(1116, 304)
        Me.picColor_3.Name = "picColor_3"
        Me.picColor_3.Size = New System.Drawing.Size(20, 12)
        Me.picColor_3.TabIndex = 13
        Me.picColor_3.TabStop = False
        Me.picColor_3.Visible = False
        '
        'picColor_2
        '
        Me.picColor_2.BackColor = System.Drawing.Color.Transparent
        Me.picColor_2.Image = Global.telrato.My.Resources.Resources.color_white_16
        Me.picColor_2.Location = New System.Drawing.Point(1116, 286)
        Me.picColor_2.Name = "picColor_2"
        Me.picColor_2.Size = New System.Drawing.Size(20, 12)
        Me.picColor_2.TabIndex = 12
        Me.picColor_2.TabStop = False
        Me.picColor_2.Visible = False
        '
        'picColor_1
        '
        Me.picColor_1.BackColor = System.Drawing.Color.Transparent
        Me.picColor_1.Image = Global.telrato.My.Resources.Resources.color_transparent_16
        Me.picColor_1.Location = New System.Drawing.Point(1116, 268)
        Me.picColor_1.Name = "picColor_1"
        Me.picColor_1.Size = New System.Drawing.Size(20, 12)
        Me.picColor_1.TabIndex = 11
        Me.picColor_1.TabStop = False
        Me.picColor_1.Visible = False
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = Global.telrato.My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(1204, 229)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 10
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'picDisabled
        '
        Me.picDisabled.BackColor = System.Drawing.Color.Transparent
        Me.picDisabled.Image = Global.telrato.My.Resources.Resources.disable_16
        Me.picDisabled.Location = New System.Drawing.Point(1186, 229)
        Me.picDisabled.Name = "picDisabled"
        Me.picDisabled.Size = New System.Drawing.Size(16, 16)
        Me.picDisabled.TabIndex = 9
        Me.picDisabled.TabStop = False
        Me.picDisabled.Visible = False
        '
        'picFav
        '
        Me.picFav.BackColor = System.Drawing.Color.Transparent
        Me.picFav.Image = Global.telrato.My.Resources.Resources.fav_16
        Me.picFav.Location = New System.Drawing.Point(1168, 229)
        Me.picFav.Name = "picFav"
        Me.picFav.Size = New System.Drawing.Size(16, 16)
        Me.picFav.TabIndex = 8
        Me.picFav.TabStop = False
        Me.picFav.Visible = False
        '
        'picColor_19
        '
        Me.picColor_19.BackColor = System.Drawing.Color.Transparent
        Me.picColor_19.Image = Global.telrato.My.Resources.Resources.color_petrol_16
        Me.picColor_19.Location = New System.Drawing.Point(1194, 322)
        Me.picColor_19.Name = "picColor_19"
        Me.picColor_19.Size = New System.Drawing.Size(20, 12)
        Me.picColor_19.TabIndex = 32
        Me.picColor_19.TabStop = False
        Me.picColor_19.Visible = False
        '
        'picChecked_2
        '
        Me.picChecked_2.BackColor = System.Drawing.Color.Transparent
        Me.picChecked_2.Image = Global.telrato.My.Resources.Resources.checkbox_checked_2_16
        Me.picChecked_2.Location = New System.Drawing.Point(1248, 229)
        Me.picChecked_2.Name = "picChecked_2"
        Me.picChecked_2.Size = New System.Drawing.Size(16, 16)
        Me.picChecked_2.TabIndex = 33
        Me.picChecked_2.TabStop = False
        Me.picChecked_2.Visible = False
        '
        'Label_SW_Advice
        '
        Me.Label_SW_Advice.AutoSize = True
        Me.Label_SW_Advice.BackColor = System.Drawing.Color.Transparent
        Me.Label_SW_Advice.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SW_Advice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label_SW_Advice.Location = New System.Drawing.Point(390, 9)
        Me.Label_SW_Advice.Name = "Label_SW_Advice"
        Me.Label_SW_Advice.Size = New System.Drawing.Size(234, 14)
        Me.Label_SW_Advice.TabIndex = 53
        Me.Label_SW_Advice.Text = "_Shareware-Version - nur Beispiel-Datensätze"
        '
        'frm_cbc_editor_belts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1360, 414)
        Me.Controls.Add(Me.picChecked_2)
        Me.Controls.Add(Me.picColor_19)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.picColor_20)
        Me.Controls.Add(Me.picColor_18)
        Me.Controls.Add(Me.picColor_17)
        Me.Controls.Add(Me.picColor_16)
        Me.Controls.Add(Me.picChecked)
        Me.Controls.Add(Me.picColor_15)
        Me.Controls.Add(Me.picColor_14)
        Me.Controls.Add(Me.picColor_13)
        Me.Controls.Add(Me.picColor_12)
        Me.Controls.Add(Me.picColor_11)
        Me.Controls.Add(Me.picColor_10)
        Me.Controls.Add(Me.picColor_9)
        Me.Controls.Add(Me.picColor_8)
        Me.Controls.Add(Me.picColor_7)
        Me.Controls.Add(Me.picColor_6)
        Me.Controls.Add(Me.picColor_5)
        Me.Controls.Add(Me.picColor_4)
        Me.Controls.Add(Me.picColor_3)
        Me.Controls.Add(Me.picColor_2)
        Me.Controls.Add(Me.picColor_1)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.picDisabled)
        Me.Controls.Add(Me.picFav)
        Me.Controls.Add(Me.Panel_DGV_Belts)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_TB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1040, 300)
        Me.Name = "frm_cbc_editor_belts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_editor_belts"
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Sub3.ResumeLayout(False)
        Me.Panel_TB_Sub3.PerformLayout()
        Me.Panel_TB_Sub2.ResumeLayout(False)
        Me.Panel_TB_SubEnd.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGV_Belts.ResumeLayout(False)
        CType(Me.DGV_Belts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Buttonbar.PerformLayout()
        CType(Me.picColor_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChecked_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
