' When the mouse is released over the results grid, selects and then deselects its first row if
' the grid has rows.
Option Strict On


Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

#Region "Grid Results to Excel"


    Private Sub DGV_Results_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGV_Results.MouseUp

        ' Without this check, Rows(0) would fail on an empty grid.
        If DGV_Results.RowCount > 0 Then

            DGV_Results.Rows(0).Selected = True
            ' Leaves the first row unselected once this handler finishes.
            DGV_Results.Rows(0).Selected = False

        End If

    End Sub

#End Region


End Class
