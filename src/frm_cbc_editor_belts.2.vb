' Handles three view buttons of the belts editor. Each handler moves focus to Button_Focus,
' changes one view setting, clears bBelts_Search and then calls TB_Manager. The custom-belts
' button sets iBelts_ViewMode to 2, while the other two buttons toggle the suitable-only flag or
' the favourites-only flag, so a second click undoes the first.
Partial Public Class frm_cbc_editor_belts
    Inherits System.Windows.Forms.Form

    Private Sub btn_View_Custom_Belts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Custom_Belts.Click

        Button_Focus.Focus()

        iBelts_ViewMode = 2 'Customs
        bBelts_Search = False
        TB_Manager()

    End Sub

    Private Sub btn_View_Filter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Filter.Click

        Button_Focus.Focus()

        If bBelts_ShowSuitableOnly = True Then
            bBelts_ShowSuitableOnly = False
        Else
            bBelts_ShowSuitableOnly = True
        End If

        bBelts_Search = False
        TB_Manager()

    End Sub

    Private Sub btn_ShowFavsOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ShowFavsOnly.Click

        Button_Focus.Focus()

        If bBelts_ShowFavsOnly = True Then
            bBelts_ShowFavsOnly = False
        Else
            bBelts_ShowFavsOnly = True
        End If

        bBelts_Search = False
        TB_Manager()

    End Sub

End Class
