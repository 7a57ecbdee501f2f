' Form that lays out a belt profile grid under a toolbar, above a button bar, and fills their
' captions from language tables. On load it applies the stored auto-scale mode, calls TB_Init,
' places the grid panel under the toolbar, sets the profile view mode to 1, then calls TB_Manager
' and Language_Set, and finally clears the change flag. Resize rebuilds the layout from the client
' size on every resize.
Partial Public Class frm_cbc_beltprofil
    Inherits System.Windows.Forms.Form

    Private Sub frm_cbc_beltprofil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stored scale mode in element 0 is applied only when element 1 is exactly 1;
        ' otherwise the designer's mode stays.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = CType(iASM_Other(0), System.Windows.Forms.AutoScaleMode)

        Call TB_Init()

        '======= Position panels
        Panel_DGV_Prof.Left = 3
        ' The grid panel starts 1 pixel below the toolbar's bottom edge.
        Panel_DGV_Prof.Top = Panel_TB.Top + Panel_TB.Height + 1

        '======= Load standard data on first start
        mdl_cbc_dim.iBeltProfilData_ViewMode = 1

        '======= Init button bar and buttons
        Call TB_Manager()

        '======= Set text to the appropiate language
        Call Language_Set()

        '======= Reset change Flag
        bBeltProfile_DataChanged = False

    End Sub

    Private Sub frm_cbc_beltprofil_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Panel_TB.Left = 3
        Panel_TB.Width = Me.ClientSize.Width - 6

        Panel_Buttonbar.Width = Me.ClientSize.Width
        Panel_Buttonbar.Top = Me.ClientSize.Height - 43

        Panel_DGV_Prof.Width = Me.ClientSize.Width - 6
        ' The 125 pixels left over hold the toolbar and button bar; for example, a client height
        ' of 600 gives a 475-pixel panel and a 463-pixel grid.
        Panel_DGV_Prof.Height = Me.ClientSize.Height - 125
        DGV_BeltProfiles.Width = Panel_DGV_Prof.Width - 12
        DGV_BeltProfiles.Height = Panel_DGV_Prof.Height - 12

        ' Accept and Cancel stay 122 pixels apart, both measured from the right edge.
        Button_Accept.Left = Me.ClientSize.Width - 246
        Button_Cancel.Left = Me.ClientSize.Width - 124

        '======= Hide Focus-Button out of sight
        btn_Focus.Top = -100
        btn_Focus.Left = -200

    End Sub

    Private Sub Language_Set()

        Me.Text = sLX_General(1)

        Select Case iBeltProfil_ViewMode
            ' View modes 11 and 12 get text entry 1 as the header; every other mode gets entry 17.
            Case 11, 12
                Label_TB_Sub1.Text = sLX_BeltProfil(1)
            Case Else
                Label_TB_Sub1.Text = sLX_BeltProfil(17)
        End Select
        btn_View_Standard_Prof.Text = sLX_BeltProfil(2)
        btn_View_Custom_Prof.Text = sLX_BeltProfil(3)
        btn_View_Filter.Text = sLX_BeltProfil(4)
        btn_ShowFavsOnly.Text = sLX_BeltProfil(5)

        Label_TB_Sub2.Text = sLX_BeltProfil(6)
        ToolTip1.SetToolTip(btn_SetFav, sLX_BeltProfil(7))
        ToolTip1.SetToolTip(btn_SetDisabled, sLX_BeltProfil(8))
        ToolTip1.SetToolTip(btn_RemoveFlag, sLX_BeltProfil(9))
        btn_Prof_Add.Text = sLX_BeltProfil(10)
        btn_Prof_AddCopy.Text = sLX_BeltProfil(11)
        btn_Prof_Edit.Text = sLX_BeltProfil(12)
        btn_Prof_Remove.Text = sLX_BeltProfil(13)

        Label_TB_Sub3.Text = sLX_BeltProfil(14)
        ToolTip1.SetToolTip(btn_Search, sLX_BeltProfil(15))

        Label_SW_Advice.Text = sLX_General(43)
        ' The advice label shows only when bShareware is set.
        Label_SW_Advice.Visible = bShareware

        Button_Cancel.Text = sLX_General(11)
        Button_Accept.Text = sLX_General(12)

        Button_Exit.Text = sLX_BeltProfil(16)

    End Sub

End Class
