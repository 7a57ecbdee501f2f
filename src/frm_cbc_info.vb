''' <summary>
''' Shows an about and registration dialog. On load it reads tab-separated customer and licence
''' fields from the ini file through DB_Load, decodes the stored licence date, and then calls
''' Language_Set to fill the labels from the sLX_General text table. The bShareware flag then
''' decides whether the shareware notice or the customer and licence labels are visible. The link
''' labels start external targets through Process.Start, and OK closes the form.
''' </summary>
Public Class frm_cbc_info

    Private Sub frm_cbc_info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)

        Dim iLic_Date_char As String
        Dim iLic_Date_int As Integer

        sFName = sAppDataFolder & "\TelraTo4\cbcreg.ini"
        ' The four fields read below come from sDB_Field as filled by this call, so they reflect
        ' this file's contents.
        DB_Load(sFName, vbTab)

        sKdName = sDB_Field(0, 1)
        sKdNr = sDB_Field(1, 1)
        sLicenseKey = sDB_Field(2, 1)
        sLicenseDate = sDB_Field(3, 1)
        sLicenseDate2 = ""

        ' Only a 10-character stored date is decoded. Each character is shifted down 17 code
        ' points, so 'A' (65) becomes '0' (48), and positions 3 and 6 are forced to dots, giving
        ' the shape xx.xx.xxxx. Any other length shows "-".
        If sLicenseDate.Length = 10 Then
            For i As Integer = 1 To 10

                iLic_Date_char = Mid(sLicenseDate, i, 1)
                iLic_Date_int = Asc(iLic_Date_char) - 17
                If i = 3 Then iLic_Date_int = Asc(".")
                If i = 6 Then iLic_Date_int = Asc(".")
                sLicenseDate2 = sLicenseDate2 & Chr(iLic_Date_int)
            Next
        Else
            sLicenseDate2 = "-"
        End If

        ' This must run after the decoding above, because Language_Set displays sLicenseDate2.
        Call Language_Set()

        ' Things to do when SHAREWARE:
        If bShareware = False Then
            lbl_Shareware.Visible = False
            lbl_Kunde.Visible = True
            lbl_Kd_Nr.Visible = True
            lbl_Lic_Nr.Visible = True
            lbl_Lic_Expired.Visible = True
        Else
            lbl_Shareware.Visible = True
            lbl_Kunde.Visible = False
            lbl_Kd_Nr.Visible = False
            lbl_Lic_Nr.Visible = False
            lbl_Lic_Expired.Visible = False
        End If

        Me.Button_OK.Focus()

    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub

    Private Sub llbl_Web_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_Web.LinkClicked
        Process.Start("https://www.beltcalc.example")
    End Sub

    Private Sub llbl_News_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_News.LinkClicked
        Process.Start("https://twitter.com/beltcalc_news")
    End Sub

    Private Sub llbl_Email_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel_Email.LinkClicked
        Process.Start("mailto:info@beltcalc.example")
    End Sub

' ======================================================
    Private Sub Language_Set()

        ' Form Text & Info_Group & Buttons:
        Me.Text = sLX_General(38) & sLX_General(1)
        lbl_ProgName.Text = sLX_General(1)
        lbl_Version.Text = sLX_General(2) & Application.ProductVersion & "  (23.01.2022)"
        lbl_Copyright.Text = sLX_General(3)
        lbl_Rights.Text = sLX_General(4)

        lbl_Reg.Text = sLX_General(5)
        lbl_Shareware.Text = sLX_General(20)

        lbl_Kunde.Text = sKdName
        lbl_Kd_Nr.Text = sLX_General(6) & sKdNr
        lbl_Starts.Text = sLX_General(8) & lRuns.ToString

        lbl_Contact.Text = sLX_General(9)

        ' Val turns non-numeric text into 0, which takes this first branch and shows the licence
        ' number. Values of 71 or more show the decoded expiry date instead, coloured firebrick
        ' when bLic_STE_Expired is set.
        If Val(sLicNr) < 71 Then
            ' Individual Licensing (pre STE/2021):
            lbl_Lic_Nr.Text = sLX_General(7) & sLicNr
            lbl_Lic_Expired.Text = sLX_General(17) & sLX_General(18)
        Else
            ' STE-Version: (sLicNr = STE-digits)
            lbl_Lic_Nr.Text = "(" & sLX_General(16) & ")"
            lbl_Lic_Expired.Text = sLX_General(17) & sLicenseDate2
            If bLic_STE_Expired = True Then lbl_Lic_Expired.ForeColor = Color.Firebrick
        End If

        Button_OK.Text = sLX_General(10)

    End Sub

End Class
