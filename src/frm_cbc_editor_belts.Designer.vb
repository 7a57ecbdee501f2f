<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_editor_belts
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

    Friend WithEvents Panel_TB As System.Windows.Forms.Panel
    Friend WithEvents Panel_TB_SubEnd As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_SubEnd_Separator As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_Sub1 As System.Windows.Forms.Panel
    Friend WithEvents btn_View_Standard_Belts As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub1 As System.Windows.Forms.Label
    Friend WithEvents btn_View_Custom_Belts As System.Windows.Forms.Button
    Friend WithEvents btn_ShowFavsOnly As System.Windows.Forms.Button
    Friend WithEvents btn_View_Filter As System.Windows.Forms.Button
    Friend WithEvents Panel_TB_Sub2 As System.Windows.Forms.Panel
    Friend WithEvents btn_SetFav As System.Windows.Forms.Button
    Friend WithEvents btn_Belt_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_Belt_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_Belt_AddCopy As System.Windows.Forms.Button
    Friend WithEvents btn_Belt_Add As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub2 As System.Windows.Forms.Label
    Friend WithEvents btn_RemoveFlag As System.Windows.Forms.Button
    Friend WithEvents btn_SetDisabled As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub2_Separator As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_Sub3 As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_Sub3_Separator As System.Windows.Forms.Label
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Search As System.Windows.Forms.TextBox
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_DGV_Belts As System.Windows.Forms.Panel
    Friend WithEvents DGV_Belts As System.Windows.Forms.DataGridView
    Friend WithEvents picFav As System.Windows.Forms.PictureBox
    Friend WithEvents picDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_1 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_3 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_4 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_5 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_10 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_9 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_8 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_7 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_6 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_15 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_14 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_13 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_12 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_11 As System.Windows.Forms.PictureBox
    Friend WithEvents picChecked As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_16 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_17 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_18 As System.Windows.Forms.PictureBox
    Friend WithEvents picColor_20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox_DB_Icon As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Info_User As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Standard As System.Windows.Forms.Label
    Friend WithEvents btn_Exit As System.Windows.Forms.Button
    Friend WithEvents picColor_19 As System.Windows.Forms.PictureBox
    Friend WithEvents picChecked_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_SW_Advice As System.Windows.Forms.Label
End Class
