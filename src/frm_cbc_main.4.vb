' Runs part of the main form's interface: the decimal-places stepper, the four toolbar tabs picked
' by radio buttons, feature switching by the bExpired state, first-run seeding of the user data
' files, toolbar layout, the results/advice view toggle, opening and saving project files, and the
' recent-files combo box. Each tab radio button stores its number in iTB_Selected and calls
' TB_Manager, which shows that tab's panel and then calls View_Manager, so every tab switch also
' reapplies the view mode. BASIC_Activating and BASIC_Deactivating set bExpired, which
' CBC_SaveFileDialog and CBC_FastSave check before doing anything. Opening a file, saving under a
' new name and picking a recent file each call CBC_CloseFile on the current sCBC_FileNameFull
' before replacing it.
Option Explicit On
Option Compare Binary
Option Strict On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO
Imports System.Windows.Forms.ProgressBar

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    Private Sub btn_Dec_Minus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Dec_Minus.Click

        Button_Focus.Focus()

        ' There is no lower-bound check here; this relies on DecManager disabling the minus button
        ' once iDec reaches 0.
        iDec -= 1
        DecManager()

    End Sub

    Private Sub DecManager()

        ' Keeps the stepper buttons consistent with iDec: 0 disables minus, 1 to 5 enable both,
        ' and any other value disables plus. Stepping by one therefore stops at 0 and at 6; e.g.
        ' iDec 5 then minus gives 4, and both buttons stay enabled.
        Select Case iDec
            Case 0
                btn_Dec_Minus.Enabled = False
                btn_Dec_Plus.Enabled = True
            Case 1, 2, 3, 4, 5
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = True
            Case Else
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = False
        End Select

        lbl_Dec.Text = iDec.ToString
        Fill_DGV_Results()

    End Sub

    Private Sub RadioButton_Project_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Project.CheckedChanged
        ' CheckedChanged fires both for the radio button losing its check and for the one gaining
        ' it, so this guard makes TB_Manager run once per switch, for the newly checked tab only.
        If Not RadioButton_Project.Checked = True Then Return

        iTB_Selected = 1
        TB_Manager()
    End Sub

    Private Sub RadioButton_Extras_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Extras.CheckedChanged
        If Not RadioButton_Extras.Checked = True Then Return

        iTB_Selected = 2
        TB_Manager()
    End Sub

    Private Sub RadioButton_Settings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Settings.CheckedChanged
        If Not RadioButton_Settings.Checked = True Then Return

        iTB_Selected = 3
        TB_Manager()
    End Sub

    Private Sub RadioButton_Help_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Help.CheckedChanged
        If Not RadioButton_Help.Checked = True Then Return

        iTB_Selected = 4
        TB_Manager()
    End Sub

#Region "TR-CBC-200-063"
    'Updates Sw and control TBP for activation stat
    Private Sub XHideActivate()

        ' Disables the activate button and hides Label_SW, then re-enables all features through
        ' BASIC_Activating.
        Button_Help_Activate.Enabled = False
        Label_SW.Visible = False

        BASIC_Activating()
    End Sub

    Private Sub BASIC_Deactivating()
        ' Setting bExpired makes CBC_SaveFileDialog and CBC_FastSave return at once; the button
        ' changes below only block the same features from the interface.
        bExpired = True

        'disables project file hooks
        Button_NewProject.Enabled = False
        Button_SaveFileAs.Enabled = False
        Button_ProjectDescription.Enabled = False
        Button_CopyProject.Enabled = False

        'deactivates edit belts and bulk materials screens
        RadioButton_Extras.BackColor = Color.FromArgb(255, 1, 62) 'red
        RadioButton_Extras.Enabled = False

        'deactivates overall check
        Button_Cargo.Enabled = False
        Button_Design.Enabled = False
        Button_Belt.Enabled = False
        Button_Drive.Enabled = False
        Button_Rollers.Enabled = False
    End Sub

    Private Sub BASIC_Activating()
        bExpired = False
        ' Builds two-digit date parts from the current date; e.g. month 3 becomes "03", while day
        ' 12 stays "12". The year is kept as is.
        sYear = Now.Year.ToString
        sMonth = Now.Month.ToString
        If sMonth.Length = 1 Then sMonth = "0" & sMonth
        sDay = Now.Day.ToString
        If sDay.Length = 1 Then sDay = "0" & sDay

        'enables project file hooks
        Button_NewProject.Enabled = True
        Button_SaveFileAs.Enabled = True
        Button_ProjectDescription.Enabled = True
        Button_CopyProject.Enabled = True

        'resets the extras tab color
        RadioButton_Extras.BackColor = Color.FromArgb(29, 29, 29) 'gray 29
        RadioButton_Extras.Enabled = True

        'activates overall check
        Button_Cargo.Enabled = True
        Button_Design.Enabled = True
        Button_Belt.Enabled = True
        Button_Drive.Enabled = True
        Button_Rollers.Enabled = True

        ' Re-runs the tab layout so the selected toolbar panel and the view mode are applied again
        ' after the buttons change.
        TB_Manager()

    End Sub

