''' <summary>
''' Project files: the Project tab's jobs through the main window's handlers. The file
''' dialogs and message boxes are modal, so a test runs the code that follows a dialog with the
''' name it would return, and stays on the paths without a message box.
''' </summary>
Public Class ProjectFileTests
    Implements IDisposable

    Private sDir As String = NewProfile()
    Private frm As New frm_cbc_main

    Public Sub New()
        LanguageFile_Load()
        bPD_OpenFirst = False : bExpired = False : bCBC_Write_Protected = False : iRecentMax = 10
        For i As Integer = 0 To 49 : sRecent4(i) = "" : Next
        frm.CBC_Load(Application.StartupPath & "\data\default.cbc")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
        Global.telrato.My.MyProject.Forms.frm_cbc_main = Nothing
    End Sub

    ''' <summary>Saves the current values as sDir/sName through the Save button.</summary>
    Private Function Save(ByVal sName As String) As String
        sCBC_FileNameFull = sDir & "/" & sName
        Click(frm, "Button_SaveFile_Click")
        Return sCBC_FileNameFull
    End Function

    <Fact>
    Public Sub New_project_closes_the_file_and_loads_the_default_without_a_name()
        sPDescr(0) = "Band 7"
        Dim sFile As String = Save("p1.cbc")
        Click(frm, "Button_NewProject_Click")
        Assert.False(File.Exists(sFile & ".lock"))
        Assert.Equal("", sCBC_FileNameFull)
        Assert.Equal("-", sPDescr(0))
        Assert.Equal(sLX_General(1) & " - ", frm.Text)
    End Sub

    <Fact>
    Public Sub Opened_project_is_shown_and_heads_the_recent_list()
        sPDescr(0) = "Band 1" : Dim sFile1 As String = Save("p1.cbc")
        sPDescr(0) = "Band 2" : Dim sFile2 As String = Save("p2.cbc")
        ' What CBC_OpenFileDialog does with the file chosen.
        CBC_CloseFile(sCBC_FileNameFull)
        frm.CBC_Load(sFile1)
        Assert.Equal("Band 1", sPDescr(0))
        Assert.Equal(sLX_General(1) & " - p1.cbc", frm.Text)
        Assert.Equal({sFile1, sFile2}, frm.ComboBox_Recent4.Items.Cast(Of String).Take(2))
        Assert.False(File.Exists(sFile2 & ".lock"))
    End Sub

    <Fact>
    Public Sub Save_writes_the_current_file_and_greys_out_the_button()
        frm.Button_SaveFile.Enabled = True
        Assert.True(File.Exists(Save("p1.cbc")))
        Assert.False(frm.Button_SaveFile.Enabled)
    End Sub

    <Fact>
    Public Sub Save_as_writes_the_project_under_the_new_name_and_moves_the_lock()
        Dim sFile As String = Save("p1.cbc")
        ' What CBC_SaveFileDialog does with the name chosen.
        CBC_CloseFile(sCBC_FileNameFull)
        Invoke(frm, "CBC_Save", sDir & "/p1_Kopie1.cbc")
        Assert.Equal(File.ReadAllLines(sFile), File.ReadAllLines(sDir & "/p1_Kopie1.cbc"))
        Assert.False(File.Exists(sFile & ".lock"))
        Assert.True(File.Exists(sDir & "/p1_Kopie1.cbc.lock"))
        Assert.Equal(sLX_General(1) & " - p1_Kopie1.cbc", frm.Text)
    End Sub

    <Fact>
    Public Sub Recent_list_holds_the_last_projects_loads_the_one_picked_and_the_last_at_start()
        iRecentMax = 2
        Save("p1.cbc")
        sPDescr(0) = "Band 2" : Dim sFile2 As String = Save("p2.cbc")
        sPDescr(0) = "Band 3" : Dim sFile3 As String = Save("p3.cbc")
        Assert.Equal({sFile3, sFile2}, frm.ComboBox_Recent4.Items.Cast(Of String))
        ' A pick after Button_Recent4 armed the list.
        bRecent4 = True : frm.ComboBox_Recent4.SelectedIndex = 1
        Assert.Equal("Band 2", sPDescr(0))
        Assert.Equal({sFile2, sFile3}, frm.ComboBox_Recent4.Items.Cast(Of String))
        bLoadLast = True : sPDescr(0) = ""
        mdl_cbc_io.CopyFolder(Application.StartupPath & "\ini\TelraTo4", sAppDataFolder & "\TelraTo4", False, False)
        Ini_Save(sAppDataFolder & "/TelraTo4/cbc.ini")
        Assert.Equal(sLX_General(1) & " - p2.cbc", Start().Text)
        Assert.Equal("Band 2", sPDescr(0))
    End Sub

    <Fact>
    Public Sub Description_with_a_two_line_remark_is_saved_with_the_project_and_read_back()
        Dim frmPD As New frm_cbc_projectdescription
        Click(frmPD, "frm_cbc_projectdescription_Load")
        For i As Integer = 0 To 4 : frmPD.Controls.Find("TextBox" & i, True)(0).Text = "T" & i : Next
        frmPD.TextBox5.Text = "Zeile 1" & vbCrLf & "Zeile 2"
        Click(frmPD, "btn_Accept_Click")
        Assert.True(Global.telrato.My.MyProject.Forms.frm_cbc_main.Button_SaveFile.Enabled)
        Dim sFile As String = Save("p1.cbc")
        sPDescr(5) = ""
        frm.CBC_Load(sFile)
        Assert.Equal({"T0", "T1", "T2", "T3", "T4", "Zeile 1 | Zeile 2"}, sPDescr.Take(6))
        Dim frmReopened As New frm_cbc_projectdescription
        Click(frmReopened, "frm_cbc_projectdescription_Load")
        Assert.Equal(frmPD.TextBox5.Text, frmReopened.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub Lock_rules_own_lock_removed_on_close_other_users_lock_kept_and_reported()
        Dim sFile As String = Save("p1.cbc")
        Assert.False(LockFile_Read(sFile))
        CBC_CloseFile(sFile)
        Assert.False(File.Exists(sFile & ".lock"))
        Assert.False(LockFile_Read(sFile))
        File.WriteAllLines(sFile & ".lock", {"anna", "pc7", "14.12.2026", "10:00:00"})
        Assert.True(LockFile_Read(sFile))
        Assert.Equal({"anna", "pc7", "14.12.2026", "10:00:00"}, sLockFile_Data)
        ' A project another user holds is write protected (CBC_Load, after its warning); a new
        ' project leaves that user's lock and is writable again.
        bCBC_Write_Protected = True
        Click(frm, "Button_NewProject_Click")
        Assert.True(File.Exists(sFile & ".lock"))
        Assert.False(bCBC_Write_Protected)
        CBC_CloseFile(sFile)
        Assert.True(File.Exists(sFile & ".lock"))
    End Sub

    <Fact>
    Public Sub Closing_an_unchanged_project_saves_the_settings_and_removes_the_lock()
        Dim sFile As String = Save("p1.cbc")
        mdl_cbc_io.CopyFolder(Application.StartupPath & "\ini\TelraTo4", sAppDataFolder & "\TelraTo4", False, False)
        ' Save is off, so no question; with it on, closing asks first (a message box).
        frm.Button_SaveFile.Enabled = False
        Invoke(frm, "frm_cbc_main_FormClosing", frm, New FormClosingEventArgs(CloseReason.UserClosing, False))
        Assert.False(File.Exists(sFile & ".lock"))
        Ini_Load(sAppDataFolder & "/TelraTo4/cbc.ini")
        Assert.Equal(sFile, sRecent4(0))
    End Sub

    <Fact>
    Public Sub Every_steps_values_survive_save_and_load_in_place()
        ' Two profiles of each kind, two rollers, two scrapers: their blocks follow their counts.
        iCBC_Belt_TP_Anz = 2 : iCBC_Belt_LP_Anz = 2 : iCBC_Rollers_Roller_Anz = 2 : iCBC_Design_Scraper_Anz = 2
        Dim sFile As String = Save("a.cbc")
        ' Each value a number of its own (True/False for flags, whole-number choices kept), so a
        ' value read one place off shows.
        Dim sRows() As String = File.ReadAllLines(sFile)
        For i As Integer = 1 To sRows.Length - 1
            Dim sKey As String = Split(sRows(i), vbTab)(0)
            If Not (sKey Like "i*" Or sKey Like "free#:") Then sRows(i) = sKey & vbTab & If(sKey Like "b*", (i Mod 3 = 0).ToString, i.ToString)
        Next
        File.WriteAllLines(sFile, sRows)
        frm.CBC_Load(sFile)
        Dim sBack() As String = File.ReadAllLines(Save("b.cbc"))
        ' Loading recalculates the belt's area and masses, the required speeds and three values
        ' of each longitudinal profile.
        For i As Integer = 1 To sRows.Length - 1
            If sRows(i) Like "dCBC_Belt_[Am][!y]*" Or sRows(i) Like "dCBC_Belt_m:*" Or sRows(i) Like "*_erf:*" Or sRows(i) Like "sCBC_Belt_LP_#-2[13]:*" Or sRows(i) Like "sCBC_Belt_LP_#-40:*" Then sBack(i) = sRows(i)
        Next
        Assert.Equal(sRows, sBack)
    End Sub

End Class
