Imports System.IO 'StreamReader etc.

''' <summary>
''' File access of the program: project files, settings, language files, databases, lock files.
''' </summary>
Module mdl_cbc_io

    Public sDB_Field(19999, 99) As String       'rows and columns of a tab separated file (DB_Load / DB_Save), shape as in CBC_Save
    Public sLockFile_Data(3) As String          'holder of a lock file: user, machine, date, time
    Public bCBC_Write_Protected As Boolean      'project is locked by another user: no saving
    Public iASM_Main(1) As Integer              'main window: (0) AutoScaleMode, (1) = 1 to apply it
    Public iASM_Other(1) As Integer             'other forms: (0) AutoScaleMode, (1) = 1 to apply it
    Private dIni As New Dictionary(Of String, String)   'keys and values of the last settings file read

#Region "Files and folders"

    Public Function FileExists(ByVal sFile As String) As Boolean
        Return File.Exists(sFile)
    End Function

    Public Function FolderExists(ByVal sFolder As String) As Boolean
        Return Directory.Exists(sFolder)
    End Function

    ''' <summary>
    ''' Copies the files of sSource into sDest (created if missing); existing files are replaced
    ''' only with bOverwrite, subfolders are copied only with bSubFolders.
    ''' </summary>
    Public Sub CopyFolder(ByVal sSource As String, ByVal sDest As String, ByVal bOverwrite As Boolean, ByVal bSubFolders As Boolean)
        Directory.CreateDirectory(sDest)
        For Each sFile As String In Directory.GetFiles(sSource)
            Dim sTarget As String = sDest & "\" & Path.GetFileName(sFile)
            If bOverwrite Or Not File.Exists(sTarget) Then File.Copy(sFile, sTarget, True)
        Next
        If bSubFolders Then
            For Each sFolder As String In Directory.GetDirectories(sSource)
                CopyFolder(sFolder, sDest & "\" & Path.GetFileName(sFolder), bOverwrite, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads sFile into a fresh sDB_Field: line n is row n, split on sSep into columns 0..99.
    ''' Returns the number of lines.
    ''' </summary>
    Public Function DB_Load(ByVal sFile As String, ByVal sSep As String) As Integer
        Dim sLines() As String = File.ReadAllLines(sFile)
        ReDim sDB_Field(19999, 99)
        For iRow As Integer = 0 To sLines.Length - 1
            Dim sCol() As String = Split(sLines(iRow), sSep)
            For iCol As Integer = 0 To Math.Min(sCol.Length, 100) - 1
                sDB_Field(iRow, iCol) = sCol(iCol)
            Next
        Next
        Return sLines.Length
    End Function

    ''' <summary>
    ''' Writes rows 0..iRowMax of sDB_Field, columns 0..iColMax joined by sSep, one line each
    ''' (Nothing as ""). CR, LF and tab in a value become blanks, so no row can shift the next.
    ''' </summary>
    Public Sub DB_Save(ByVal sFile As String, ByVal sSep As String, ByVal iRowMax As Integer, ByVal iColMax As Integer)
        Dim sLines(iRowMax) As String
        For iRow As Integer = 0 To iRowMax
            Dim sCol(iColMax) As String
            For iCol As Integer = 0 To iColMax
                sCol(iCol) = (sDB_Field(iRow, iCol) & "").Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
            Next
            sLines(iRow) = Join(sCol, sSep)
        Next
        File.WriteAllLines(sFile, sLines)
    End Sub

#End Region

#Region "Settings and order data"

    ' cbc.ini and order.ini hold one "key<Tab>value" line per setting; the key is the variable name.
    Private Sub Ini_Read(ByVal sFile As String)
        dIni.Clear()
        For iRow As Integer = 0 To DB_Load(sFile, vbTab) - 1
            dIni(sDB_Field(iRow, 0)) = sDB_Field(iRow, 1) & ""
        Next
    End Sub

    Private Function sIni(ByVal sKey As String) As String
        Dim sValue As String = ""
        If dIni.TryGetValue(sKey, sValue) Then Return sValue
        Return ""
    End Function

    ''' <summary>Writes the pairs key, value, key, value ... as "key<Tab>value" lines.</summary>
    Private Sub Ini_Write(ByVal sFile As String, ByVal ParamArray oPairs() As Object)
        For i As Integer = 0 To oPairs.Length \ 2 - 1
            sDB_Field(i, 0) = oPairs(2 * i) : sDB_Field(i, 1) = CStr(oPairs(2 * i + 1))
        Next
        DB_Save(sFile, vbTab, oPairs.Length \ 2 - 1, 1)
    End Sub

    Public Sub Ini_Load(ByVal sFile As String)
        Ini_Read(sFile)
        sLanguage = sIni("sLanguage")
        bSetAutoUpdateCheck = sIni("bSetAutoUpdateCheck") = "True"
        bLoadLast = sIni("bLoadLast") = "True"
        bPD_OpenFirst = sIni("bPD_OpenFirst") = "True"
        bProject_CopyProjectDescription = sIni("bProject_CopyProjectDescription") = "True"
        ' Recent4_SortAndShow also writes sRecent4(iRecentMax), so at most 49 are shown.
        iRecentMax = Math.Max(1, Math.Min(49, CInt(Val(sIni("iRecentMax")))))
        Dim sRecent() As String = Split(sIni("sRecent4"), "|")
        For i As Integer = 0 To 49
            sRecent4(i) = If(i < sRecent.Length, sRecent(i), "")
        Next
        bMainWindow_maximized = sIni("bMainWindow_maximized") = "True"
        iMainWindow_width = Val(sIni("iMainWindow_width"))
        iMainWindow_height = Val(sIni("iMainWindow_height"))
        lRuns = Val(sIni("lRuns"))
        sTStamp = sIni("sTStamp")
        iDec = Val(sIni("iDec"))
        ' One 0/1 flag per profile column 0..45 of the belt form's profile tables.
        sBeltProf_TP_DGV = sIni("sBeltProf_TP_DGV").PadRight(46, "1"c)
        sBeltProf_LP_DGV = sIni("sBeltProf_LP_DGV").PadRight(46, "1"c)
    End Sub

    Public Sub Ini_Save(ByVal sFile As String)
        Ini_Write(sFile, "sLanguage", sLanguage, "bSetAutoUpdateCheck", bSetAutoUpdateCheck, "bLoadLast", bLoadLast,
                  "bPD_OpenFirst", bPD_OpenFirst, "bProject_CopyProjectDescription", bProject_CopyProjectDescription,
                  "iRecentMax", iRecentMax, "sRecent4", Join(sRecent4, "|"), "bMainWindow_maximized", bMainWindow_maximized,
                  "iMainWindow_width", iMainWindow_width, "iMainWindow_height", iMainWindow_height,
                  "lRuns", lRuns, "sTStamp", sTStamp, "iDec", iDec,
                  "sBeltProf_TP_DGV", sBeltProf_TP_DGV, "sBeltProf_LP_DGV", sBeltProf_LP_DGV)
    End Sub

    Public Sub Order_Load()
        Ini_Read(sAppDataFolder & "\order.ini")
        sOA_Company = sIni("sOA_Company") : sOA_Anrede = sIni("sOA_Anrede")
        sOA_Vorname = sIni("sOA_Vorname") : sOA_Name = sIni("sOA_Name")
        sOA_Street = sIni("sOA_Street") : sOA_ZIP = sIni("sOA_ZIP")
        sOA_City = sIni("sOA_City") : sOA_Country = sIni("sOA_Country")
        sOA_Email = sIni("sOA_Email") : sOA_Register = sIni("sOA_Register")
        sOA_KdNr = sIni("sOA_KdNr") : sOA_Remarks = sIni("sOA_Remarks")
        iOA_Payment = Val(sIni("iOA_Payment"))
        bOA_InfoMail = sIni("bOA_InfoMail") = "True"
    End Sub

    Public Sub Order_Save()
        Ini_Write(sAppDataFolder & "\order.ini", "sOA_Company", sOA_Company, "sOA_Anrede", sOA_Anrede,
                  "sOA_Vorname", sOA_Vorname, "sOA_Name", sOA_Name, "sOA_Street", sOA_Street, "sOA_ZIP", sOA_ZIP,
                  "sOA_City", sOA_City, "sOA_Country", sOA_Country, "sOA_Email", sOA_Email,
                  "sOA_Register", sOA_Register, "sOA_KdNr", sOA_KdNr, "sOA_Remarks", sOA_Remarks,
                  "iOA_Payment", iOA_Payment, "bOA_InfoMail", bOA_InfoMail)
    End Sub

