<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_bulkmat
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_cbc_bulkmat))
        Me.Panel_TB = New System.Windows.Forms.Panel
        Me.Panel_TB_Sub2 = New System.Windows.Forms.Panel
        Me.Label_TB_Sub2_Separator = New System.Windows.Forms.Label
        Me.btn_RemoveFlag = New System.Windows.Forms.Button
        Me.btn_SetDisabled = New System.Windows.Forms.Button
        Me.btn_SetFav = New System.Windows.Forms.Button
        Me.btn_BM_Remove = New System.Windows.Forms.Button
        Me.btn_BM_Edit = New System.Windows.Forms.Button
        Me.btn_BM_AddCopy = New System.Windows.Forms.Button
        Me.btn_BM_Add = New System.Windows.Forms.Button
        Me.Label_TB_Sub2 = New System.Windows.Forms.Label
        Me.Panel_TB_SubEnd = New System.Windows.Forms.Panel
        Me.Label_TB_SubEnd_Separator = New System.Windows.Forms.Label
        Me.Panel_TB_Sub1 = New System.Windows.Forms.Panel
        Me.PictureBox_DB_Icon = New System.Windows.Forms.PictureBox
        Me.btn_ShowFavsOnly = New System.Windows.Forms.Button
        Me.btn_View_Custom_BM = New System.Windows.Forms.Button
        Me.btn_View_Standard_BM = New System.Windows.Forms.Button
        Me.Label_TB_Sub1 = New System.Windows.Forms.Label
        Me.Button_Focus = New System.Windows.Forms.Button
        Me.Panel_DGV_BM = New System.Windows.Forms.Panel
        Me.DGV_BM = New System.Windows.Forms.DataGridView
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.picEmpty = New System.Windows.Forms.PictureBox
        Me.picDisabled = New System.Windows.Forms.PictureBox
        Me.picFav = New System.Windows.Forms.PictureBox
        Me.Panel_Buttonbar = New System.Windows.Forms.Panel
        Me.Label_Info_User = New System.Windows.Forms.Label
        Me.Label_Info_Standard = New System.Windows.Forms.Label
        Me.btn_Exit = New System.Windows.Forms.Button
        Me.btn_Accept = New System.Windows.Forms.Button
        Me.Label_SW_Advice = New System.Windows.Forms.Label
        Me.Panel_TB.SuspendLayout()
        Me.Panel_TB_Sub2.SuspendLayout()
        Me.Panel_TB_SubEnd.SuspendLayout()
        Me.Panel_TB_Sub1.SuspendLayout()
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_DGV_BM.SuspendLayout()
        CType(Me.DGV_BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Buttonbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_TB
        '
        Me.Panel_TB.BackColor = System.Drawing.Color.DarkGray
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub2)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_SubEnd)
        Me.Panel_TB.Controls.Add(Me.Panel_TB_Sub1)
        Me.Panel_TB.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB.Name = "Panel_TB"
        Me.Panel_TB.Size = New System.Drawing.Size(1333, 80)
        Me.Panel_TB.TabIndex = 33
        '
        'Panel_TB_Sub2
        '
        Me.Panel_TB_Sub2.BackColor = System.Drawing.Color.DimGray
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2_Separator)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_RemoveFlag)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_SetDisabled)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_SetFav)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_BM_Remove)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_BM_Edit)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_BM_AddCopy)
        Me.Panel_TB_Sub2.Controls.Add(Me.btn_BM_Add)
        Me.Panel_TB_Sub2.Controls.Add(Me.Label_TB_Sub2)
        Me.Panel_TB_Sub2.Location = New System.Drawing.Point(440, 0)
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
        Me.btn_RemoveFlag.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'btn_BM_Remove
        '
        Me.btn_BM_Remove.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_BM_Remove.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_BM_Remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_BM_Remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_BM_Remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BM_Remove.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BM_Remove.ForeColor = System.Drawing.Color.Black
        Me.btn_BM_Remove.Image = My.Resources.Resources.editor_data_remove_16
        Me.btn_BM_Remove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_BM_Remove.Location = New System.Drawing.Point(265, 36)
        Me.btn_BM_Remove.Name = "btn_BM_Remove"
        Me.btn_BM_Remove.Size = New System.Drawing.Size(161, 26)
        Me.btn_BM_Remove.TabIndex = 4
        Me.btn_BM_Remove.TabStop = False
        Me.btn_BM_Remove.Text = "_Schüttgut entfernen"
        Me.btn_BM_Remove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_BM_Remove.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_BM_Remove.UseVisualStyleBackColor = False
        '
        'btn_BM_Edit
        '
        Me.btn_BM_Edit.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_BM_Edit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_BM_Edit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_BM_Edit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_BM_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BM_Edit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BM_Edit.ForeColor = System.Drawing.Color.Black
        Me.btn_BM_Edit.Image = My.Resources.Resources.editor_data_edit_16
        Me.btn_BM_Edit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_BM_Edit.Location = New System.Drawing.Point(265, 6)
        Me.btn_BM_Edit.Name = "btn_BM_Edit"
        Me.btn_BM_Edit.Size = New System.Drawing.Size(161, 26)
        Me.btn_BM_Edit.TabIndex = 3
        Me.btn_BM_Edit.TabStop = False
        Me.btn_BM_Edit.Text = "_Schüttgut editieren"
        Me.btn_BM_Edit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_BM_Edit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_BM_Edit.UseVisualStyleBackColor = False
        '
        'btn_BM_AddCopy
        '
        Me.btn_BM_AddCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_BM_AddCopy.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_BM_AddCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_BM_AddCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_BM_AddCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BM_AddCopy.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BM_AddCopy.ForeColor = System.Drawing.Color.Black
        Me.btn_BM_AddCopy.Image = My.Resources.Resources.editor_data_addcopy_16
        Me.btn_BM_AddCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_BM_AddCopy.Location = New System.Drawing.Point(100, 36)
        Me.btn_BM_AddCopy.Name = "btn_BM_AddCopy"
        Me.btn_BM_AddCopy.Size = New System.Drawing.Size(161, 26)
        Me.btn_BM_AddCopy.TabIndex = 2
        Me.btn_BM_AddCopy.TabStop = False
        Me.btn_BM_AddCopy.Text = "_Schüttgut kopieren"
        Me.btn_BM_AddCopy.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_BM_AddCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_BM_AddCopy.UseVisualStyleBackColor = False
        '
        'btn_BM_Add
        '
        Me.btn_BM_Add.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_BM_Add.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_BM_Add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_BM_Add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_BM_Add.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_BM_Add.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_BM_Add.ForeColor = System.Drawing.Color.Black
        Me.btn_BM_Add.Image = My.Resources.Resources.editor_data_add_16
        Me.btn_BM_Add.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_BM_Add.Location = New System.Drawing.Point(100, 6)
        Me.btn_BM_Add.Name = "btn_BM_Add"
        Me.btn_BM_Add.Size = New System.Drawing.Size(161, 26)
        Me.btn_BM_Add.TabIndex = 1
        Me.btn_BM_Add.TabStop = False
        Me.btn_BM_Add.Text = "_Schüttgut hinzufügen"
        Me.btn_BM_Add.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_BM_Add.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_BM_Add.UseVisualStyleBackColor = False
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
        Me.Panel_TB_SubEnd.Location = New System.Drawing.Point(910, 0)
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
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Custom_BM)
        Me.Panel_TB_Sub1.Controls.Add(Me.btn_View_Standard_BM)
        Me.Panel_TB_Sub1.Controls.Add(Me.Label_TB_Sub1)
        Me.Panel_TB_Sub1.Location = New System.Drawing.Point(0, 0)
        Me.Panel_TB_Sub1.Name = "Panel_TB_Sub1"
        Me.Panel_TB_Sub1.Size = New System.Drawing.Size(426, 80)
        Me.Panel_TB_Sub1.TabIndex = 0
        '
        'PictureBox_DB_Icon
        '
        Me.PictureBox_DB_Icon.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.PictureBox_DB_Icon.BackgroundImage = My.Resources.Resources.bulk_material_list_32
        Me.PictureBox_DB_Icon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox_DB_Icon.Image = My.Resources.Resources.icon_bg_56x10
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
        Me.btn_ShowFavsOnly.Image = My.Resources.Resources.fav_16
        Me.btn_ShowFavsOnly.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_ShowFavsOnly.Location = New System.Drawing.Point(237, 36)
        Me.btn_ShowFavsOnly.Name = "btn_ShowFavsOnly"
        Me.btn_ShowFavsOnly.Size = New System.Drawing.Size(161, 26)
        Me.btn_ShowFavsOnly.TabIndex = 4
        Me.btn_ShowFavsOnly.TabStop = False
        Me.btn_ShowFavsOnly.Text = "_Nur Favoriten"
        Me.btn_ShowFavsOnly.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_ShowFavsOnly.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_ShowFavsOnly.UseVisualStyleBackColor = False
        '
        'btn_View_Custom_BM
        '
        Me.btn_View_Custom_BM.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Custom_BM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Custom_BM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Custom_BM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Custom_BM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Custom_BM.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Custom_BM.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Custom_BM.Image = My.Resources.Resources.bulk_material_user_16
        Me.btn_View_Custom_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Custom_BM.Location = New System.Drawing.Point(68, 36)
        Me.btn_View_Custom_BM.Name = "btn_View_Custom_BM"
        Me.btn_View_Custom_BM.Size = New System.Drawing.Size(165, 26)
        Me.btn_View_Custom_BM.TabIndex = 2
        Me.btn_View_Custom_BM.TabStop = False
        Me.btn_View_Custom_BM.Text = "Benutzerdef. Schüttgüter"
        Me.btn_View_Custom_BM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Custom_BM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Custom_BM.UseVisualStyleBackColor = False
        '
        'btn_View_Standard_BM
        '
        Me.btn_View_Standard_BM.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.btn_View_Standard_BM.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.btn_View_Standard_BM.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.btn_View_Standard_BM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btn_View_Standard_BM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_View_Standard_BM.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_View_Standard_BM.ForeColor = System.Drawing.Color.Black
        Me.btn_View_Standard_BM.Image = My.Resources.Resources.bulk_material_standard_16
        Me.btn_View_Standard_BM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_View_Standard_BM.Location = New System.Drawing.Point(68, 6)
        Me.btn_View_Standard_BM.Name = "btn_View_Standard_BM"
        Me.btn_View_Standard_BM.Size = New System.Drawing.Size(165, 26)
        Me.btn_View_Standard_BM.TabIndex = 1
        Me.btn_View_Standard_BM.TabStop = False
        Me.btn_View_Standard_BM.Text = "_Standard-Schüttgüter"
        Me.btn_View_Standard_BM.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_View_Standard_BM.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_View_Standard_BM.UseVisualStyleBackColor = False
        '
        'Label_TB_Sub1
        '
        Me.Label_TB_Sub1.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.Label_TB_Sub1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TB_Sub1.ForeColor = System.Drawing.Color.Gray
        Me.Label_TB_Sub1.Location = New System.Drawing.Point(4, 64)
        Me.Label_TB_Sub1.Name = "Label_TB_Sub1"
        Me.Label_TB_Sub1.Size = New System.Drawing.Size(407, 16)
        Me.Label_TB_Sub1.TabIndex = 0
        Me.Label_TB_Sub1.Text = "_Auswahlfilter"
        Me.Label_TB_Sub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Focus
        '
        Me.Button_Focus.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Focus.Location = New System.Drawing.Point(740, 254)
        Me.Button_Focus.Name = "Button_Focus"
        Me.Button_Focus.Size = New System.Drawing.Size(50, 28)
        Me.Button_Focus.TabIndex = 34
        Me.Button_Focus.TabStop = False
        Me.Button_Focus.Text = "X"
        Me.Button_Focus.UseVisualStyleBackColor = True
        '
        'Panel_DGV_BM
        '
        Me.Panel_DGV_BM.BackColor = System.Drawing.Color.DimGray
        Me.Panel_DGV_BM.Controls.Add(Me.DGV_BM)
        Me.Panel_DGV_BM.Location = New System.Drawing.Point(7, 86)
        Me.Panel_DGV_BM.Name = "Panel_DGV_BM"
        Me.Panel_DGV_BM.Size = New System.Drawing.Size(653, 242)
        Me.Panel_DGV_BM.TabIndex = 38
        '
        'DGV_BM
        '
        Me.DGV_BM.AllowUserToAddRows = False
        Me.DGV_BM.AllowUserToDeleteRows = False
        Me.DGV_BM.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DGV_BM.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV_BM.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGV_BM.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DGV_BM.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV_BM.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV_BM.ColumnHeadersHeight = 48
        Me.DGV_BM.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_BM.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV_BM.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGV_BM.EnableHeadersVisualStyles = False
        Me.DGV_BM.GridColor = System.Drawing.Color.White
        Me.DGV_BM.Location = New System.Drawing.Point(6, 6)
        Me.DGV_BM.MultiSelect = False
        Me.DGV_BM.Name = "DGV_BM"
        Me.DGV_BM.ReadOnly = True
        Me.DGV_BM.RowHeadersVisible = False
        Me.DGV_BM.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_BM.ShowCellErrors = False
        Me.DGV_BM.ShowCellToolTips = False
        Me.DGV_BM.ShowEditingIcon = False
        Me.DGV_BM.ShowRowErrors = False
        Me.DGV_BM.Size = New System.Drawing.Size(537, 139)
        Me.DGV_BM.TabIndex = 2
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
        'picEmpty
        '
        Me.picEmpty.BackColor = System.Drawing.Color.Transparent
        Me.picEmpty.Image = My.Resources.Resources.empty_16
        Me.picEmpty.Location = New System.Drawing.Point(776, 220)
        Me.picEmpty.Name = "picEmpty"
        Me.picEmpty.Size = New System.Drawing.Size(16, 16)
        Me.picEmpty.TabIndex = 37
        Me.picEmpty.TabStop = False
        Me.picEmpty.Visible = False
        '
        'picDisabled
        '
        Me.picDisabled.BackColor = System.Drawing.Color.Transparent
        Me.picDisabled.Image = My.Resources.Resources.disable_16
        Me.picDisabled.Location = New System.Drawing.Point(758, 220)
        Me.picDisabled.Name = "picDisabled"
        Me.picDisabled.Size = New System.Drawing.Size(16, 16)
        Me.picDisabled.TabIndex = 36
        Me.picDisabled.TabStop = False
        Me.picDisabled.Visible = False
        '
        'picFav
        '
        Me.picFav.BackColor = System.Drawing.Color.Transparent
        Me.picFav.Image = My.Resources.Resources.fav_16
        Me.picFav.Location = New System.Drawing.Point(740, 220)
        Me.picFav.Name = "picFav"
        Me.picFav.Size = New System.Drawing.Size(16, 16)
        Me.picFav.TabIndex = 35
        Me.picFav.TabStop = False
        Me.picFav.Visible = False
        '
        'Panel_Buttonbar
        '
        Me.Panel_Buttonbar.BackgroundImage = My.Resources.Resources.buttonbar_redbar_8x43
        Me.Panel_Buttonbar.Controls.Add(Me.Label_SW_Advice)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_User)
        Me.Panel_Buttonbar.Controls.Add(Me.Label_Info_Standard)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Exit)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Cancel)
        Me.Panel_Buttonbar.Controls.Add(Me.btn_Accept)
        Me.Panel_Buttonbar.Location = New System.Drawing.Point(0, 400)
        Me.Panel_Buttonbar.Name = "Panel_Buttonbar"
        Me.Panel_Buttonbar.Size = New System.Drawing.Size(1029, 43)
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
        Me.Label_Info_User.Size = New System.Drawing.Size(175, 14)
        Me.Label_Info_User.TabIndex = 51
        Me.Label_Info_User.Text = "_Benutzerdef. Schüttgüter: 1234"
        '
        'Label_Info_Standard
        '
        Me.Label_Info_Standard.AutoSize = True
        Me.Label_Info_Standard.BackColor = System.Drawing.Color.Transparent
        Me.Label_Info_Standard.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info_Standard.ForeColor = System.Drawing.Color.Gray
        Me.Label_Info_Standard.Location = New System.Drawing.Point(200, 9)
        Me.Label_Info_Standard.Name = "Label_Info_Standard"
        Me.Label_Info_Standard.Size = New System.Drawing.Size(157, 14)
        Me.Label_Info_Standard.TabIndex = 50
        Me.Label_Info_Standard.Text = "_Standard-Schüttgüter: 1234"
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
        Me.btn_Exit.Image = My.Resources.Resources.exit_16
        Me.btn_Exit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Exit.Location = New System.Drawing.Point(8, 10)
        Me.btn_Exit.Name = "btn_Exit"
        Me.btn_Exit.Size = New System.Drawing.Size(161, 26)
        Me.btn_Exit.TabIndex = 49
        Me.btn_Exit.TabStop = False
        Me.btn_Exit.Text = "_Editor beenden"
        Me.btn_Exit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btn_Exit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn_Exit.UseVisualStyleBackColor = False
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
        'Label_SW_Advice
        '
        Me.Label_SW_Advice.AutoSize = True
        Me.Label_SW_Advice.BackColor = System.Drawing.Color.Transparent
        Me.Label_SW_Advice.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SW_Advice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label_SW_Advice.Location = New System.Drawing.Point(390, 9)
        Me.Label_SW_Advice.Name = "Label_SW_Advice"
        Me.Label_SW_Advice.Size = New System.Drawing.Size(234, 14)
        Me.Label_SW_Advice.TabIndex = 52
        Me.Label_SW_Advice.Text = "_Shareware-Version - nur Beispiel-Datensätze"
        '
        'frm_cbc_bulkmat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 451)
        Me.Controls.Add(Me.Panel_DGV_BM)
        Me.Controls.Add(Me.picEmpty)
        Me.Controls.Add(Me.picDisabled)
        Me.Controls.Add(Me.picFav)
        Me.Controls.Add(Me.Button_Focus)
        Me.Controls.Add(Me.Panel_TB)
        Me.Controls.Add(Me.Panel_Buttonbar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(980, 300)
        Me.Name = "frm_cbc_bulkmat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_cbc_bulkmat"
        Me.Panel_TB.ResumeLayout(False)
        Me.Panel_TB_Sub2.ResumeLayout(False)
        Me.Panel_TB_SubEnd.ResumeLayout(False)
        Me.Panel_TB_Sub1.ResumeLayout(False)
        CType(Me.PictureBox_DB_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_DGV_BM.ResumeLayout(False)
        CType(Me.DGV_BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmpty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDisabled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Buttonbar.ResumeLayout(False)
        Me.Panel_Buttonbar.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_TB As System.Windows.Forms.Panel
    Friend WithEvents Panel_TB_Sub2 As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_Sub2_Separator As System.Windows.Forms.Label
    Friend WithEvents btn_RemoveFlag As System.Windows.Forms.Button
    Friend WithEvents btn_SetDisabled As System.Windows.Forms.Button
    Friend WithEvents btn_SetFav As System.Windows.Forms.Button
    Friend WithEvents btn_BM_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_BM_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_BM_AddCopy As System.Windows.Forms.Button
    Friend WithEvents btn_BM_Add As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub2 As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_SubEnd As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_SubEnd_Separator As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_Sub1 As System.Windows.Forms.Panel
    Friend WithEvents btn_ShowFavsOnly As System.Windows.Forms.Button
    Friend WithEvents btn_View_Custom_BM As System.Windows.Forms.Button
    Friend WithEvents btn_View_Standard_BM As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub1 As System.Windows.Forms.Label
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents picDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents picFav As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_DGV_BM As System.Windows.Forms.Panel
    Friend WithEvents DGV_BM As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox_DB_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Info_User As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Standard As System.Windows.Forms.Label
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Label_SW_Advice As System.Windows.Forms.Label
End Class
