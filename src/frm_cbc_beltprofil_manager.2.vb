' Fills in every visible caption, label, button text and tooltip of the belt-profile manager form
' from the shared text arrays in mdl_cbc_dim, so the form shows whichever language those arrays
' hold. The only mode-dependent part is a branch on mdl_cbc_dim.iBelt_BP_Manager_Mode, which picks
' the header icon, the select-button image, a few label texts and whether two panels are visible.
' Everything after that branch is applied the same way in every mode. The arrays must already be
' loaded before Language_Set runs: sLX_Beltprofil_Manager is read up to index 58, sLX_General up
' to 32 and sLX_Belt up to 17, and a shorter array raises an index error part-way through.
Option Strict Off
Option Explicit On

Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

#Region " Language_Set"
    ''' <summary>
    ''' Only writes control properties and reads no user input, so calling it again after the text
    ''' arrays or the mode change simply re-applies all texts. Being Private, it has to be called
    ''' from elsewhere in this class.
    ''' </summary>
    Private Sub Language_Set()

        ' The form caption comes from the general text table, not the profile-manager table, so it
        ' can be shared with other forms.
        Me.Text = mdl_cbc_dim.sLX_General(1)

        ' Only the values 11, 12, 21 and 22 are handled. For any other mode nothing in this block
        ' runs, so the icons, the header text, Label_LE, Label_mE, the panel visibility and the
        ' select-button tooltip keep whatever the designer or an earlier call set.
        Select Case mdl_cbc_dim.iBelt_BP_Manager_Mode
            ' Mode 11 uses header text 1, label texts 12 and 15 and tooltip 30, and hides both
            ' Panel_Equate and Panel_dL_min.
            Case 11
                Me.Panel_HeadIcon.BackgroundImage = My.Resources.belt_transprof_32
                Me.Button_DB_Select.Image = My.Resources.profile_transversal_select_64x32
                Me.lbl_Head.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(1)
                Me.Label_LE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(12)
                Me.Panel_Equate.Visible = False
                Me.Label_mE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(15)
                Me.Panel_dL_min.Visible = False
                Me.ToolTip1.SetToolTip(Me.Button_DB_Select, mdl_cbc_dim.sLX_Beltprofil_Manager(30))
            ' Mode 12 matches mode 11 line for line except for the header, which uses index 2
            ' instead of 1.
            Case 12
                Me.Panel_HeadIcon.BackgroundImage = My.Resources.belt_transprof_32
                Me.Button_DB_Select.Image = My.Resources.profile_transversal_select_64x32
                Me.lbl_Head.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(2)
                Me.Label_LE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(12)
                Me.Panel_Equate.Visible = False
                Me.Label_mE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(15)
                Me.Panel_dL_min.Visible = False
                Me.ToolTip1.SetToolTip(Me.Button_DB_Select, mdl_cbc_dim.sLX_Beltprofil_Manager(30))
            ' Mode 21 switches to the other icon pair and to label texts 13 and 16 and tooltip 31.
            ' Unlike modes 11 and 12, it makes Panel_Equate and Panel_dL_min visible.
            Case 21
                Me.Panel_HeadIcon.BackgroundImage = My.Resources.belt_longprof_32
                Me.Button_DB_Select.Image = My.Resources.profile_longitudinal_select_64x32
                Me.lbl_Head.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(3)
                Me.Label_LE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(13)
                Me.Panel_Equate.Visible = True
                Me.Label_mE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(16)
                Me.Panel_dL_min.Visible = True
                Me.ToolTip1.SetToolTip(Me.Button_DB_Select, mdl_cbc_dim.sLX_Beltprofil_Manager(31))
            ' Mode 22 matches mode 21 except for the header, which uses index 4 instead of 3. As a
            ' result, only the header text separates the two modes within each pair.
            Case 22
                Me.Panel_HeadIcon.BackgroundImage = My.Resources.belt_longprof_32
                Me.Button_DB_Select.Image = My.Resources.profile_longitudinal_select_64x32
                Me.lbl_Head.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(4)
                Me.Label_LE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(13)
                Me.Panel_Equate.Visible = True
                Me.Label_mE.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(16)
                Me.Panel_dL_min.Visible = True
                Me.ToolTip1.SetToolTip(Me.Button_DB_Select, mdl_cbc_dim.sLX_Beltprofil_Manager(31))
        End Select

        ' From here on the texts do not depend on the mode. Indices 12, 13, 15, 16, 30 and 31 are
        ' left out because the branch above already set them, and the indices used below are not
        ' in strictly increasing order (33 and 34 come before 10).
        Me.Label_BP.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(5)
        Me.Label_Pos.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(6)
        Me.Label_Stck_laengs.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(7)
        Me.Label_Herst.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(8)
        Me.Label_Bez.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(9)
        Me.Label_B.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(33)
        Me.Label_H.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(34)
        Me.Label_Abm.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(10)
        Me.Label_RAmin.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(35)
        Me.Label_kgm.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(11)
        Me.CheckBox_Equate.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(14)
        Me.Label_dT_min.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(17)
        Me.Label_dL_min.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(18)
        Me.Label_amin.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(19)
        Me.Label_Tmin.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(20)
        Me.Label_Tmax.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(21)
        Me.CheckBox_EC.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(22)
        Me.CheckBox_FDA.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(23)
        Me.CheckBox_Halal.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(24)
        Me.Label_Bem.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(25)
        Me.Label_Result.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(26)
        ' Belt width and length labels take their text from the sLX_Belt table (entries 15 and 17)
        ' rather than from the profile-manager table, so they show the same wording as wherever
        ' else that table is used.
        Me.Label_BeltWidth.Text = mdl_cbc_dim.sLX_Belt(15)
        Me.Label_BeltLength.Text = mdl_cbc_dim.sLX_Belt(17)
        Me.Label_mP.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(27)
        Me.Label_ay.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(28)
        Me.Label_ProfileType.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(39)
        Me.Label_Color.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(40)
        Me.RadioButton_P1.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(41)
        Me.RadioButton_P2.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(42)
        Me.Label_d2min.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(43)
        Me.Label_S.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(44)
        Me.Label_T.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(45)
        Me.Label_P.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(46)
        Me.RadioButton_PQ1.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(47)
        Me.RadioButton_PQ2.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(48)
        Me.RadioButton_PQ3.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(49)
        Me.Label_Stck_quer.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(50)
        Me.Label_ax.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(51)
        Me.Label_wy.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(52)
        Me.Label_wx.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(53)
        Me.Label_e.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(54)
        Me.Label_Stck_Ges.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(56)

        ' The Cancel, Accept and Calc button captions come from the general table (11, 12, 32),
        ' while the two database buttons use profile-manager entries 29 and 37.
        Me.btn_Cancel.Text = mdl_cbc_dim.sLX_General(11)
        Me.btn_Accept.Text = mdl_cbc_dim.sLX_General(12)
        Me.btn_Calc.Text = mdl_cbc_dim.sLX_General(32)
        Me.Button_DB_Select.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(29)
        Me.Button_DB_Disconnect.Text = mdl_cbc_dim.sLX_Beltprofil_Manager(37)
        Me.ToolTip1.SetToolTip(Me.Button_DB_Disconnect, mdl_cbc_dim.sLX_Beltprofil_Manager(38))
        ' Every filter-style checkbox from here down gets the same tooltip, entry 32. Changing
        ' that one string changes the hint on all of them at once.
        Me.ToolTip1.SetToolTip(Me.CheckBox_Pos, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Herst, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Type, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Color, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_ProfPos, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_w, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_H, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_S, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_T, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_P, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Abm, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_e_min, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_a_min, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_dT_min, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_dL_min, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_d2min, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_kgm, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_LE, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_L_equate, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_mE, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Tmin, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Tmax, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_DGV_EC, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_DGV_FDA, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_DGV_Halal, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Bem, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_ny, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_ay, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_wy, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_mP, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_Pos_quer, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_nx, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_ax, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_wx, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        Me.ToolTip1.SetToolTip(Me.CheckBox_e, mdl_cbc_dim.sLX_Beltprofil_Manager(32))
        ' Warning texts store their line breaks as "#". Replace turns each "#" into vbCrLf so the
        ' tooltip shows several lines; for example, a stored "A#B" is shown as "A" and "B" on two
        ' lines. The same handling is applied to entries 36, 55, 57 and 58.
        Me.ToolTip1.SetToolTip(Me.PictureBox_Warning_ay, Replace(mdl_cbc_dim.sLX_Beltprofil_Manager(36), "#", vbCrLf))
        Me.ToolTip1.SetToolTip(Me.PictureBox_Warning_e, Replace(mdl_cbc_dim.sLX_Beltprofil_Manager(55), "#", vbCrLf))
        Me.ToolTip1.SetToolTip(Me.PictureBox_Warning_ax, Replace(mdl_cbc_dim.sLX_Beltprofil_Manager(57), "#", vbCrLf))
        ' Unlike the three picture-box warnings above it, this warning tooltip is attached to a
        ' Button control, but its text is handled the same way.
        Me.ToolTip1.SetToolTip(Me.Button_Warning_L, Replace(mdl_cbc_dim.sLX_Beltprofil_Manager(58), "#", vbCrLf))

    End Sub
#End Region

End Class
