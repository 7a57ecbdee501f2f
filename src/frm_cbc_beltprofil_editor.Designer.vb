<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_cbc_beltprofil_editor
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
    Friend WithEvents Panel_BP As System.Windows.Forms.Panel
    Friend WithEvents Panel_RAmin As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_RAmin As System.Windows.Forms.Label
    Friend WithEvents TextBox_RAmin As System.Windows.Forms.TextBox
    Friend WithEvents Label_RAmin As System.Windows.Forms.Label
    Friend WithEvents Panel_H As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_H As System.Windows.Forms.Label
    Friend WithEvents TextBox_H As System.Windows.Forms.TextBox
    Friend WithEvents Label_H As System.Windows.Forms.Label
    Friend WithEvents Panel_B As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_B As System.Windows.Forms.Label
    Friend WithEvents TextBox_B As System.Windows.Forms.TextBox
    Friend WithEvents Label_B As System.Windows.Forms.Label
    Friend WithEvents Panel_Halal As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Halal As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_FDA As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_FDA As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_EC As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_EC As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_General_10 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Tmax As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tmax As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tmax As System.Windows.Forms.Label
    Friend WithEvents Panel_General_9 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Tmin As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tmin As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tmin As System.Windows.Forms.Label
    Friend WithEvents Panel_mE As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_mE As System.Windows.Forms.Label
    Friend WithEvents TextBox_mE As System.Windows.Forms.TextBox
    Friend WithEvents Label_mE As System.Windows.Forms.Label
    Friend WithEvents TextBox_Bem As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Bem As System.Windows.Forms.Panel
    Friend WithEvents Label_Bem As System.Windows.Forms.Label
    Friend WithEvents Panel_amin_TP As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_amin_TP As System.Windows.Forms.Label
    Friend WithEvents TextBox_amin_TP As System.Windows.Forms.TextBox
    Friend WithEvents Label_amin_TP As System.Windows.Forms.Label
    Friend WithEvents Panel_dL_min_LP As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dL_min_LP As System.Windows.Forms.Label
    Friend WithEvents TextBox_dL_min_LP As System.Windows.Forms.TextBox
    Friend WithEvents Label_dL_min_LP As System.Windows.Forms.Label
    Friend WithEvents Panel_dT_min_TP As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dT_min_TP As System.Windows.Forms.Label
    Friend WithEvents TextBox_dT_min_TP As System.Windows.Forms.TextBox
    Friend WithEvents Label_dT_min_TP As System.Windows.Forms.Label
    Friend WithEvents Panel_Abm As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Abm As System.Windows.Forms.TextBox
    Friend WithEvents Label_Abm As System.Windows.Forms.Label
    Friend WithEvents Panel_kgm As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_kgm As System.Windows.Forms.Label
    Friend WithEvents TextBox_kgm As System.Windows.Forms.TextBox
    Friend WithEvents Label_kgm As System.Windows.Forms.Label
    Friend WithEvents Panel_General_2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Bez As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bez As System.Windows.Forms.Label
    Friend WithEvents Panel_General_1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Herst As System.Windows.Forms.TextBox
    Friend WithEvents Label_Herst As System.Windows.Forms.Label
    Friend WithEvents Label_BP As System.Windows.Forms.Label
    Friend WithEvents Button_Focus As System.Windows.Forms.Button
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_LP As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_LP As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_TP As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_TP As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Color As System.Windows.Forms.Panel
    Friend WithEvents picColor As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Combo_Color As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Color As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Color As System.Windows.Forms.Label
    Friend WithEvents Panel_amin_LP As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_amin_LP As System.Windows.Forms.Label
    Friend WithEvents TextBox_amin_LP As System.Windows.Forms.TextBox
    Friend WithEvents Label_amin_LP As System.Windows.Forms.Label
    Friend WithEvents Panel_dT_min_LP As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dT_min_LP As System.Windows.Forms.Label
    Friend WithEvents TextBox_dT_min_LP As System.Windows.Forms.TextBox
    Friend WithEvents Label_dT_min_LP As System.Windows.Forms.Label
    Friend WithEvents Panel_HT As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_HT As System.Windows.Forms.Label
    Friend WithEvents TextBox_HT As System.Windows.Forms.TextBox
    Friend WithEvents Label_HT As System.Windows.Forms.Label
    Friend WithEvents PictureBox_LP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_TP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_dT_min_LP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_amin_LP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_amin_TP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_dL_min_LP As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_dT_min_TP As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_ProfileType As System.Windows.Forms.Panel
    Friend WithEvents picProfileType As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Combo_ProfileType As System.Windows.Forms.Label
    Friend WithEvents ComboBox_ProfileType As System.Windows.Forms.ComboBox
    Friend WithEvents Label_ProfileType As System.Windows.Forms.Label
    Friend WithEvents Panel_P As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_P As System.Windows.Forms.Label
    Friend WithEvents TextBox_P As System.Windows.Forms.TextBox
    Friend WithEvents Label_P As System.Windows.Forms.Label
    Friend WithEvents Panel_T As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_T As System.Windows.Forms.Label
    Friend WithEvents TextBox_T As System.Windows.Forms.TextBox
    Friend WithEvents Label_T As System.Windows.Forms.Label
    Friend WithEvents Panel_S As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_S As System.Windows.Forms.Label
    Friend WithEvents TextBox_S As System.Windows.Forms.TextBox
    Friend WithEvents Label_S As System.Windows.Forms.Label
    Friend WithEvents Panel_d2min As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_d2min As System.Windows.Forms.Label
    Friend WithEvents TextBox_d2min As System.Windows.Forms.TextBox
    Friend WithEvents Label_d2min As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_06 As System.Windows.Forms.Panel
    Friend WithEvents Button_Combo_ProfilType As System.Windows.Forms.Button
    Friend WithEvents Button_Combo_Color As System.Windows.Forms.Button
    Friend WithEvents Label_06_h As System.Windows.Forms.Label
    Friend WithEvents Label_06_t As System.Windows.Forms.Label
    Friend WithEvents Label_06_p As System.Windows.Forms.Label
    Friend WithEvents Label_06_w As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_01 As System.Windows.Forms.Panel
    Friend WithEvents Label_01_h As System.Windows.Forms.Label
    Friend WithEvents Label_01_w As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_02 As System.Windows.Forms.Panel
    Friend WithEvents Label_02_h As System.Windows.Forms.Label
    Friend WithEvents Label_02_w As System.Windows.Forms.Label
    Friend WithEvents Label_02_s As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_03 As System.Windows.Forms.Panel
    Friend WithEvents Label_03_t As System.Windows.Forms.Label
    Friend WithEvents Label_03_h As System.Windows.Forms.Label
    Friend WithEvents Label_03_w As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_04 As System.Windows.Forms.Panel
    Friend WithEvents Label_04_t As System.Windows.Forms.Label
    Friend WithEvents Label_04_h As System.Windows.Forms.Label
    Friend WithEvents Label_04_w As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_05 As System.Windows.Forms.Panel
    Friend WithEvents Label_05_t As System.Windows.Forms.Label
    Friend WithEvents Label_05_h As System.Windows.Forms.Label
    Friend WithEvents Label_05_w As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_00 As System.Windows.Forms.Panel
    Friend WithEvents Panel_L As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_L As System.Windows.Forms.Label
    Friend WithEvents TextBox_L As System.Windows.Forms.TextBox
    Friend WithEvents Label_L As System.Windows.Forms.Label
    Friend WithEvents Panel_ProfilLength As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_P1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_P0 As System.Windows.Forms.RadioButton
End Class
