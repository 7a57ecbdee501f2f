''' <summary>
''' The three databases in their editors after a start behind the trial: record editors, lists
''' (views, flags saved at once, filters, search, select mode) and the trial rules.
''' </summary>
Public Class DatabaseEditorTests
    Implements IClassFixture(Of StartedProgram)

    ''' <summary>
    ''' With one custom belt already present, view mode 1 makes a new record: it gets the next
    ''' custom ID, C_00002, and the "2.5" typed into the boxes is kept with a decimal comma, "2,5",
    ''' in slot 10 of the temporary record.
    ''' </summary>
    <Fact>
    Public Sub New_belt_from_the_record_editor_gets_the_next_custom_ID_and_decimal_commas()
        iC_Belts_Anz = 1 : iBeltData_ViewMode = 1
        Dim frm As New frm_cbc_editor_beltdata
        frm.Show()
        frm.TextBox_Herst.Text = "Testwerk" : frm.TextBox_Bez.Text = "PVC blau"
        ' The seven number boxes all get the same value, so any of them can be checked for the
        ' comma; only slot 10 is asserted.
        For Each tb As TextBox In {frm.TextBox_Bmax, frm.TextBox_t, frm.TextBox_kgm2, frm.TextBox_dmin, frm.TextBox_d2min, frm.TextBox_k1, frm.TextBox_kmax}
            tb.Text = "2.5"
        Next
        Click(frm, "btn_Accept_Click")
        Assert.True(bBeltData_Changed)
        Assert.Equal({"C_00002", "0", "PVC blau", "2,5"}, {sBeltData_BeltsTemp(0), sBeltData_BeltsTemp(1), sBeltData_BeltsTemp(3), sBeltData_BeltsTemp(10)})
    End Sub

    <Fact>
    Public Sub Belt_record_editor_copies_under_a_new_ID_and_edits_under_the_old_one()
        ' With two custom belts and standard belt 121 selected, mode 2 copies it under the next
        ' custom ID (C_00003, index 3), while mode 3 edits it under its own ID S_00121 and index
        ' 121. In both modes slots 7 and 28 keep the standard record's values, and slot 7 is
        ' compared after Trim.
        iC_Belts_Anz = 2 : iBelts_ViewMode = 1 : iBelts_Index = 121
        For Each iMode As Integer In {2, 3}
            iBeltData_ViewMode = iMode
            Dim frm As New frm_cbc_editor_beltdata
            frm.Show()
            Click(frm, "btn_Accept_Click")
            Assert.Equal(If(iMode = 2, "C_00003", "S_00121"), sBeltData_BeltsTemp(0))
            Assert.Equal(If(iMode = 2, 3, 121), iBelts_IndexTmp)
            Assert.Equal({sS_Belts(121, 7), sS_Belts(121, 28)}, {Trim(sBeltData_BeltsTemp(7)), sBeltData_BeltsTemp(28)})
        Next
    End Sub

    <Fact>
    Public Sub Belt_list_saves_a_favourite_at_once_and_filters_on_it()
        ' The 56 fields of standard belt 1 are copied into custom slot 1, so the custom view has
        ' one full record that can be marked.
        For i As Integer = 0 To 55 : sC_Belts(1, i) = sS_Belts(1, i) : Next
        sC_Belts(1, 0) = "C_00001" : iC_Belts_Anz = 1 : bBelts_ShowFavsOnly = False : iBelts_Mode = 1
        Dim frm As New frm_cbc_editor_belts
        frm.Show()
        Click(frm, "btn_View_Custom_Belts_Click")
        Click(frm, "btn_SetFav_Click")
        ' The flag is blanked in memory and c_belts.rdb is reloaded, so "1" in slot 1 shows that
        ' SetFav wrote the file at once.
        sC_Belts(1, 1) = ""
        CBelts_Load(sUserDataFolder & "\c_belts.rdb")
        Assert.Equal("1", sC_Belts(1, 1))
        Click(frm, "btn_ShowFavsOnly_Click")
        ' With favourites only on, the custom view lists the one marked belt and the standard view
        ' lists none.
        Assert.Equal(1, frm.DGV_Belts.RowCount)
        Click(frm, "btn_View_Standard_Belts_Click")
        Assert.Equal(0, frm.DGV_Belts.RowCount)
    End Sub

    <Fact>
    Public Sub Belt_list_in_select_mode_hands_a_found_belt_to_the_belt_step()
        ' Mode 2 is the select mode. With the suitability filter off and a minimum temperature of
        ' -25, the filter view leaves one row, S_00436.
        iBelts_Mode = 2 : bBelts_ShowSuitableOnly = False : dCBC_Temp_min = -25
        Dim frm As New frm_cbc_editor_belts
        frm.Show()
        Click(frm, "btn_View_Filter_Click")
        Assert.Equal("S_00436", frm.DGV_Belts.Rows(0).Cells("ID").Value)
        Assert.Equal(1, frm.DGV_Belts.RowCount)
        ' A search with two words still finds one row. Accepting it sets bBelt_BeltChanged and
        ' fills sBelt_BeltData, with the ID in slot 0 and 1500 in slot 9.
        frm.TextBox_Search.Text = "Lebens Mittel"
        Click(frm, "btn_Search_Click")
        Assert.Equal(1, frm.DGV_Belts.RowCount)
        Click(frm, "btn_Accept_Click")
        Assert.True(bBelt_BeltChanged)
        Assert.Equal({"S_00121", "1500"}, {sBelt_BeltData(0), sBelt_BeltData(9)})
    End Sub

    <Fact>
    Public Sub New_longitudinal_profile_is_saved_as_longitudinal_and_listed_there()
        ' Start mode 2 with view mode 1 makes a new profile: it gets ID C_00001 and the values 0
        ' and 1 in slots 2 and 3. The record is then copied into custom slot 1 and must appear in
        ' the view mode 21 list.
        iC_BeltProfiles_Anz = 0 : iBP_Editor_Data_ViewMode = 1 : iBP_Editor_StartMode = 2
        Dim frm As New frm_cbc_beltprofil_editor
        frm.Show()
        frm.TextBox_Herst.Text = "Testwerk" : frm.TextBox_Bez.Text = "Keil K10"
        For Each tb As TextBox In {frm.TextBox_dT_min_TP, frm.TextBox_dT_min_LP, frm.TextBox_d2min, frm.TextBox_kgm}
            tb.Text = "60"
        Next
        Click(frm, "btn_Accept_Click")
        Assert.Equal({"C_00001", "0", "1"}, {sBP_Editor_Data_Temp(0), sBP_Editor_Data_Temp(2), sBP_Editor_Data_Temp(3)})
        For i As Integer = 0 To 45 : sC_BeltProfiles(1, i) = sBP_Editor_Data_Temp(i) : Next
        iC_BeltProfiles_Anz = 1 : iBeltProfil_ViewMode = 21 : bBeltProfil_ShowFavsOnly_LP = False
        Dim frmList As New frm_cbc_beltprofil
        frmList.Show()
        Click(frmList, "btn_View_Custom_Prof_Click")
        Assert.Equal("C_00001", frmList.DGV_BeltProfiles.Rows(0).Cells("ID").Value)
    End Sub

    <Fact>
    Public Sub Profile_favourite_is_saved_at_once_and_filtered_in_its_own_list_only()
        ' In view mode 11 with its own favourites filter on, the list shows the one marked
        ' profile. A fresh list in view mode 21 still shows both rows, so that filter does not
        ' reach the other list.
        bBeltProfil_ShowFavsOnly_TP = False : bBeltProfil_ShowFavsOnly_LP = False : iBeltProfil_ViewMode = 11
        Dim frm As New frm_cbc_beltprofil
        frm.Show()
        Click(frm, "btn_SetFav_Click")
        SBeltProfiles_Load(sUserDataFolder & "\s_beltprofiles.rdb")
        Assert.Equal("1", sS_BeltProfiles(1, 1))
        Click(frm, "btn_ShowFavsOnly_Click")
        Assert.Equal(1, frm.DGV_BeltProfiles.RowCount)
        iBeltProfil_ViewMode = 21
        Dim frmLP As New frm_cbc_beltprofil
        frmLP.Show()
        Assert.Equal(2, frmLP.DGV_BeltProfiles.RowCount)
        ' Catalogue numbers keep their decimal comma under a culture that writes a point.
        Dim oCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Under en-US the first row's kg_m must still read 0.12 as a Decimal. The culture is
        ' restored in Finally, so later tests keep the culture they expect.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Dim frmEn As New frm_cbc_beltprofil
            frmEn.Show()
            Assert.Equal(0.12D, frmEn.DGV_BeltProfiles.Rows(0).Cells("kg_m").Value)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCulture
        End Try
    End Sub

    <Fact>
    Public Sub New_bulk_material_keeps_a_multi_line_remark_on_one_line_and_is_handed_to_the_cargo_step()
        ' The remark is typed over two lines with CRLF; after Accept, slot 12 holds no line feed.
        ' The densities land in slots 6 and 7.
        iC_BulkMat_Anz = 0 : iBulkMat_DataEditor_ViewMode = 1
        Dim frm As New frm_cbc_bulkmat_editor
        frm.Show()
        frm.TextBox_Bez.Text = "Kalksplitt" : frm.TextBox_Rho_min.Text = "1400" : frm.TextBox_Rho_max.Text = "1550"
        frm.TextBox_Bem.Text = "feucht" & vbCrLf & "staubt"
        Click(frm, "btn_Accept_Click")
        Assert.Equal({"C_00001", "1400", "1550"}, {sBulkMatData_BulkMatTemp(0), sBulkMatData_BulkMatTemp(6), sBulkMatData_BulkMatTemp(7)})
        Assert.DoesNotContain(vbLf, sBulkMatData_BulkMatTemp(12))
        For i As Integer = 0 To 12 : sC_BulkMat(1, i) = sBulkMatData_BulkMatTemp(i) : Next
        ' Mode 2 hands the choice on: Accept sets bCargoCalc_BM_Changed and leaves view mode 2
        ' (custom) and index 1 for the cargo step.
        iC_BulkMat_Anz = 1 : iBulkMat_Mode = 2 : bBulkMat_ShowFavsOnly = False
        Dim frmList As New frm_cbc_bulkmat
        frmList.Show()
        Click(frmList, "btn_View_Custom_BM_Click")
        Click(frmList, "btn_Accept_Click")
        Assert.True(bCargoCalc_BM_Changed)
        Assert.Equal({2, 1}, {iBulkMat_ViewMode, iBulkMat_Index})
    End Sub

    ''' <summary>
    ''' Behind the trial, 436 standard belts are loaded but only 4 rows are shown, and 22 bulk
    ''' materials are loaded with 3 shown. At two custom belts or two custom bulk materials the add
    ''' buttons are disabled, while one custom profile leaves profile add enabled.
    ''' </summary>
    <Fact>
    Public Sub Trial_shows_only_the_listed_standard_rows_and_stops_adding_at_two_custom_entries()
        bBelts_ShowSuitableOnly = False : bBelts_ShowFavsOnly = False : bBulkMat_ShowFavsOnly = False
        bBeltProfil_ShowFavsOnly_TP = False : iBeltProfil_ViewMode = 11
        iC_Belts_Anz = 2 : iC_BeltProfiles_Anz = 1 : iC_BulkMat_Anz = 2
        Dim frmBelts As New frm_cbc_editor_belts, frmProf As New frm_cbc_beltprofil, frmBM As New frm_cbc_bulkmat
        frmBelts.Show() : frmProf.Show() : frmBM.Show()
        Assert.Equal({436, 4, 22, 3}, {iS_Belts_Anz, frmBelts.DGV_Belts.RowCount, iS_BulkMat_Anz, frmBM.DGV_BM.RowCount})
        Assert.Equal(2, frmProf.DGV_BeltProfiles.RowCount)
        Assert.False(frmBelts.btn_Belt_Add.Enabled Or frmBelts.btn_Belt_AddCopy.Enabled Or frmBM.btn_BM_Add.Enabled)
        Assert.True(frmProf.btn_Prof_Add.Enabled)
    End Sub

    <Fact>
    Public Sub Reopened_list_whose_grid_lost_its_current_row_keeps_the_selection()
        ' Each SelectionChanged handler runs on a new form that was never shown, so its grid has
        ' no current row; the selected index 7 must stay as it was in all three lists.
        iBelts_Index = 7 : iBeltProfiles_Index = 7 : iBulkMat_Index = 7 : bFillMode = False
        Invoke(New frm_cbc_editor_belts, "DGV_Belts_SelectionChanged", Nothing, EventArgs.Empty)
        Invoke(New frm_cbc_beltprofil, "DGV_BeltProfiles_SelectionChanged", Nothing, EventArgs.Empty)
        Invoke(New frm_cbc_bulkmat, "DGV_BM_SelectionChanged", Nothing, EventArgs.Empty)
        Assert.Equal({7, 7, 7}, {iBelts_Index, iBeltProfiles_Index, iBulkMat_Index})
    End Sub

End Class
