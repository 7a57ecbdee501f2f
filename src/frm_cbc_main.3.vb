' Runs the main window's own title bar and edges: it resizes and moves the form itself, drives the
' minimize, maximize and close labels, updates the status-bar clock, and fills all visible text
' from the loaded language tables. Resizing is a two-phase protocol shared by the form's MouseMove
' and MouseUp through bMouseLeft_BorderDown and iSelectedBorder. A move without a button hit-tests
' the pointer and picks an edge code. A move with the left button then latches that code and
' resizes until MouseUp clears both fields. Closing can offer a save prompt, then writes the ini
' file, closes the project file and ends the process.
Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Edge codes: 1 left, 2 right, 3 top, 4 bottom, 5 top-left, 6 bottom-left, 7 top-right, 8
    ''' bottom-right, 0 none. Every test compares screen coordinates against Location and Size, with
    ''' a tolerance band on both sides of each edge, and corners are tested before plain edges.
    ''' </summary>
    Private Sub frm_cbc_main_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        'stretch form
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        ' The event gives client coordinates, and the form's Location is in screen coordinates, so
        ' the pointer is converted before any comparison.
        Dim MousePos As Point = Me.PointToScreen(New Point(e.X, e.Y))
        ' Bottom and Right are captured before anything moves, so the opposite edge stays anchored
        ' when the top or left edge is dragged.
        Dim form_bottom As Integer = Me.Bottom
        Dim form_right As Integer = Me.Right

        ' Once a drag is latched, hit-testing is skipped and iSelectedBorder stays fixed, so the
        ' drag keeps working when the pointer runs ahead of the edge and out of the tolerance
        ' band.
        If bMouseLeft_BorderDown = True Then
            'If resize is active, set the form width/height to mouse pointer location.        
        Else
            ' Cleared on every unlatched move; if no branch below matches, the cursor goes back to
            ' Arrow and the handler stops before any resize.
            iSelectedBorder = 0
            'Set cursor type and selected border
            If (MousePos.X > Me.Location.X - iFormCornerTolerance) And (MousePos.X < Me.Location.X + iFormCornerTolerance) Then
                'Mousepointer is at the left border of the form.
                If (MousePos.Y > Me.Location.Y - iFormCornerTolerance) And (MousePos.Y < Me.Location.Y + iFormCornerTolerance) Then
                    'mousepointer is at top part of left border
                    Me.Cursor = Cursors.SizeNWSE
                    iSelectedBorder = 5
                ElseIf (MousePos.Y > Me.Location.Y + Me.Height - iFormCornerTolerance) And (MousePos.Y < Me.Location.Y + Me.Height + iFormCornerTolerance) Then
                    'mousepointer is at bottom part of left border
                    Me.Cursor = Cursors.SizeNESW
                    iSelectedBorder = 6
                ElseIf (MousePos.X > Me.Location.X - iFormBorderTolerance) And (MousePos.X < Me.Location.X + iFormBorderTolerance) Then
                    'mousepointer is at left border
                    Me.Cursor = Cursors.SizeWE
                    iSelectedBorder = 1
                End If
            ElseIf (MousePos.X > Me.Location.X + Me.Width - iFormCornerTolerance) And (MousePos.X < Me.Location.X + Me.Width + iFormCornerTolerance) Then
                'Mousepointer is at the right border of the form.
                If (MousePos.Y > Me.Location.Y - iFormCornerTolerance) And (MousePos.Y < Me.Location.Y + iFormCornerTolerance) Then
                    'mousepointer is at top part of right border
                    Me.Cursor = Cursors.SizeNESW
                    iSelectedBorder = 7
                ElseIf (MousePos.Y > Me.Location.Y + Me.Height - iFormCornerTolerance) And (MousePos.Y < Me.Location.Y + Me.Height + iFormCornerTolerance) Then
                    'mousepointer is at bottom part of right border
                    Me.Cursor = Cursors.SizeNWSE
                    iSelectedBorder = 8
                ElseIf (MousePos.X > Me.Location.X + Me.Width - iFormBorderTolerance) And (MousePos.X < Me.Location.X + Me.Width + iFormBorderTolerance) Then
                    'mousepointer is at right border
                    Me.Cursor = Cursors.SizeWE
                    iSelectedBorder = 2
                End If
            ElseIf (MousePos.Y > Me.Location.Y - iFormBorderTolerance) And (MousePos.Y < Me.Location.Y + iFormBorderTolerance) Then
                'mousepointer is at top border
                Me.Cursor = Cursors.SizeNS
                iSelectedBorder = 3
            ElseIf (MousePos.Y > Me.Location.Y + Me.Height - iFormBorderTolerance) And (MousePos.Y < Me.Location.Y + Me.Height + iFormBorderTolerance) Then
                'mousepointer is at bottom border
                Me.Cursor = Cursors.SizeNS
                iSelectedBorder = 4
            End If
            ' Points outside all bands, and points in the left or right corner column that miss
            ' both corner tests and the narrower edge test, end here with code 0.
            If iSelectedBorder = 0 Then Me.Cursor = Cursors.Arrow
            If iSelectedBorder = 0 Then Exit Sub
        End If
        ' The first left-button move over an edge latches the drag; later moves keep the same code
        ' until MouseUp.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            'formsize set to mousepointerposition
            bMouseLeft_BorderDown = True
            ' Right and bottom edges just take the pointer offset from Location with no minimum
            ' check here. Left and top edges move the origin and derive the size from the anchored
            ' far edge.
            Select Case iSelectedBorder
                Case 0
                Case 1
                    ' Example: with form_right 800 and the pointer at X 100, Left becomes 100 and
                    ' Width becomes 700, so the right edge stays at 800. At exactly
                    ' iForm_Width_Min only a pointer left of the current Left changes Width, and a
                    ' width below the minimum is left untouched.
                    If Me.Width > iForm_Width_Min Then
                        Me.Left = MousePos.X
                        Me.Width = form_right - MousePos.X
                    ElseIf (Me.Width = iForm_Width_Min) And (MousePos.X < Me.Left) Then
                        Me.Width = form_right - MousePos.X
                    End If
                Case 2
                    Me.Width = MousePos.X - Me.Location.X
                Case 3
                    If Me.Height > iForm_Height_Min Then
                        Me.Top = MousePos.Y
                        Me.Height = form_bottom - MousePos.Y
                    ElseIf (Me.Height = iForm_Height_Min) And (MousePos.Y < Me.Top) Then
                        Me.Height = form_bottom - MousePos.Y
                    End If
                Case 4
                    Me.Height = MousePos.Y - Me.Location.Y
                ' Corners reuse the single-edge rules for each of their two axes: the left or top
                ' rule where that edge moves, and the pointer offset from Location for a right or
                ' bottom edge.
                Case 5
                    If Me.Width > iForm_Width_Min Then
                        Me.Left = MousePos.X
                        Me.Width = form_right - MousePos.X
                    ElseIf (Me.Width = iForm_Width_Min) And (MousePos.X < Me.Left) Then
                        Me.Width = form_right - MousePos.X
                    End If
                    If Me.Height > iForm_Height_Min Then
                        Me.Top = MousePos.Y
                        Me.Height = form_bottom - MousePos.Y
                    ElseIf (Me.Height = iForm_Height_Min) And (MousePos.Y < Me.Top) Then
                        Me.Height = form_bottom - MousePos.Y
                    End If
                Case 6
                    If Me.Width > iForm_Width_Min Then
                        Me.Left = MousePos.X
                        Me.Width = form_right - MousePos.X
                    ElseIf (Me.Width = iForm_Width_Min) And (MousePos.X < Me.Left) Then
                        Me.Width = form_right - MousePos.X
                    End If
                    Me.Height = MousePos.Y - Me.Location.Y
                Case 7
                    Me.Width = MousePos.X - Me.Location.X
                    If Me.Height > iForm_Height_Min Then
                        Me.Top = MousePos.Y
                        Me.Height = form_bottom - MousePos.Y
                    ElseIf (Me.Height = iForm_Height_Min) And (MousePos.Y < Me.Top) Then
                        Me.Height = form_bottom - MousePos.Y
                    End If
                Case 8
                    Me.Width = MousePos.X - Me.Location.X
                    Me.Height = MousePos.Y - Me.Location.Y
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The three caption labels share one pattern: MouseMove shows the hover colour, or the pressed
    ''' colour while the left button is held. MouseDown also shows the pressed colour, and
    ''' MouseLeave restores the base colour.
    ''' </summary>
    Private Sub Label_W_Min_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_W_Min.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_Min.BackColor = Color.FromArgb(80, 80, 80)
        Else
            Label_W_Min.BackColor = Color.FromArgb(60, 60, 60)
        End If
        ' Resets a sizing cursor left over from the form's edge hit-test, since the label's own
        ' MouseMove is raised instead of the form's.
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Label_W_Min_MouseLeave(sender As Object, e As EventArgs) Handles Label_W_Min.MouseLeave
        Label_W_Min.BackColor = Color.FromArgb(29, 29, 29)
    End Sub

    Private Sub Label_W_Min_MouseDown(sender As Object, e As MouseEventArgs) Handles Label_W_Min.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_Min.BackColor = Color.FromArgb(80, 80, 80)
        End If
    End Sub

    ''' <summary>
    ''' Only a left click acts. Other buttons still recolour the label through MouseMove but do
    ''' nothing here.
    ''' </summary>
    Private Sub Label_W_Min_MouseClick(sender As Object, e As MouseEventArgs) Handles Label_W_Min.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub Label_W_Max_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_W_Max.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_Max.BackColor = Color.FromArgb(80, 80, 80)
        Else
            Label_W_Max.BackColor = Color.FromArgb(60, 60, 60)
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Label_W_Max_MouseLeave(sender As Object, e As EventArgs) Handles Label_W_Max.MouseLeave
        Label_W_Max.BackColor = Color.FromArgb(29, 29, 29)
    End Sub

    Private Sub Label_W_Max_MouseDown(sender As Object, e As MouseEventArgs) Handles Label_W_Max.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_Max.BackColor = Color.FromArgb(80, 80, 80)
        End If
    End Sub

    ''' <summary>
    ''' Toggles between Normal and Maximized and swaps the icon to match. A state other than Normal,
    ''' such as Minimized, is treated like Maximized and restored to Normal.
    ''' </summary>
    Private Sub Label_W_Max_MouseClick(sender As Object, e As MouseEventArgs) Handles Label_W_Max.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Me.WindowState = FormWindowState.Normal Then
                Me.WindowState = FormWindowState.Maximized
                Me.Label_W_Max.Image = My.Resources.wwin_16
            Else
                Me.WindowState = FormWindowState.Normal
                Me.Label_W_Max.Image = My.Resources.wmax_16
                ' Restoring also forces the stored main-window size rather than the size the form
                ' had before maximizing.
                Me.Size = New Size(iMainWindow_width, iMainWindow_height)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same hover and press scheme as the other caption labels, but in red tones for the close
    ''' label.
    ''' </summary>
    Private Sub Label_W_End_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_W_End.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_End.BackColor = Color.FromArgb(221, 0, 33)
        Else
            Label_W_End.BackColor = Color.FromArgb(136, 0, 21)
        End If
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Label_W_End_MouseLeave(sender As Object, e As EventArgs) Handles Label_W_End.MouseLeave
        Label_W_End.BackColor = Color.FromArgb(29, 29, 29)
    End Sub

    Private Sub Label_W_End_MouseDown(sender As Object, e As MouseEventArgs) Handles Label_W_End.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Label_W_End.BackColor = Color.FromArgb(221, 0, 33)
        End If
    End Sub

    ''' <summary>
    ''' Close sequence: an optional save prompt, then saving the ini file and closing the project
    ''' file, then End. These last steps run whether the prompt was skipped, answered No or led to
    ''' the save dialog.
    ''' </summary>
    Private Sub Label_W_End_MouseClick(sender As Object, e As MouseEventArgs) Handles Label_W_End.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The save question is offered only while Button_SaveFile is enabled. Otherwise the
            ' handler goes straight to saving settings and exiting.
            If Button_SaveFile.Enabled = True Then
                Dim Answer As MsgBoxResult
                Answer = MsgBox(sLX_MSG(120, 2) & vbNewLine & sLX_MSG(120, 3), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, sLX_MSG(120, 1))
                If Answer = vbYes Then
                    Dim sName As String = ""
                    ' Only when the short name is longer than its four-character extension is that
                    ' name reused, with its last four characters cut off. Otherwise a name is built
                    ' from the first project description line and today's date.
                    If Len(sCBC_FileNameShort) > 4 Then
                        sName = (sCBC_FileNameShort.Substring(0, sCBC_FileNameShort.Length - 4))
                    Else
                        Dim sPrj As String = ""
                        ' Today.Date() is converted with the current culture's date format, so the
                        ' suggested file name follows that format.
                        Dim sDate As String = Today.Date()
                        ' Only dots are swapped for underscores; any other date separator of the
                        ' culture passes through unchanged.
                        sDate = Replace(sDate, ".", "_")
                        If (Trim(sPDescr(0)) <> "") Then
                            sPrj = sPDescr(0) & "_"
                        End If
                        sName = sPrj & sDate
                    End If
                    ' sName is only a suggested name handed to the save dialog routine; the save
                    ' itself happens inside CBC_SaveFileDialog.
                    CBC_SaveFileDialog(sName)
                End If
            End If
            ' The ini path is built by appending a fixed subfolder and file name to
            ' sAppDataFolder, which has no trailing backslash of its own.
            Ini_Save(sAppDataFolder & "\TelraTo4\cbc.ini")
            CBC_CloseFile(sCBC_FileNameFull)
            End
        End If
    End Sub

    ''' <summary>
    ''' Ends an edge drag: clearing the latch and the edge code makes the next MouseMove hit-test
    ''' again from scratch.
    ''' </summary>
    Private Sub frm_cbc_main_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        'reset mouse button
        bMouseLeft_BorderDown = False

        'reset border
        iSelectedBorder = 0
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Drags the form from its custom title panel. It does nothing while maximized, matching the
    ''' resize handler.
    ''' </summary>
    Private Sub Panel_Top_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel_Top.MouseDown
        'move form
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        ' The control captured the mouse on button-down, so the capture is released before the
        ' fake caption click is sent.
        ReleaseCapture()
        ' Sends a non-client left-button-down on the caption, so Windows runs its own move loop
        ' and drags the form for as long as the button is held.
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub Panel_Top_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Top.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Same drag-to-move behaviour as Panel_Top, so pressing on the title text also moves the
    ''' window.
    ''' </summary>
    Private Sub Label_Top_MouseDown(sender As Object, e As MouseEventArgs) Handles Label_Top.MouseDown
        'move form
        If Me.WindowState = FormWindowState.Maximized Then Exit Sub
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    Private Sub Label_Top_MouseMove(sender As Object, e As MouseEventArgs) Handles Label_Top.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' This panel and the ones below only reset the cursor. Child controls show the form's Cursor
    ''' unless they set their own, so a sizing cursor would otherwise remain once the pointer leaves
    ''' the form's edge zone.
    ''' </summary>
    Private Sub Panel_Main_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_Main.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_SB_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_SB.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Project_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Project.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Extras_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Extras.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Settings_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Settings.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Help_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Help.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Project_Sub1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Project_Sub1.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Extras_Sub1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Extras_Sub1.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Settings_Sub1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Settings_Sub1.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Panel_TB_Help_Sub1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel_TB_Help_Sub1.MouseMove
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Refreshes the status-bar date and time and, in shareware mode, blinks Label_SW by flipping
    ''' its colour on each tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Forcing the interval here means every tick after the first comes one second apart,
        ' whatever the designer's interval was.
        Timer1.Interval = 1000
        Dim tDate, tTime As String
        tDate = Date.Now.ToLongDateString
        tTime = Date.Now.ToLongTimeString
        Label_SB_DateTime.Text = "│  " & tDate & "  │  " & tTime & "  │"
        If bShareware = True Then
            ' Colours are compared by value: orange becomes the red-pink value and back. Any other
            ' ForeColor matches neither case, so the label stays as it is and does not blink.
            Select Case Label_SW.ForeColor
                Case Color.Orange
                    Label_SW.ForeColor = Color.FromArgb(255, 1, 62)
                Case Color.FromArgb(255, 1, 62)
                    Label_SW.ForeColor = Color.Orange
            End Select
        End If
    End Sub

    '---------------------------------------------------------------------------------------------------
    'Language_set
    Private Sub Language_Set()
        ' Both loads run before any sLX_ lookup in this method, and Advices_Load runs after
        ' LanguageFile_Load.
        LanguageFile_Load()
        Advices_Load()

        'Window
        Me.Text = sLX_General(1)
        Label_Top.Text = sLX_General(1) & " - " & sCBC_FileNameShort
        ToolTip_Label_W.SetToolTip(Label_W_Min, sLX_General(25))
        ToolTip_Label_W.SetToolTip(Label_W_End, sLX_General(28))

        'SB_Shareware
        Select Case iDateDiff
            ' Day counts below 1 and above 30 get the same message. Exactly 1 gets its own text,
            ' and 2 to 30 embed the number.
            Case Is < 1
                Label_SW.Text = sLX_General(20) & sLX_General(21)
            Case Is = 1
                Label_SW.Text = sLX_General(20) & sLX_General(22)
            Case 2 To 30
                ' Example: with iDateDiff 12 the text is sLX_General(20), then sLX_General(23),
                ' then "12", then sLX_General(24).
                Label_SW.Text = sLX_General(20) & sLX_General(23) & iDateDiff.ToString & sLX_General(24)
            Case Is > 30
                Label_SW.Text = sLX_General(20) & sLX_General(21)
        End Select


        'TOOLBAR
        'Project
        RadioButton_Project.Text = sLX_Main_Project(1)
        Label_TB_Project_Sub1.Text = sLX_Main_Project(2)
        Button_NewProject.Text = sLX_Main_Project(3)
        Button_OpenFile.Text = sLX_Main_Project(4)
        Button_SaveFile.Text = sLX_Main_Project(5)
        Button_SaveFileAs.Text = sLX_Main_Project(6)
        Button_ProjectDescription.Text = sLX_Main_Project(7)
        Button_CopyProject.Text = sLX_Main_Project(8)
        Button_PrintProject.Text = sLX_Main_Project(9)
        Label_TB_Project_Sub2.Text = sLX_Main_Project(13)
        Button_Results_Table.Text = sLX_Main_Project(14)
        Button_Advice.Text = sLX_Main_Project(15)

        'Extras
        RadioButton_Extras.Text = sLX_Main_Extras(1)
        Label_TB_Extras_Sub1.Text = sLX_Main_Extras(2)
        Button_Extras_Editor_Belts.Text = sLX_Main_Extras(3)
        Button_Extras_Editor_CrossPro.Text = sLX_Main_Extras(4)
        Button_Extras_Editor_LongPro.Text = sLX_Main_Extras(5)
        Button_Extras_Editor_BulkMat.Text = sLX_Main_Extras(6)
        Label_TB_Extras_Sub2.Text = sLX_Main_Extras(7)
        Button_Extras_AlphaCalc.Text = sLX_Main_Extras(8)

        'Settings
        RadioButton_Settings.Text = sLX_Main_Settings(1)
        Label_TB_Settings_Sub1.Text = sLX_Main_Settings(2)
        Button_Settings_General.Text = sLX_Main_Settings(3)


        'Help
        RadioButton_Help.Text = sLX_Main_Help(1)
        Label_TB_Help_Sub1.Text = sLX_Main_Help(2)
        Button_Help_Handbook.Text = sLX_Main_Help(3)
        Label_TB_Help_Sub2.Text = sLX_Main_Help(4)
        Button_Help_EULA.Text = sLX_Main_Help(5)
        Button_Help_OrderAssistant.Text = sLX_Main_Help(6)
        Button_Help_Activate.Text = sLX_Main_Help(7)
        Label_TB_Help_Sub3.Text = sLX_Main_Help(8)
        Button_Help_UpdateCheck.Text = sLX_Main_Help(9)
        Button_Help_HP_lormelin.Text = sLX_Main_Help(10)
        Button_Help_Mail_lormelin.Text = sLX_Main_Help(11)
        Label_TB_Help_Sub4.Text = sLX_Main_Help(12)
        Button_Help_Intro.Text = sLX_Main_Help(13)
        Button_Help_About_CBC.Text = sLX_Main_Help(14)

        ' Placed after the captions are set, because each tab's Left is taken from the previous
        ' tab's Right plus a 6-pixel gap.
        RadioButton_Project.Left = 6
        RadioButton_Extras.Left = RadioButton_Project.Right + 6
        RadioButton_Settings.Left = RadioButton_Extras.Right + 6
        RadioButton_Help.Left = RadioButton_Settings.Right + 6

        'MAIN Labels und Pictureboxen
        Label_Step1_Info.Text = sLX_Main_ShortInfos(1)
        Label_Step1_InfoMini.Text = sLX_Main_ShortInfos(1)
        ToolTip1.SetToolTip(Panel_Step1, sLX_Main_ShortInfos(1))
        ToolTip1.SetToolTip(PictureBox_Step1, sLX_Main_ShortInfos(1))
        Label_Step2_Info.Text = sLX_Main_ShortInfos(2)
        Label_Step2_InfoMini.Text = sLX_Main_ShortInfos(2)
        ToolTip1.SetToolTip(Panel_Step2, sLX_Main_ShortInfos(2))
        ToolTip1.SetToolTip(PictureBox_Step2, sLX_Main_ShortInfos(2))
        Label_Step3_Info.Text = sLX_Main_ShortInfos(3)
        Label_Step3_InfoMini.Text = sLX_Main_ShortInfos(3)
        ToolTip1.SetToolTip(Panel_Step3, sLX_Main_ShortInfos(3))
        ToolTip1.SetToolTip(PictureBox_Belt, sLX_Main_ShortInfos(3))
        Label_Step4_Info.Text = sLX_Main_ShortInfos(4)
        Label_Step4_InfoMini.Text = sLX_Main_ShortInfos(4)
        ToolTip1.SetToolTip(Panel_Step4, sLX_Main_ShortInfos(4))
        ToolTip1.SetToolTip(PictureBox_Drive, sLX_Main_ShortInfos(4))
        Label_Step5_Info.Text = sLX_Main_ShortInfos(5)
        Label_Step5_InfoMini.Text = sLX_Main_ShortInfos(5)
        ToolTip1.SetToolTip(Panel_Step5, sLX_Main_ShortInfos(5))
        ToolTip1.SetToolTip(PictureBox_Rollers, sLX_Main_ShortInfos(5))

        'Tooltips
        ToolTip1.SetToolTip(Button_Cargo, sLX_Main_ShortInfos(6))
        ToolTip1.SetToolTip(Button_Design, sLX_Main_ShortInfos(6))
        ToolTip1.SetToolTip(Button_Belt, sLX_Main_ShortInfos(6))
        ToolTip1.SetToolTip(Button_Drive, sLX_Main_ShortInfos(6))
        ToolTip1.SetToolTip(Button_Rollers, sLX_Main_ShortInfos(6))
        ToolTip1.SetToolTip(btn_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(btn_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(lbl_Dec, sLX_General(35))

        ' Replaces the ShortInfos(1) tip given to PictureBox_Step1 above, since SetToolTip keeps
        ' one text per control and the last call wins.
        ToolTip1.SetToolTip(PictureBox_Step1, sLX_Main_TT(1))
        ToolTip1.SetToolTip(Panel_GFX_Alpha, sLX_Main_TT(3))
        ToolTip1.SetToolTip(Panel_GFX_Thermometer, sLX_Main_TT(4))
        ToolTip1.SetToolTip(Label_TempUnit, sLX_Main_TT(4))
        ToolTip1.SetToolTip(Label_Tmax, sLX_Main_TT(4))
        ToolTip1.SetToolTip(Label_Tmin, sLX_Main_TT(4))

        ToolTip1.SetToolTip(Panel_GFX_EC, sLX_Main_TT(5))
        ToolTip1.SetToolTip(Panel_GFX_FDA, sLX_Main_TT(6))
        ToolTip1.SetToolTip(Panel_GFX_Halal, sLX_Main_TT(7))

        ToolTip1.SetToolTip(PictureBox_Step2, sLX_Main_TT(11))
        ToolTip1.SetToolTip(Panel_GFX_DrivePosition, sLX_Main_TT(15))

        ToolTip1.SetToolTip(Panel_GFX_FDTS_Reversible, sLX_Main_TT(18))
        ToolTip1.SetToolTip(Panel_GFX_BeltSupport, sLX_Main_TT(20))
        ToolTip1.SetToolTip(Panel_GFX_KnifeEdge, sLX_Main_TT(23))
        ToolTip1.SetToolTip(Panel_GFX_RightSide, sLX_Main_TT(24))
        ToolTip1.SetToolTip(Panel_GFX_JamBarrier, sLX_Main_TT(27))
        ToolTip1.SetToolTip(Panel_GFX_Deflector, sLX_Main_TT(28))
        ToolTip1.SetToolTip(Panel_GFX_Scraper, sLX_Main_TT(29))

        ToolTip1.SetToolTip(Panel_GFX_Pattern, sLX_Main_TT(31))
        ToolTip1.SetToolTip(Panel_GFX_Holes, sLX_Main_TT(34))
        ToolTip1.SetToolTip(Panel_GFX_BeltFastener, sLX_Main_TT(35))

        ToolTip1.SetToolTip(Panel_GFX_TransPro, sLX_Main_TT(36))
        ToolTip1.SetToolTip(Panel_GFX_LongPro, sLX_Main_TT(37))
        ToolTip1.SetToolTip(Panel_GFX_EndlessBelt, sLX_Main_TT(38))
        ToolTip1.SetToolTip(Panel_GFX_Drum, sLX_Main_TT(41))
        ToolTip1.SetToolTip(Panel_GFX_FC, sLX_Main_TT(45))
        ToolTip1.SetToolTip(Panel_GFX_GearRatio, sLX_Main_TT(46))

        ToolTip1.SetToolTip(PictureBox_Step4, sLX_Main_TT(47))
        ToolTip1.SetToolTip(Panel_GFX_AT_ST, sLX_Main_TT(51))
        ToolTip1.SetToolTip(Panel_GFX_RCounter, sLX_Main_TT(52))
        ToolTip1.SetToolTip(Label_RCounter, sLX_Main_TT(52))
    End Sub

    ''' <summary>
    ''' Focus moves to Button_Focus first so the clicked button does not keep it. iDec is then
    ''' raised by one with no bound here, and DecManager is called to act on the new value.
    ''' </summary>
    Private Sub btn_Dec_Plus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Plus.Click
        Button_Focus.Focus()
        iDec = iDec + 1
        DecManager()
    End Sub



End Class
