' Partial form code that validates the design inputs and calculates the design results. Berechnung
' reads the textboxes into the dDesign_ fields, checks them in a fixed order, and then computes
' the scraper forces, the ST ratio, the jam-barrier/deflector force and C4 before calling
' Show_Results. The Calc button only runs the calculation. Accept runs it again and copies the
' dDesign_ working values into the dCBC_/iCBC_/bCBC_ fields only when bDesign_CalcSuccess ends up
' True. The TextBox_C handlers limit that box to an unsigned decimal number that uses a point.
Imports System.Globalization     'to set user-setting
Imports System.Threading         'to set user-setting


Partial Public Class frm_cbc_design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the success flag first, so that any early jump to Eingabefehler leaves it False.
    ''' btn_Accept_Click relies on that flag to decide whether to commit. Only the first failing
    ''' check is reported, because each one jumps straight to the error block.
    ''' </summary>
    Private Sub Berechnung()
        'set variable to check success
        bDesign_CalcSuccess = False

        'load contents of texboxes into variables - cast to decimal
        dDesign_BeltWidth = CDec(Val(Replace(TextBox_BeltWidth.Text, ",", ".")))
        dDesign_LT = CDec(Val(Replace(TextBox_LT.Text, ",", ".")))
        dDesign_C4 = CDec(Val(Replace(TextBox_C.Text, ",", ".")))
        dDesign_Abst_Unterflur = CDec(Val(Replace(TextBox_Abst_Unterflur.Text, ",", ".")))
        dDesign_ST = CDec(Val(Replace(TextBox_ST.Text, ",", ".")))
        dDesign_TR_Abstand_OT = CDec(Val(Replace(TextBox_TR_Abstand_OT.Text, ",", ".")))
        dDesign_f = CDec(Val(Replace(TextBox_MyL.Text, ",", ".")))
        dDesign_FS_MK = CDec(Val(Replace(TextBox_FS_MK.Text, ",", ".")))
        dDesign_Anz_Stausperren = CDec(Val(Replace(TextBox_Anz_Stausperren.Text, ",", ".")))
        dDesign_Stck_pro_Stausperre = CDec(Val(Replace(TextBox_Stck_pro_Stausperre.Text, ",", ".")))
        dDesign_Anz_Deflector = CDec(Val(Replace(TextBox_Anz_Deflector.Text, ",", ".")))
        dDesign_MyStau = CDec(Val(Replace(TextBox_MyStau.Text, ",", ".")))

        Dim iErr_Nr As Integer = 0         'set to entry-selection-error
        Const iErr_BeltWidth As Integer = 1
        Const iErr_LT As Integer = 2
        Const iErr_ST_MBW As Integer = 4    'ST Serves Maximum belt width
        Const iErr_ST_LT As Integer = 5    'ST is greater than LT
        Const iErr_f As Integer = 7
        Const iErr_FS_MK As Integer = 8
        Const iErr_Anz_Stausperren As Integer = 9
        Const iErr_Stck_pro_Stausperre As Integer = 10
        Const iErr_Anz_Deflector As Integer = 11
        Const iErr_MyStau As Integer = 12

        Dim iScrprs As Integer      'index of scrapers in design

        'check parameters
        If dDesign_BeltWidth = 0 Then
            ' A negative width gets past this check, because only exactly zero is rejected.
            iErr_Nr = iErr_BeltWidth
            GoTo Eingabefehler
        End If

        If dDesign_LT = 0 Then
            iErr_Nr = iErr_LT
            GoTo Eingabefehler
        End If

        ' ST is checked only for belt support 3. In mode 1 it is compared with the belt width,
        ' otherwise with LT; for example ST 1200 with a belt width of 1000 in mode 1 gives error
        ' 4.
        If iDesign_BeltSupport = 3 Then
            Select Case iDesign_ST_Mode
                Case 1  'ST served as percentage
                    If dDesign_ST > dDesign_BeltWidth Then
                        iErr_Nr = iErr_ST_MBW
                        GoTo Eingabefehler
                    End If
                Case Else   'ST served as distance
                    If dDesign_ST > dDesign_LT Then
                        iErr_Nr = iErr_ST_LT
                        GoTo Eingabefehler
                    End If
            End Select
        End If

        If iDesign_BeltSupport = 2 Or iDesign_BeltSupport = 3 Then
            ' For belt supports 2 and 3, f must be above 0 and below 1. A value of 0.25 passes,
            ' while 0 or 1 is rejected.
            If dDesign_f = 0 Or dDesign_f >= 1 Then
                iErr_Nr = iErr_f
                GoTo Eingabefehler
            End If
        End If

        ' Each of the four support flags needs a non-zero FS_MK. All four share error 8, so the
        ' same textbox gets the focus.
        If (bDesign_RMK1 = True And dDesign_FS_MK = 0) Then
            iErr_Nr = iErr_FS_MK
            GoTo Eingabefehler
        End If

        If (bDesign_RMK2 = True And dDesign_FS_MK = 0) Then
            iErr_Nr = iErr_FS_MK
            GoTo Eingabefehler
        End If

        If (bDesign_SMK1 = True And dDesign_FS_MK = 0) Then
            iErr_Nr = iErr_FS_MK
            GoTo Eingabefehler
        End If

        If (bDesign_SMK2 = True And dDesign_FS_MK = 0) Then
            iErr_Nr = iErr_FS_MK
            GoTo Eingabefehler
        End If

        ' Jam-barrier and deflector inputs are checked only for cargo type 1. Within each block,
        ' ElseIf reports only the first missing value. MyStau may equal 1, unlike f, but it must
        ' not be 0 or above 1.
        If iCBC_CargoTyp = 1 Then
            If bDesign_JamBarrier = True Then
                If dDesign_Anz_Stausperren = 0 Then
                    iErr_Nr = iErr_Anz_Stausperren
                    GoTo Eingabefehler
                ElseIf dDesign_Stck_pro_Stausperre = 0 Then
                    iErr_Nr = iErr_Stck_pro_Stausperre
                    GoTo Eingabefehler
                ElseIf dDesign_MyStau = 0 Or dDesign_MyStau > 1 Then
                    iErr_Nr = iErr_MyStau
                    GoTo Eingabefehler
                End If
            End If

            If bDesign_Deflector = True Then
                If dDesign_Anz_Deflector = 0 Then
                    iErr_Nr = iErr_Anz_Deflector
                    GoTo Eingabefehler
                ElseIf dDesign_MyStau = 0 Or dDesign_MyStau > 1 Then
                    iErr_Nr = iErr_MyStau
                    GoTo Eingabefehler
                End If
            End If
        End If


        'calculate

        dDesign_FS_Scraper = 0
        ' Scraper rows start at index 1. Columns 2, 5, 6, 12 and 7 are read as the count, the
        ' specific force, the friction value, the length link and the length. Columns 7, 8 and 9
        ' are written back.
        For iScrprs = 1 To iDesign_Scraper_Anz
            dScraper_Editor_Stck = CDec(Val(Replace(sDesign_ScraperField(iScrprs, 2), ",", ".")))
            dScraper_Editor_FS_spec = CDec(Val(Replace(sDesign_ScraperField(iScrprs, 5), ",", ".")))
            dScraper_Editor_MyS = CDec(Val(Replace(sDesign_ScraperField(iScrprs, 6), ",", ".")))
            iScraper_Editor_LengthLink = CInt(Val(sDesign_ScraperField(iScrprs, 12)))
            ' A link value of 1 or 2 overrides the stored length with the current belt width or
            ' LT. Writing column 7 back then keeps the displayed length in step with the form.
            Select Case iScraper_Editor_LengthLink
                Case 1   'link to Beltwidth  (Bandbreite)
                    dScraper_Editor_LS = dDesign_BeltWidth
                Case 2   'link to Loaded Trough Length LT
                    dScraper_Editor_LS = dDesign_LT
                Case Else
                    dScraper_Editor_LS = CDec(Val(Replace(sDesign_ScraperField(iScrprs, 7), ",", ".")))
            End Select
            ' Example: a specific force of 50, a friction value of 0.6 and a length of 1000 give
            ' 50*0.6*1000/1000 = 30 per scraper; with 2 scrapers column 9 becomes 60.
            dScraper_Editor_FU_S_E = dScraper_Editor_FS_spec * dScraper_Editor_MyS * dScraper_Editor_LS / 1000           ' force released by one scraper
            dScraper_Editor_FU_S_G = dScraper_Editor_Stck * dScraper_Editor_FU_S_E           'force released by all scrapers
            sDesign_ScraperField(iScrprs, 7) = dScraper_Editor_LS.ToString
            sDesign_ScraperField(iScrprs, 8) = dScraper_Editor_FU_S_E.ToString
            sDesign_ScraperField(iScrprs, 9) = dScraper_Editor_FU_S_G.ToString
            dDesign_FS_Scraper = dDesign_FS_Scraper + Val(Replace(sDesign_ScraperField(iScrprs, 9), ",", "."))
        Next iScrprs

        ' For other belt supports dDesign_ST_proz is left as it was. The division cannot be by
        ' zero, because a zero belt width or LT was rejected above. Example for mode 1: ST 200
        ' with width 1000 gives 0.2, which is shown as 20.
        If iDesign_BeltSupport = 3 Then 'ST
            Select Case iDesign_ST_Mode
                Case 1 'ST served as percentage
                    dDesign_ST_proz = dDesign_ST / dDesign_BeltWidth
                Case Else   'ST served as distance
                    dDesign_ST_proz = dDesign_ST / dDesign_LT
            End Select
        End If

        'calculate JamBarrier / Deflector
        If iCBC_CargoTyp = 1 Then 'Bulk
            ' This force is reset only for cargo type 1. For other cargo types it keeps whatever
            ' value it held before.
            dDesign_FS_JB_Deflector = 0
            If bDesign_JamBarrier = True Then
                ' Example: 2 barriers with 3 pieces each, a weight value of 10 and MyStau 0.5 give
                ' 2*3*10*9.81*0.5 = 294.3.
                dDesign_FS_JB_Deflector = (dDesign_Anz_Stausperren * dDesign_Stck_pro_Stausperre * dCBC_GC_me_kg * 9.81D) * dDesign_MyStau
                ' force released by jam-barriers = (Qty of jambarrier * Qty per jambarrier * weigth of blocks(kg/m) * g) * my-value
            End If
            ' The deflector force is added to the barrier force, so with both enabled the result
            ' label shows their sum.
            If bDesign_Deflector Then
                'force released by spoon
                dDesign_FS_JB_Deflector = dDesign_FS_JB_Deflector + (dDesign_Anz_Deflector * dCBC_GC_me_kg * 9.81D) * dDesign_MyStau
            End If

        End If

        ' This value is shown by Show_Results and copied into TextBox_C by Button_Equate_C. The C4
        ' typed by the user is stored separately in dDesign_C4.
        dDesign_C4_calc = Calc_C4(dDesign_LT)

        ' The flag is set before Show_Results so that it is already True when the caller checks it
        ' after the call returns.
        bDesign_CalcSuccess = True
        Show_Results()

        ' This exit keeps a successful run from falling through into the error block.
        Exit Sub

Eingabefehler:
        ' Every case focuses and selects the offending textbox and then shows the same message,
        ' row 70 of sLX_MSG. The ST checks for percentage and for distance both lead to
        ' TextBox_ST.
        Select Case iErr_Nr
            Case iErr_BeltWidth
                TextBox_BeltWidth.Focus()  'set cursor to Textbox
                TextBox_BeltWidth.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_LT
                TextBox_LT.Focus()
                TextBox_LT.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_ST_LT, iErr_ST_MBW
                TextBox_ST.Focus()
                TextBox_ST.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_f    'coefficient of friction conveyor-belt/suurrounding structure must be between 0 and 1
                TextBox_MyL.Focus()
                TextBox_MyL.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_FS_MK    'if a middle rollerbed-support on a bending-area or SMK1 have been selected, then the size of the force must be given
                TextBox_FS_MK.Focus()
                TextBox_FS_MK.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_Anz_Stausperren    'parameters for jam barriers
                TextBox_Anz_Stausperren.Focus()
                TextBox_Anz_Stausperren.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_Stck_pro_Stausperre    'parameters for jam barriers
                TextBox_Stck_pro_Stausperre.Focus()
                TextBox_Stck_pro_Stausperre.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_Anz_Deflector
                TextBox_Anz_Deflector.Focus()
                TextBox_Anz_Deflector.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case iErr_MyStau    'parameters for jam barriers
                TextBox_MyStau.Focus()
                TextBox_MyStau.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select        'error select-case
    End Sub

    ''' <summary>
    ''' Updates the warning icons and the result labels from the fields that Berechnung has just
    ''' set.
    ''' </summary>
    Private Sub Show_Results()

        PictureBox_Warning_Alpha_max.Visible = False
        ' The alpha warning applies only to cargo type 2 and is hidden first, so a warning from an
        ' earlier run does not stay visible.
        If iCBC_CargoTyp = 2 AndAlso dCBC_Design_Alpha_max > dCBC_BM_Delta_max Then
            PictureBox_Warning_Alpha_max.Visible = True
        End If


        If dDesign_BeltWidth < dCBC_Cargo_Bmin Then
            PictureBox_Warning_B.Visible = True
        Else
            PictureBox_Warning_B.Visible = False
        End If

        ' The value is rounded to iDesign_Dec places and formatted with the invariant culture, so
        ' the label always uses a point.
        Label_C_calc_Result.Text = Math.Round(dDesign_C4_calc, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        ' The ratio is stored as a fraction and shown as a percentage.
        Label_Result_ST_proz.Text = Math.Round(dDesign_ST_proz * 100, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_FZ1.Text = Math.Round(dDesign_FS_JB_Deflector, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        ' The grid is refilled after Berechnung has rewritten columns 7 to 9 of the scraper rows.
        Fill_DGV_Scrapers()                                      'Refresh scraper-list
        Label_Result_FZ2.Text = Math.Round(dDesign_FS_Scraper, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        PictureBox_Warning_TR_Abstand_OT.Visible = False
        ' This warning is hidden unless belt support is 2 and view mode is 2. Inside that case it
        ' appears when the distance exceeds half of dCBC_GC_l; for example, with dCBC_GC_l at 1000
        ' any value above 500 shows it.
        If iDesign_BeltSupport = 2 And iCBC_CargoViewMode = 2 Then   'only ST_modes: 2 I-AC and 3 =RC are serves with this feature
            If dDesign_TR_Abstand_OT > dCBC_GC_l / 2 Then
                PictureBox_Warning_TR_Abstand_OT.Visible = True
            End If
            ' In the tooltip text, "|" becomes a line break and "#1" becomes the half-length
            ' threshold.
            ToolTip1.SetToolTip(PictureBox_Warning_TR_Abstand_OT, Replace(Replace(sLX_Design(48), "|", vbCrLf), "#1", (dCBC_GC_l / 2).ToString))
        End If

    End Sub

    ''' <summary>
    ''' Moving the focus first fires Leave on the active textbox. TextBox_C_Leave, for example, then
    ''' normalises its text before Berechnung reads it.
    ''' </summary>
    Private Sub btn_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Calc.Click
        Button_Focus.Focus()
        Berechnung()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Cancel closes the form without copying any working values into the dCBC_ fields.
        bDesign_Data_Changed = False    'set to original value
        Me.Close()
    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click
        Dim iRld_Mkrs_Count As Integer      'index of rollerbed-supports
        Dim iScrprs As Integer  'index of scrapers'

        ' If validation fails, the form stays open with the offending field focused and nothing is
        ' committed.
        Berechnung()
        If Not bDesign_CalcSuccess Then Exit Sub

        dCBC_BeltWidth = dDesign_BeltWidth
        dCBC_Design_LT = dDesign_LT
        dCBC_Design_C4 = dDesign_C4
        iCBC_Design_DrivePos = iDesign_DrivePos
        dCBC_Design_Abst_Unterflur = dDesign_Abst_Unterflur
        bCBC_Design_FDTS = bDesign_FDTS
        bCBC_Design_Reversing = bDesign_Reversing


        iCBC_Design_BeltSupport = iDesign_BeltSupport
        iCBC_Design_ST_Mode = iDesign_ST_Mode
        dCBC_Design_ST = dDesign_ST
        dCBC_Design_ST_proz = dDesign_ST_proz
        dCBC_Design_TR_Abstand_OT = dDesign_TR_Abstand_OT
        dCBC_Design_f = dDesign_f

        bCBC_Design_RMK1 = bDesign_RMK1
        bCBC_Design_RMK2 = bDesign_RMK2
        bCBC_Design_SMK1 = bDesign_SMK1
        bCBC_Design_SMK2 = bDesign_SMK2
        dCBC_Design_FS_MK = dDesign_FS_MK

        bCBC_Design_JamBarrier = bDesign_JamBarrier
        dCBC_Design_Anz_Stausperren = dDesign_Anz_Stausperren
        dCBC_Design_Stck_pro_Stausperre = dDesign_Stck_pro_Stausperre
        bCBC_Design_Deflector = bDesign_Deflector
        dCBC_Design_Anz_Deflector = dDesign_Anz_Deflector
        dCBC_Design_MyStau = dDesign_MyStau

        dCBC_Design_FS_JB_Deflector = dDesign_FS_JB_Deflector

        iCBC_Design_Scraper_Anz = iDesign_Scraper_Anz

        dCBC_Design_FS_Scraper = dDesign_FS_Scraper

        ' Copies columns 0 to 12 of every scraper row, from index 1 up to the current count.
        For iScrprs = 1 To iDesign_Scraper_Anz
            For iRld_Mkrs_Count = 0 To 12
                sCBC_Design_ScraperField(iScrprs, iRld_Mkrs_Count) = sDesign_ScraperField(iScrprs, iRld_Mkrs_Count)
            Next iRld_Mkrs_Count
        Next iScrprs

        iCBC_Design_Dec = iDesign_Dec

        ' These flags tell the caller that the design was accepted and visited. The save button on
        ' the main form is enabled only when the data is not write-protected.
        bDesign_Data_Changed = True
        bCBC_Design_Visited = True
        If Not bCBC_Write_Protected Then frm_cbc_main.Button_SaveFile.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each info button moves the focus away first and then shows message rows from sLX_MSG joined
    ''' by line breaks, with row 1 as the title.
    ''' </summary>
    Private Sub Button_Info_Abst_Unterflur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Info_Abst_Unterflur.Click
        Button_Focus.Focus()
        MsgBox(sLX_MSG(81, 2) + vbCrLf + sLX_MSG(81, 3), MsgBoxStyle.Information, sLX_MSG(81, 1))
    End Sub

    Private Sub Button_Info_MyL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Info_MyL.Click
        Button_Focus.Focus()
        MsgBox(sLX_MSG(80, 2) + vbCrLf + sLX_MSG(80, 3) + vbCrLf + sLX_MSG(80, 4) + vbCrLf + sLX_MSG(80, 5), MsgBoxStyle.Information, sLX_MSG(80, 1))
    End Sub

    Private Sub Button_Info_FS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Info_FS.Click
        Button_Focus.Focus()
        MsgBox(sLX_MSG(82, 2) + vbCrLf + sLX_MSG(82, 3) + vbCrLf + sLX_MSG(82, 4) + vbCrLf + sLX_MSG(82, 5), MsgBoxStyle.Information, sLX_MSG(82, 1))
        'force released due the friction of conveyor-belt on the structure by middle rollerbed-support on a bending-area or a diverter plowshare
    End Sub

    ''' <summary>
    ''' Comma (44) and point (46) both add a point at the caret, at most once. A second
    ''' "0" is refused only when the text is exactly "0". Backspace (8) and digits pass. Every other
    ''' key is filtered, including the minus sign.
    ''' </summary>
    Private Sub TextBox_C_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_C.KeyPress
        'only decimal number allowed
        With TextBox_C
            ' The key's character code chooses the case; setting e.Handled to True drops the key.
            Select Case Asc(e.KeyChar)
                ' Only "." is searched for, because this handler never inserts a comma. Setting
                ' SelectedText replaces any selected text with the point at the caret.
                Case 44, 46
                    ' Allow only 1 occurrence
                    If .Text.IndexOf(".") > -1 Then e.Handled = True : Exit Sub
                    ' Special case: no value given
                    If .Text.Length = 0 Then
                        'When empty and "." or "," keyed the input point is being forced by 0
                        .AppendText("0.") : e.Handled = True
                    Else
                        'When numeric value is in textbox and "." or "," is keyed then only a point is being added
                        .SelectedText = "." : e.Handled = True
                    End If
                Case 48 '"0"
                    If .Text.IndexOf("0") = 0 And .Text.Length = 1 Then e.Handled = True
                Case 49 To 57 '"1" To "9"
                Case 8 ' Allow backspace
                Case Else
                    e.Handled = True ' Filter all other input
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Normalises the text when the box loses focus. Empty or zero text becomes "0", ".5" becomes
    ''' "0.5" and "12." becomes "12".
    ''' </summary>
    Private Sub TextBox_C_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_C.Leave
        With TextBox_C
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" + .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            'Convert to format with decimal point
            Dim dVal As Decimal = CDec(Val(Replace(.Text, ",", ".")))
            ' The value is passed through Decimal, so "007.50" ends up as "7.5". The
            ' culture-dependent comma from ToString is turned back into a point.
            .Text = Replace(dVal.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Uses the C4 from the last Berechnung run, rounded and formatted exactly like
    ''' Label_C_calc_Result.
    ''' </summary>
    Private Sub Button_Equate_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Equate_C.Click
        Button_Focus.Focus()
        TextBox_C.Text = Math.Round(dDesign_C4_calc, iDesign_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Shows rows 2 to 5 of message 83 joined by line breaks, with row 1 as the title.
    ''' </summary>
    Private Sub Button_Info_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Info_C.Click
        Button_Focus.Focus()
        MsgBox(sLX_MSG(83, 2) + vbCrLf + sLX_MSG(83, 3) + vbCrLf + sLX_MSG(83, 4) + vbCrLf + sLX_MSG(83, 5), MsgBoxStyle.Information, sLX_MSG(83, 1))
    End Sub

End Class
