<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Design As System.Windows.Forms.Panel
    Friend WithEvents Panel_Alpha_max As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Warning_Alpha_max As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Unit_Alpha_max As System.Windows.Forms.Label
    Friend WithEvents Label_Alpha_max As System.Windows.Forms.Label
    Friend WithEvents Label_Head_TecSpec As System.Windows.Forms.Label
    Friend WithEvents Panel_Scrapers As System.Windows.Forms.Panel
    Friend WithEvents Panel_FZ2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_FZ2 As System.Windows.Forms.Label
    Friend WithEvents Label_FZ2_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_FZ2 As System.Windows.Forms.Label
    Friend WithEvents Panel_ButtonBar_Rollers As System.Windows.Forms.Panel
    Friend WithEvents btn_Scrapers_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_Scrapers_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_Scrapers_Add As System.Windows.Forms.Button
    Friend WithEvents DGV_Scrapers As System.Windows.Forms.DataGridView
    Friend WithEvents Label_Head_Scrapers As System.Windows.Forms.Label
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
    Friend WithEvents lbl_Dec As System.Windows.Forms.Label
    Friend WithEvents btn_Dec_Minus As System.Windows.Forms.Button
    Friend WithEvents btn_Dec_Plus As System.Windows.Forms.Button
    Friend WithEvents btn_Calc As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_GFX_Scraper As System.Windows.Forms.Panel
    Friend WithEvents Panel_LT As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_LT As System.Windows.Forms.Label
    Friend WithEvents Label_LT As System.Windows.Forms.Label
    Friend WithEvents TextBox_LT As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_Barriers As System.Windows.Forms.Panel
    Friend WithEvents Panel_FZ1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_FZ1 As System.Windows.Forms.Label
    Friend WithEvents Label_FZ1_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_FZ1 As System.Windows.Forms.Label
    Friend WithEvents Label_Head_Results As System.Windows.Forms.Label
    Friend WithEvents Label_Head_Deflector As System.Windows.Forms.Label
    Friend WithEvents Label_Head_Barriers As System.Windows.Forms.Label
    Friend WithEvents Panel_MyStau As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyStau As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyStau As System.Windows.Forms.Label
    Friend WithEvents Panel_MyStau_DB As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_MyStau_DB As System.Windows.Forms.Label
    Friend WithEvents Label_MyStau_DB As System.Windows.Forms.Label
    Friend WithEvents Panel_Anz_Deflector As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Anz_Deflector As System.Windows.Forms.TextBox
    Friend WithEvents Label_Anz_Deflector As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_Deflector As System.Windows.Forms.Panel
    Friend WithEvents Panel_Deflector As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Deflector As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Stck_pro_Stausperre As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Stck_pro_Stausperre As System.Windows.Forms.TextBox
    Friend WithEvents Label_Stck_pro_Stausperre As System.Windows.Forms.Label
    Friend WithEvents Panel_Anz_Stausperren As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Anz_Stausperren As System.Windows.Forms.TextBox
    Friend WithEvents Label_Anz_Stausperren As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_JamBarrier As System.Windows.Forms.Panel
    Friend WithEvents Panel_JamBarrier As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_JamBarrier As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_GC_me As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_GC_me As System.Windows.Forms.Label
    Friend WithEvents Label_GC_me_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_GC_me As System.Windows.Forms.Label
    Friend WithEvents Panel_KnifeEdge As System.Windows.Forms.Panel
    Friend WithEvents Label_Head_KnifeEdge As System.Windows.Forms.Label
    Friend WithEvents Panel_FS_MK As System.Windows.Forms.Panel
    Friend WithEvents Button_Info_FS As System.Windows.Forms.Button
    Friend WithEvents Label_FS_MK_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_FS_MK As System.Windows.Forms.TextBox
    Friend WithEvents Label_FS_MK As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_MK1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_SMK2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_SMK2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_SMK1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_SMK1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_RMK2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_RMK2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_GFX_MK2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_RMK1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_RMK1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_BeltSupport As System.Windows.Forms.Panel
    Friend WithEvents Label_Head_BeltSupport As System.Windows.Forms.Label
    Friend WithEvents Panel_MyL As System.Windows.Forms.Panel
    Friend WithEvents Button_Info_MyL As System.Windows.Forms.Button
    Friend WithEvents TextBox_MyL As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyL As System.Windows.Forms.Label
    Friend WithEvents Panel_TR_Abstand_OT As System.Windows.Forms.Panel
    Friend WithEvents Label_TR_Abstand_OT_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_TR_Abstand_OT As System.Windows.Forms.TextBox
    Friend WithEvents Label_TR_Abstand_OT As System.Windows.Forms.Label
    Friend WithEvents Panel_ST As System.Windows.Forms.Panel
    Friend WithEvents Label_ST_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_ST As System.Windows.Forms.TextBox
    Friend WithEvents Label_ST As System.Windows.Forms.Label
    Friend WithEvents Panel_ST_proz As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_ST_proz As System.Windows.Forms.Label
    Friend WithEvents Label_ST_proz_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_ST_proz As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_BeltSupport As System.Windows.Forms.Panel
    Friend WithEvents Panel_BS As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_BS3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_BS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_BS1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_DriveSpec As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_Reversing As System.Windows.Forms.Panel
    Friend WithEvents Panel_Reversing As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Reversing As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_GFX_FDTS As System.Windows.Forms.Panel
    Friend WithEvents Panel_FDTS As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_FDTS As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Head_DriveSpec As System.Windows.Forms.Label
    Friend WithEvents Panel_Abst_Unterflur As System.Windows.Forms.Panel
    Friend WithEvents Button_Info_Abst_Unterflur As System.Windows.Forms.Button
    Friend WithEvents Label_Abst_Unterflur_Unit As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abst_Unterflur As System.Windows.Forms.TextBox
    Friend WithEvents Label_Abst_Unterflur As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_DrivePos As System.Windows.Forms.Panel
    Friend WithEvents Panel_DrivePos As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_DP3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_DP2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_DP1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Hide_Barriers As System.Windows.Forms.Panel
    Friend WithEvents Panel_BeltWidth As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_Warning_B As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Unit_BeltWidth As System.Windows.Forms.Label
    Friend WithEvents TextBox_BeltWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltWidth As System.Windows.Forms.Label
    Friend WithEvents Panel_Bmin As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_Bmin As System.Windows.Forms.Label
    Friend WithEvents Label_Bmin_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Bmin As System.Windows.Forms.Label
    Friend WithEvents Label_DesignStyle As System.Windows.Forms.Label
    Friend WithEvents PictureBox_DesignStyle As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_ST_Mode As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_ST2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ST1 As System.Windows.Forms.RadioButton
    Friend WithEvents picLock As System.Windows.Forms.PictureBox
    Friend WithEvents picWarning As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Result_Alpha_max As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Warning_TR_Abstand_OT As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_C_calc As System.Windows.Forms.Panel
    Friend WithEvents Label_C_calc_Result As System.Windows.Forms.Label
    Friend WithEvents Label_C_calc As System.Windows.Forms.Label
    Friend WithEvents Panel_C As System.Windows.Forms.Panel
    Friend WithEvents TextBox_C As System.Windows.Forms.TextBox
    Friend WithEvents Label_C As System.Windows.Forms.Label
    Friend WithEvents Button_Equate_C As System.Windows.Forms.Button
    Friend WithEvents Button_Info_C As System.Windows.Forms.Button
End Class
