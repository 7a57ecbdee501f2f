''' <summary>
''' Shared state of the program that is not project data: folders, settings, licence and order
''' fields, and the small helpers of the main window and the calculation dialogs.
''' </summary>
Module Module1

    'Ordner: Profilkopie von StartupPath\ini (order.ini, TelraTo4\cbc.ini, TelraTo4\cbcreg.ini) und Datenbanken (.rdb)
    Public sAppDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\cbc"
    Public sUserDataFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\cbc\data"

    'Einstellungen (cbc.ini)
    Public sLanguage As String                  'de / en
    Public bSetAutoUpdateCheck As Boolean       'update check at start
    Public lRuns As Long                        'count of program starts
    Public sTStamp As String                    'date of the first start (trial)
    Public iMainWindow_width, iMainWindow_height As Integer
    Public bMainWindow_maximized As Boolean

    'Hauptfenster
    Public bStart As Boolean                    'True until Load of the main window ends
    Public bMouseLeft_BorderDown As Boolean     'resize drag at the window border

    'Lizenz und Testzeitraum
    Public bShareware, bExpired, bLic_STE_Expired, bLicWriteError, bLic_STE_CheckError, bRegSuccess As Boolean
    Public sLicNr, sLicenseKey, sLicenseDate, sLicenseDate2, sKdName, sFName As String
    Public sKdNr As String = ""
    Public iDateDiff As Integer                 'trial days left
    Public mDateDiff, lDateDiff As Long
    Public sDay, sMonth, sYear As String

    'Registrierung (frm_cbc_register)
    Public sProductID, sKdName7, sProdKey, sErfKey, sXKey As String
    Public iLKey, iPass, iRegErrNr As Integer
    Public sKey(2) As String
    Public sTXT_Key, sTXT_KdName, sTXT_KdNr As String

    'Bestellung (order.ini, frm_cbc_orderform)
    Public sOA_Company, sOA_Anrede, sOA_Vorname, sOA_Name, sOA_Street, sOA_ZIP, sOA_City, sOA_Country As String
    Public sOA_Email, sOA_Register, sOA_KdNr, sOA_Remarks As String
    Public dOA_LicAnz, dOA_ULicAnz, dOA_GP As Decimal
    Public iOA_Payment As Integer
    Public bOA_InfoMail As Boolean
    Public sVC_Price As String = "49,90"        'EUR per licence
    Public sVC_UPrice As String = "24,90"       'EUR per upgrade

    'Update-Check
    Public sVC_Version, sVC_Content As String
    Public bUpdateCheck_manuell, bUpdateCheck_ShowMessage As Boolean

    ''' <summary>
    ''' Alphabets of the register form: sKey(1) holds every character the name and number boxes
    ''' accept, once each; sKey(2) the code characters. sTXT_* are the characters each box accepts.
    ''' </summary>
    Public Sub KeyField_Def()
        sKey(1) = " ABCDEFGHIJKLMNOPQRSTUVWXYZÄÖÜabcdefghijklmnopqrstuvwxyzäöüß0123456789.,-&/"
        sKey(2) = "79UBRT1KF4Y3HLSQG5CNOEJ2A6IXZVD80PWMYK2TFGIS7JECPMNA54BU6O83X9QH0DWZLV1RAH3NG12X"
        sTXT_KdName = sKey(1) & vbBack
        sTXT_KdNr = "0123456789" & vbBack
        sTXT_Key = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789" & vbBack
    End Sub

    ''' <summary>
    ''' Writes the registration to sAppDataFolder\TelraTo4\cbcreg.ini, tab separated, read back by
    ''' frm_cbc_info: name, customer number, key, date. The date (dd.MM.yyyy) is stored with every
    ''' character code raised by 17. bLicWriteError is set when the file cannot be written.
    ''' </summary>
    Public Sub sw_register()
        sLicenseDate = ""
        For Each c As Char In Now.ToString("dd.MM.yyyy")
            sLicenseDate &= ChrW(AscW(c) + 17)
        Next
        sDB_Field(0, 0) = "KdName" : sDB_Field(0, 1) = sKdName
        sDB_Field(1, 0) = "KdNr" : sDB_Field(1, 1) = sKdNr
        sDB_Field(2, 0) = "LicenseKey" : sDB_Field(2, 1) = sLicenseKey
        sDB_Field(3, 0) = "LicenseDate" : sDB_Field(3, 1) = sLicenseDate
        Try
            DB_Save(sAppDataFolder & "\TelraTo4\cbcreg.ini", vbTab, 3, 1)
        Catch ex As Exception
            bLicWriteError = True
        End Try
    End Sub

    ''' <summary>
    ''' The version is sent as the v parameter of the update check URL.
    ''' </summary>
    Public Sub Check_Version()
        sVC_Content = Uri.EscapeDataString(sVC_Version)
    End Sub

    'Handbuch und Bestellformular liegen neben dem Programm
    Public Sub BASIC_ShowHelpFile()
        Process.Start(Application.StartupPath & "\docs\cbc_handbook.html")
    End Sub

    Public Sub BASIC_ShowOrderForm()
        Process.Start(Application.StartupPath & "\docs\cbc_orderform.html")
    End Sub

    ''' <summary>
    ''' y at x on the line through (x1, y1) and (x2, y2); y1 when x1 = x2.
    ''' </summary>
    Public Function R_Interpolation_Linear(ByVal x1 As Decimal, ByVal x2 As Decimal, ByVal y1 As Decimal, ByVal y2 As Decimal, ByVal x As Decimal) As Decimal
        If x1 = x2 Then Return y1
        Return y1 + (y2 - y1) * (x - x1) / (x2 - x1)
    End Function

    ''' <summary>
    ''' C4 for a conveyor length in mm, interpolated in dCBC_Design_C4_Field rows 1 to
    ''' iCBC_Main_C4_Anz ((i, 0) length in m ascending, (i, 1) C4). Outside the table the end values apply.
    ''' </summary>
    Public Function Calc_C4(ByVal dLT As Decimal) As Decimal
        Dim dL As Decimal = dLT / 1000
        For i As Integer = 1 To iCBC_Main_C4_Anz - 1
            If dL < dCBC_Design_C4_Field(i + 1, 0) Then
                Return R_Interpolation_Linear(dCBC_Design_C4_Field(i, 0), dCBC_Design_C4_Field(i + 1, 0), dCBC_Design_C4_Field(i, 1), dCBC_Design_C4_Field(i + 1, 1), Math.Max(dL, CDec(dCBC_Design_C4_Field(i, 0))))
            End If
        Next
        Return CDec(dCBC_Design_C4_Field(iCBC_Main_C4_Anz, 1))
    End Function

    ''' <summary>
    ''' Speed in 1/min of a roller with diameter d (mm) at belt speed v (m/s); 0 for d &lt;= 0.
    ''' </summary>
    Public Function dRollerCalc_RPM(ByVal d As Decimal, ByVal v As Decimal) As Decimal
        If d <= 0 Then Return 0
        Return v * 60000 / (CDec(Math.PI) * d)
    End Function

    ''' <summary>
    ''' Reads a catalogue number with a comma or a dot as decimal separator, independent of the
    ''' current culture.
    ''' </summary>
    Public Function ToCatalogueDecimal(ByVal sValue As String) As Decimal
        Return Decimal.Parse(Replace(sValue, ",", "."), Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
