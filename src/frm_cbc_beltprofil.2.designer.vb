Partial Class frm_cbc_beltprofil
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_beltprofil))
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
        Me.btn_Prof_Remove = New System.Windows.Forms.Button()
        Me.btn_Prof_Edit = New System.Windows.Forms.Button()
        Me.btn_Prof_AddCopy = New System.Windows.Forms.Button()
        Me.btn_Prof_Add = New System.Windows.Forms.Button()
        Me.Label_TB_Sub2 = New System.Windows.Forms.Label()
        Me.Panel_TB_SubEnd = New System.Windows.Forms.Panel()
        Me.Label_TB_SubEnd_Separator = New System.Windows.Forms.Label()
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel()
        Me.PictureBox_DB_Icon = New System.Windows.Forms.PictureBox()
        Me.btn_ShowFavsOnly = New System.Windows.Forms.Button()
        Me.btn_View_Filter = New System.Windows.Forms.Button()
        Me.btn_View_Custom_Prof = New System.Windows.Forms.Button()
        Me.btn_View_Standard_Prof = New System.Windows.Forms.Button()
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label()
        Me.Panel_DGV_Prof = New System.Windows.Forms.Panel()
        Me.DGV_BeltProfiles = New System.Windows.Forms.DataGridView()
        Me.btn_Focus = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picProfile_06 = New System.Windows.Forms.PictureBox()
        Me.picProfile_05 = New System.Windows.Forms.PictureBox()
        Me.picProfile_04 = New System.Windows.Forms.PictureBox()
        Me.picProfile_03 = New System.Windows.Forms.PictureBox()
        Me.picProfile_02 = New System.Windows.Forms.PictureBox()
        Me.picProfile_01 = New System.Windows.Forms.PictureBox()
        Me.picColor_20 = New System.Windows.Forms.PictureBox()
        Me.picColor_18 = New System.Windows.Forms.PictureBox()
        Me.picColor_17 = New System.Windows.Forms.PictureBox()
        Me.picColor_16 = New System.Windows.Forms.PictureBox()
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
        Me.picChecked = New System.Windows.Forms.PictureBox()
        Me.picEmpty = New System.Windows.Forms.PictureBox()
        Me.picDisabled = New System.Windows.Forms.PictureBox()
        Me.picFav = New System.Windows.Forms.PictureBox()
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel()
        Me.Label_Info_User = New System.Windows.Forms.Label()
        Me.Label_Info_Standard = New System.Windows.Forms.Label()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.picProfile_00 = New System.Windows.Forms.PictureBox()
        Me.picColor_19 = New System.Windows.Forms.PictureBox()
        Me.Label_SW_Advice = New System.Windows.Forms.Label()
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Sub3.SuspendLayout()
        Me.Panel_TB_Sub2.SuspendLayout()
        Me.Panel_TB_SubEnd.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_DGV_Prof.SuspendLayout()
        CType(Me.DGV_BeltProfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picProfile_01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_16, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        CType(Me.picProfile_00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picColor_19, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel_TB.TabIndex = 6
        '
        'Panel_TB_Sub3
        '
        Me.Panel_TB_Sub3.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub3.Controls.Add(Me.TextBox_Search)
        Me.Panel_TB_Sub3.Controls.Add(Me.Label_TB_Sub3_Separator)
        Me.Panel_TB_Sub3.Controls.Add(Me.btn_Search)
        Me.Panel_TB_Sub3.Controls.Add(Me.Label_TB_Sub3)
        Me.Panel_TB_Sub3.Location = New System.Drawing.Point(870, 0)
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
        Me.btn_Search.Image = My.Resources.Resources.search_16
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
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Prof_Remove)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Prof_Edit)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Prof_AddCopy)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_Prof_Add)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2)
        Me.Panel_TB_Sub2.Location = New System.Drawing.Point(410, 0)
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
        Me.btn_RemoveFlag.Image = My.Resources.Resources.remove_flag_16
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
        Me.btn_SetDisabled.Image = My.Resources.Resources.disableadd_16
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
        Me.btn_SetFav.Image = My.Resources.Resources.favadd_16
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
        'btn_Prof_Remove
        '
        Me.btn_Prof_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Prof_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Prof_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Prof_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Prof_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Prof_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Prof_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_Prof_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_Prof_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Prof_Remove.Location = New System.Drawing.Point(265, 36)
        Me.btn_Prof_Remove.Name = "btn_Prof_Remove"
        Me.btn_Prof_Remove.Size = New System.Drawing.Size(161, 26)
        Me.btn_Prof_Remove.TabIndex = 4
        Me.btn_Prof_Remove.TabStop = False
        Me.btn_Prof_Remove.Text = "_Profil entfernen"
        Me.btn_Prof_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Prof_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Prof_Remove.UseVisualStyleBackColor = False
        '
        'btn_Prof_Edit
        '
        Me.btn_Prof_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Prof_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Prof_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Prof_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Prof_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Prof_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Prof_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_Prof_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_Prof_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Prof_Edit.Location = New System.Drawing.Point(265, 6)
        Me.btn_Prof_Edit.Name = "btn_Prof_Edit"
        Me.btn_Prof_Edit.Size = New System.Drawing.Size(161, 26)
        Me.btn_Prof_Edit.TabIndex = 3
        Me.btn_Prof_Edit.TabStop = False
        Me.btn_Prof_Edit.Text = "_Profil editieren"
        Me.btn_Prof_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Prof_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Prof_Edit.UseVisualStyleBackColor = False
        '
        'btn_Prof_AddCopy
        '
        Me.btn_Prof_AddCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Prof_AddCopy.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Prof_AddCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Prof_AddCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Prof_AddCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Prof_AddCopy.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Prof_AddCopy.ForeColor = System.Drawing.Color.Black
        Me.btn_Prof_AddCopy.Image = My.Resources.Resources.editor_data_addcopy_16
        Me.btn_Prof_AddCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Prof_AddCopy.Location = New System.Drawing.Point(100, 36)
        Me.btn_Prof_AddCopy.Name = "btn_Prof_AddCopy"
        Me.btn_Prof_AddCopy.Size = New System.Drawing.Size(161, 26)
        Me.btn_Prof_AddCopy.TabIndex = 2
        Me.btn_Prof_AddCopy.TabStop = False
        Me.btn_Prof_AddCopy.Text = "_Profil kopieren"
        Me.btn_Prof_AddCopy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Prof_AddCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Prof_AddCopy.UseVisualStyleBackColor = False
        '
        'btn_Prof_Add
        '
        Me.btn_Prof_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_Prof_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_Prof_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_Prof_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_Prof_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Prof_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Prof_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_Prof_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_Prof_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Prof_Add.Location = New System.Drawing.Point(100, 6)
        Me.btn_Prof_Add.Name = "btn_Prof_Add"
        Me.btn_Prof_Add.Size = New System.Drawing.Size(161, 26)
        Me.btn_Prof_Add.TabIndex = 1
        Me.btn_Prof_Add.TabStop = False
        Me.btn_Prof_Add.Text = "_Profil hinzufügen"
        Me.btn_Prof_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Prof_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Prof_Add.UseVisualStyleBackColor = False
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
        Me.Panel_TB_SubEnd.Location = New System.Drawing.Point(1100, 0)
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
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Custom_Prof)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Standard_Prof)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(404, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        '
        'PictureBox_DB_Icon
        '
        Me.PictureBox_DB_Icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox_DB_Icon.BackgroundImage = My.Resources.Resources.profile_transversal_list_32
        Me.PictureBox_DB_Icon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_DB_Icon.Image = My.Resources.Resources.icon_bg_56x10
        Me.PictureBox_DB_Icon.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox_DB_Icon.Name = "PictureBox_DB_Icon"
        Me.PictureBox_DB_Icon.Size = New System.Drawing.Size(56, 56)
        Me.PictureBox_DB_Icon.TabIndex = 5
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
        Me.btn_ShowFavsOnly.Image = My.Resources.Resources.fav_16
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
        Me.btn_View_Filter.Image = My.Resources.Resources.filter_16
        Me.btn_View_Filter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Filter.Location = New System.Drawing.Point(233, 6)
        Me.btn_View_Filter.Name = "btn_View_Filter"
        Me.btn_View_Filter.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Filter.TabIndex = 3
        Me.btn_View_Filter.TabStop = False
        Me.btn_View_Filter.Text = "_Nur geeignete Profile"
        Me.btn_View_Filter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Filter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Filter.UseVisualStyleBackColor = False
        '
        'btn_View_Custom_Prof
        '
        Me.btn_View_Custom_Prof.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Custom_Prof.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Custom_Prof.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Custom_Prof.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Custom_Prof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Custom_Prof.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Custom_Prof.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Custom_Prof.Image = My.Resources.Resources.profile_transversal_user_16
        Me.btn_View_Custom_Prof.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Custom_Prof.Location = New System.Drawing.Point(68, 36)
        Me.btn_View_Custom_Prof.Name = "btn_View_Custom_Prof"
        Me.btn_View_Custom_Prof.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Custom_Prof.TabIndex = 2
        Me.btn_View_Custom_Prof.TabStop = False
        Me.btn_View_Custom_Prof.Text = "_Benutzerdef. Profile"
        Me.btn_View_Custom_Prof.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Custom_Prof.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Custom_Prof.UseVisualStyleBackColor = False
        '
        'btn_View_Standard_Prof
        '
        Me.btn_View_Standard_Prof.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Standard_Prof.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Standard_Prof.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Standard_Prof.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Standard_Prof.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Standard_Prof.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Standard_Prof.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Standard_Prof.Image = My.Resources.Resources.profile_transversal_standard_16
        Me.btn_View_Standard_Prof.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Standard_Prof.Location = New System.Drawing.Point(68, 6)
        Me.btn_View_Standard_Prof.Name = "btn_View_Standard_Prof"
        Me.btn_View_Standard_Prof.Size = New System.Drawing.Size(161, 26)
        Me.btn_View_Standard_Prof.TabIndex = 1
        Me.btn_View_Standard_Prof.TabStop = False
        Me.btn_View_Standard_Prof.Text = "_Standard-Profile"
        Me.btn_View_Standard_Prof.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Standard_Prof.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Standard_Prof.UseVisualStyleBackColor = False
        '
        'Label_TB_Sub1
        '
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(397, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Auswahlfilter für Querprofile / Mitnehmer"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_DGV_Prof
        '
        Me.Panel_DGV_Prof.BackColor = System.Drawing.Color.DimGray
        Me.Panel_DGV_Prof.Controls.Add(Me.DGV_BeltProfiles)
        Me.Panel_DGV_Prof.Location = New System.Drawing.Point(7, 86)
        Me.Panel_DGV_Prof.Name = "Panel_DGV_Prof"
        Me.Panel_DGV_Prof.Size = New System.Drawing.Size(828, 242)
        Me.Panel_DGV_Prof.TabIndex = 8
        '
        'DGV_BeltProfiles
        '
        Me.DGV_BeltProfiles.AllowUserToAddRows = False
        Me.DGV_BeltProfiles.AllowUserToDeleteRows = False
        Me.DGV_BeltProfiles.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_BeltProfiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_BeltProfiles.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_BeltProfiles.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_BeltProfiles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_BeltProfiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_BeltProfiles.ColumnHeadersHeight = 58
        Me.DGV_BeltProfiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BeltProfiles.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_BeltProfiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_BeltProfiles.EnableHeadersVisualStyles = False
        Me.DGV_BeltProfiles.GridColor = System.Drawing.Color.White
        Me.DGV_BeltProfiles.Location = New System.Drawing.Point(6, 6)
        Me.DGV_BeltProfiles.MultiSelect = False
        Me.DGV_BeltProfiles.Name = "DGV_BeltProfiles"
        Me.DGV_BeltProfiles.ReadOnly = True
        Me.DGV_BeltProfiles.RowHeadersVisible = False
        Me.DGV_BeltProfiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_BeltProfiles.ShowCellErrors = False
        Me.DGV_BeltProfiles.ShowCellToolTips = False
        Me.DGV_BeltProfiles.ShowEditingIcon = False
        Me.DGV_BeltProfiles.ShowRowErrors = False
        Me.DGV_BeltProfiles.Size = New System.Drawing.Size(537, 139)
        Me.DGV_BeltProfiles.TabIndex = 2
        '
        'btn_Focus
        '
        Me.btn_Focus.Location = New System.Drawing.Point(941, 124)
        Me.btn_Focus.Name = "btn_Focus"
        Me.btn_Focus.Size = New System.Drawing.Size(50, 28)
        Me.btn_Focus.TabIndex = 9
        Me.btn_Focus.TabStop = False
        Me.btn_Focus.Text = "X"
        Me.btn_Focus.UseVisualStyleBackColor = True
        '
        'picProfile_06
        '
        Me.picProfile_06.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_06.Image = My.Resources.Resources.profile_06_16
        Me.picProfile_06.Location = New System.Drawing.Point(1065, 362)
        Me.picProfile_06.Name = "picProfile_06"
        Me.picProfile_06.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_06.TabIndex = 62
        Me.picProfile_06.TabStop = False
        Me.picProfile_06.Visible = False
        '
        'picProfile_05
        '
        Me.picProfile_05.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_05.Image = My.Resources.Resources.profile_05_16
        Me.picProfile_05.Location = New System.Drawing.Point(1065, 340)
        Me.picProfile_05.Name = "picProfile_05"
        Me.picProfile_05.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_05.TabIndex = 61
        Me.picProfile_05.TabStop = False
        Me.picProfile_05.Visible = False
        '
        'picProfile_04
        '
        Me.picProfile_04.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_04.Image = My.Resources.Resources.profile_04_16
        Me.picProfile_04.Location = New System.Drawing.Point(1065, 318)
        Me.picProfile_04.Name = "picProfile_04"
        Me.picProfile_04.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_04.TabIndex = 60
        Me.picProfile_04.TabStop = False
        Me.picProfile_04.Visible = False
        '
        'picProfile_03
        '
        Me.picProfile_03.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_03.Image = My.Resources.Resources.profile_03_16
        Me.picProfile_03.Location = New System.Drawing.Point(1065, 296)
        Me.picProfile_03.Name = "picProfile_03"
        Me.picProfile_03.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_03.TabIndex = 59
        Me.picProfile_03.TabStop = False
        Me.picProfile_03.Visible = False
        '
        'picProfile_02
        '
        Me.picProfile_02.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_02.Image = My.Resources.Resources.profile_02_16
        Me.picProfile_02.Location = New System.Drawing.Point(1065, 274)
        Me.picProfile_02.Name = "picProfile_02"
        Me.picProfile_02.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_02.TabIndex = 58
        Me.picProfile_02.TabStop = False
        Me.picProfile_02.Visible = False
        '
        'picProfile_01
        '
        Me.picProfile_01.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_01.Image = My.Resources.Resources.profile_01_16
        Me.picProfile_01.Location = New System.Drawing.Point(1065, 252)
        Me.picProfile_01.Name = "picProfile_01"
        Me.picProfile_01.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_01.TabIndex = 57
        Me.picProfile_01.TabStop = False
        Me.picProfile_01.Visible = False
        '
        'picColor_20
        '
        Me.picColor_20.BackColor = System.Drawing.Color.Transparent
        Me.picColor_20.Image = My.Resources.Resources.color_blue_yellow_16
        Me.picColor_20.Location = New System.Drawing.Point(1018, 302)
        Me.picColor_20.Name = "picColor_20"
        Me.picColor_20.Size = New System.Drawing.Size(20, 12)
        Me.picColor_20.TabIndex = 55
        Me.picColor_20.TabStop = False
        Me.picColor_20.Visible = False
        '
        'picColor_18
        '
        Me.picColor_18.BackColor = System.Drawing.Color.Transparent
        Me.picColor_18.Image = My.Resources.Resources.color_brown_16
        Me.picColor_18.Location = New System.Drawing.Point(1018, 266)
        Me.picColor_18.Name = "picColor_18"
        Me.picColor_18.Size = New System.Drawing.Size(20, 12)
        Me.picColor_18.TabIndex = 54
        Me.picColor_18.TabStop = False
        Me.picColor_18.Visible = False
        '
        'picColor_17
        '
        Me.picColor_17.BackColor = System.Drawing.Color.Transparent
        Me.picColor_17.Image = My.Resources.Resources.color_amber_16
        Me.picColor_17.Location = New System.Drawing.Point(1018, 248)
        Me.picColor_17.Name = "picColor_17"
        Me.picColor_17.Size = New System.Drawing.Size(20, 12)
        Me.picColor_17.TabIndex = 53
        Me.picColor_17.TabStop = False
        Me.picColor_17.Visible = False
        '
        'picColor_16
        '
        Me.picColor_16.BackColor = System.Drawing.Color.Transparent
        Me.picColor_16.Image = My.Resources.Resources.color_caramel_16
        Me.picColor_16.Location = New System.Drawing.Point(1018, 230)
        Me.picColor_16.Name = "picColor_16"
        Me.picColor_16.Size = New System.Drawing.Size(20, 12)
        Me.picColor_16.TabIndex = 52
        Me.picColor_16.TabStop = False
        Me.picColor_16.Visible = False
        '
        'picColor_15
        '
        Me.picColor_15.BackColor = System.Drawing.Color.Transparent
        Me.picColor_15.Image = My.Resources.Resources.color_red_16
        Me.picColor_15.Location = New System.Drawing.Point(992, 302)
        Me.picColor_15.Name = "picColor_15"
        Me.picColor_15.Size = New System.Drawing.Size(20, 12)
        Me.picColor_15.TabIndex = 51
        Me.picColor_15.TabStop = False
        Me.picColor_15.Visible = False
        '
        'picColor_14
        '
        Me.picColor_14.BackColor = System.Drawing.Color.Transparent
        Me.picColor_14.Image = My.Resources.Resources.color_orange_16
        Me.picColor_14.Location = New System.Drawing.Point(992, 284)
        Me.picColor_14.Name = "picColor_14"
        Me.picColor_14.Size = New System.Drawing.Size(20, 12)
        Me.picColor_14.TabIndex = 50
        Me.picColor_14.TabStop = False
        Me.picColor_14.Visible = False
        '
        'picColor_13
        '
        Me.picColor_13.BackColor = System.Drawing.Color.Transparent
        Me.picColor_13.Image = My.Resources.Resources.color_yellow_16
        Me.picColor_13.Location = New System.Drawing.Point(992, 266)
        Me.picColor_13.Name = "picColor_13"
        Me.picColor_13.Size = New System.Drawing.Size(20, 12)
        Me.picColor_13.TabIndex = 49
        Me.picColor_13.TabStop = False
        Me.picColor_13.Visible = False
        '
        'picColor_12
        '
        Me.picColor_12.BackColor = System.Drawing.Color.Transparent
        Me.picColor_12.Image = My.Resources.Resources.color_blue_dark_16
        Me.picColor_12.Location = New System.Drawing.Point(992, 248)
        Me.picColor_12.Name = "picColor_12"
        Me.picColor_12.Size = New System.Drawing.Size(20, 12)
        Me.picColor_12.TabIndex = 48
        Me.picColor_12.TabStop = False
        Me.picColor_12.Visible = False
        '
        'picColor_11
        '
        Me.picColor_11.BackColor = System.Drawing.Color.Transparent
        Me.picColor_11.Image = My.Resources.Resources.color_blue_16
        Me.picColor_11.Location = New System.Drawing.Point(992, 230)
        Me.picColor_11.Name = "picColor_11"
        Me.picColor_11.Size = New System.Drawing.Size(20, 12)
        Me.picColor_11.TabIndex = 47
        Me.picColor_11.TabStop = False
        Me.picColor_11.Visible = False
        '
        'picColor_10
        '
        Me.picColor_10.BackColor = System.Drawing.Color.Transparent
        Me.picColor_10.Image = My.Resources.Resources.color_blue_light_16
        Me.picColor_10.Location = New System.Drawing.Point(966, 302)
        Me.picColor_10.Name = "picColor_10"
        Me.picColor_10.Size = New System.Drawing.Size(20, 12)
        Me.picColor_10.TabIndex = 46
        Me.picColor_10.TabStop = False
        Me.picColor_10.Visible = False
        '
        'picColor_9
        '
        Me.picColor_9.BackColor = System.Drawing.Color.Transparent
        Me.picColor_9.Image = My.Resources.Resources.color_green_dark_16
        Me.picColor_9.Location = New System.Drawing.Point(966, 284)
        Me.picColor_9.Name = "picColor_9"
        Me.picColor_9.Size = New System.Drawing.Size(20, 12)
        Me.picColor_9.TabIndex = 45
        Me.picColor_9.TabStop = False
        Me.picColor_9.Visible = False
        '
        'picColor_8
        '
        Me.picColor_8.BackColor = System.Drawing.Color.Transparent
        Me.picColor_8.Image = My.Resources.Resources.color_green_16
        Me.picColor_8.Location = New System.Drawing.Point(966, 266)
        Me.picColor_8.Name = "picColor_8"
        Me.picColor_8.Size = New System.Drawing.Size(20, 12)
        Me.picColor_8.TabIndex = 44
        Me.picColor_8.TabStop = False
        Me.picColor_8.Visible = False
        '
        'picColor_7
        '
        Me.picColor_7.BackColor = System.Drawing.Color.Transparent
        Me.picColor_7.Image = My.Resources.Resources.color_green_light_16
        Me.picColor_7.Location = New System.Drawing.Point(966, 248)
        Me.picColor_7.Name = "picColor_7"
        Me.picColor_7.Size = New System.Drawing.Size(20, 12)
        Me.picColor_7.TabIndex = 43
        Me.picColor_7.TabStop = False
        Me.picColor_7.Visible = False
        '
        'picColor_6
        '
        Me.picColor_6.BackColor = System.Drawing.Color.Transparent
        Me.picColor_6.Image = My.Resources.Resources.color_beige_16
        Me.picColor_6.Location = New System.Drawing.Point(966, 230)
        Me.picColor_6.Name = "picColor_6"
        Me.picColor_6.Size = New System.Drawing.Size(20, 12)
        Me.picColor_6.TabIndex = 42
        Me.picColor_6.TabStop = False
        Me.picColor_6.Visible = False
        '
        'picColor_5
        '
        Me.picColor_5.BackColor = System.Drawing.Color.Transparent
        Me.picColor_5.Image = My.Resources.Resources.color_black_16
        Me.picColor_5.Location = New System.Drawing.Point(940, 302)
        Me.picColor_5.Name = "picColor_5"
        Me.picColor_5.Size = New System.Drawing.Size(20, 12)
        Me.picColor_5.TabIndex = 41
        Me.picColor_5.TabStop = False
        Me.picColor_5.Visible = False
        '
        'picColor_4
        '
        Me.picColor_4.BackColor = System.Drawing.Color.Transparent
        Me.picColor_4.Image = My.Resources.Resources.color_anthracite_16
        Me.picColor_4.Location = New System.Drawing.Point(940, 284)
        Me.picColor_4.Name = "picColor_4"
        Me.picColor_4.Size = New System.Drawing.Size(20, 12)
        Me.picColor_4.TabIndex = 40
        Me.picColor_4.TabStop = False
        Me.picColor_4.Visible = False
        '
        'picColor_3
        '
        Me.picColor_3.BackColor = System.Drawing.Color.Transparent
        Me.picColor_3.Image = My.Resources.Resources.color_grey_16
        Me.picColor_3.Location = New System.Drawing.Point(940, 266)
        Me.picColor_3.Name = "picColor_3"
        Me.picColor_3.Size = New System.Drawing.Size(20, 12)
        Me.picColor_3.TabIndex = 39
        Me.picColor_3.TabStop = False
        Me.picColor_3.Visible = False
        '
        'picColor_2
        '
        Me.picColor_2.BackColor = System.Drawing.Color.Transparent
        Me.picColor_2.Image = My.Resources.Resources.color_white_16
        Me.picColor_2.Location = New System.Drawing.Point(940, 248)
        Me.picColor_2.Name = "picColor_2"
        Me.picColor_2.Size = New System.Drawing.Size(20, 12)
        Me.picColor_2.TabIndex = 38
        Me.picColor_2.TabStop = False
        Me.picColor_2.Visible = False
        '
        'picColor_1
        '
        Me.picColor_1.BackColor = System.Drawing.Color.Transparent
        Me.picColor_1.Image = My.Resources.Resources.color_transparent_16
        Me.picColor_1.Location = New System.Drawing.Point(940, 230)
        Me.picColor_1.Name = "picColor_1"
        Me.picColor_1.Size = New System.Drawing.Size(20, 12)
        Me.picColor_1.TabIndex = 37
        Me.picColor_1.TabStop = False
        Me.picColor_1.Visible = False
        '
        'picChecked
        '
        Me.picChecked.BackColor = System.Drawing.Color.Transparent
        Me.picChecked.Image = My.Resources.Resources.checkbox_checked_16
        Me.picChecked.Location = New System.Drawing.Point(1002, 174)
        Me.picChecked.Name = "picChecked"
        Me.picChecked.Size = New System.Drawing.Size(16, 16)
        Me.picChecked.TabIndex = 36
        Me.picChecked.TabStop = False
        Me.picChecked.Visible = False
        '
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(980, 174)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 35
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'picDisabled
        '
        Me.picDisabled.BackColor = System.Drawing.Color.Transparent
        Me.picDisabled.Image = My.Resources.Resources.disable_16
        Me.picDisabled.Location = New System.Drawing.Point(962, 174)
        Me.picDisabled.Name = "picDisabled"
        Me.picDisabled.Size = New System.Drawing.Size(16, 16)
        Me.picDisabled.TabIndex = 34
        Me.picDisabled.TabStop = False
        Me.picDisabled.Visible = False
        '
        'picFav
        '
        Me.picFav.BackColor = System.Drawing.Color.Transparent
        Me.picFav.Image = My.Resources.Resources.fav_16
        Me.picFav.Location = New System.Drawing.Point(944, 174)
        Me.picFav.Name = "picFav"
        Me.picFav.Size = New System.Drawing.Size(16, 16)
        Me.picFav.TabIndex = 33
        Me.picFav.TabStop = False
        Me.picFav.Visible = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Label_SW_Advice)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_User)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_Standard)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.Button_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 350)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(970, 43)
        Me.Panel_Buttonbar.TabIndex = 32
        '
        'Label_Info_User
        '
        Me.Label_Info_User.AutoSize = True
        Me.Label_Info_User.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_User.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_User.ForeColor = System.Drawing.Color.Gray
        Me.Label_Info_User.Location = New System.Drawing.Point(200, 22)
        Me.Label_Info_User.Name = "Label_Info_User"
        Me.Label_Info_User.Size = New System.Drawing.Size(148, 14)
        Me.Label_Info_User.TabIndex = 45
        Me.Label_Info_User.Text = "_Benutzerdef. Profile: 1234"
        Me.Label_Info_User.Visible = False
        '
        'Label_Info_Standard
        '
        Me.Label_Info_Standard.AutoSize = True
        Me.Label_Info_Standard.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_Standard.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_Standard.ForeColor = System.Drawing.Color.Gray
        Me.Label_Info_Standard.Location = New System.Drawing.Point(200, 9)
        Me.Label_Info_Standard.Name = "Label_Info_Standard"
        Me.Label_Info_Standard.Size = New System.Drawing.Size(130, 14)
        Me.Label_Info_Standard.TabIndex = 44
        Me.Label_Info_Standard.Text = "_Standard-Profile: 1234"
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
        Me.Button_Exit.Location = New System.Drawing.Point(8, 10)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(161, 26)
        Me.Button_Exit.TabIndex = 43
        Me.Button_Exit.TabStop = False
        Me.Button_Exit.Text = "_Editor beenden"
        Me.Button_Exit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Exit.UseVisualStyleBackColor = False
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
        Me.Button_Cancel.Location = New System.Drawing.Point(792, 10)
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
        Me.Button_Accept.Location = New System.Drawing.Point(670, 10)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(116, 26)
        Me.Button_Accept.TabIndex = 42
        Me.Button_Accept.TabStop = False
        Me.Button_Accept.Text = "_Übernehmen"
        Me.Button_Accept.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button_Accept.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'picProfile_00
        '
        Me.picProfile_00.BackColor = System.Drawing.Color.Transparent
        Me.picProfile_00.Image = My.Resources.Resources.profile_00_16
        Me.picProfile_00.Location = New System.Drawing.Point(1065, 230)
        Me.picProfile_00.Name = "picProfile_00"
        Me.picProfile_00.Size = New System.Drawing.Size(16, 16)
        Me.picProfile_00.TabIndex = 56
        Me.picProfile_00.TabStop = False
        Me.picProfile_00.Visible = False
        '
        'picColor_19
        '
        Me.picColor_19.BackColor = System.Drawing.Color.Transparent
        Me.picColor_19.Image = My.Resources.Resources.color_petrol_16
        Me.picColor_19.Location = New System.Drawing.Point(1018, 284)
        Me.picColor_19.Name = "picColor_19"
        Me.picColor_19.Size = New System.Drawing.Size(20, 12)
        Me.picColor_19.TabIndex = 63
        Me.picColor_19.TabStop = False
        Me.picColor_19.Visible = False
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
        'frm_cbc_beltprofil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1150, 456)
        Me.Controls.Add(Me.picColor_19)
        Me.Controls.Add(Me.picProfile_06)
        Me.Controls.Add(Me.picProfile_05)
        Me.Controls.Add(Me.picProfile_04)
        Me.Controls.Add(Me.picProfile_03)
        Me.Controls.Add(Me.picProfile_02)
        Me.Controls.Add(Me.picProfile_01)
        Me.Controls.Add(Me.picColor_20)
        Me.Controls.Add(Me.picColor_18)
        Me.Controls.Add(Me.picColor_17)
        Me.Controls.Add(Me.picColor_16)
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
        Me.Controls.Add(Me.picChecked)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.picDisabled)
        Me.Controls.Add(Me.picFav)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Controls.Add(Me.btn_Focus)
        Me.Controls.Add(Me.Panel_DGV_Prof)
        Me.Controls.Add(Me.Panel_TB)
        Me.Controls.Add(Me.picProfile_00)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1040, 300)
        Me.Name = "frm_cbc_beltprofil"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_beltprofil"
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Sub3.ResumeLayout(False)
        Me.Panel_TB_Sub3.PerformLayout()
        Me.Panel_TB_Sub2.ResumeLayout(False)
        Me.Panel_TB_SubEnd.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGV_Prof.ResumeLayout(False)
        CType(Me.DGV_BeltProfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picProfile_01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_16, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.picChecked, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Buttonbar.PerformLayout()
        CType(Me.picProfile_00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picColor_19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