#End Region

    Private Sub CreateDataPool()

        If Not Directory.Exists(sUserDataFolder) Then Directory.CreateDirectory(sUserDataFolder)

        'Belts
        If FileExists(sUserDataFolder & "\s_belts.rdb") Then
            bS_Belts_Missing = False
            SBelts_Load(sUserDataFolder & "\s_belts.rdb")
        Else
            bS_Belts_Missing = True
            SBelts_Load(Application.StartupPath & "\data\s_belts.rdx")
            SBelts_Save(sUserDataFolder & "\s_belts.rdb")
            bS_Belts_Missing = False
        End If
        If FileExists(sUserDataFolder & "\c_belts.rdb") Then
            bC_Belts_Missing = False
            CBelts_Load(sUserDataFolder & "\c_belts.rdb")
        Else
            bC_Belts_Missing = True
            CBelts_Load(Application.StartupPath & "\data\c_belts.rdx")
            CBelts_Save(sUserDataFolder & "\c_belts.rdb")
            bC_Belts_Missing = False
        End If

        ' The maximum is set to 9999 whichever file was loaded.
        iC_Belts_AnzMax = 9999

        'BeltProfiles
        If FileExists(sUserDataFolder & "\s_beltprofiles.rdb") Then
            bS_BeltProfiles_Missing = False
            SBeltProfiles_Load(sUserDataFolder & "\s_beltprofiles.rdb")   'global file data
        Else
            bS_BeltProfiles_Missing = True
            SBeltProfiles_Load(Application.StartupPath & "\data\s_beltprofiles.rdx")
            SBeltProfiles_Save(sUserDataFolder & "\s_beltprofiles.rdb")
            bS_BeltProfiles_Missing = False
        End If
        If FileExists(sUserDataFolder & "\c_beltprofiles.rdb") Then
            bC_BeltProfiles_Missing = False
            CBeltProfiles_Load(sUserDataFolder & "\c_beltprofiles.rdb")   'project file data
        Else
            bC_BeltProfiles_Missing = True
            CBeltProfiles_Load(Application.StartupPath & "\data\c_beltprofiles.rdx")
            CBeltProfiles_Save(sUserDataFolder & "\c_beltprofiles.rdb")
            bC_BeltProfiles_Missing = False
        End If

        iC_BeltProfiles_AnzMax = 9999

        'BulkMat
        If FileExists(sUserDataFolder & "\s_bulkmat.rdb") Then
            bS_BulkMat_Missing = False
            SBulkMat_Load(sUserDataFolder & "\s_bulkmat.rdb")
        Else
            bS_BulkMat_Missing = True
            SBulkMat_Load(Application.StartupPath & "\data\s_bulkmat.rdx")
            SBulkMat_Save(sUserDataFolder & "\s_bulkmat.rdb")
            bS_BulkMat_Missing = False
        End If
        If FileExists(sUserDataFolder & "\c_bulkmat.rdb") Then
            bC_BulkMat_Missing = False
            CBulkMat_Load(sUserDataFolder & "\c_bulkmat.rdb")
        Else
            bC_BulkMat_Missing = True
            CBulkMat_Load(Application.StartupPath & "\data\c_bulkmat.rdx")
            CBulkMat_Save(sUserDataFolder & "\c_bulkmat.rdb")
            bC_BulkMat_Missing = False
        End If

        iC_BulkMat_AnzMax = 9999

    End Sub

    ''' <summary>
    ''' Lays out each toolbar panel's groups from left to right: a group panel starts 3 pixels after
    ''' the previous group's right edge and is 6 pixels wider than the right edge of its last
    ''' button, and its caption label runs from 2 pixels left of the first button to 2 pixels past
    ''' the last. E.g. if Button_PrintProject.Right is 200, Sub1 is 206 wide and Sub2 starts at 209.
    ''' </summary>
    Private Sub TB_Init()

        'Project
        Panel_TB_Project.BackColor = Color.DimGray

        Panel_TB_Project_Sub1.Left = 0
        Panel_TB_Project_Sub1.Width = Button_PrintProject.Right + 6
        Label_TB_Project_Sub1.Left = Button_NewProject.Left - 2
        Label_TB_Project_Sub1.Width = Button_PrintProject.Right - Label_TB_Project_Sub1.Left + 2

        Panel_TB_Project_Sub2.Left = Panel_TB_Project_Sub1.Right + 3
        ' The project's second group gets a fixed width of 400 with a 396-wide caption instead of
        ' being sized from its buttons.
        Panel_TB_Project_Sub2.Width = 400
        Label_TB_Project_Sub2.Left = Button_Results_Table.Left - 2
        Label_TB_Project_Sub2.Width = 396
        Label_TB_Project_Sub2_Separator.Left = 0

        Panel_TB_Project_SubEnd.Left = Panel_TB_Project_Sub2.Right + 3
        Label_TB_Project_SubEnd_Separator.Left = 0

        'Extras
        Panel_TB_Extras.BackColor = Color.DimGray

        Panel_TB_Extras_Sub1.Left = 0
        Panel_TB_Extras_Sub1.Width = Button_Extras_Editor_BulkMat.Right + 6
        Label_TB_Extras_Sub1.Left = Button_Extras_Editor_Belts.Left - 2
        Label_TB_Extras_Sub1.Width = Button_Extras_Editor_BulkMat.Right - Label_TB_Extras_Sub1.Left + 2

        Panel_TB_Extras_Sub2.Left = Panel_TB_Extras_Sub1.Right + 3
        Panel_TB_Extras_Sub2.Width = Button_Extras_AlphaCalc.Right + 6
        Label_TB_Extras_Sub2.Left = Button_Extras_AlphaCalc.Left - 2
        Label_TB_Extras_Sub2.Width = Button_Extras_AlphaCalc.Right - Label_TB_Extras_Sub2.Left + 2
        Label_TB_Extras_Sub2_Separator.Left = 0

        Panel_TB_Extras_SubEnd.Left = Panel_TB_Extras_Sub2.Right + 3
        Label_TB_Extras_SubEnd_Separator.Left = 0

        'Settings
        Panel_TB_Settings.BackColor = Color.DimGray

        Panel_TB_Settings_Sub1.Left = 0
        Panel_TB_Settings_Sub1.Width = Button_Settings_General.Right + 6
        Label_TB_Settings_Sub1.Left = Button_Settings_General.Left - 2
        Label_TB_Settings_Sub1.Width = Button_Settings_General.Right - Label_TB_Settings_Sub1.Left + 2

        Panel_TB_Settings_SubEnd.Left = Panel_TB_Settings_Sub1.Right + 3
        Label_TB_Settings_SubEnd_Separator.Left = 0

        'Help
        Panel_TB_Help.BackColor = Color.DimGray

        Panel_TB_Help_Sub1.Left = 0
        Panel_TB_Help_Sub1.Width = Button_Help_Handbook.Right + 6
        Label_TB_Help_Sub1.Left = Button_Help_Handbook.Left - 2
        Label_TB_Help_Sub1.Width = Button_Help_Handbook.Right - Label_TB_Help_Sub1.Left + 2

        Panel_TB_Help_Sub2.Left = Panel_TB_Help_Sub1.Right + 3
        Panel_TB_Help_Sub2.Width = Button_Help_Activate.Right + 6
        Label_TB_Help_Sub2.Left = Button_Help_EULA.Left - 2
        Label_TB_Help_Sub2.Width = Button_Help_Activate.Right - Label_TB_Help_Sub2.Left + 2
        Label_TB_Help_Sub2_Separator.Left = 0

        Panel_TB_Help_Sub3.Left = Panel_TB_Help_Sub2.Right + 3
        Panel_TB_Help_Sub3.Width = Button_Help_Mail_lormelin.Right + 6
        Label_TB_Help_Sub3.Left = Button_Help_UpdateCheck.Left - 2
        Label_TB_Help_Sub3.Width = Button_Help_Mail_lormelin.Right - Label_TB_Help_Sub3.Left + 2
        Label_TB_Help_Sub3_Separator.Left = 0

        Panel_TB_Help_Sub4.Left = Panel_TB_Help_Sub3.Right + 3
        Panel_TB_Help_Sub4.Width = Button_Help_About_CBC.Right + 6
        Label_TB_Help_Sub4.Left = Button_Help_Intro.Left - 2
        Label_TB_Help_Sub4.Width = Button_Help_About_CBC.Right - Label_TB_Help_Sub4.Left + 2
        Label_TB_Help_Sub4_Separator.Left = 0

        Panel_TB_Help_SubEnd.Left = Panel_TB_Help_Sub4.Right + 3
        Label_TB_Help_SubEnd_Separator.Left = 0

    End Sub

    Private Sub TB_Manager()
        ' All four toolbar panels share the same top edge, just below Panel_Top plus the border
        ' width.
        Panel_TB_Project.Top = Panel_Top.Height + iFormBorderWidth
        Panel_TB_Extras.Top = Panel_Top.Height + iFormBorderWidth
        Panel_TB_Settings.Top = Panel_Top.Height + iFormBorderWidth
        Panel_TB_Help.Top = Panel_Top.Height + iFormBorderWidth

        ' Every panel is first moved to x = 4000 and only the selected one is brought back to
        ' iFormBorderWidth; an iTB_Selected outside 1 to 4 leaves all four at 4000.
        Panel_TB_Project.Left = 4000
        Panel_TB_Extras.Left = 4000
        Panel_TB_Settings.Left = 4000
        Panel_TB_Help.Left = 4000

        Select Case iTB_Selected
            Case 1   'project
                Panel_TB_Project.Left = iFormBorderWidth
            Case 2   'extras
                Panel_TB_Extras.Left = iFormBorderWidth
            Case 3   'settings
                Panel_TB_Settings.Left = iFormBorderWidth
            Case 4   'help
                Panel_TB_Help.Left = iFormBorderWidth
        End Select

        View_Manager()

    End Sub

    Private Sub View_Manager()   'iMain_ViewMode   1 = Advice   else = Table

        ' Mode 1 shows the advice grid and gives the Advice button the light Gainsboro color while
        ' the table button gets gray 158; any other value does the reverse and shows the results
        ' grid.
        Select Case iMain_ViewMode
            Case 1 'advice 
                Button_Results_Table.BackColor = Color.FromArgb(158, 158, 158)
                Button_Advice.BackColor = Color.Gainsboro
                DGV_Results.Visible = False
                DGV_Advice.Visible = True
            Case Else 'table
                Button_Results_Table.BackColor = Color.Gainsboro
                Button_Advice.BackColor = Color.FromArgb(158, 158, 158)
                DGV_Results.Visible = True
                DGV_Advice.Visible = False
        End Select

    End Sub

    Private Sub CBC_OpenFileDialog()

        ' The Using block disposes the dialog once the selection has been handled.
        Using dlgOpen = New OpenFileDialog

            With dlgOpen
                ' Filter and title come from entries 10 and 11 of sLX_Main_Project; the save
                ' dialog uses 10 and 12.
                .Filter = sLX_Main_Project(10)
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                .Title = sLX_Main_Project(11)

                ' Only on OK is the current file closed, and only then is the new name set and
                ' loaded; cancelling leaves the open project untouched.
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    CBC_CloseFile(sCBC_FileNameFull)
                    sCBC_FileNameFull = .FileName
                    sCBC_FileNameShort = Path.GetFileName(sCBC_FileNameFull)

                    CBC_Load(sCBC_FileNameFull)
                    Button_SaveFile.Enabled = False
                End If

            End With

        End Using

    End Sub

    Public Sub CBC_SaveFileDialog(Optional ByVal sDefault As String = "")

        If bExpired Then Return

        Dim iCount As Integer = 0
        Dim sTestFileNameFull = ""

        Using dlgSave = New SaveFileDialog
            With dlgSave
                .Filter = sLX_Main_Project(10)
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                .Title = sLX_Main_Project(12)

                ' A full name shorter than 7 characters counts as "not saved yet", and the dialog
                ' proposes sDefault plus ".cbc".
                If Len(sCBC_FileNameFull) < 7 Then
                    .FileName = sDefault & ".cbc"
                Else
                    If File.Exists(sCBC_FileNameFull) Then
                        ' For an existing file a free name is proposed: the last four characters
                        ' (the extension) are cut off and sLX_General(37) plus a counter is
                        ' appended until no such file exists, e.g. the full path without ".cbc"
                        ' plus sLX_General(37) & "1.cbc", then "2", and so on.
                        Do

                            iCount += 1

                            sTestFileNameFull = (sCBC_FileNameFull.Substring(0, sCBC_FileNameFull.Length - 4) &
                                                sLX_General(37) & iCount.ToString & ".cbc")
                        Loop Until Not (File.Exists(sTestFileNameFull) = True)
                        ' Only the file name part is passed, so the dialog opens in the Personal
                        ' folder set as InitialDirectory.
                        .FileName = Path.GetFileName(sTestFileNameFull)
                    Else

                        ' A current path that no longer exists on disk is proposed under its own
                        ' name.
                        .FileName = Path.GetFileName(sCBC_FileNameFull)

                    End If
                End If

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' If LockFile_Read reports a lock on the chosen name, a message built from
                    ' sLockFile_Data entries 0 to 3 is shown and nothing is closed or saved.
                    If LockFile_Read(.FileName) Then
                        MsgBox(sLX_MSG(141, 2) & vbCrLf &
                               sLX_MSG(140, 3) & sLockFile_Data(0) & vbCrLf &
                               sLX_MSG(140, 4) & sLockFile_Data(1) & vbCrLf &
                               sLX_MSG(140, 5) & sLockFile_Data(2) & " / " & sLockFile_Data(3),
                               MsgBoxStyle.Exclamation,
                               sLX_MSG(140, 1)
                               )
                        Return
                    End If

                    ' The old file is closed before the new path becomes current and is written.
                    CBC_CloseFile(sCBC_FileNameFull)
                    sCBC_FileNameFull = .FileName
                    sCBC_FileNameShort = Path.GetFileName(sCBC_FileNameFull)
                    CBC_Save(sCBC_FileNameFull)

                    Button_SaveFile.Enabled = False
                End If
            End With

        End Using

    End Sub

    Private Sub CBC_FastSave()

        If bExpired Then Return

        'check if its a first SaveFileDialog
        If Len(sCBC_FileNameFull) < 7 Then
            CBC_SaveFileDialog()
        Else
            CBC_Save(sCBC_FileNameFull)
        End If

    End Sub

    'List: Project filenames (recent project results)
    Private Sub Recent4_SortAndShow()

        Dim i As Integer
        ' x starts at iRecentMax, meaning "not in the list"; a match sets it to that index.
        Dim x As Integer = iRecentMax

        For i = 0 To iRecentMax - 1
            If sRecent4(i) = sCBC_FileNameFull Then x = i
        Next

        ' Moves the current file to the front by shifting the entries before it down one place.
        ' E.g. A, B, C, D with C open gives x = 2 and then C, A, B, D. With x = 0 nothing moves.
        ' When not found, every listed entry shifts down and the last listed one goes to index
        ' iRecentMax, outside the range Fill_Combo_Recent4 shows.
        If x > 0 Then
            For i = x To 1 Step -1
                sRecent4(i) = sRecent4(i - 1)
            Next

            sRecent4(0) = sCBC_FileNameFull ' newest file
        End If

        Fill_Combo_Recent4()

    End Sub

    Private Sub Fill_Combo_Recent4()

        Dim x As Integer = 0

        With ComboBox_Recent4
            .Items.Clear()
            For i As Integer = 0 To iRecentMax - 1
                .Items.Add(sRecent4(i))
            Next

            ' Clearing bRecent4 before setting SelectedIndex makes the SelectedIndexChanged
            ' handler return early, so refilling the list never loads a file.
            bRecent4 = False

            .SelectedIndex = 0
            ' Collapses the combo box back to its minimum width after refilling.
            .Width = .MinimumSize.Width

            .Refresh()

        End With

    End Sub

    Private Sub Button_Recent4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Recent4.Click

        With ComboBox_Recent4
            ' Opening the list through this button arms bRecent4, so the next selection change is
            ' treated as a user choice and loads that file.
            If Not .DroppedDown Then
                .DroppedDown = True
                .DropDownWidth = 500
                bRecent4 = True
            End If
        End With
        Button_Focus.Focus()

    End Sub

    Private Sub ComboBox_Recent4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Recent4.SelectedIndexChanged

        ' Index changes made by code, with bRecent4 False, are ignored.
        If Not bRecent4 Then Return

        ComboBox_Recent4.DropDownWidth = 500

        Dim sNewFile As String = CType(ComboBox_Recent4.SelectedItem, String)

        ' Entries shorter than 8 characters count as empty slots; picking one disarms bRecent4
        ' without loading anything.
        If sNewFile.Length < 8 Then
            bRecent4 = False
            Return
        End If

        If sCBC_FileNameFull = sNewFile Then Return

        ' Closes the current project, makes the chosen entry current and loads it.
        CBC_CloseFile(sCBC_FileNameFull)
        sCBC_FileNameFull = sNewFile
        CBC_Load(sCBC_FileNameFull)

        bRecent4 = False
    End Sub

    Private Sub ComboBox_Recent4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Recent4.MouseLeave
        ' Returns the combo box to its minimum width once the mouse leaves it.
        ComboBox_Recent4.Width = ComboBox_Recent4.MinimumSize.Width
    End Sub

    Private Sub ComboBox_Recent4_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Recent4.DrawItem

        If e.Index < 0 Then Return

        Dim recentfile = CStr(ComboBox_Recent4.Items.Item(e.Index))
        Dim itemColor As Color

        ' Items that are neither hot-tracked nor selected get alternating stripes, light blue-gray
        ' (225, 228, 232) for even indexes and WhiteSmoke for odd ones; highlighted items use the
        ' default background.
        If ((e.State And DrawItemState.HotLight) Or (e.State And DrawItemState.Selected)) = 0 Then
            itemColor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color)
            Using backBrush As New SolidBrush(itemColor)
                e.Graphics.FillRectangle(backBrush, e.Bounds)
            End Using
        Else
            e.DrawBackground()
        End If
        ' The path text is drawn in the item's fore color at the top-left corner of its bounds.
        Using textBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(recentfile, e.Font, textBrush, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub


End Class
