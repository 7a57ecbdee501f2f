' The handlers drive the DGV_Advice grid. Cell formatting turns the Icon code and the Link number
' into pictures, and hovering either highlights the link cell with its Advice text or shows the
' advice as a tooltip. Selection and click both parse the Link value into the shared iAdvice_ID. A
' click with a Link of 1 to 5 opens the matching section through a B_..._Show method, unless
' bExpired is set. Option Strict Off allows the late-bound Object comparisons below.
Option Strict Off
Option Explicit On

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''
    'Добавление ссылок в dgv_Advice
    '''''''''''''''''''''''''''''''''''''
    Private Sub DGV_Advice_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_Advice.CellFormatting
        ' Column 2 shows a picture chosen from the "Icon" column. Header cells, whose row index is
        ' -1, are skipped.
        If e.RowIndex > -1 AndAlso e.ColumnIndex = 2 Then
            Dim cellValue As Object = Me.DGV_Advice.Rows(e.RowIndex).Cells("Icon").Value
            ' Any code other than "i" or "a" gets the blank picture.
            Select Case cellValue
                Case "i"
                    e.Value = picInformation.Image
                Case "a"
                    e.Value = picAttention.Image
                Case Else
                    e.Value = picEmpty.Image
            End Select
        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 4 Then
            Dim linkValue As Object = Me.DGV_Advice.Rows(e.RowIndex).Cells("Link").Value
            ' The range 1 to 5 matches the five cases in DGV_Advice_CellClick, so only links that
            ' open a section get the link picture.
            If linkValue >= 1 AndAlso linkValue <= 5 Then
                e.Value = picLink.Image
            Else
                e.Value = picEmpty.Image
            End If
        End If
    End Sub

    '''''''''''''''''''''''''''''''''''''
    'Изменение текущей строки
    '''''''''''''''''''''''''''''''''''''
    Private Sub DGV_Advice_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_Advice.SelectionChanged
        Dim sLink As String = ""

        ' While bFillMode is set, selection changes leave iAdvice_ID untouched.
        If bFillMode Then Exit Sub

        ' It is reset first, so a failed read (no current row or an empty Link) leaves 0, which
        ' opens nothing.
        iAdvice_ID = 0
        Try
            sLink = Me.DGV_Advice.Rows(Me.DGV_Advice.CurrentRow.Index).Cells("Link").Value.ToString()
            ' Val reads the leading number, e.g. "3" gives 3 and "abc" gives 0.
            iAdvice_ID = Val(sLink)
        Catch ex As Exception
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''
    'Обработка события перемещения мыши на клетку
    '''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub DGV_Advice_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_Advice.CellMouseMove
        Select Case e.ColumnIndex
            Case 4
                ' Hovering the link column highlights the link cell and its row's Advice cell
                ' together. CellMouseLeave restores both.
                DGV_Advice.Rows(e.RowIndex).Cells(4).Style.BackColor = System.Drawing.Color.Gainsboro
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.ForeColor = System.Drawing.Color.Black

            Case Else
                ' iDGV_Row holds the row the tooltip was last set for, so the tooltip text changes
                ' only when the mouse reaches a new row.
                If iDGV_Row = DGV_Advice.Rows(e.RowIndex).Index Then Exit Sub
                iDGV_Row = DGV_Advice.Rows(e.RowIndex).Index
                ToolTip1.SetToolTip(DGV_Advice, CStr(DGV_Advice.Rows(e.RowIndex).Cells("Advice").Value))
        End Select
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''
    'Обработка события покидания мыши на клетку
    '''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub DGV_Advice_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Advice.CellMouseLeave
        If e.ColumnIndex = 4 Then
            ' This is an even-row test. Row 4 gives 2 = Int(2) and takes the default style, while
            ' row 3 gives 1.5 against 1 and takes the alternating style.
            If e.RowIndex / 2 = Int(e.RowIndex / 2) Then
                DGV_Advice.Rows(e.RowIndex).Cells(4).Style.BackColor = DGV_Advice.DefaultCellStyle.SelectionBackColor
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.BackColor = DGV_Advice.DefaultCellStyle.SelectionBackColor
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.ForeColor = DGV_Advice.DefaultCellStyle.SelectionForeColor
            Else
                DGV_Advice.Rows(e.RowIndex).Cells(4).Style.BackColor = DGV_Advice.AlternatingRowsDefaultCellStyle.SelectionBackColor
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.BackColor = DGV_Advice.AlternatingRowsDefaultCellStyle.SelectionBackColor
                DGV_Advice.Rows(e.RowIndex).Cells("Advice").Style.ForeColor = DGV_Advice.AlternatingRowsDefaultCellStyle.SelectionForeColor
            End If
        End If
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''
    'Обработка события нажатия мыши на клетку
    '''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub DGV_Advice_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_Advice.CellClick
        Dim sLink As String = ""

        ' When bExpired is set, a click does nothing, and iAdvice_ID keeps its old value.
        If bExpired Then Exit Sub
        iAdvice_ID = 0
        Try
            sLink = Me.DGV_Advice.Rows(e.RowIndex).Cells("Link").Value.ToString()
            iAdvice_ID = Val(sLink)
        Catch ex As Exception
        End Try

        ' IDs 1 to 5 each open one section. A 0 or any other value falls through with no action.
        Select Case iAdvice_ID
            Case 1
                B_Cargo_Show()
            Case 2
                B_Design_Show()
            Case 3
                B_Belt_Show()
            Case 4
                B_Drive_Show()
            Case 5
                B_Rollers_Show()
        End Select
        ' Row 0 is selected and then deselected. The row count check avoids an index error on an
        ' empty grid.
        If DGV_Advice.RowCount > 0 Then
            DGV_Advice.Rows(0).Selected = True
            DGV_Advice.Rows(0).Selected = False
        End If
    End Sub
End Class
