<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_belt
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
    Friend WithEvents Panel_TB As System.Windows.Forms.Panel
    Friend WithEvents Panel_TB_Sub2 As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_Sub2_Separator As System.Windows.Forms.Label
    Friend WithEvents Button_Editor_Belts As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub2 As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_Sub1 As System.Windows.Forms.Panel
    Friend WithEvents Button_BeltSelect As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Sub1 As System.Windows.Forms.Label
    Friend WithEvents Button_Editor_LongPro As System.Windows.Forms.Button
    Friend WithEvents Button_Editor_TransPro As System.Windows.Forms.Button
    Friend WithEvents Panel_Belt As System.Windows.Forms.Panel
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
    Friend WithEvents lbl_Dec As System.Windows.Forms.Label
    Friend WithEvents Button_Dec_Minus As System.Windows.Forms.Button
    Friend WithEvents Button_Dec_Plus As System.Windows.Forms.Button
    Friend WithEvents Button_Calc As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel_BeltLength As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_BeltLength As System.Windows.Forms.Label
    Friend WithEvents TextBox_BeltLength As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltLength As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltWidth As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_BeltWidth As System.Windows.Forms.Label
    Friend WithEvents Label_BeltWidth As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltLength_Tol As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_BeltLength_Tol As System.Windows.Forms.Label
    Friend WithEvents TextBox_BeltLength_Tol As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltLength_Tol As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltHoles_iR As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_BeltHoles_iR As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_BeltHoles_iR As System.Windows.Forms.Label
    Friend WithEvents Label_BeltHoles_iR As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Warning_L As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_Warning_B As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Belt_myR As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Belt_myR As System.Windows.Forms.TextBox
    Friend WithEvents Label_Belt_myR As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_myT As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Belt_myT As System.Windows.Forms.TextBox
    Friend WithEvents Label_Belt_myT As System.Windows.Forms.Label
    Friend WithEvents Label_BeltValues As System.Windows.Forms.Label
    Friend WithEvents Panel_DGV_BeltData As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt As System.Windows.Forms.Label
    Friend WithEvents DGV_Belt As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_CrossPro As System.Windows.Forms.Panel
    Friend WithEvents Label_TransPro As System.Windows.Forms.Label
    Friend WithEvents DGV_TransProf As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_ButtonBar_TransPro As System.Windows.Forms.Panel
    Friend WithEvents btn_TransPro_Add As System.Windows.Forms.Button
    Friend WithEvents btn_TransPro_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_TransPro_Edit As System.Windows.Forms.Button
    Friend WithEvents Panel_TransPro_mcp As System.Windows.Forms.Panel
    Friend WithEvents Label_TransPro_Result_mTP As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_TransPro_mcp As System.Windows.Forms.Label
    Friend WithEvents Label_TransPro_mTP As System.Windows.Forms.Label
    Friend WithEvents Panel_LongPro As System.Windows.Forms.Panel
    Friend WithEvents Panel_ButtonBar_LongPro As System.Windows.Forms.Panel
    Friend WithEvents Panel_LongPro_mlp As System.Windows.Forms.Panel
    Friend WithEvents Label_LongPro_Result_mLP As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_LongPro_mlp As System.Windows.Forms.Label
    Friend WithEvents Label_LongPro_mLP As System.Windows.Forms.Label
    Friend WithEvents btn_LongPro_Remove As System.Windows.Forms.Button
    Friend WithEvents btn_LongPro_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_LongPro_Add As System.Windows.Forms.Button
    Friend WithEvents DGV_LongProf As System.Windows.Forms.DataGridView
    Friend WithEvents Label_LongPro As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltHoles_dH As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_BeltHoles_dH As System.Windows.Forms.Label
    Friend WithEvents Label_BeltHoles_dH As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltHoles_nR As System.Windows.Forms.Panel
    Friend WithEvents TextBox_BeltHoles_nR As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltHoles_nR As System.Windows.Forms.Label
    Friend WithEvents Panel_BeltHoles_nH As System.Windows.Forms.Panel
    Friend WithEvents TextBox_BeltHoles_nH As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltHoles_nH As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_Holes As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Belt_Holes As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_BeltHoles_dH As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Results As System.Windows.Forms.Panel
    Friend WithEvents Panel_Belt_LTol_zul As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_LTol_zul As System.Windows.Forms.Label
    Friend WithEvents Label_Result_Belt_LTol_zul As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_LTol_zul As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_m As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_m As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Belt_m As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_m As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_Ao As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_Ao As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Belt_Ao As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_Ao As System.Windows.Forms.Label
    Friend WithEvents Label_Results As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_bF As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Belt_bF As System.Windows.Forms.TextBox
    Friend WithEvents Label_Belt_bF As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_bF_erf As System.Windows.Forms.Panel
    Friend WithEvents Label_Result_Belt_bF_erf As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Belt_bF_erf As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_bF_erf As System.Windows.Forms.Label
    Friend WithEvents Panel_Belt_Peeled As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Belt_Peeled As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_GFX_TransPro As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_Pattern As System.Windows.Forms.Panel
    Friend WithEvents Panel_Belt_mG As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_mG As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Belt_mG As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_mG As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_BeltFastener As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_Holes As System.Windows.Forms.Panel
    Friend WithEvents Panel_GFX_LongPro As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Belt_bF As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Warning_bF As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Belt_Holes_Aq_reduction As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_Holes_Aq_reduction As System.Windows.Forms.Label
    Friend WithEvents Label_Unit__Belt_Holes_Aq_reduction As System.Windows.Forms.Label
    Friend WithEvents Label_Belt_Holes_Aq_reduction As System.Windows.Forms.Label
    Friend WithEvents Panel_TB_Sub1_BG As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Manufacturer As System.Windows.Forms.Label
    Friend WithEvents PictureBox_BeltColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Belt_Type As System.Windows.Forms.Label
    Friend WithEvents picChecked As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_GFX_BeltSurface As System.Windows.Forms.Panel
    Friend WithEvents Label_Belt_Result_B As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel_BeltCon As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_B2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_B1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_BeltFasteners As System.Windows.Forms.Panel
    Friend WithEvents TextBox_BeltFasteners As System.Windows.Forms.TextBox
    Friend WithEvents Label_BeltFasteners As System.Windows.Forms.Label
    Friend WithEvents Button_nR_Plus As System.Windows.Forms.Button
    Friend WithEvents Button_nR_Minus As System.Windows.Forms.Button
End Class