#End Region

#Region "Databases"

    ' Belts, belt profiles and bulk materials: one tab separated line per row, line r is row r
    ' (ID "S_"/"C_" and r in 5 digits), numbers with decimal comma.
    Private Function Table_Load(ByVal sFile As String, ByVal sTable(,) As String) As Integer
        Dim iAnz As Integer = DB_Load(sFile, vbTab)
        For iRow As Integer = 1 To iAnz
            For iCol As Integer = 0 To sTable.GetUpperBound(1)
                sTable(iRow, iCol) = sDB_Field(iRow - 1, iCol)
            Next
        Next
        Return iAnz
    End Function

    Private Sub Table_Save(ByVal sFile As String, ByVal sTable(,) As String, ByVal iAnz As Integer)
        For iRow As Integer = 1 To iAnz
            For iCol As Integer = 0 To sTable.GetUpperBound(1)
                sDB_Field(iRow - 1, iCol) = sTable(iRow, iCol)
            Next
        Next
        DB_Save(sFile, vbTab, iAnz - 1, sTable.GetUpperBound(1))
    End Sub

    Public Sub SBelts_Load(ByVal sFile As String)
        iS_Belts_Anz = Table_Load(sFile, sS_Belts)
    End Sub
    Public Sub SBelts_Save(ByVal sFile As String)
        Table_Save(sFile, sS_Belts, iS_Belts_Anz)
    End Sub
    Public Sub CBelts_Load(ByVal sFile As String)
        iC_Belts_Anz = Table_Load(sFile, sC_Belts)
    End Sub
    Public Sub CBelts_Save(ByVal sFile As String)
        Table_Save(sFile, sC_Belts, iC_Belts_Anz)
    End Sub
    Public Sub SBeltProfiles_Load(ByVal sFile As String)
        iS_BeltProfiles_Anz = Table_Load(sFile, sS_BeltProfiles)
    End Sub
    Public Sub SBeltProfiles_Save(ByVal sFile As String)
        Table_Save(sFile, sS_BeltProfiles, iS_BeltProfiles_Anz)
    End Sub
    Public Sub CBeltProfiles_Load(ByVal sFile As String)
        iC_BeltProfiles_Anz = Table_Load(sFile, sC_BeltProfiles)
    End Sub
    Public Sub CBeltProfiles_Save(ByVal sFile As String)
        Table_Save(sFile, sC_BeltProfiles, iC_BeltProfiles_Anz)
    End Sub
    Public Sub SBulkMat_Load(ByVal sFile As String)
        iS_BulkMat_Anz = Table_Load(sFile, sS_BulkMat)
    End Sub
    Public Sub SBulkMat_Save(ByVal sFile As String)
        Table_Save(sFile, sS_BulkMat, iS_BulkMat_Anz)
    End Sub
    Public Sub CBulkMat_Load(ByVal sFile As String)
        iC_BulkMat_Anz = Table_Load(sFile, sC_BulkMat)
    End Sub
    Public Sub CBulkMat_Save(ByVal sFile As String)
        Table_Save(sFile, sC_BulkMat, iC_BulkMat_Anz)
    End Sub

