''' <summary>The start: main form's Load with a fresh profile, as the program runs it.</summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Disposes the main form's default instance after each test, so the form from one start does
    ''' not stay open while the next test runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.telrato.My.MyProject.Forms.frm_cbc_main.Dispose()
    End Sub

    <Fact>
    Public Sub First_start_fills_settings_texts_databases_and_loads_the_default_project()
        ' Resets the modules' fields to their snapshot and points the per-user folders into a new
        ' temp folder, so no cbc.ini exists before the start.
        NewProfile()
        Dim frm As frm_cbc_main = Start()
        Assert.True(File.Exists(sAppDataFolder & "/TelraTo4/cbc.ini"))
        Assert.Equal(1L, CLng(lRuns))
        Assert.Equal(Now.ToShortDateString, sTStamp)
        Assert.Equal("Berechnung von Gurtförderern", sLX_General(1))
        Assert.True(iS_Belts_Anz > 0 And iS_BeltProfiles_Anz > 0 And iS_BulkMat_Anz > 0)
        Assert.True(File.Exists(sUserDataFolder & "/s_belts.rdb"))
        Assert.True(bCBC_Cargo_OK Or Not bCBC_Cargo_Visited)
        Assert.True(frm.Button_Cargo.Enabled And frm.RadioButton_Extras.Enabled)
        Assert.True(frm.DGV_Results.RowCount > 0)
        ' Reading the ini back still gives one run, so the start wrote the raised count to the
        ' file and did not just keep it in memory.
        Ini_Load(sAppDataFolder & "/TelraTo4/cbc.ini")
        Assert.Equal(1L, CLng(lRuns))
    End Sub

    <Fact>
    Public Sub Start_in_English_after_31_days_disables_the_steps_and_Extras()
        NewProfile()
        ' The shipped ini folder is copied and loaded first, so its settings can be changed and
        ' saved before the program starts.
        mdl_cbc_io.CopyFolder(Application.StartupPath & "\ini", sAppDataFolder, False, True)
        Ini_Load(sAppDataFolder & "/TelraTo4/cbc.ini")
        ' The count of 3 becomes 4 during the start, and a stamp 31 days old makes the start set
        ' bExpired.
        sLanguage = "en" : lRuns = 3 : sTStamp = Now.AddDays(-31).ToShortDateString
        Ini_Save(sAppDataFolder & "/TelraTo4/cbc.ini")
        Dim frm As frm_cbc_main = Start()
        Assert.Equal(4L, CLng(lRuns))
        Assert.Equal("Belt Conveyor Calculation", sLX_General(1))
        Assert.True(bExpired)
        Assert.False(frm.Button_Cargo.Enabled Or frm.Button_Rollers.Enabled Or frm.RadioButton_Extras.Enabled)
    End Sub

End Class
