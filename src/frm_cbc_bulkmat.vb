''' <summary>
''' Lets the user browse, flag, add, copy, edit and remove bulk material entries held in two global
''' string arrays, the standard list sS_BulkMat and the custom list sC_BulkMat, with
''' iBulkMat_ViewMode choosing between them (1 standard, 2 custom). Each row holds 13 text fields:
''' field 0 is an ID and field 1 a status flag (1 favourite, 5 disabled, 9 removed, any other value
''' none). TB_Manager refreshes the toolbar state and then calls Fill_DGV_BM, which rebuilds the
''' grid completely from the active array and applies the favourites, removed and shareware filters.
''' Selecting a row stores its array position in iBulkMat_Index; the flag, edit and remove handlers
''' change the array there, and each change is saved straight to the list's .rdb file. Accept and
''' Cancel only set bCargoCalc_BM_Changed before closing.
''' </summary>
Public Class frm_cbc_bulkmat

    ''' <summary>
    ''' TB_Init must run before the grid panel is placed, because the grid panel's position depends
    ''' on the toolbar panel. TB_Manager then fills the grid, and Language_Set sets the captions
    ''' afterwards.
    ''' </summary>
    Private Sub frm_cbc_bulkmat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' AutoScaleMode is taken from iASM_Other(0) only when iASM_Other(1) is 1; otherwise the
        ' designer setting stays.
        If iASM_Other(1) = 1 Then
            Me.AutoScaleMode = CType(iASM_Other(0), AutoScaleMode)
        End If

        ' --- Set visual stylings. ---

        TB_Init()
        '----------------------

        Panel_DGV_BM.Left = 3
        ' The grid panel sits 1 pixel below the toolbar panel; for example, with a Top of 10 and a
        ' Height of 60, it starts at 71.
        Panel_DGV_BM.Top = Panel_TB.Top + Panel_TB.Height + 1

        ' Every opening of the form starts in the standard view, whatever view was last used.
        iBulkMat_ViewMode = 1    '1=Standard - 2=Custom '

        TB_Manager()

        Language_Set()

        ' Mono scales the controls after the first Resize: lay them out again for the scaled size.
        frm_cbc_bulkmat_Resize(Me, e)

    End Sub

    ''' <summary>
    ''' Every size here is derived from ClientSize. For a client area of 800 by 600, the toolbar
    ''' panel is 794 wide, the button bar top is 557, the grid panel is 794 by 475, the grid is 782
    ''' by 463, Accept is at 554 and Cancel is at 676.
    ''' </summary>
    Private Sub frm_cbc_bulkmat_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        Panel_TB.Left = 3
        Panel_TB.Width = Me.ClientSize.Width - 6

        Panel_Buttonbar.Width = Me.ClientSize.Width
        Panel_Buttonbar.Top = Me.ClientSize.Height - 43

        Panel_DGV_BM.Width = Me.ClientSize.Width - 6
        Panel_DGV_BM.Height = Me.ClientSize.Height - 125

        DGV_BM.Width = Panel_DGV_BM.Width - 12
        DGV_BM.Height = Panel_DGV_BM.Height - 12

        btn_Accept.Left = Me.ClientSize.Width - (246)
        btn_Cancel.Left = Me.ClientSize.Width - (124)

        ' Button_Focus is parked outside the visible area so the click handlers can move focus
        ' onto it without it being seen.
        Button_Focus.Top = -100
        Button_Focus.Left = -200

    End Sub


    ''' <summary>
    ''' Captions come from sLX_General and sLX_BulkMat by fixed index; the three flag buttons only
    ''' get tooltips.
    ''' </summary>
    Private Sub Language_Set()

        ' --- Set language for this Form. --- 

        Me.Text = sLX_General(1)

        Label_TB_Sub1.Text = sLX_BulkMat(1)
        btn_View_Standard_BM.Text = sLX_BulkMat(2)
        btn_View_Custom_BM.Text = sLX_BulkMat(3)
        btn_ShowFavsOnly.Text = sLX_BulkMat(5)

        Label_TB_Sub2.Text = sLX_BulkMat(6)
        ToolTip1.SetToolTip(btn_SetFav, sLX_BulkMat(7))
        ToolTip1.SetToolTip(btn_SetDisabled, sLX_BulkMat(8))
        ToolTip1.SetToolTip(btn_RemoveFlag, sLX_BulkMat(9))
        btn_BM_Add.Text = sLX_BulkMat(10)
        btn_BM_AddCopy.Text = sLX_BulkMat(11)
        btn_BM_Edit.Text = sLX_BulkMat(12)
        btn_BM_Remove.Text = sLX_BulkMat(13)


        Label_SW_Advice.Text = sLX_General(43)
        ' The shareware notice shows only when bShareware is set, which is the same condition that
        ' limits the standard list in Fill_DGV_BM.
        Label_SW_Advice.Visible = bShareware


        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Exit.Text = sLX_BulkMat(14)

    End Sub

    ''' <summary>
    ''' Each toolbar sub-panel is as wide as the right edge of its last button plus 6, and its
    ''' caption label spans from 2 pixels left of its first control to 2 pixels past that edge. The
    ''' order matters because Sub2 starts 3 pixels after Sub1's Right and SubEnd starts 3 pixels
    ''' after Sub2's Right.
    ''' </summary>
    Private Sub TB_Init()

        ' --- Set visual stylings. --- 

        Panel_TB.BackColor = Color.DimGray

        Panel_TB_Sub1.Left = 0
        Panel_TB_Sub1.Width = btn_ShowFavsOnly.Right + 6
        Label_TB_Sub1.Left = PictureBox_DB_Icon.Left - 2
        Label_TB_Sub1.Width = btn_ShowFavsOnly.Right - Label_TB_Sub1.Left + 2


        Panel_TB_Sub2.Left = Panel_TB_Sub1.Right + 3
        Panel_TB_Sub2.Width = btn_BM_Edit.Right + 6
        Label_TB_Sub2.Left = btn_SetFav.Left - 2
        Label_TB_Sub2.Width = btn_BM_Edit.Right - Label_TB_Sub2.Left + 2
        Label_TB_Sub2_Separator.Left = 0

        Panel_TB_SubEnd.Left = Panel_TB_Sub2.Right + 3
        Label_TB_SubEnd_Separator.Left = 0

    End Sub

    ''' <summary>
    ''' Called on load, on view switches, on the favourites toggle and after add or copy. Any change
    ''' to the view mode or the filter has to go through here so that the button colours and the
    ''' grid stay in step.
    ''' </summary>
    Private Sub TB_Manager()

        ' Mode 1 shows only Exit. Any other value shows Accept and Cancel, which report back
        ' through bCargoCalc_BM_Changed.
        Select Case iBulkMat_Mode
            Case 1
                btn_Accept.Visible = False
                btn_Cancel.Visible = False
                btn_Exit.Visible = True


            Case Else
                btn_Accept.Visible = True
                btn_Cancel.Visible = True
                btn_Exit.Visible = False

        End Select


        ' Gainsboro marks the active view and the darker grey marks the inactive one; any value
        ' other than 2 counts as the standard view.
        Select Case iBulkMat_ViewMode
            Case 2
                btn_View_Standard_BM.BackColor = Color.FromArgb(158, 158, 158)
                btn_View_Custom_BM.BackColor = Color.Gainsboro

            Case Else
                btn_View_Standard_BM.BackColor = Color.Gainsboro
                btn_View_Custom_BM.BackColor = Color.FromArgb(158, 158, 158)

        End Select

        ' The same colour scheme applies to the filter: Gainsboro means the favourites-only filter
        ' is on.
        If bBulkMat_ShowFavsOnly = True Then
            btn_ShowFavsOnly.BackColor = Color.Gainsboro
        Else
            btn_ShowFavsOnly.BackColor = Color.FromArgb(158, 158, 158)
        End If

        ' BMs aus DB hinzufügen, kopieren, editieren oder entfernen. 
        If iC_BulkMat_Anz >= iC_BulkMat_AnzMax Then
            ' The custom list is full once its count reaches iC_BulkMat_AnzMax. Add and add-copy
            ' both append to the custom list, so both are disabled together.
            btn_BM_Add.Enabled = False
            btn_BM_AddCopy.Enabled = False

        Else
            btn_BM_Add.Enabled = True
            btn_BM_AddCopy.Enabled = True

        End If

        ' Fill DataGridView_BM. 
        Call Fill_DGV_BM()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on every call. It clears it, adds 11 text columns, adds the
    ''' rows from the active array, and then inserts the image column. bFillMode stays set
    ''' throughout so that SelectionChanged ignores the selection churn.
    ''' </summary>
    Private Sub Fill_DGV_BM()

        bFillMode = True

        ' Arrays are read from index 1 up to the count, so slot 0 is never displayed.
        Dim iBM_Anz As Integer
        If iBulkMat_ViewMode = 2 Then
            iBM_Anz = iC_BulkMat_Anz
        Else
            iBM_Anz = iS_BulkMat_Anz
        End If

        Dim bShow As Boolean

        With DGV_BM
            ' Clear DataGridView first. 
            .RowCount = 0
            ' Setting ColumnCount to 0 also drops the image column from the previous fill, so
            ' repeated fills do not pile up columns.
            .ColumnCount = 0
            .Refresh()

            ' Format DataGridView. 
            .RowTemplate.Height = 20

            ' Now add Columns. 
            .Columns.Add("ID", "ID")
            ' The ID column is hidden but is read by name to derive iBulkMat_Index, so its name
            ' must stay "ID".
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 60
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' The Status column is hidden and holds the flag text; CellFormatting reads it by name
            ' to choose the icon.
            .Columns.Add("Status", sLX_DGV_BulkMat(1))
            .Columns("Status").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Status").Visible = False
            .Columns("Status").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Type-de", sLX_DGV_BulkMat(2))
            .Columns("Type-de").MinimumWidth = 40
            .Columns("Type-de").Width = 240
            .Columns("Type-de").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-de").Visible = False

            .Columns.Add("Type-en", sLX_DGV_BulkMat(3))
            .Columns("Type-en").MinimumWidth = 40
            .Columns("Type-en").Width = 240
            .Columns("Type-en").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-en").Visible = False

            ' The t3 and t4 columns are never made visible in this code; the language switch below
            ' only shows the de or en column.
            .Columns.Add("Type-t3", sLX_DGV_BulkMat(4))
            .Columns("Type-t3").MinimumWidth = 40
            .Columns("Type-t3").Width = 240
            .Columns("Type-t3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-t3").Visible = False

            .Columns.Add("Type-t4", sLX_DGV_BulkMat(5))
            .Columns("Type-t4").MinimumWidth = 40
            .Columns("Type-t4").Width = 240
            .Columns("Type-t4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-t4").Visible = False

            .Columns.Add("Rho_min", sLX_DGV_BulkMat(6) & " [kg/m³]")
            .Columns("Rho_min").MinimumWidth = 40
            .Columns("Rho_min").Width = 120
            .Columns("Rho_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Rho_min").Visible = True
            ' The four numeric columns are typed Decimal, and their cell values are passed through
            ' ToCatalogueDecimal when rows are added.
            .Columns("Rho_min").ValueType = GetType(Decimal)

            .Columns.Add("Rho_max", sLX_DGV_BulkMat(7) & " [kg/m³]")
            .Columns("Rho_max").MinimumWidth = 40
            .Columns("Rho_max").Width = 120
            .Columns("Rho_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Rho_max").Visible = True
            .Columns("Rho_max").ValueType = GetType(Decimal)

            .Columns.Add("Delta_min", sLX_DGV_BulkMat(8) & " [°]")
            .Columns("Delta_min").MinimumWidth = 40
            .Columns("Delta_min").Width = 120
            .Columns("Delta_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Delta_min").Visible = True
            .Columns("Delta_min").ValueType = GetType(Decimal)

            .Columns.Add("Delta_max", sLX_DGV_BulkMat(9) & " [°]")
            .Columns("Delta_max").MinimumWidth = 40
            .Columns("Delta_max").Width = 120
            .Columns("Delta_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Delta_max").Visible = True
            .Columns("Delta_max").ValueType = GetType(Decimal)


            ' Remarks takes array field 12; fields 10 and 11 are not shown as columns.
            .Columns.Add("Remarks", sLX_DGV_BulkMat(12))
            .Columns("Remarks").MinimumWidth = 40
            .Columns("Remarks").Width = 185
            .Columns("Remarks").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Remarks").Visible = True


            ' "en" shows the English type column; every other language falls back to the German
            ' column.
            Select Case sLanguage
                Case "en"
                    .Columns("Type-en").Visible = True

                Case Else
                    .Columns("Type-de").Visible = True

            End Select

            ' Add picture column. 
            Dim pic_Status As New DataGridViewImageColumn

            ' The image column is not filled with values; its cells get their images from
            ' CellFormatting when painted.
            With pic_Status
                .Name = "pic_Status"
                .HeaderText = "□"
                .MinimumWidth = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells

            End With

            ' Now add Rows. 
            For i As Integer = 1 To iBM_Anz

                ' Each row starts visible, and each following test can only hide it.
                bShow = True

                ' With the filter on, only status 1 passes: Val("1") is 1, while "5", "0" or ""
                ' give other values and hide the row.
                If bBulkMat_ShowFavsOnly = True Then
                    Select Case iBulkMat_ViewMode
                        Case 2
                            If Val(sC_BulkMat(i, 1)) <> 1 Then
                                bShow = False
                            End If

                        Case Else
                            If Val(sS_BulkMat(i, 1)) <> 1 Then
                                bShow = False
                            End If

                    End Select

                End If

                ' Status 9 is hidden in every mode. Removal only sets this flag, so the entry
                ' stays in the array and in the counts.
                Select Case iBulkMat_ViewMode
                    Case 2
                        If Val(sC_BulkMat(i, 1)) = 9 Then
                            bShow = False
                        End If

                    Case Else
                        If Val(sS_BulkMat(i, 1)) = 9 Then
                            bShow = False
                        End If

                End Select

                ' In the shareware standard view only these three IDs pass; the custom view is not
                ' limited.
                If iBulkMat_ViewMode = 1 And bShareware = True Then
                    Select Case sS_BulkMat(i, 0)
                        Case "S_00001", "S_00009", "S_00022"

                        Case Else
                            bShow = False

                    End Select

                End If

                If bShow = True Then

                    Select Case iBulkMat_ViewMode
                        Case 2
                            ' The values must follow the column order added above: ID, status,
                            ' four type texts, four decimals and remarks. The image column does
                            ' not exist yet, so it needs no slot.
                            .Rows.Add(sC_BulkMat(i, 0), sC_BulkMat(i, 1), sC_BulkMat(i, 2), _
                                      sC_BulkMat(i, 3), sC_BulkMat(i, 4), sC_BulkMat(i, 5), _
                                      ToCatalogueDecimal(sC_BulkMat(i, 6)), ToCatalogueDecimal(sC_BulkMat(i, 7)), _
                                      ToCatalogueDecimal(sC_BulkMat(i, 8)), ToCatalogueDecimal(sC_BulkMat(i, 9)), _
                                      sC_BulkMat(i, 12))

                        Case Else
                            .Rows.Add(sS_BulkMat(i, 0), sS_BulkMat(i, 1), sS_BulkMat(i, 2), _
                                      sS_BulkMat(i, 3), sS_BulkMat(i, 4), sS_BulkMat(i, 5), _
                                      ToCatalogueDecimal(sS_BulkMat(i, 6)), ToCatalogueDecimal(sS_BulkMat(i, 7)), _
                                      ToCatalogueDecimal(sS_BulkMat(i, 8)), ToCatalogueDecimal(sS_BulkMat(i, 9)), _
                                      sS_BulkMat(i, 12))

                    End Select

                End If

            Next

            ' Inserting after the rows keeps the Rows.Add positions aligned. At position 1 it
            ' becomes the column index tested in CellFormatting, and Status moves to index 2,
            ' which is harmless because Status is looked up by name.
            .Columns.Insert(1, pic_Status)

            ' SelectionChanged is muted during the fill, so the first row is selected and its
            ' index derived here instead.
            If .Rows.Count > 0 Then

                .Rows(0).Selected = True

                Dim sIndex As String = ""
                iBulkMat_Index = 0

                Try
                    ' An ID such as "S_00022" yields "00022" after Substring(3), and Val turns
                    ' that into 22, the array row used by the flag and remove handlers. A missing
                    ' or too-short ID lands in the Catch and leaves the index at 0.
                    sIndex = DGV_BM.Rows(0).Cells("ID").Value.ToString.Substring(3)
                    iBulkMat_Index = CInt(Val(sIndex))

                Catch ex As Exception
                End Try


                ' With rows shown, the row actions are enabled; add-copy still also needs room in
                ' the custom list.
                btn_SetFav.Enabled = True
                btn_SetDisabled.Enabled = True
                btn_RemoveFlag.Enabled = True


                btn_BM_Edit.Enabled = True
                btn_BM_Remove.Enabled = True

                If iC_BulkMat_Anz >= iC_BulkMat_AnzMax Then
                    btn_BM_AddCopy.Enabled = False
                Else
                    btn_BM_AddCopy.Enabled = True
                End If

            Else
                ' An empty grid, for example favourites-only with no favourites, disables every
                ' action that needs a selected row; Add keeps the state set by TB_Manager.
                btn_SetFav.Enabled = False
                btn_SetDisabled.Enabled = False
                btn_RemoveFlag.Enabled = False

                btn_BM_Edit.Enabled = False
                btn_BM_Remove.Enabled = False
                btn_BM_AddCopy.Enabled = False

            End If
        End With

        ' The flag is cleared before focusing, so later selections by the user update
        ' iBulkMat_Index.
        bFillMode = False

        ' These labels show array counts, which include removed and filtered entries, not the
        ' number of visible rows.
        Label_Info_Standard.Text = sLX_BulkMat(2) & ": " & iS_BulkMat_Anz.ToString
        Label_Info_User.Text = sLX_BulkMat(3) & ": " & iC_BulkMat_Anz.ToString


        DGV_BM.Focus()

    End Sub

    ''' <summary>
    ''' Supplies the image for column 1 from the Status cell of the same row. After a fill that cell
    ''' holds the array text, and after a flag button it holds an Integer.
    ''' </summary>
    Private Sub DGV_BM_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGV_BM.CellFormatting

        If e.RowIndex > -1 Then
            If e.ColumnIndex = 1 Then
                Select Case DGV_BM.Rows(e.RowIndex).Cells("Status").Value
                    Case 1
                        e.Value = picFav.Image

                    Case 5
                        e.Value = picDisabled.Image

                    Case Else
                        e.Value = picEmpty.Image

                End Select

            End If
        End If

    End Sub


    Private Sub DGV_BM_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV_BM.SelectionChanged

        ' Ignores selection events raised while Fill_DGV_BM rebuilds the grid, and those with no
        ' current row.
        If bFillMode = True Or DGV_BM.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' A row without an ID leaves iBulkMat_Index unchanged.
        If DGV_BM.Rows(DGV_BM.CurrentRow.Index).Cells("ID").Value = Nothing Then
            Exit Sub
        End If


        Dim sIndex As String = ""
        ' The index is reset before parsing, so a failed parse yields 0 rather than the previous
        ' row's index.
        iBulkMat_Index = 0

        Try
            sIndex = DGV_BM.Rows(DGV_BM.CurrentRow.Index).Cells("ID").Value.ToString.Substring(3)
            iBulkMat_Index = CInt(Val(sIndex))

        Catch ex As Exception
        End Try

    End Sub

    Private Sub btn_View_Standard_BM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Standard_BM.Click

        ' Switches the view, and TB_Manager rebuilds the grid from the standard array.
        Button_Focus.Focus()

        iBulkMat_ViewMode = 1
        TB_Manager()

    End Sub

    Private Sub btn_View_Custom_BM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Custom_BM.Click

        ' Switches to the custom array and rebuilds the grid through TB_Manager.
        Button_Focus.Focus()

        iBulkMat_ViewMode = 2
        TB_Manager()

    End Sub

    ''' <summary>
    ''' Toggles the favourites-only filter, then TB_Manager recolours the button and refills the
    ''' grid.
    ''' </summary>
    Private Sub btn_ShowFavsOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ShowFavsOnly.Click

        Button_Focus.Focus()

        If bBulkMat_ShowFavsOnly = True Then
            bBulkMat_ShowFavsOnly = False
        Else
            bBulkMat_ShowFavsOnly = True
        End If

        TB_Manager()

    End Sub

    ''' <summary>
    ''' The three flag handlers share one path: write the status into the active array at
    ''' iBulkMat_Index, mirror it into the grid cell, and save the whole list. No refill happens, so
    ''' a row stays visible until the next fill even if the filter would now hide it.
    ''' </summary>
    Private Sub btn_SetFav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetFav.Click

        Button_Focus.Focus()

        Select Case iBulkMat_ViewMode
            Case 2
                sC_BulkMat(iBulkMat_Index, 1) = "1"
            Case Else
                sS_BulkMat(iBulkMat_Index, 1) = "1"
        End Select

        ' Updating the Status cell and refreshing repaints the row, so CellFormatting shows the
        ' new icon without a rebuild.
        DGV_BM.Rows(DGV_BM.CurrentRow.Index).Cells("Status").Value = 1
        DGV_BM.Refresh()

        Select Case iBulkMat_ViewMode
            Case 2
                CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
            Case Else
                SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
        End Select

    End Sub

    Private Sub btn_SetDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_SetDisabled.Click

        Button_Focus.Focus()

        Select Case iBulkMat_ViewMode
            Case 2
                ' Status 5 makes CellFormatting show picDisabled.
                sC_BulkMat(iBulkMat_Index, 1) = "5"
            Case Else
                sS_BulkMat(iBulkMat_Index, 1) = "5"
        End Select

        DGV_BM.Rows(DGV_BM.CurrentRow.Index).Cells("Status").Value = 5
        DGV_BM.Refresh()

        Select Case iBulkMat_ViewMode
            Case 2
                CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
            Case Else
                SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
        End Select

    End Sub

    Private Sub btn_RemoveFlag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RemoveFlag.Click

        Button_Focus.Focus()

        Select Case iBulkMat_ViewMode
            Case 2
                ' Status 0 falls to the Case Else in CellFormatting, which shows picEmpty.
                sC_BulkMat(iBulkMat_Index, 1) = "0"
            Case Else
                sS_BulkMat(iBulkMat_Index, 1) = "0"
        End Select

        DGV_BM.Rows(DGV_BM.CurrentRow.Index).Cells("Status").Value = 0
        DGV_BM.Refresh()

        Select Case iBulkMat_ViewMode
            Case 2
                CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
            Case Else
                SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
        End Select

    End Sub


    ''' <summary>
    ''' Opens the editor in mode 1. Only when the editor sets bBulkMatData_Changed is the result
    ''' taken: iBulkMat_IndexTmp becomes the custom count, and the editor's buffer is stored in that
    ''' last slot.
    ''' </summary>
    Private Sub btn_BM_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BM_Add.Click

        Button_Focus.Focus()

        iBulkMat_DataEditor_ViewMode = 1
        frm_cbc_bulkmat_editor.ShowDialog()

        If bBulkMatData_Changed = True Then
            ' The view is switched to custom before the rebuild so that the grid shows the list
            ' the new entry went into.
            iBulkMat_ViewMode = 2
            iC_BulkMat_Anz = iBulkMat_IndexTmp

            ' All 13 fields, 0 to 12, are copied, matching the row layout that Fill_DGV_BM reads.
            For i As Integer = 0 To 12
                sC_BulkMat(iC_BulkMat_Anz, i) = sBulkMatData_BulkMatTemp(i)

            Next

            ' TB_Manager is used rather than Fill_DGV_BM so that the add buttons are checked again
            ' against the new count.
            TB_Manager()

            CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")

            ' The flag is reset so that a later cancelled dialog is not read as a change.
            bBulkMatData_Changed = False

        End If
    End Sub

    Private Sub btn_BM_AddCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BM_AddCopy.Click

        Button_Focus.Focus()

        ' Opens the editor in mode 2; an accepted result follows the same path as Add and is
        ' stored as a new custom entry.
        iBulkMat_DataEditor_ViewMode = 2
        frm_cbc_bulkmat_editor.ShowDialog()

        If bBulkMatData_Changed = True Then
            iBulkMat_ViewMode = 2
            iC_BulkMat_Anz = iBulkMat_IndexTmp

            For i As Integer = 0 To 12
                sC_BulkMat(iC_BulkMat_Anz, i) = sBulkMatData_BulkMatTemp(i)

            Next

            TB_Manager()

            CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")

            bBulkMatData_Changed = False

        End If
    End Sub

    ''' <summary>
    ''' Opens the editor in mode 3 and writes the result back at iBulkMat_IndexTmp in the active
    ''' array, so standard entries are edited in place too. The refill comes before the save so the
    ''' grid shows the change at once.
    ''' </summary>
    Private Sub btn_BM_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BM_Edit.Click

        Button_Focus.Focus()

        iBulkMat_DataEditor_ViewMode = 3
        frm_cbc_bulkmat_editor.ShowDialog()

        If bBulkMatData_Changed = True Then

            Select Case iBulkMat_ViewMode
                Case 2
                    For i As Integer = 0 To 12
                        sC_BulkMat(iBulkMat_IndexTmp, i) = sBulkMatData_BulkMatTemp(i)

                    Next

                Case Else
                    For i As Integer = 0 To 12
                        sS_BulkMat(iBulkMat_IndexTmp, i) = sBulkMatData_BulkMatTemp(i)

                    Next

            End Select

            Fill_DGV_BM()

            Select Case iBulkMat_ViewMode
                Case 2
                    CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
                Case Else
                    SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
            End Select

            bBulkMatData_Changed = False

        End If

    End Sub

    ''' <summary>
    ''' Removal is a soft delete: after confirmation the status becomes 9, so the next fill hides
    ''' the row. The message has "#1" replaced by the type name in the current language (field 3 for
    ''' English, field 2 otherwise). Cancelling leaves everything untouched.
    ''' </summary>
    Private Sub btn_BM_Remove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_BM_Remove.Click

        Button_Focus.Focus()

        Dim sMatType As String = ""

        Select Case iBulkMat_ViewMode
            Case 2
                Select Case sLanguage
                    Case "en"
                        sMatType = sC_BulkMat(iBulkMat_Index, 3)

                    Case Else
                        sMatType = sC_BulkMat(iBulkMat_Index, 2)

                End Select

            Case Else
                Select Case sLanguage
                    Case "en"
                        sMatType = sS_BulkMat(iBulkMat_Index, 3)

                    Case Else
                        sMatType = sS_BulkMat(iBulkMat_Index, 2)

                End Select
        End Select

        ' Custom Data. 
        Select Case iBulkMat_ViewMode
            Case 2
                If MsgBox(sLX_MSG(152, 2).Replace("#1", "« " & sMatType & " »"), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1)) = MsgBoxResult.Ok Then
                    sC_BulkMat(iBulkMat_Index, 1) = "9"
                    Fill_DGV_BM()
                    CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
                End If

            Case Else
                If MsgBox(sLX_MSG(152, 2).Replace("#1", "« " & sMatType & " »"), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1)) = MsgBoxResult.Ok Then
                    sS_BulkMat(iBulkMat_Index, 1) = "9"
                    Fill_DGV_BM()
                    SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
                End If
        End Select

    End Sub

    ''' <summary>
    ''' A double click on the header (row -1) is ignored; any other row takes the same editor path
    ''' as the Edit button.
    ''' </summary>
    Private Sub DGV_BM_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV_BM.CellDoubleClick

        ' By double clicking an entry any Row, edit is called. 
        If e.RowIndex = -1 Then
            Exit Sub
        End If

        iBulkMat_DataEditor_ViewMode = 3
        frm_cbc_bulkmat_editor.ShowDialog()

        If bBulkMatData_Changed = True Then

            Select Case iBulkMat_ViewMode
                Case 2
                    For i As Integer = 0 To 12
                        sC_BulkMat(iBulkMat_IndexTmp, i) = sBulkMatData_BulkMatTemp(i)

                    Next

                Case Else
                    For i As Integer = 0 To 12
                        sS_BulkMat(iBulkMat_IndexTmp, i) = sBulkMatData_BulkMatTemp(i)

                    Next

            End Select

            Fill_DGV_BM()

            Select Case iBulkMat_ViewMode
                Case 2
                    CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
                Case Else
                    SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
            End Select

            bBulkMatData_Changed = False

        End If
    End Sub

    ''' <summary>
    ''' The flag is all that Cancel and Accept leave behind; changes to the lists were already saved
    ''' by the other handlers.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        bCargoCalc_BM_Changed = False
        Me.Close()

    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click

        ' Accept sets bCargoCalc_BM_Changed to True before closing the form.
        bCargoCalc_BM_Changed = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Exit is visible only in mode 1 and closes the form without touching bCargoCalc_BM_Changed.
    ''' </summary>
    Private Sub btn_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Exit.Click

        Me.Close()

    End Sub

End Class
