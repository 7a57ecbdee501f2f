''' <summary>The new members under the first commit's own callers: project file, settings, databases.</summary>
Public Class BuildTests

    ''' <summary>
    ''' A project file round trip: the values are set, written through the Save button's handler,
    ''' cleared, and read back with CBC_Load, so a field that Save writes but Load skips fails one
    ''' of the asserts.
    ''' </summary>
    <Fact>
    Public Sub Project_saved_by_CBC_Save_is_restored_by_CBC_Load()
        Dim sDir As String = NewProfile()
        Ini_Load(Application.StartupPath & "\ini\TelraTo4\cbc.ini")
        Dim frm As New frm_cbc_main
        sPDescr(0) = "Band 7" : iCBC_CargoTyp = 2 : bCBC_Cargo_Visited = True
        sCBC_FileNameFull = sDir & "/p1.cbc"
        Click(frm, "Button_SaveFile_Click")
        ' Clearing the three values before the load means the asserts can pass only if the values
        ' came from the file.
        sPDescr(0) = "" : iCBC_CargoTyp = 0 : bCBC_Cargo_Visited = False
        frm.CBC_Load(sDir & "/p1.cbc")
        Assert.Equal("Band 7", sPDescr(0))
        Assert.Equal(2, iCBC_CargoTyp)
        Assert.True(bCBC_Cargo_Visited)
    End Sub

    <Fact>
    Public Sub Settings_survive_Ini_Save_and_Ini_Load()
        Dim sFile As String = NewProfile() & "/cbc.ini"
        sLanguage = "en" : iRecentMax = 5 : sRecent4(0) = "/p/a.cbc" : lRuns = 7 : sTStamp = "01.12.2026" : bLoadLast = True
        Ini_Save(sFile)
        sLanguage = "" : iRecentMax = 0 : sRecent4(0) = "" : lRuns = 0 : sTStamp = "" : bLoadLast = False
        Ini_Load(sFile)
        Assert.Equal({"en", "/p/a.cbc", "01.12.2026"}, {sLanguage, sRecent4(0), sTStamp})
        Assert.Equal(5, iRecentMax) : Assert.Equal(7L, CLng(lRuns)) : Assert.True(bLoadLast)
        ' Only slot 0 of the recent list was set, so slot 1 must come back as an empty string.
        Assert.Equal("", sRecent4(1))
    End Sub

    <Fact>
    Public Sub Database_saved_and_reloaded_keeps_its_rows()
        Dim sFile As String = NewProfile() & "/c_bulkmat.rdb"
        iC_BulkMat_Anz = 2
        sC_BulkMat(1, 0) = "C_00001" : sC_BulkMat(1, 1) = "Sand" : sC_BulkMat(2, 0) = "C_00002" : sC_BulkMat(2, 1) = "Kies, gebrochen"
        CBulkMat_Save(sFile)
        ' Only the count and one cell are cleared, and those are the two the asserts check; the
        ' text with a comma inside must come back whole.
        iC_BulkMat_Anz = 0 : sC_BulkMat(2, 1) = ""
        CBulkMat_Load(sFile)
        Assert.Equal(2, iC_BulkMat_Anz)
        Assert.Equal("Kies, gebrochen", sC_BulkMat(2, 1))
    End Sub

End Class
