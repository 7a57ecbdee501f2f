''' <summary>
''' The cargo and design steps and their helper dialogs, driven through their own handlers (each
''' step's ShowDialog and MsgBox paths stay out).
''' </summary>
Public Class StepsCargoDesignTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own fresh profile and start, so no state set by one test carries into
    ''' another.
    ''' </summary>
    Public Sub New()
        NewProfile()
        Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.telrato.My.MyProject.Forms.frm_cbc_main.Dispose()
    End Sub

    ''' <summary>Mono makes a grid's handle anew when its dialog is shown again; returns what its handlers threw.</summary>
    Private Function Reshow_Error(ByVal dgv As DataGridView) As Exception
        Dim oErr As Exception = Nothing
        Dim oHandler As Threading.ThreadExceptionEventHandler = Sub(s, e) oErr = e.Exception
        ' The handler has to be attached before the handle is recreated and removed right after,
        ' so it catches only errors raised by the recreation; if none is raised, the result is
        ' Nothing.
        AddHandler Application.ThreadException, oHandler
        Invoke(dgv, "RecreateHandle")
        RemoveHandler Application.ThreadException, oHandler
        Return oErr
    End Function

    <Fact>
    Public Sub Cargo_piece_goods_accept_writes_load_per_metre_speed_and_belt_width()
        Dim frm As New frm_cbc_cargo
        frm.Show()
        Click(frm, "Button_GC_plus_Click")
        frm.TextBox_Bez.Text = "Kisten" : frm.TextBox_LW_Stck.Text = "3600"
        frm.TextBox_GC_me.Text = "10" : frm.TextBox_GC_l.Text = "300" : frm.TextBox_GC_w.Text = "200" : frm.TextBox_GC_gx.Text = "100"
        frm.ComboBox_Unit_LW_Stck.SelectedIndex = 2     ' pieces per hour
        Click(frm, "btn_Accept_Click")
        ' The expected values fit 3600 pieces/h, which is one piece per second, each taking 300 mm
        ' plus a 100 mm gap, so 0.4 m/s, and 10 kg per 0.4 m is 25 kg/m.
        Assert.Equal(25D, dCBC_Cargo_mL)
        Assert.Equal(0.4D, dCBC_Cargo_v_ms)
        Assert.Equal(250D, dCBC_Cargo_Bmin)
        Assert.True(bCBC_Cargo_Visited And iCBC_CargoTyp = 1)
    End Sub

    <Fact>
    Public Sub Cargo_bulk_trough_D2_accept_writes_area_and_speed()
        Dim frm As New frm_cbc_cargo
        frm.Show()
        Click(frm, "Button_BM_plus_Click")
        frm.TextBox_Bez.Text = "Sand" : frm.TextBox_LW.Text = "360"
        frm.TextBox_BM_Rho.Text = "1000" : frm.TextBox_BM_Height_mid.Text = "200" : frm.TextBox_BM_Beta.Text = "45" : frm.TextBox_BBeff.Text = "300"
        frm.ComboBox_Unit_LW.SelectedIndex = 8          ' t/h
        Click(frm, "Button_D2_Click")
        Click(frm, "btn_Accept_Click")
        ' 360 t/h is 100 kg/s, which at 1000 kg/m³ is 0.1 m³/s; over 37500 mm² (0.0375 m²) that
        ' gives 2.667 m/s.
        Assert.Equal(37500D, Math.Round(dCBC_BM_Aq_mm2, 6))
        Assert.Equal(2.667D, Math.Round(dCBC_Cargo_v_ms, 3))
        Assert.Equal(2, iCBC_CargoTyp)
    End Sub

    <Fact>
    Public Sub Bulk_material_select_mode_shows_Accept_returns_the_picked_row_and_shows_again()
        ' The mode is set before the form is built, so it loads in the selection mode.
        iBulkMat_Mode = 2
        Dim frm As New frm_cbc_bulkmat
        frm.Show()
        Dim rAccept As Drawing.Rectangle = frm.btn_Accept.Bounds
        ' The button's bounds are relative to the button bar, so they are moved by the panel's
        ' location before being checked against the form's client area.
        rAccept.Offset(frm.Panel_Buttonbar.Location)
        Assert.True(frm.btn_Accept.Visible And frm.ClientRectangle.Contains(rAccept))
        Assert.Null(Reshow_Error(frm.DGV_BM))
        ' Row 1 is picked, and the assertion reads the chosen material through iBulkMat_Index,
        ' which Accept leaves set.
        frm.DGV_BM.CurrentCell = frm.DGV_BM.Rows(1).Cells("Rho_min")
        Click(frm, "btn_Accept_Click")
        Assert.True(bCargoCalc_BM_Changed)
        Assert.Equal("Zement", sS_BulkMat(iBulkMat_Index, 2))
    End Sub

    <Fact>
    Public Sub Slope_helper_calculates_alpha_and_offers_Accept_only_when_asked()
        ' The flag is set before the form is built, so it shows Accept.
        bAlphaCalc_Apply = True
        Dim frm As New frm_cbc_alphacalc
        frm.Show()
        Assert.True(frm.Button_Accept.Visible)
        Click(frm, "Button_H1_H2_LT_Click")
        frm.TextBox_H1.Text = "0" : frm.TextBox_H2.Text = "1000" : frm.TextBox_LT.Text = "5000"
        Click(frm, "Button_Calc_Click")
        ' The angle follows as asin of height over length: asin(1000/5000) = 11.537°, and after LT
        ' is edited to 2000, asin(1000/2000) = 30°.
        Assert.Equal(11.537D, Math.Round(dAlphaCalc_Alpha, 3))
        ' Accept takes an edit made after the last calculation.
        frm.TextBox_LT.Text = "2000"
        Click(frm, "Button_Accept_Click")
        Assert.True(bAlphaCalc_Apply)
        Assert.Equal(30D, Math.Round(dAlphaCalc_Alpha, 3))
        ' Closed by the window itself, the dialog counts as cancelled.
        bAlphaCalc_Apply = True
        Dim frmClosed As New frm_cbc_alphacalc
        frmClosed.Show()
        frmClosed.Close()
        Assert.False(bAlphaCalc_Apply)
        ' From Extras the main window clears the flag first.
        bAlphaCalc_Apply = False
        Dim frmExtras As New frm_cbc_alphacalc
        frmExtras.Show()
        Assert.False(frmExtras.Button_Accept.Visible)
        frmExtras.Close()
    End Sub

    <Fact>
    Public Sub Design_accept_takes_width_length_C4_and_the_scraper_force_of_the_editor()
        ' The cargo type is set before the design form is built.
        iCBC_CargoTyp = 2
        Dim frm As New frm_cbc_design
        frm.Show()
        frm.TextBox_BeltWidth.Text = "400" : frm.TextBox_LT.Text = "4500"
        iScraper_Editor_Mode = 1
        Dim frmScraper As New frm_cbc_scraper_editor
        frmScraper.Show()
        frmScraper.TextBox_Stck.Text = "2" : frmScraper.TextBox_FS_spec.Text = "100" : frmScraper.TextBox_MyS.Text = "0.5" : frmScraper.TextBox_LS.Text = "500"
        ' The editor stores a note of several lines on one line, joined by " | ".
        frmScraper.TextBox_Bem.Text = "a" & vbCrLf & "b"
        Click(frmScraper, "btn_Accept_Click")
        Assert.Equal("a | b", sDesign_ScraperField(1, 11))
        ' What the design step's Add does once the editor reports a change.
        If bScraper_Editor_DataChanged Then iDesign_Scraper_Anz += 1
        ' The grid is filled by the calculation before its handle is recreated.
        Click(frm, "btn_Calc_Click")
        Assert.Null(Reshow_Error(frm.DGV_Scrapers))
        Click(frm, "btn_Accept_Click")
        Assert.Equal(50D, dCBC_Design_FS_Scraper)
        Assert.Equal(7.1D, dDesign_C4_calc)
        Assert.True(dCBC_BeltWidth = 400 And dCBC_Design_LT = 4500 And bCBC_Design_Visited)
    End Sub

    <Fact>
    Public Sub Print_export_names_the_slide_share_by_the_projects_mode()
        ' The project's mode differs from the form's working copy, so the label that turns up
        ' shows which of the two the export follows.
        iCBC_Design_BeltSupport = 3 : iCBC_Design_ST_Mode = 2 : iDesign_ST_Mode = 1
        Invoke(Global.telrato.My.MyProject.Forms.frm_cbc_main, "CreateExportField")
        Dim lLabels As New List(Of String)
        For i As Integer = 0 To 999
            lLabels.Add(sExport(i, 0))
        Next
        Assert.Contains(sLX_Design(47), lLabels)
        Assert.DoesNotContain(sLX_Design(46), lLabels)
    End Sub

End Class
