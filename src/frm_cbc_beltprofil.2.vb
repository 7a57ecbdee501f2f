' Arranges and styles the belt-profile form's toolbar, which has three sub-panels laid out left to
' right and an end panel. TB_Init handles placement and the images and buttons that depend on the
' view mode. TB_Manager syncs button colours and enabled states with the shared flags in
' mdl_cbc_dim, then refills the profile grid. View modes 11 and 12 use the transversal (_TP) set
' and all others the longitudinal (_LP) set.
Imports System.Math
Imports System.Globalization.CultureInfo

Partial Public Class frm_cbc_beltprofil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sub-panels are placed in order because each Left comes from the previous panel's Right,
    ''' which depends on the width set just before it.
    ''' </summary>
    Private Sub TB_Init()
        Panel_TB.BackColor = Color.DimGray

        'Sub-Panel_1-----------------------------------------------------
        Panel_TB_Sub1.Left = 0                                          'Position
        ' Width runs 6 px past the panel's last button: if btn_View_Filter.Right is 100, the width
        ' is 106 and Sub2 starts at 109.
        Panel_TB_Sub1.Width = btn_View_Filter.Right + 6                 'Breite

        Label_TB_Sub1.Left = PictureBox_DB_Icon.Left - 2                'Position
        ' The caption label spans from 2 px left of the first control to 2 px right of the last,
        ' so it frames the group's controls.
        Label_TB_Sub1.Width = btn_View_Filter.Right - Label_TB_Sub1.Left + 2            'Breite

        'Sub-Panel_2-----------------------------------------------------
        Panel_TB_Sub2.Left = Panel_TB_Sub1.Right + 3                    'Position
        Panel_TB_Sub2.Width = btn_Prof_Edit.Right + 6                   'Breite

        Label_TB_Sub2.Left = btn_SetFav.Left - 2                        'Position
        Label_TB_Sub2.Width = btn_Prof_Edit.Right - Label_TB_Sub2.Left + 2   'Breite

        ' Separators sit at x = 0 of their own sub-panel, marking the boundary with the previous
        ' group.
        Label_TB_Sub2_Separator.Left = 0

        'Sub-Panel_3-----------------------------------------------------
        Panel_TB_Sub3.Left = Panel_TB_Sub2.Right + 3                    'Position
        Panel_TB_Sub3.Width = btn_Search.Right + 6                      'Breite

        Label_TB_Sub3.Left = TextBox_Search.Left - 2                    'Position
        Label_TB_Sub3.Width = btn_Search.Right - Label_TB_Sub3.Left + 2      'Breite

        Label_TB_Sub3_Separator.Left = 0

        'SubEnd_Panel-----------------------------------------------------
        Panel_TB_SubEnd.Left = Panel_TB_Sub3.Right + 3
        Label_TB_SubEnd_Separator.Left = 0

        Select Case mdl_cbc_dim.iBeltProfil_ViewMode
            Case 11, 12
                Me.PictureBox_DB_Icon.BackgroundImage = CType(My.Resources.profile_transversal_list_32, Image)
                Me.btn_View_Standard_Prof.Image = CType(My.Resources.profile_transversal_standard_16, Image)
                Me.btn_View_Custom_Prof.Image = CType(My.Resources.profile_transversal_user_16, Image)
            Case Else
                Me.PictureBox_DB_Icon.BackgroundImage = CType(My.Resources.profile_longitudinal_list_32, Image)
                Me.btn_View_Standard_Prof.Image = CType(My.Resources.profile_longitudinal_standard_16, Image)
                Me.btn_View_Custom_Prof.Image = CType(My.Resources.profile_longitudinal_user_16, Image)
        End Select

        ' Modes 11 and 21 show only Exit; every other mode shows Accept and Cancel instead.
        Select Case mdl_cbc_dim.iBeltProfil_ViewMode
            Case 11, 21
                Me.Button_Accept.Visible = False
                Me.Button_Cancel.Visible = False
                Me.Button_Exit.Visible = True
            Case Else
                Me.Button_Accept.Visible = True
                Me.Button_Cancel.Visible = True
                Me.Button_Exit.Visible = False

        End Select

    End Sub

    ''' <summary>
    ''' Can be called again after any flag change to refresh the toolbar, because it ends by
    ''' refilling the grid.
    ''' </summary>
    Private Sub TB_Manager()
        Dim btnColor As Color

        ' Data view mode 2 makes the standard button darker grey and the custom button Gainsboro;
        ' any other value reverses them.
        If mdl_cbc_dim.iBeltProfilData_ViewMode = 2 Then
            btn_View_Standard_Prof.BackColor = Color.FromArgb(158, 158, 158)
            btn_View_Custom_Prof.BackColor = Color.Gainsboro
        Else
            btn_View_Standard_Prof.BackColor = Color.Gainsboro
            btn_View_Custom_Prof.BackColor = Color.FromArgb(158, 158, 158)
        End If


        Select Case mdl_cbc_dim.iBeltProfil_ViewMode
            Case 11, 12

                ' A set flag gives the lighter Gainsboro, a cleared one the darker grey, read from
                ' the flag set matching the profile kind.
                btnColor = If(mdl_cbc_dim.bBeltProfil_ShowSuitableOnly_TP, Color.Gainsboro, Color.FromArgb(158, 158, 158))
                btn_View_Filter.BackColor = btnColor

                btnColor = If(mdl_cbc_dim.bBeltProfil_ShowFavsOnly_TP, Color.Gainsboro, Color.FromArgb(158, 158, 158))
                btn_ShowFavsOnly.BackColor = btnColor

            Case Else

                btnColor = If(mdl_cbc_dim.bBeltProfil_ShowSuitableOnly_LP, Color.Gainsboro, Color.FromArgb(158, 158, 158))
                btn_View_Filter.BackColor = btnColor

                btnColor = If(mdl_cbc_dim.bBeltProfil_ShowFavsOnly_LP, Color.Gainsboro, Color.FromArgb(158, 158, 158))
                btn_ShowFavsOnly.BackColor = btnColor

        End Select

        ' When search is active, the text box colours are left as they are; they are reset only
        ' when search is off.
        If mdl_cbc_dim.bBeltProfiles_Search Then
            btn_Search.BackColor = Color.Gainsboro
        Else
            btn_Search.BackColor = Color.FromArgb(158, 158, 158)
            TextBox_Search.BackColor = Color.Gainsboro
            TextBox_Search.ForeColor = Color.Gray
        End If

        ' Both add buttons are disabled once the profile count reaches or passes the maximum, so
        ' no further profiles can be created.
        If mdl_cbc_dim.iC_BeltProfiles_Anz >= mdl_cbc_dim.iC_BeltProfiles_AnzMax Then
            btn_Prof_Add.Enabled = False
            btn_Prof_AddCopy.Enabled = False
        Else
            btn_Prof_Add.Enabled = True
            btn_Prof_AddCopy.Enabled = True
        End If

        Fill_DGV_BeltProfiles()

    End Sub

End Class
