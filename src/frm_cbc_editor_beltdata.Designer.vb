<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cbc_editor_beltdata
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel_Head As System.Windows.Forms.Panel
    Friend WithEvents lbl_Head As System.Windows.Forms.Label
    Friend WithEvents Panel_HeadIcon As System.Windows.Forms.Panel
    Friend WithEvents Panel_Buttonbar As System.Windows.Forms.Panel
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel_MyAT As System.Windows.Forms.Panel
    Friend WithEvents Panel_General As System.Windows.Forms.Panel
    Friend WithEvents Panel_General_16 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_kmax As System.Windows.Forms.Label
    Friend WithEvents TextBox_kmax As System.Windows.Forms.TextBox
    Friend WithEvents Label_kmax As System.Windows.Forms.Label
    Friend WithEvents Panel_General_15 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_k1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_k1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_k1 As System.Windows.Forms.Label
    Friend WithEvents Panel_General_13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_myR As System.Windows.Forms.TextBox
    Friend WithEvents Label_myR As System.Windows.Forms.Label
    Friend WithEvents Panel_General_14 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_myStau As System.Windows.Forms.TextBox
    Friend WithEvents Label_myStau As System.Windows.Forms.Label
    Friend WithEvents Panel_General_11 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_HT As System.Windows.Forms.Label
    Friend WithEvents TextBox_HT As System.Windows.Forms.TextBox
    Friend WithEvents Label_HT As System.Windows.Forms.Label
    Friend WithEvents Panel_General_12 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_myT As System.Windows.Forms.TextBox
    Friend WithEvents Label_myT As System.Windows.Forms.Label
    Friend WithEvents Panel_General_10 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Tmax As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tmax As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tmax As System.Windows.Forms.Label
    Friend WithEvents Panel_General_9 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Tmin As System.Windows.Forms.Label
    Friend WithEvents TextBox_Tmin As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tmin As System.Windows.Forms.Label
    Friend WithEvents Panel_General_8 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_d2min As System.Windows.Forms.Label
    Friend WithEvents TextBox_d2min As System.Windows.Forms.TextBox
    Friend WithEvents Label_d2min As System.Windows.Forms.Label
    Friend WithEvents Panel_General_7 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_dmin As System.Windows.Forms.Label
    Friend WithEvents TextBox_dmin As System.Windows.Forms.TextBox
    Friend WithEvents Label_dmin As System.Windows.Forms.Label
    Friend WithEvents Panel_General_6 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_kgm2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_kgm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_kgm2 As System.Windows.Forms.Label
    Friend WithEvents Panel_General_5 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_t As System.Windows.Forms.Label
    Friend WithEvents TextBox_t As System.Windows.Forms.TextBox
    Friend WithEvents Label_t As System.Windows.Forms.Label
    Friend WithEvents Panel_General_4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_Bmax As System.Windows.Forms.Label
    Friend WithEvents TextBox_Bmax As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bmax As System.Windows.Forms.Label
    Friend WithEvents Panel_General_3 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox_Color As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Color As System.Windows.Forms.Label
    Friend WithEvents Label_General As System.Windows.Forms.Label
    Friend WithEvents Panel_General_2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Bez As System.Windows.Forms.TextBox
    Friend WithEvents Label_Bez As System.Windows.Forms.Label
    Friend WithEvents Panel_General_1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Herst As System.Windows.Forms.TextBox
    Friend WithEvents Label_Herst As System.Windows.Forms.Label
    Friend WithEvents Panel_MyAT1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyAT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyAT1 As System.Windows.Forms.Label
    Friend WithEvents Label_MyAT As System.Windows.Forms.Label
    Friend WithEvents Panel_MyAT4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyAT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyAT4 As System.Windows.Forms.Label
    Friend WithEvents Panel_MyAT3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyAT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyAT3 As System.Windows.Forms.Label
    Friend WithEvents Panel_MyAT2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_MyAT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_MyAT2 As System.Windows.Forms.Label
    Friend WithEvents Panel_pzul As System.Windows.Forms.Panel
    Friend WithEvents Panel_pzul4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_pzul4 As System.Windows.Forms.TextBox
    Friend WithEvents Label_pzul4 As System.Windows.Forms.Label
    Friend WithEvents Panel_pzul3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_pzul3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_pzul3 As System.Windows.Forms.Label
    Friend WithEvents Panel_pzul2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_pzul2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_pzul2 As System.Windows.Forms.Label
    Friend WithEvents Panel_pzul1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_pzul1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_pzul1 As System.Windows.Forms.Label
    Friend WithEvents Label_pzul As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_pzul1 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_pzul4 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_pzul3 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_pzul2 As System.Windows.Forms.Label
    Friend WithEvents Panel_Features As System.Windows.Forms.Panel
    Friend WithEvents Label_Features As System.Windows.Forms.Label
    Friend WithEvents Panel_Misc As System.Windows.Forms.Panel
    Friend WithEvents Label_Misc As System.Windows.Forms.Label
    Friend WithEvents Panel_MKR As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_MKR As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_MKS As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_MKS As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_MKS_Radius As System.Windows.Forms.Panel
    Friend WithEvents Label_Unit_MKS_Radius As System.Windows.Forms.Label
    Friend WithEvents TextBox_MKS_Radius As System.Windows.Forms.TextBox
    Friend WithEvents Label_MKS_Radius As System.Windows.Forms.Label
    Friend WithEvents Panel_Halal As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Halal As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_FDA As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_FDA As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_EC As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_EC As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_quersteif As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_quersteif As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_kurve As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_kurve As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_antistatisch As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_antistatisch As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_oelfett As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_oelfett As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_schwerentflammbar As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_schwerentflammbar As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_WK As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_WK As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_PL As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_PL As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_PT As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_PT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Anno As System.Windows.Forms.Panel
    Friend WithEvents Label_Anno As System.Windows.Forms.Label
    Friend WithEvents Panel_Bem As System.Windows.Forms.Panel
    Friend WithEvents Label_Bem As System.Windows.Forms.Label
    Friend WithEvents TextBox_Anno As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Bem As System.Windows.Forms.TextBox
    Friend WithEvents Label_Combo_Color As System.Windows.Forms.Label
    Friend WithEvents picColor As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_OS As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_OS As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_mulde As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Mulde0 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Mulde2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Mulde1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_BS_R As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_BS_R As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_BS_GT As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_BS_GT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_mechVerb As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_mechVerb As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Stau As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Stau0 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stau2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Stau1 As System.Windows.Forms.RadioButton
End Class