#End Region

#Region "Lock files"

    ' The project "x.cbc" is locked by "x.cbc.lock": user, machine, date and time of the holder, one per line.
    Public Sub LockFile_Create(ByVal sFile As String)
        File.WriteAllLines(sFile & ".lock", {Environment.UserName, Environment.MachineName, Now.ToShortDateString, Now.ToLongTimeString})
    End Sub

    ''' <summary>
    ''' True when another user or machine holds the lock of sFile; its data is then in sLockFile_Data.
    ''' </summary>
    Public Function LockFile_Read(ByVal sFile As String) As Boolean
        If Not File.Exists(sFile & ".lock") Then Return False
        Dim sData() As String = File.ReadAllLines(sFile & ".lock")
        For i As Integer = 0 To 3
            sLockFile_Data(i) = If(i < sData.Length, sData(i), "")
        Next
        Return sLockFile_Data(0) <> Environment.UserName Or sLockFile_Data(1) <> Environment.MachineName
    End Function

    ''' <summary>
    ''' Removes our own lock of the project sFile; nothing for no file, the default project or a
    ''' write protected project. Never throws, as it runs while closing.
    ''' </summary>
    Public Sub CBC_CloseFile(ByVal sFile As String)
        If sFile = "" Or bCBC_Write_Protected Or sFile = Application.StartupPath & "\data\default.cbc" Then Return
        Try
            If Not LockFile_Read(sFile) Then File.Delete(sFile & ".lock")
        Catch
        End Try
    End Sub

#End Region

#Region "Konstanten"

    ''' <summary>
    ''' Coefficient C4 of the secondary resistances over the conveyor length (DIN 22101):
    ''' (i,0) length in m, (i,1) C4, (i,2) length in mm; i = 1..iCBC_Main_C4_Anz, length ascending.
    ''' </summary>
    Public Sub Coefficient_C4_Load()
        Dim dL() As Decimal = {3, 4, 5, 6, 8, 10, 13, 16, 20, 25, 32, 40, 50, 63, 80, 100, 150, 200, 300, 400, 500, 600, 700, 800, 900, 1000, 1500, 2000, 2500, 5000}
        Dim dC() As Decimal = {9, 7.6, 6.6, 5.9, 5.1, 4.5, 4, 3.6, 3.2, 2.9, 2.6, 2.4, 2.2, 2, 1.92, 1.78, 1.58, 1.45, 1.31, 1.25, 1.2, 1.17, 1.14, 1.12, 1.1, 1.09, 1.06, 1.05, 1.04, 1.03}
        iCBC_Main_C4_Anz = dL.Length
        For i As Integer = 1 To iCBC_Main_C4_Anz
            dCBC_Design_C4_Field(i, 0) = dL(i - 1)
            dCBC_Design_C4_Field(i, 1) = dC(i - 1)
            dCBC_Design_C4_Field(i, 2) = dL(i - 1) * 1000
        Next
    End Sub

    ''' <summary>IEC standard motor ratings in kW, ascending, from index 1.</summary>
    Public Sub Motors_Load()
        Dim dP() As Decimal = {0.06, 0.09, 0.12, 0.18, 0.25, 0.37, 0.55, 0.75, 1.1, 1.5, 2.2, 3, 4, 5.5, 7.5, 11, 15, 18.5, 22, 30, 37, 45, 55, 75, 90, 110, 132, 160, 200, 250, 315, 355, 400, 450, 500}
        iCBC_Main_Motors_Anz = dP.Length
        Array.Copy(dP, 0, dCBC_Main_Motors_Field, 1, dP.Length)
    End Sub

    ''' <summary>Standard belt widths in mm (ISO 251), ascending, from index 1.</summary>
    Public Sub Beltwidth_Load()
        Dim dB() As Decimal = {300, 400, 500, 650, 800, 1000, 1200, 1400, 1600, 1800, 2000, 2200, 2400, 2600, 2800, 3000, 3200}
        iCargoCalc_Beltwidth_Anz = dB.Length
        Array.Copy(dB, 0, dCargoCalc_Beltwidth_Field, 1, dB.Length)
    End Sub

    ''' <summary>
    ''' The forms are designed at 96 dpi with AutoScaleMode Font; on a screen with another dpi they
    ''' are to scale by dpi. Runs first, before any form is shown.
    ''' </summary>
    Public Sub ASM_Load()
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            iASM_Main(1) = If(g.DpiX = 96, 0, 1)
        End Using
        iASM_Main(0) = AutoScaleMode.Dpi
        iASM_Other(0) = iASM_Main(0) : iASM_Other(1) = iASM_Main(1)
    End Sub

#End Region

#Region "Language"
    ''' <summary>
    ''' Fills the sLX_* arrays of mdl_cbc_dim from StartupPath\lang\cbc_en.lng ("en") or cbc_de.lng
    ''' (any other language). One text per line: "sLX_Name(i)=Text" or "sLX_MSG(i,j)=Text"; the
    ''' text runs to the end of the line. Blank lines and lines starting with ' are skipped.
    ''' </summary>
    Public Sub LanguageFile_Load()
        Dim sLine, sName, sIdx() As String
        Dim i, k As Integer

        iBelt_Colors_Count = 0 : iBeltprofil_Types_Count = 0 : iScraper_Usage_Count = 0 : iRollers_Usage_Count = 0
        For Each sLine In File.ReadAllLines(Application.StartupPath & "\lang\cbc_" & If(sLanguage = "en", "en", "de") & ".lng")
            k = sLine.IndexOf("=")
            If k < 0 Or sLine.StartsWith("'") Then Continue For
            i = sLine.IndexOf("(")
            sName = sLine.Substring(0, i)
            sIdx = sLine.Substring(i + 1, sLine.IndexOf(")") - i - 1).Split(","c)
            ' The arrays are found by name, so sLX_MSG(i,j) and sLX_General(i) share one path.
            CType(GetType(mdl_cbc_dim).GetField(sName).GetValue(Nothing), Array).SetValue(sLine.Substring(k + 1), Array.ConvertAll(sIdx, Function(s) CInt(s)))
            ' The combos list entries 1 to Count (colours 0 to Count), so Count is the highest index.
            i = CInt(sIdx(0))
            Select Case sName
                Case "sLX_Belt_Colors" : iBelt_Colors_Count = Math.Max(iBelt_Colors_Count, i)
                Case "sLX_Beltprofil_Types" : iBeltprofil_Types_Count = Math.Max(iBeltprofil_Types_Count, i)
                Case "sLX_Scraper_Types" : iScraper_Usage_Count = Math.Max(iScraper_Usage_Count, i)
                Case "sLX_Roller_Types" : iRollers_Usage_Count = Math.Max(iRollers_Usage_Count, i)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Fills sLX_Advice(n, 1..3) from StartupPath\lang\advice_en.lng or advice_de.lng. One advice a
    ''' line: "n|icon|link|text" (icon "i" or "a", link 0..5 = step the advice opens, "#" in the text
    ''' a line break). Blank lines and lines starting with ' are skipped.
    ''' </summary>
    Public Sub Advices_Load()
        Dim sPart() As String
        For Each sLine As String In File.ReadAllLines(Application.StartupPath & "\lang\advice_" & If(sLanguage = "en", "en", "de") & ".lng")
            sPart = sLine.Split(New Char() {"|"c}, 4)
            If sPart.Length < 4 Or sLine.StartsWith("'") Then Continue For
            For k As Integer = 1 To 3
                sLX_Advice(CInt(sPart(0)), k) = sPart(k)
            Next
        Next
    End Sub
    'LANGUAGE-REGION-END
#End Region

End Module
