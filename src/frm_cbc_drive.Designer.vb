<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_drive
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
  Friend WithEvents Panel_AT As System.Windows.Forms.Panel
  Friend WithEvents Label_AT As System.Windows.Forms.Label
  Friend WithEvents Panel_dAT As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_dAT As System.Windows.Forms.Label
  Friend WithEvents TextBox_dAT As System.Windows.Forms.TextBox
  Friend WithEvents Label_dAT As System.Windows.Forms.Label
  Friend WithEvents Panel_BetaAT As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_BetaAT As System.Windows.Forms.Label
  Friend WithEvents TextBox_BetaAT As System.Windows.Forms.TextBox
  Friend WithEvents Label_BetaAT As System.Windows.Forms.Label
  Friend WithEvents Panel_AT_Contact As System.Windows.Forms.Panel
  Friend WithEvents RadioButton_C2 As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButton_C1 As System.Windows.Forms.RadioButton
  Friend WithEvents Panel_AT_drywet As System.Windows.Forms.Panel
  Friend WithEvents RadioButton_DW2 As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButton_DW1 As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButton_DW4 As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButton_DW3 As System.Windows.Forms.RadioButton
  Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
  Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
  Friend WithEvents lbl_Dec As System.Windows.Forms.Label
  Friend WithEvents btn_Dec_Minus As System.Windows.Forms.Button
  Friend WithEvents btn_Dec_Plus As System.Windows.Forms.Button
  Friend WithEvents btn_Calc As System.Windows.Forms.Button
  Friend WithEvents btn_Cancel As System.Windows.Forms.Button
  Friend WithEvents btn_Accept As System.Windows.Forms.Button
  Friend WithEvents btn_Focus As System.Windows.Forms.Button
  Friend WithEvents Panel_MyAT As System.Windows.Forms.Panel
  Friend WithEvents Label_MyAT As System.Windows.Forms.Label
  Friend WithEvents Panel_MyAT_CBC As System.Windows.Forms.Panel
  Friend WithEvents TextBox_MyAT_CBC As System.Windows.Forms.TextBox
  Friend WithEvents Label_MyAT_CBC As System.Windows.Forms.Label
  Friend WithEvents Panel_MyAT_DB As System.Windows.Forms.Panel
  Friend WithEvents PictureBox_Warning_MyAT As System.Windows.Forms.PictureBox
  Friend WithEvents Label_MyAT_DB_Result As System.Windows.Forms.Label
  Friend WithEvents Label_MyAT_DB As System.Windows.Forms.Label
  Friend WithEvents Panel_pzul As System.Windows.Forms.Panel
  Friend WithEvents Label_pzul As System.Windows.Forms.Label
  Friend WithEvents Panel_pzul_CBC As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_pzul_CBC As System.Windows.Forms.Label
  Friend WithEvents TextBox_pzul_CBC As System.Windows.Forms.TextBox
  Friend WithEvents Label_pzul_CBC As System.Windows.Forms.Label
  Friend WithEvents Panel_pzul_DB As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_pzul_DB As System.Windows.Forms.Label
  Friend WithEvents Label_pzul_DB_Result As System.Windows.Forms.Label
  Friend WithEvents Label_pzul_DB As System.Windows.Forms.Label
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents Panel_Add As System.Windows.Forms.Panel
  Friend WithEvents Label_Gear_Ratio As System.Windows.Forms.Label
  Friend WithEvents Panel__gear_ratio As System.Windows.Forms.Panel
  Friend WithEvents CheckBox_gear_ratio As System.Windows.Forms.CheckBox
  Friend WithEvents Label_SubHead_gear_ratio As System.Windows.Forms.Label
  Friend WithEvents Panel_z2 As System.Windows.Forms.Panel
  Friend WithEvents TextBox_z2 As System.Windows.Forms.TextBox
  Friend WithEvents Label_z2 As System.Windows.Forms.Label
  Friend WithEvents Panel_z1 As System.Windows.Forms.Panel
  Friend WithEvents TextBox_z1 As System.Windows.Forms.TextBox
  Friend WithEvents Label_z1 As System.Windows.Forms.Label
  Friend WithEvents Panel_i As System.Windows.Forms.Panel
  Friend WithEvents Label_i_Result As System.Windows.Forms.Label
  Friend WithEvents Label_i As System.Windows.Forms.Label
  Friend WithEvents Panel_Drive As System.Windows.Forms.Panel
  Friend WithEvents Label_Drive As System.Windows.Forms.Label
  Friend WithEvents Panel_nM_erf As System.Windows.Forms.Panel
  Friend WithEvents Label_nM_erf_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_nM_erf As System.Windows.Forms.Label
  Friend WithEvents Label_nM_erf As System.Windows.Forms.Label
  Friend WithEvents Panel_nM As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_nM As System.Windows.Forms.Label
  Friend WithEvents TextBox_nM As System.Windows.Forms.TextBox
  Friend WithEvents Label_nM As System.Windows.Forms.Label
  Friend WithEvents Panel_Eta As System.Windows.Forms.Panel
  Friend WithEvents TextBox_Eta As System.Windows.Forms.TextBox
  Friend WithEvents Label_Eta As System.Windows.Forms.Label
  Friend WithEvents btn_Info_MyAT As System.Windows.Forms.Button
  Friend WithEvents btn_Info_pzul As System.Windows.Forms.Button
  Friend WithEvents Panel_FU As System.Windows.Forms.Panel
  Friend WithEvents CheckBox_FU As System.Windows.Forms.CheckBox
  Friend WithEvents Panel_nM_max As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_nM_max As System.Windows.Forms.Label
  Friend WithEvents TextBox_nM_max As System.Windows.Forms.TextBox
  Friend WithEvents Label_nM_max As System.Windows.Forms.Label
  Friend WithEvents Panel_nM_min As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_nM_min As System.Windows.Forms.Label
  Friend WithEvents TextBox_nM_min As System.Windows.Forms.TextBox
  Friend WithEvents Label_nM_min As System.Windows.Forms.Label
  Friend WithEvents Panel_Results As System.Windows.Forms.Panel
  Friend WithEvents Label_Results As System.Windows.Forms.Label
  Friend WithEvents Panel_nA_min As System.Windows.Forms.Panel
  Friend WithEvents Label_nA_min_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_nA_min As System.Windows.Forms.Label
  Friend WithEvents Label_nA_min As System.Windows.Forms.Label
  Friend WithEvents Panel_v As System.Windows.Forms.Panel
  Friend WithEvents Label_v_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_v As System.Windows.Forms.Label
  Friend WithEvents Label_v As System.Windows.Forms.Label
  Friend WithEvents Panel_nA As System.Windows.Forms.Panel
  Friend WithEvents Label_nA_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_nA As System.Windows.Forms.Label
  Friend WithEvents Label_nA As System.Windows.Forms.Label
  Friend WithEvents Panel_v_max As System.Windows.Forms.Panel
  Friend WithEvents Label_v_max_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_v_max As System.Windows.Forms.Label
  Friend WithEvents Label_v_max As System.Windows.Forms.Label
  Friend WithEvents Panel_nA_max As System.Windows.Forms.Panel
  Friend WithEvents Label_nA_max_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_nA_max As System.Windows.Forms.Label
  Friend WithEvents Label_nA_max As System.Windows.Forms.Label
  Friend WithEvents Panel_v_min As System.Windows.Forms.Panel
  Friend WithEvents Label_v_min_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_v_min As System.Windows.Forms.Label
  Friend WithEvents Label_v_min As System.Windows.Forms.Label
  Friend WithEvents Panel_nA_erf As System.Windows.Forms.Panel
  Friend WithEvents Label_nA_erf_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_nA_erf As System.Windows.Forms.Label
  Friend WithEvents Label_nA_erf As System.Windows.Forms.Label
  Friend WithEvents Panel_v_erf As System.Windows.Forms.Panel
  Friend WithEvents Label_v_erf_Result As System.Windows.Forms.Label
  Friend WithEvents Label_Unit_v_erf As System.Windows.Forms.Label
  Friend WithEvents Label_v_erf As System.Windows.Forms.Label
  Friend WithEvents Panel_GFX_Drum As System.Windows.Forms.Panel
  Friend WithEvents Panel_GFX_GearRatio As System.Windows.Forms.Panel
  Friend WithEvents Panel_GFX_FC As System.Windows.Forms.Panel
  Friend WithEvents Panel_FC_Contol As System.Windows.Forms.Panel
  Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
  Friend WithEvents Label_Hz As System.Windows.Forms.Label
  Friend WithEvents Label_Procent As System.Windows.Forms.Label
  Friend WithEvents Label_Percentage As System.Windows.Forms.Label
  Friend WithEvents Label_D_100 As System.Windows.Forms.Label
  Friend WithEvents Label_D_0 As System.Windows.Forms.Label
  Friend WithEvents Label_D_10 As System.Windows.Forms.Label
  Friend WithEvents Label_D_20 As System.Windows.Forms.Label
  Friend WithEvents Label_D_30 As System.Windows.Forms.Label
  Friend WithEvents Label_D_40 As System.Windows.Forms.Label
  Friend WithEvents Label_D_50 As System.Windows.Forms.Label
  Friend WithEvents Label_D_60 As System.Windows.Forms.Label
  Friend WithEvents Label_D_70 As System.Windows.Forms.Label
  Friend WithEvents Label_D_80 As System.Windows.Forms.Label
  Friend WithEvents Label_D_90 As System.Windows.Forms.Label
  Friend WithEvents Label_Frequency As System.Windows.Forms.Label
  Friend WithEvents Panel_nM_Nenn As System.Windows.Forms.Panel
  Friend WithEvents Label_Unit_nM_Nenn As System.Windows.Forms.Label
  Friend WithEvents TextBox_nM_Nenn As System.Windows.Forms.TextBox
  Friend WithEvents Label_nM_Nenn As System.Windows.Forms.Label
  Friend WithEvents Panel_SpeedRange As System.Windows.Forms.Panel
  Friend WithEvents CheckBox_SpeedRange As System.Windows.Forms.CheckBox
  Friend WithEvents PictureBox_Warning_v_min As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox_Warning_v_max As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox_Warning_dAT As System.Windows.Forms.PictureBox
  Friend WithEvents Button_FC_Plus As System.Windows.Forms.Button
  Friend WithEvents Button_FC_Minus As System.Windows.Forms.Button
  Friend WithEvents Button_Equate_MyAT As System.Windows.Forms.Button
  Friend WithEvents Button_Equate_pzul As System.Windows.Forms.Button
End Class
