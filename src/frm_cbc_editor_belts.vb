' Hosts a belt list in a grid beneath a toolbar of view, flag, edit and search buttons, and shows
' either Accept/Cancel or Exit at the bottom depending on a shared mode value. On load it lays out
' the toolbar sections, sets the view mode to 1, lets TB_Manager set button states and refill the
' grid, and then applies the localized texts. Resize keeps the panels, grid and bottom buttons
' anchored to the client area. TB_Manager reads shared flags, and since it always ends by calling
' Fill_DGV_Belts, each click handler changes those flags first and then calls it.
Partial Public Class frm_cbc_editor_belts
    Inherits System.Windows.Forms.Form


#Region "Formload & resize"

    Private Sub frm_cbc_editor_belts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '---------------------------
        'Formgröße und Schriftgröße den Designvorgaben anpassen
        'v2.4.3.18
        '---------------------------
        If iASM_Other(1) = 1 Then
            ' The stored value is applied as the AutoScaleMode only when the second slot of
            ' iASM_Other is 1; otherwise the designer's mode stays.
            Me.AutoScaleMode = CType(iASM_Other(0), System.Windows.Forms.AutoScaleMode)
        End If

        TB_Init()
        Panel_DGV_Belts.Left = 3
        Panel_DGV_Belts.Top = Panel_TB.Top + Panel_TB.Height + 1

        ' This must be set before TB_Manager, which reads it to color the view buttons and then
        ' refills the grid.
        iBelts_ViewMode = 1  'Set viewmode to c_belts_view_standard)
        TB_Manager()        'Habe nur den Index 1
        Language_Set()      'Sprache festschreiben

    End Sub

    Private Sub frm_cbc_editor_belts_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        Panel_TB.Left = 3
        Panel_TB.Width = Me.ClientSize.Width - 6

        Panel_Buttonbar.Width = Me.ClientSize.Width
        ' The button bar keeps a fixed 43-pixel strip at the bottom, and the grid panel below gets
        ' 125 pixels less than the client height.
        Panel_Buttonbar.Top = Me.ClientSize.Height - 43

        Panel_DGV_Belts.Width = Me.ClientSize.Width - 6
        Panel_DGV_Belts.Height = Me.ClientSize.Height - 125
        DGV_Belts.Width = Panel_DGV_Belts.Width - 12
        DGV_Belts.Height = Panel_DGV_Belts.Height - 12

        ' Both buttons are right-anchored: with a client width of 800, Accept sits at 554 and
        ' Cancel at 676.
        btn_Accept.Left = Me.ClientSize.Width - 246
        btn_Cancel.Left = Me.ClientSize.Width - 124

        ' Button_Focus is parked off-screen so that click handlers can move focus onto it without
        ' anything visible being focused.
        Button_Focus.Top = -100
        Button_Focus.Left = -200

    End Sub


    Private Sub Language_Set()

        Me.Text = sLX_General(1)
        Label_TB_Sub1.Text = sLX_Editor_Belts(1)
        btn_View_Standard_Belts.Text = sLX_Editor_Belts(2)
        btn_View_Custom_Belts.Text = sLX_Editor_Belts(3)
        btn_View_Filter.Text = sLX_Editor_Belts(4)
        btn_ShowFavsOnly.Text = sLX_Editor_Belts(5)
        Label_TB_Sub2.Text = sLX_Editor_Belts(6)

        ToolTip1.SetToolTip(btn_SetFav, sLX_Editor_Belts(7))
        ToolTip1.SetToolTip(btn_SetDisabled, sLX_Editor_Belts(8))
        ToolTip1.SetToolTip(btn_RemoveFlag, sLX_Editor_Belts(9))

        btn_Belt_Add.Text = sLX_Editor_Belts(10)
        btn_Belt_AddCopy.Text = sLX_Editor_Belts(11)
        btn_Belt_Edit.Text = sLX_Editor_Belts(12)
        btn_Belt_Remove.Text = sLX_Editor_Belts(13)

        Label_TB_Sub3.Text = sLX_Editor_Belts(14)
        ToolTip1.SetToolTip(btn_Search, sLX_Editor_Belts(15))

        Label_SW_Advice.Text = sLX_General(43) 'Text  v2.1.1.0
        ' The advice label appears only when bShareware is True.
        Label_SW_Advice.Visible = bShareware 'Visible = bShareware  v2.1.1.0

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Exit.Text = sLX_Editor_Belts(16)

    End Sub

    Private Sub TB_Init()

        Panel_TB.BackColor = System.Drawing.Color.DimGray

        Panel_TB_Sub1.Left = 0
        ' Each toolbar section ends 6 pixels past its last control, and the next section starts 3
        ' pixels after it: if btn_View_Filter.Right is 300, Sub1 is 306 wide and Sub2 starts at
        ' 309.
        Panel_TB_Sub1.Width = btn_View_Filter.Right + 6
        Label_TB_Sub1.Left = PictureBox_DB_Icon.Left - 2
        ' The caption label runs from 2 pixels before the section's first control to 2 pixels past
        ' its last one.
        Label_TB_Sub1.Width = btn_View_Filter.Right - Label_TB_Sub1.Left + 2


        Panel_TB_Sub2.Left = Panel_TB_Sub1.Right + 3
        Panel_TB_Sub2.Width = btn_Belt_Edit.Right + 6
        Label_TB_Sub2.Left = btn_SetFav.Left - 2
        Label_TB_Sub2.Width = btn_Belt_Edit.Right - Label_TB_Sub2.Left + 2
        Label_TB_Sub2_Separator.Left = 0    'v1.2.3



        'NICHT PUNKT!
        Panel_TB_Sub3.Left = Panel_TB_Sub2.Right + 3
        Panel_TB_Sub3.Width = btn_Search.Right + 6
        Label_TB_Sub3.Left = TextBox_Search.Left - 2
        Label_TB_Sub3.Width = btn_Search.Right - Label_TB_Sub3.Left + 2
        Label_TB_Sub3_Separator.Left = 0    'v1.2.3

        Panel_TB_SubEnd.Left = Panel_TB_Sub3.Right + 3
        Label_TB_SubEnd_Separator.Left = 0  'v1.2.3

    End Sub

    Private Sub TB_Manager()

        'v1.1.0
        Select Case iBelts_Mode
            ' Mode 1 offers only Exit; any other value is treated as selection and shows Accept
            ' and Cancel instead.
            Case 1  'Edit/view
                btn_Accept.Visible = False
                btn_Cancel.Visible = False
                btn_Exit.Visible = True
            Case Else 'Select
                btn_Accept.Visible = True
                btn_Cancel.Visible = True
                btn_Exit.Visible = False
        End Select

        Select Case iBelts_ViewMode
            Case 2
                ' Gainsboro marks the active choice and the 158 gray marks the inactive one, so
                ' view mode 2 highlights Custom and any other value highlights Standard.
                btn_View_Standard_Belts.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
                btn_View_Custom_Belts.BackColor = System.Drawing.Color.Gainsboro
            Case Else
                btn_View_Standard_Belts.BackColor = System.Drawing.Color.Gainsboro
                btn_View_Custom_Belts.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
        End Select

        If bBelts_ShowSuitableOnly = True Then
            btn_View_Filter.BackColor = System.Drawing.Color.Gainsboro
        Else
            btn_View_Filter.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
        End If

        If bBelts_ShowFavsOnly = True Then
            btn_ShowFavsOnly.BackColor = System.Drawing.Color.Gainsboro
        Else
            btn_ShowFavsOnly.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
        End If

        If bBelts_Search = True Then
            btn_Search.BackColor = System.Drawing.Color.Gainsboro
        Else
            ' The search box colors are reset only when search is off; when it is on they are left
            ' as they are.
            btn_Search.BackColor = System.Drawing.Color.FromArgb(158, 158, 158)
            TextBox_Search.BackColor = System.Drawing.Color.Gainsboro   'v2.0.3
            TextBox_Search.ForeColor = System.Drawing.Color.Gray        'v2.0.3
        End If


        'Abfangfunktion: Wenn kein Slot mehr frei ist, Belt add deaktivieren
        'v2.3.15 
        If iC_Belts_Anz >= iC_Belts_AnzMax Then
            ' Adding is blocked once the count reaches the maximum, for example 20 of 20, so that
            ' no entry is created beyond the last slot.
            btn_Belt_Add.Enabled = False
            btn_Belt_AddCopy.Enabled = False
        Else
            btn_Belt_Add.Enabled = True
            btn_Belt_AddCopy.Enabled = True
        End If

        ' Because the grid is rebuilt here, every state change that goes through TB_Manager also
        ' reloads the list.
        Fill_DGV_Belts()

    End Sub


    Private Sub btn_View_Standard_Belts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_View_Standard_Belts.Click
        Button_Focus.Focus()
        iBelts_ViewMode = 1 ' c_belts_view_standard
        ' Switching to the standard view also turns search off, so the rebuilt list is not
        ' filtered by a leftover search.
        bBelts_Search = False
        TB_Manager()
    End Sub

#End Region

End Class
