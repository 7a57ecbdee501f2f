''' <summary>The main window after a start: step summaries, results and advice, tabs, settings, window buttons.</summary>
Public Class MainWindowTests
    Implements IClassFixture(Of StartedProgram)
    ''' <summary>
    ''' One started main window is shared through the fixture. Tests change the global values it
    ''' reads, so each test sets the values it asserts on.
    ''' </summary>
    Private ReadOnly frm As frm_cbc_main

    Public Sub New(ByVal fx As StartedProgram)
        frm = fx.Main
    End Sub

    ''' <summary>
    ''' Finds the first results row with the given designation and returns its result text, or
    ''' Nothing if there is none. Designations follow the language, so the German name is found only
    ''' under German texts.
    ''' </summary>
    Private Function Result(ByVal sDesignation As String) As String
        For Each oRow As DataGridViewRow In frm.DGV_Results.Rows
            If oRow.Cells("Designation").Value = sDesignation Then Return oRow.Cells("Result").Value
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub After_a_step_the_summary_and_the_results_show_the_project_and_the_decimals_change_them()
        ' With 2 decimals, a speed of 1.26 shows as "1.26". The minus button lowers iDec to 1 and
        ' redraws the results, so the same speed is rounded to "1.3". Marking the cargo step as
        ' visited swaps the step 1 hint for the cargo name.
        sCBC_Cargo_Bez = "Kartons" : bCBC_Cargo_Visited = True : dCBC_Drive_v = 1.26 : bCBC_Drive_FU = False : iDec = 2
        Invoke(frm, "Show_ShortInfos")
        Assert.Equal("Kartons", frm.Label_CargoBez.Text)
        Assert.True(frm.Label_CargoBez.Visible And Not frm.Label_Step1_Info.Visible)
        Assert.Equal("1.26", Result("Fördergeschwindigkeit - v"))
        Click(frm, "btn_Dec_Minus_Click")
        Assert.Equal(1, iDec)
        Assert.Equal("1.3", Result("Fördergeschwindigkeit - v"))
    End Sub

    <Fact>
    Public Sub Results_table_and_advice_list_switch_with_their_buttons()
        Click(frm, "Button_Advice_Click")
        Assert.True(frm.DGV_Advice.Visible And Not frm.DGV_Results.Visible)
        Assert.True(frm.DGV_Advice.RowCount > 0)
        Click(frm, "Button_Results_Table_Click")
        Assert.True(frm.DGV_Results.Visible And Not frm.DGV_Advice.Visible)
    End Sub

    <Fact>
    Public Sub Toolbar_tabs_show_their_button_rows()
        frm.RadioButton_Help.Checked = True
        ' The active tab's button panel moves near the left edge, and the inactive one is parked
        ' at Left 4000, outside the view.
        Assert.True(frm.Panel_TB_Help.Left < 100 And frm.Panel_TB_Project.Left = 4000)
        frm.RadioButton_Project.Checked = True
        Assert.True(frm.Panel_TB_Project.Left < 100 And frm.Panel_TB_Help.Left = 4000)
    End Sub

    <Fact>
    Public Sub Settings_are_saved_and_a_language_change_recaptions_the_main_window_and_its_results()
        ' The settings button's dialog, answered as soon as it shows with the language of sChoice.
        Dim sChoice As String = "english"
        ' The settings dialog is modal, so a Shown handler answers it: it picks the language in
        ' sChoice, ticks LoadLast and accepts. The lambda reads sChoice when it runs, so the same
        ' handler can answer the second dialog in German.
        Dim frmSettings As frm_cbc_settings = Global.telrato.My.MyProject.Forms.frm_cbc_settings
        Dim hAnswer As EventHandler = Sub()
                                          frmSettings.ComboBox_Language.SelectedItem = sChoice
                                          frmSettings.CheckBox_LoadLast.Checked = True
                                          Click(frmSettings, "btn_Accept_Click")
                                      End Sub
        AddHandler frmSettings.Shown, hAnswer
        Click(frm, "Button_Settings_General_Click")
        Assert.Equal("Belt Conveyor Calculation", frm.Text)
        Assert.NotNull(Result("Belt speed - v"))
        ' Reloading cbc.ini shows that Accept saved the language and the LoadLast flag, not just
        ' set them in memory.
        Ini_Load(sAppDataFolder & "/TelraTo4/cbc.ini")
        Assert.Equal("en", sLanguage)
        Assert.True(bLoadLast)
        sChoice = "deutsch"
        frmSettings.Dispose()
        ' Dispose ends the first dialog, so the default instance returns a new form, and the
        ' handler has to be added to that form again.
        frmSettings = Global.telrato.My.MyProject.Forms.frm_cbc_settings
        AddHandler frmSettings.Shown, hAnswer
        Click(frm, "Button_Settings_General_Click")
        Assert.NotNull(Result("Fördergeschwindigkeit - v"))
    End Sub

End Class
