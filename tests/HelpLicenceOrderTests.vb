''' <summary>Help tab dialogs: order assistant, register, About, intro, update check, documents.</summary>
Public Class HelpLicenceOrderTests

    ''' <summary>A fresh profile as the first start makes it, German texts.</summary>
    Private Sub Profile()
        ' A fresh profile: the shipped ini folder is copied into the app data folder, German texts
        ' are loaded, and KeyField_Def runs after the language file.
        NewProfile()
        mdl_cbc_io.CopyFolder(Application.StartupPath & "\ini", sAppDataFolder, False, True)
        sLanguage = "de" : LanguageFile_Load() : KeyField_Def()
    End Sub

    <Fact>
    Public Sub Order_mail_button_saves_order_ini_and_the_register_dialog_reads_it_back()
        Profile()
        Dim frm As New frm_cbc_orderform
        frm.TextBox_L.Text = "2" : frm.TextBox_U.Text = "1"
        frm.TextBox_FirstName.Text = "Tom" : frm.TextBox_Surname.Text = " Tester "
        ' Leaving the surname box fills the register name from the first name and the trimmed
        ' surname, joined by one space.
        Click(frm, "TextBox_Surname_Leave")
        Assert.Equal("Tom Tester", frm.TextBox_Register.Text)
        frm.TextBox_Street.Text = "Weg 1" : frm.TextBox_ZIP_Code.Text = "12345" : frm.TextBox_Place.Text = "Stadt"
        frm.TextBox_Country.Text = "Deutschland" : frm.TextBox_EMail.Text = "tom@firma.de"
        frm.RadioButton2.Checked = True : frm.CheckBox_InfoMail.Checked = True : frm.TextBox_Remarks.Text = "Bitte schnell"
        ' The mail client cannot be started here; order.ini is saved before.
        Try : Click(frm, "Button_EMail_Click") : Catch : End Try
        ' The mail handler throws where no mail client starts, but order.ini is already saved by
        ' then; the total for 2 and 1 items is shown with a decimal comma.
        Assert.Equal("124,70", frm.Label_R_Price_Total.Text)
        ' The order fields are cleared, so the values the register dialog shows must come from
        ' order.ini: payment 2 from RadioButton2, the info mail flag, the remark, and the surname
        ' alone in sOA_Name.
        sOA_Name = "" : sOA_Register = "" : iOA_Payment = 0 : bOA_InfoMail = False : sOA_Remarks = ""
        Dim frmReg As New frm_cbc_register
        frmReg.Show()
        Assert.Equal("Tom Tester", frmReg.txt_KdName.Text)
        Assert.Equal({"Tester", "Bitte schnell"}, {sOA_Name, sOA_Remarks})
        Assert.Equal(2, iOA_Payment) : Assert.True(bOA_InfoMail)
        frmReg.Close() : frm.Dispose()
    End Sub

    <Fact>
    Public Sub Order_counts_take_digits_only_and_drop_leading_zeros()
        Profile()
        Dim frm As New frm_cbc_orderform
        Dim eLetter As New KeyPressEventArgs("a"c), eZero As New KeyPressEventArgs("0"c)
        frm.TextBox_L.Text = "0"
        ' The box already holds "0". A letter is rejected, and so is a second zero, which would
        ' only add a leading zero.
        Invoke(frm, "TextBox_L_KeyPress", Nothing, eLetter) : Invoke(frm, "TextBox_L_KeyPress", Nothing, eZero)
        Assert.True(eLetter.Handled And eZero.Handled)
        frm.TextBox_L.Text = "007" : frm.TextBox_U.Text = ""
        ' The Leave handlers tidy the counts: "007" becomes "7" and an empty box becomes "0". The
        ' total is recalculated for 7 and 0 items, giving 349,30.
        Click(frm, "TextBox_L_Leave") : Click(frm, "TextBox_U_Leave")
        Assert.Equal({"7", "0", "349,30"}, {frm.TextBox_L.Text, frm.TextBox_U.Text, frm.Label_R_Price_Total.Text})
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Register_boxes_take_their_characters_and_the_code_in_capitals()
        Profile()
        Dim frm As New frm_cbc_register
        Dim eLetter As New KeyPressEventArgs("a"c), eDigit As New KeyPressEventArgs("7"c)
        ' The customer number box rejects letters and lets digits through. A key box turns what it
        ' is given into capitals.
        Invoke(frm, "txt_KdNr_KeyPress", Nothing, eLetter) : Invoke(frm, "txt_KdNr_KeyPress", Nothing, eDigit)
        Assert.True(eLetter.Handled) : Assert.False(eDigit.Handled)
        frm.txt_Key1.Text = "ab1"
        Assert.Equal("AB1", frm.txt_Key1.Text)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub About_and_intro_show_the_trial_notice_and_the_starts()
        Profile()
        ' In the trial with 3 starts, About shows the trial notice instead of the customer label,
        ' and its starts label ends with the count. The intro form follows the same rule.
        bShareware = True : lRuns = 3
        Dim frm As New frm_cbc_info
        frm.Show()
        Assert.True(frm.lbl_Shareware.Visible) : Assert.False(frm.lbl_Kunde.Visible)
        Assert.EndsWith(" 3", frm.lbl_Starts.Text)
        frm.Close()
        Dim frmIntro As New frm_cbc_intro
        frmIntro.Show()
        Assert.True(frmIntro.Label_Shareware.Visible) : Assert.False(frmIntro.Label_Kunde.Visible)
        frmIntro.Close()
    End Sub

    <Fact>
    Public Sub Update_check_from_Help_is_manual_and_sends_the_version()
        Profile()
        ' Check_Version escapes the version for the query: "+" becomes %2B and the space becomes
        ' %20.
        sVC_Version = "4.0.1+a b" : Check_Version()
        Assert.Equal("4.0.1%2Ba%20b", sVC_Content)
        Dim frm As New frm_cbc_main
        ' The flag is cleared first, so only the Help tab's button can have set it to mark the
        ' check as manual.
        bUpdateCheck_manuell = False
        Click(frm, "Button_Help_UpdateCheck_Click")
        Assert.True(bUpdateCheck_manuell)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Handbook_EULA_and_order_form_lie_beside_the_program()
        NewProfile()
        ' Each document is looked for in the docs folder beside the program, and the failure
        ' message names the missing file.
        For Each sDoc As String In {"cbc_handbook.html", "cbc_eula.txt", "cbc_orderform.html"}
            Assert.True(File.Exists(Application.StartupPath & "/docs/" & sDoc), sDoc)
        Next
    End Sub

End Class
