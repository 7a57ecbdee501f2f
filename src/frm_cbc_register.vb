''' <summary>
''' Collects a customer name, customer number and a 15-character key split over three boxes, then
''' tests the key against up to 75 licence variants built from the name, the number and the tables
''' sKey(1) and sKey(2). Load lays out the panels, sets the localized texts and may prefill name and
''' number from order.ini. Accept computes the expected key for each rotation of sKey(2), calls
''' sw_register on the first match and reports the outcome, setting bRegSuccess only on a clean
''' write. The text boxes filter keystrokes, force upper case and move focus on after five
''' characters, and a paste button splits clipboard text across the three key boxes.
''' </summary>
Public Class frm_cbc_register
    '
    Private Sub frm_cbc_register_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The scale mode from iASM_Other(0) is applied only when iASM_Other(1) is 1; otherwise the
        ' designer setting stays.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)
        '
        Panel_Register.Top = 39                                             'REMEMBER
        '
        Panel_Buttonbar.Top = Panel_Register.Top + _
            Panel_Register.Height + 1                                       'UNDER Head & Message
        ' The height follows the panels, e.g. a button bar at Top 240 gives a client height of
        ' 283; the width is fixed at 418.
        Me.ClientSize = New System.Drawing.Size(418, _
            Panel_Buttonbar.Top + 43)                                   'SIZE OF THIS FORM
        '
        Panel_Register.Width = Me.ClientSize.Width - 4                      'CHG the width
        ' With a width of 418, Accept sits at Left 169 and Cancel at 291, both measured back from
        ' the right edge.
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3
        '
        Language_Set()                                  'LANGUAGE - ALL CONTENT

        ' Reset on every load, so a cancelled or failed attempt leaves it False; only a clean
        ' licence write in Accept sets it True.
        bRegSuccess = False
        ' The boxes are filled from sOA_Register and sOA_KdNr as they stand once order_load has
        ' run.
        If FileExists(sAppDataFolder & "\order.ini") Then
            order_load()
            txt_KdName.Text = sOA_Register
            txt_KdNr.Text = sOA_KdNr
        End If

    End Sub
    '
    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ' Closing here leaves bRegSuccess False.
        Me.Close()
    End Sub
    '
    Private Sub btn_Accept_Click(sender As Object, e As EventArgs) Handles btn_Accept.Click
        sProductID = "CBC"                                      'sProductID
        sKdName = txt_KdName.Text                               'Kundenname
        sKdNr = txt_KdNr.Text                                   'Kunden-Nr.
        ' Each box advances focus at five characters, so a complete key is 15 characters, matching
        ' the 15 positions compared below.
        sLicenseKey = txt_Key1.Text & txt_Key2.Text & _
                        txt_Key3.Text                           'The entered KEY
        iRegErrNr = 0                                           'No Error
        '
        If sKdName.Length < 1 Then                              'Kontroll of Kundenname
            iRegErrNr = 1                                       'Register-Error Nr.1
            GoTo QUIT_Error
        End If
        '
        sKdName7 = sKdName & "       "                          'sKdName/sProdID
        sKdName7 = Mid(sKdName7, 1, 7)                          '7
        '
        If sKdNr.Length < 5 Then                                'Kunden-Nr. filled
            iRegErrNr = 2                                       'Register-Error Nr.2
            GoTo QUIT_Error
        End If
        '
        iLKey = sKey(2).Length                                  'Key
        iPass = 0
LIC_CHK_Loop:                                                   'Loop over licence keys
        ' "CBC" plus seven name characters plus a five-digit number gives exactly 15 characters;
        ' anything past position 15 is ignored.
        sProdKey = sProductID & sKdName7 & sKdNr                'Register-entries
        ' This moves the last iPass characters to the front, e.g. "ABCDE" with iPass 2 gives
        ' "DEABC"; with iPass 0 the string is unchanged.
        sXKey = sKey(2).Substring(iLKey - iPass, iPass) & _
                        sKey(2).Substring(0, iLKey - iPass)     'LicenceKey shift
        iPass += 1                                              'Next licence key
        ' Str adds a leading space for positive numbers, e.g. " 71"; Val below reads it back as a
        ' number.
        sLicNr = Str(iPass)                                     'Licence-Nr. 1-75
        '
        sErfKey = ""                                            'sErfKey = empty
        '
        For n As Integer = 1 To 15
            '
            For x As Integer = 1 To Len(sKey(1))                'Compare Register-entry with
                ' Each character of sProdKey found in sKey(1) at position x contributes the
                ' character at x of the rotated sXKey. A character found twice adds two characters
                ' and one not found adds none, so sErfKey need not be 15 long.
                If Mid(sProdKey, n, 1) = _
                        Mid(sKey(1), x, 1) Then                 '1. Key. If equal.
                    sErfKey = sErfKey & _
                    Mid(sXKey, x, 1)                            'Add the corresponding character to sErfKey
                End If
            Next x
            '
        Next n
        '
        sProdKey = sErfKey                                      'New License-key
        sErfKey = ""                                            '= empty
        '
        sErfKey = sErfKey & Mid(sProdKey, 6, 1)                 'Shift the entire line
        sErfKey = sErfKey & Mid(sProdKey, 3, 1)                 'ALL
        sErfKey = sErfKey & Mid(sProdKey, 9, 1)                 'new generated char.
        sErfKey = sErfKey & Mid(sProdKey, 11, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 5, 1)                 '
        sErfKey = sErfKey & Mid(sProdKey, 1, 1)                 '
        sErfKey = sErfKey & Mid(sProdKey, 10, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 13, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 2, 1)                 '
        sErfKey = sErfKey & Mid(sProdKey, 15, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 12, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 4, 1)                 '
        sErfKey = sErfKey & Mid(sProdKey, 8, 1)                 '
        sErfKey = sErfKey & Mid(sProdKey, 14, 1)                '
        sErfKey = sErfKey & Mid(sProdKey, 7, 1)                 '
        '
        For n As Integer = 1 To 15
            ' Mid past the end returns an empty string, so a short entered key fails at the
            ' missing positions.
            If Mid(sErfKey, n, 1) = _
            Mid(sLicenseKey, n, 1) Then
                'Character matches
            Else
                iRegErrNr = 9                                   'ASM_Register_Error Nr.9
            End If
        Next n
        '
        If iRegErrNr = 9 Then
            ' Each failed pass retries with the next rotation, and the first rotation that matches
            ' sets the licence number; only after 75 failures is error 9 shown.
            If iPass = 75 Then
                GoTo QUIT_Error                                 'Licence Nr. 1-75
            Else
                iRegErrNr = 0                                   'ASM_Register_Error Nr.0
                GoTo LIC_CHK_Loop
            End If
        End If
        '
        bLicWriteError = False
        '
        bLic_STE_CheckError = False
        ' Licence number 71 gets its own heading, and Refresh repaints it at once, before
        ' sw_register runs.
        If Val(sLicNr) = 71 Then lbl_Head.Text = sLX_Register(4)
        lbl_Head.Refresh()

        sw_register()
        '
        If Val(sLicNr) = 71 And bLic_STE_CheckError = True Then
            MsgBox(sLX_MSG(113, 2) & vbCrLf & sLX_MSG(113, 3),
                MsgBoxStyle.Information, sLX_MSG(113, 1))
        ElseIf bLicWriteError = False Then
            MsgBox(sLX_MSG(104, 2) & vbCrLf & sLX_MSG(104, 3),
               MsgBoxStyle.Information, sLX_MSG(104, 1))
            bRegSuccess = True
        Else
            MsgBox(sLX_MSG(111, 2) & vbCrLf & sLX_MSG(111, 3),
               MsgBoxStyle.Information, sLX_MSG(111, 1))
        End If
        ' The form closes after all three outcomes, and Exit Sub keeps control out of the error
        ' block below.
        Me.Close()
        Exit Sub
QUIT_Error:
        ' Errors 1 and 2 leave the form open and focus the field at fault; error 9 also clears all
        ' three key boxes.
        Select Case iRegErrNr
            Case 1
                MsgBox(sLX_MSG(101, 2), MsgBoxStyle.Exclamation, sLX_MSG(101, 1))
                txt_KdName.Focus()
            Case 2
                MsgBox(sLX_MSG(102, 2), MsgBoxStyle.Exclamation, sLX_MSG(102, 1))
                txt_KdNr.Focus()
            Case 9
                MsgBox(sLX_MSG(103, 2) & vbCrLf & _
                    sLX_MSG(103, 3) & vbCrLf & _
                    sLX_MSG(103, 4), MsgBoxStyle.Critical, sLX_MSG(103, 1))
                txt_Key1.Text = ""
                txt_Key2.Text = ""
                txt_Key3.Text = ""
                txt_KdName.Focus()
        End Select
    End Sub
    '
    Private Sub Language_Set()                                  'FORM - ALL CONTENT
        ' Called from Load after the layout is set, so every caption comes from the sLX tables.
        Me.Text = sLX_General(1)                                'Title
        lbl_Head.Text = sLX_Register(1)
        lbl_KdName.Text = sLX_Register(2)                       'Customers registered name
        lbl_KdNr.Text = sLX_General(6)                          'Customers number general
        lbl_Key1.Text = sLX_Register(3)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)                         'Register - with Code
        ToolTip1.SetToolTip(btn_PasteCode, sLX_Register(5))     'Aktion einfügen
    End Sub
    '
    '
    Private Sub txt_KdName_KeyPress(ByVal sender As Object,
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles txt_KdName.KeyPress
        ' Check key input in procedure.
        If InStr(sTXT_KdName, e.KeyChar) = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_Kdname_Enter(sender As Object, e As EventArgs) Handles txt_KdName.Enter
        ' Selecting all on entry lets typing replace the previous contents.
        txt_KdName.SelectionStart = 0                       'SET CURSOR ON FRONT
        txt_KdName.SelectionLength = txt_KdName.TextLength
    End Sub
    '
    Private Sub txt_KdNr_KeyPress(ByVal sender As Object,
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles txt_KdNr.KeyPress
        ' Check key input in procedure.
        If InStr(sTXT_KdNr, e.KeyChar) = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_Kdnr_TextChanged(sender As Object, e As EventArgs) Handles txt_KdNr.TextChanged
        ' Five characters completes the number and jumps to the first key box.
        If Len(txt_KdNr.Text) = 5 Then
            txt_Key1.Focus()
        Else
            txt_KdNr.SelectionStart = Len(txt_KdNr.Text) + 1
        End If
    End Sub
    '
    Private Sub txt_Kdnr_Enter(sender As Object, e As EventArgs) Handles txt_KdNr.Enter
        txt_KdNr.SelectionStart = 0
        txt_KdNr.SelectionLength = txt_KdNr.TextLength
    End Sub
    '
    Private Sub txt_Key1_KeyPress(ByVal sender As Object,
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles txt_Key1.KeyPress
        ' Check key input in procedure.
        If InStr(sTXT_Key, e.KeyChar) = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_Key1_TextChanged(sender As Object, e As EventArgs) Handles txt_Key1.TextChanged
        ' Reassigning Text can move the caret, so the Else branch puts it back after the last
        ' character.
        txt_Key1.Text = txt_Key1.Text.ToUpper

        If Len(txt_Key1.Text) = 5 Then
            txt_Key2.Focus()
        Else
            txt_Key1.SelectionStart = Len(txt_Key1.Text) + 1
        End If
    End Sub
    '
    Private Sub txt_Key1_Enter(sender As Object, e As EventArgs) Handles txt_Key1.Enter
        txt_Key1.SelectionStart = 0
        txt_Key1.SelectionLength = txt_Key1.TextLength
    End Sub
    '
    '
    Private Sub txt_Key2_KeyPress(ByVal sender As Object,
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles txt_Key2.KeyPress
        ' Check key input in procedure.
        If InStr(sTXT_Key, e.KeyChar) = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_Key2_TextChanged(sender As Object, e As EventArgs) Handles txt_Key2.TextChanged
        txt_Key2.Text = txt_Key2.Text.ToUpper

        If Len(txt_Key2.Text) = 5 Then
            txt_Key3.Focus()
        Else
            txt_Key2.SelectionStart = Len(txt_Key2.Text) + 1
        End If
    End Sub
    '
    Private Sub txt_Key2_Enter(sender As Object, e As EventArgs) Handles txt_Key2.Enter
        txt_Key2.SelectionStart = 0
        txt_Key2.SelectionLength = txt_Key2.TextLength
    End Sub
    '
    Private Sub txt_Key3_KeyPress(ByVal sender As Object,
            ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles txt_Key3.KeyPress
        ' Check key input in procedure.
        If InStr(sTXT_Key, e.KeyChar) = 0 Then e.Handled = True
    End Sub
    '
    Private Sub txt_Key3_TextChanged(sender As Object, e As EventArgs) Handles txt_Key3.TextChanged
        txt_Key3.Text = txt_Key3.Text.ToUpper

        If Len(txt_Key3.Text) = 5 Then
            btn_Accept.Focus()
        Else
            txt_Key3.SelectionStart = Len(txt_Key3.Text) + 1
        End If
    End Sub
    '
    Private Sub txt_Key3_Enter(sender As Object, e As EventArgs) Handles txt_Key3.Enter
        txt_Key3.SelectionStart = 0
        txt_Key3.SelectionLength = txt_Key3.TextLength
    End Sub
    '
    Private Sub btn_PasteCode_Click(sender As Object, e As EventArgs) Handles btn_PasteCode.Click
        ' The clipboard text is expected as three groups of five, e.g. "AAAAA-BBBBB-CCCCC":
        ' characters 1–5, 7–11 and 13–17 are used, and whatever sits at positions 6 and 12 is
        ' skipped.
        Dim sPaste As String
        btn_Focus.Focus()
        Try
            sPaste = CStr(Clipboard.GetData(DataFormats.Text))
            ' Text shorter than 17 characters changes nothing, and the empty Catch leaves the
            ' boxes as they were on any failure.
            If sPaste.Length < 17 Then Exit Sub

            sPaste = sPaste.Substring(0, 17)
            ' Pasted text bypasses the KeyPress filters, but each assignment still raises
            ' TextChanged, which uppercases it and moves focus on.
            txt_Key1.Text = sPaste.Substring(0, 5)
            txt_Key2.Text = sPaste.Substring(6, 5)
            txt_Key3.Text = sPaste.Substring(12, 5)

        Catch ex As Exception
        End Try
    End Sub
End Class
