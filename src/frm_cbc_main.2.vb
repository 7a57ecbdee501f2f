' Runs the main form's startup, resizing, closing and F1 key. Load resets calculation flags and
' defaults, makes sure the per-user ini folder exists before reading and writing cbc.ini, builds
' the data pool and language, sizes and centres the window, loads constant tables, checks trial or
' license state and then opens the last project or the default one. bStart stays True during Load
' so the Resize handler ignores events until the layout values are in place. Closing offers to
' save while Button_SaveFile is enabled, then writes the settings and closes the project file.
Imports System.IO 'StreamReader etc.

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    Private Sub frm_cbc_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ASM_Load()
        ' ASM_Load must run first to fill iASM_Main; a value of 1 at index 1 enables applying the
        ' stored AutoScaleMode from index 0.
        If iASM_Main(1) = 1 Then Me.AutoScaleMode = iASM_Main(0)


        'Versteckte Elemente:
        WebBrowser1.Visible = False

        ' These defaults are set before cbc.ini and the project file are read, which may overwrite
        ' them; bStart True makes the Resize handler return at once, so interim sizes are not
        ' stored into iMainWindow_width and iMainWindow_height.
        bProjectChanged_Calc = True
        bCBC_Cargo_OK = False : bCBC_Design_OK = False : bCBC_Belt_OK = False : bCBC_Drive_OK = False : bCBC_Rollers_OK = False
        dCBC_Temp_min = 0 : dCBC_Temp_max = 30
        iCBC_Cargo_Unit_LW = 5 : iCBC_Cargo_Unit_LW_Stck = 2 : bCBC_GC_MultiLane = False : dCBC_GC_ny = 1
        iCBC_Cargo_Dec = 3 : iAlphaCalc_Mode = 1
        iMain_ViewMode = 0
        bStart = True : bRecent4 = False

        Me.Hide()
        Dim bMessageBox As Boolean = True 'True for debugging / online version

        ' Switching drive and folder to the program folder makes relative paths used by later
        ' loaders resolve there.
        ChDrive(Application.StartupPath) : ChDir(Application.StartupPath)

        'BaSic-Version feststellen
        sVC_Version = Application.ProductVersion
        ' bShareware takes the value of bMessageBox, so the trial branch below and the shareware
        ' limits follow that flag.
        bShareware = bMessageBox

        KeyField_Def()

        'ini-Ordner auf Profile prüfen und ggf. neu anlegen und befüllen
        If Not FolderExists(sAppDataFolder) Then
            ' Only when the profile folder is missing is the whole ini template copied into it.
            CopyFolder(Application.StartupPath & "\ini", sAppDataFolder, False, False)
        End If

        ' Checked separately so the TelraTo4 subfolder is created even when the profile folder
        ' already existed. Ini_Load below needs cbc.ini inside it.
        If Not FolderExists(sAppDataFolder & "\TelraTo4") Then
            CopyFolder(Application.StartupPath & "\ini\TelraTo4", sAppDataFolder & "\TelraTo4", True, True)
        End If

        'BaSic-Einstellungen laden
        Ini_Load(sAppDataFolder & "\TelraTo4\cbc.ini")

        'läuft das Programm schon einmal?
        lRuns = lRuns + 1
        ' lRuns is kept in cbc.ini; on the first start today's date becomes sTStamp, which the
        ' trial check counts from, and Ini_Save right after stores both values.
        If lRuns = 1 Then sTStamp = Now.ToShortDateString.ToString

        Ini_Save(sAppDataFolder & "\TelraTo4\cbc.ini")

        'Data Pool erstellen:
        CreateDataPool()

        'Sprache einstellen
        Language_Set()

        'Combo_Recent4 füllen:
        Fill_Combo_Recent4()

        bStart = False

        Me.MaximumSize = New System.Drawing.Size(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width, System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 2)
        Me.MinimumSize = New System.Drawing.Size(iForm_Width_Min, iForm_Height_Min)

        If bMainWindow_maximized Then
            Me.WindowState = FormWindowState.Maximized
            Me.Size = Me.MaximumSize
            Label_W_Max.Image = My.Resources.wwin_16
        Else
            Me.WindowState = FormWindowState.Normal
            Me.Size = New System.Drawing.Size(iMainWindow_width, iMainWindow_height)
            Label_W_Max.Image = My.Resources.wmax_16
            Try
                ' Centres the window in the working area, e.g. area width 1920 and form width 1200
                ' give (1920 - 1200) / 2 = 360; Int drops the half pixel of odd differences, and
                ' any failure puts the window at the top-left corner.
                Me.Location = New System.Drawing.Point(CInt(Int((System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)), _
                                            CInt(Int((System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)))
            Catch ex As Exception
                Me.Location = New System.Drawing.Point(0, 0)
            End Try
        End If

        Form_Init()

        'Konstanten laden:
        Coefficient_C4_Load()
        Motors_Load()
        Beltwidth_Load()

        'update-Check BaSic:
        If bMessageBox Then Check_Version()

        If Not bShareware Then
            If Val(sLicNr) = 71 Then
                ' Counts days from today to sLicenseDate2; zero or more means that date has not
                ' yet passed, so the license stays active.
                lDateDiff = DateDiff("d", Now.ToLongDateString, sLicenseDate2)
                If lDateDiff >= 0 Then
                    bLic_STE_Expired = False : Button_Help_Activate.Enabled = False : Label_SW.Visible = False
                Else
                    BASIC_Deactivating()
                    bLic_STE_Expired = True
                    Label_SW.Text = sLX_General(19) & sLicenseDate2
                End If
            Else
                XHideActivate()
            End If
        Else
            ' Remaining trial days are 30 minus the days since sTStamp: a stamp 10 days old gives
            ' 20 and nothing happens, 30 days old gives 0 and deactivates, and a stamp 3 days in
            ' the future gives 33 and also deactivates.
            mDateDiff = DateDiff("d", sTStamp, Now.ToLongDateString)
            iDateDiff = 30 - mDateDiff
            Select Case iDateDiff
                Case Is < 1
                    BASIC_Deactivating()
                Case Is > 30
                    BASIC_Deactivating()
            End Select
        End If

        If bShareware Then Language_Set()

        ComboBox_Recent4.MaxDropDownItems = iRecentMax

        sCBC_FileNameFull = ""
        bProjectChanged_Save = False
        ' Len > 6 rejects an empty or too short recent entry; the save button is disabled because
        ' a freshly loaded file has no changes. The default file is loaded with sCBC_FileNameFull
        ' left empty.
        If bLoadLast And Len(sRecent4(0)) > 6 Then
            sCBC_FileNameFull = sRecent4(0)
            CBC_Load(sCBC_FileNameFull)
            Button_SaveFile.Enabled = False
        Else
            CBC_Load(Application.StartupPath & "\data\default.cbc")
        End If

        If Val(sLicNr) = 71 Then Me.Text = sLX_General(1) & " - " & sLX_General(16)

        iTB_Selected = 1
        TB_Manager()
        TB_Init()
        DecManager()

        If bShareware Then
            ' In shareware mode the belt, belt profile and bulk material counts are capped at 2.
            iC_Belts_AnzMax = 2 : iC_BeltProfiles_AnzMax = 2 : iC_BulkMat_AnzMax = 2
        End If

        'Intro-dialog - what's new in this release:
        frm_cbc_intro.ShowDialog()

        ' Widening by one pixel and back raises Resize now that bStart is False, so the full
        ' layout runs once with the final size.
        Me.Width = Me.Width + 1
        Me.Width = Me.Width - 1
        Show_ShortInfos()
        Me.Show()

        If bSetAutoUpdateCheck Then
            bUpdateCheck_manuell = False : bUpdateCheck_ShowMessage = True
            ' The hidden WebBrowser1 requests the version page, passing sVC_Content as the query
            ' value.
            WebBrowser1.Navigate("https://updates.example/version/cbc.php?v=" & sVC_Content)
        End If

    End Sub

    ''' <summary>
    ''' Applies the same size limits, window state and centring as Load, sets title and black
    ''' background, places Panel_Top at the border width, stacks Panel_Main one pixel below the
    ''' project toolbar panel, and puts DGV_Advice exactly over DGV_Results so both share one spot.
    ''' </summary>
    Private Sub Form_Init()

        'Größenvorgaben:
        Me.MaximumSize = New System.Drawing.Size(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width, System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 2)
        Me.MinimumSize = New System.Drawing.Size(iForm_Width_Min, iForm_Height_Min)

        If bMainWindow_maximized Then
            Me.WindowState = FormWindowState.Maximized
            Me.Size = Me.MaximumSize
            Label_W_Max.Image = My.Resources.wwin_16
        Else
            Me.WindowState = FormWindowState.Normal
            Me.Size = New System.Drawing.Size(iMainWindow_width, iMainWindow_height)
            Label_W_Max.Image = My.Resources.wmax_16
            Try
                Me.Location = New System.Drawing.Point(CInt(Int((System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)), _
                                            CInt(Int((System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)))
            Catch ex As Exception
                Me.Location = New System.Drawing.Point(0, 0)
            End Try
        End If

        Me.Text = sLX_General(1)
        Me.BackColor = Color.Black

        Panel_Top.Left = iFormBorderWidth : Panel_Top.Top = iFormBorderWidth

        Panel_TB_Top.Top = Panel_Top.Top + 30

        Panel_Main.Left = 3
        Panel_Main.Top = Panel_TB_Project.Top + Panel_TB_Project.Height + 1

        DGV_Advice.Top = DGV_Results.Top : DGV_Advice.Left = DGV_Results.Left

    End Sub

    Private Sub frm_cbc_main_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        If bStart Then Exit Sub

        If Me.WindowState = FormWindowState.Normal Then
            ' Only the Normal-state size is kept, so a maximized session does not overwrite the
            ' size restored next time.
            iMainWindow_width = Me.Size.Width
            iMainWindow_height = Me.Size.Height
        End If

        Panel_Top.Width = Me.ClientSize.Width - 2 * iFormBorderWidth
        Label_Top.Left = Int((Me.ClientSize.Width - Label_Top.Width) / 2)

        ' The three window buttons sit 46 pixels apart from the right edge, e.g. panel width 1000
        ' and border 2 give Min 864, Max 910 and End 956.
        Label_W_Min.Left = Panel_Top.Width - 138 + iFormBorderWidth
        Label_W_Max.Left = Panel_Top.Width - 92 + iFormBorderWidth
        Label_W_End.Left = Panel_Top.Width - 46 + iFormBorderWidth

        Panel_TB_Top.Width = Panel_Top.Width - Panel_TB_Top.Left

        Panel_TB_Project.Width = Panel_Top.Width
        Panel_TB_Extras.Width = Panel_Top.Width : Panel_TB_Settings.Width = Panel_Top.Width
        Panel_TB_Help.Width = Panel_Top.Width

        Label_SW.Left = RadioButton_Help.Right + 20

        Panel_Main.Width = Me.ClientSize.Width - 2 * iFormBorderWidth
        Panel_Main.Height = Me.ClientSize.Height - Panel_Main.Top - 30
        Panel_Results.Width = Panel_Main.Width - Panel_Results.Left - 6
        Panel_Results.Height = Panel_Main.Height - Panel_Results.Top - 6

        With DGV_Results
            .Width = Panel_Results.Width - 2 * 4 : .Height = Panel_Results.Height - .Top - 4
            If .ColumnCount > 0 Then
                ' Designation takes the width left after Result and Unit minus 3; the ColumnCount
                ' check skips this while the grid has no columns yet.
                .Columns("Designation").Width = .Width - .Columns("Result").Width - .Columns("Unit").Width - 3
            End If
        End With

        DGV_Advice.Width = DGV_Results.Width : DGV_Advice.Height = DGV_Results.Height
        If DGV_Advice.ColumnCount > 0 Then
            DGV_Advice.Columns("Advice").Width = DGV_Results.Width - 43
        End If

        Panel_SB.Top = Me.ClientSize.Height - 27
        Panel_SB.Width = Panel_Top.Width
        Label_SB_DateTime.Left = Panel_SB.Width - Label_SB_DateTime.Width

        ' Button_Focus is moved outside the visible area on every resize.
        Button_Focus.Top = -100 : Button_Focus.Left = -200

    End Sub

    ''' <summary>
    ''' A save prompt appears only while Button_SaveFile is enabled. The suggested name is the short
    ''' file name minus its last four characters, e.g. "line.cbc" gives "line", or else today's date
    ''' with dots replaced by underscores, prefixed by sPDescr(0) and "_" when that is not blank.
    ''' Settings are saved and the file is closed whatever the answer.
    ''' </summary>
    Private Sub frm_cbc_main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

		'TelraTo4 is closing:

        If Button_SaveFile.Enabled = False Then
        ElseIf Button_SaveFile.Enabled = True Then
            Dim localRes As Microsoft.VisualBasic.MsgBoxResult = MsgBox(sLX_MSG(120, 2) & vbNewLine & sLX_MSG(120, 3), MsgBoxStyle.Question + MsgBoxStyle.YesNo, sLX_MSG(120, 1))
            If localRes = Microsoft.VisualBasic.MsgBoxResult.Yes Then
                Dim sSaveFileName As String : sSaveFileName = ""
                If Len(sCBC_FileNameShort) > 4 Then
                    sSaveFileName = sCBC_FileNameShort.Substring(0, sCBC_FileNameShort.Length - 4) 'SName without extension!
                Else
                    Dim sDate As String = Today.Date : sDate = Replace(sDate, ".", "_")
                    If Trim(sPDescr(0)) <> "" Then
                        sDate = sPDescr(0) & "_" & sDate
                    End If
                    sSaveFileName = sDate
                End If
                CBC_SaveFileDialog(sSaveFileName)
            End If
        End If

        'Einstellungen speichern:
        Ini_Save(sAppDataFolder & "\TelraTo4\cbc.ini")
        CBC_CloseFile(sCBC_FileNameFull)

    End Sub

    Private Sub frm_cbc_main_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 opens the help file from anywhere the form receives the key.
            BASIC_ShowHelpFile()
        End If
    End Sub

End Class
