''' <summary>
''' Collects a license order (new and upgrade counts) with the customer's address, shows a running
''' total, and turns the checked input into a mail draft opened through the system's mailto handler.
''' Load lays out the panels, sets localized captions, seeds the counts, shows a notice and fills
''' the fields from a saved order file through Order_Load when one exists. The count boxes filter
''' keystrokes, normalize their text on Leave and call PriceCalc, which writes the shared dOA_ order
''' values that the e-mail button reads. Button_EMail_Click checks the fields in screen order,
''' copies them into shared sOA_ variables, stores them with Order_Save and passes the body to
''' Bestellmail, which builds the mailto query through AddMailParam.
''' </summary>
Public Class frm_cbc_orderform
    Private Sub frm_cbc_orderform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'AutoScaleMode Setting
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)
        'Button bar below the last panel
        Panel_Buttonbar.Top = Panel_Misc.Top + Panel_Misc.Height + 1
        'Resize Smaller
        Me.ClientSize = New System.Drawing.Size(Panel_Order.Left + Panel_Order.Width + 2, Panel_Buttonbar.Top + 43)
        'Language Menu
        Language_Set()
        ' Seeds one new license and no upgrades, so the PriceCalc call below shows a nonzero total
        ' as soon as the form opens.
        TextBox_L.Text = "1"
        TextBox_U.Text = "0"
        ' The notice appears every time the form loads, before the prices and saved customer data
        ' are filled in.
        MsgBox(sLX_MSG(11, 2) & vbCrLf & vbCrLf & sLX_MSG(11, 3) _
                & vbCrLf & vbCrLf & sLX_MSG(11, 4) _
                & vbCrLf & vbCrLf & sLX_MSG(11, 5), MsgBoxStyle.Information, sLX_MSG(11, 1))

        'Prices
        Label_R_Price_L.Text = Module1.sVC_Price
        ' The labels show the module price strings unchanged; only PriceCalc converts their commas
        ' to periods for arithmetic.
        Label_R_Price_U.Text = Module1.sVC_UPrice
        Call PriceCalc()
        'Data from file
        If mdl_cbc_io.FileExists(sAppDataFolder & "\order.ini") Then
            ' Order_Load fills sKdNr and the shared sOA_ values read below, so it must run before
            ' they are copied into the boxes.
            Call Order_Load()
            'Customer Number
            If sKdNr.Length = 5 Then
                Label_R_CusNo.Text = sKdNr
            Else
                Label_R_CusNo.Text = "-"
            End If
            'TextBoxes
            TextBox_Company.Text = sOA_Company
            TextBox_Title.Text = sOA_Anrede
            TextBox_FirstName.Text = sOA_Vorname
            TextBox_Surname.Text = sOA_Name
            TextBox_Street.Text = sOA_Street
            TextBox_ZIP_Code.Text = sOA_ZIP
            TextBox_Place.Text = sOA_City
            TextBox_Country.Text = sOA_Country
            TextBox_EMail.Text = sOA_Email
            TextBox_Register.Text = sOA_Register
        Else
            'TextBoxes
            TextBox_Company.Text = ""
            ' Without a saved order file every customer field starts empty, so the first e-mail
            ' attempt stops at the surname check.
            TextBox_Title.Text = ""
            TextBox_FirstName.Text = ""
            TextBox_Surname.Text = ""
            TextBox_Street.Text = ""
            TextBox_ZIP_Code.Text = ""
            TextBox_Place.Text = ""
            TextBox_Country.Text = ""
            TextBox_EMail.Text = ""
            TextBox_Register.Text = ""
        End If
        ' Created after all controls are positioned and filled; the instance is not kept beyond
        ' this method.
        Dim TabStopSorter As New TabStopSorter(Me, Nothing)

    End Sub

    ''' <summary>
    ''' Sets every caption from the loaded language tables; index 4 serves both count questions and
    ''' index 6 both price labels.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1) 'lormelin Calculators
        'Head
        Label_Head.Text = sLX_OrderAssistant(1) 'ORDER ASSISTANT
        Label_Order.Text = sLX_OrderAssistant(3) 'Choose
        Label_Order_L1.Text = sLX_OrderAssistant(4) 'How many licenses of
        Label_Order_L2.Text = sLX_OrderAssistant(5) 'do you want to order?
        Label_Order_U1.Text = sLX_OrderAssistant(4) 'How many licenses of
        Label_Order_U2.Text = sLX_OrderAssistant(7) 'do you want upgrade?
        Label_Price_L.Text = sLX_OrderAssistant(6) 'Price per license:
        Label_Price_U.Text = sLX_OrderAssistant(6) 'Price per license:
        Label_Price_Total.Text = sLX_OrderAssistant(39) 'Total price:
        Label_CustomerData.Text = sLX_OrderAssistant(8) 'Your customer data
        Label_Company.Text = sLX_OrderAssistant(9) 'Company, organisation (if applicable)
        Label_Name.Text = sLX_OrderAssistant(10) 'Title, first name, surname:
        Label_Street.Text = sLX_OrderAssistant(11) 'Street / No.:
        Label_Address.Text = sLX_OrderAssistant(12) 'Postal code, Place:
        Label_Country.Text = sLX_OrderAssistant(13) 'Country:
        Label_EMail.Text = sLX_OrderAssistant(14) 'E-mail:
        Label_Register.Text = sLX_OrderAssistant(15)    'Register license(s) for
        Label_CusNo.Text = sLX_OrderAssistant(2) 'Your customer no.:
        Label_Payment.Text = sLX_OrderAssistant(16) 'Desired method of payment
        ' The superscript one and two markers tie the payment options to the footnote labels
        ' Label_Pay1_1 and Label_Pay2_1 set below.
        RadioButton1.Text = sLX_OrderAssistant(17) & " " & ChrW(185) 'Payment via bank transfe...
        RadioButton2.Text = sLX_OrderAssistant(18) & " " & ChrW(185) 'Payment via PayPal...
        RadioButton3.Text = sLX_OrderAssistant(19) & " " & ChrW(178)  'By invoice...
        Label_Pay1_1.Text = ChrW(185) & "... " & sLX_OrderAssistant(20) 'Advice of delivery...
        Label_Pay1_2.Text = sLX_OrderAssistant(21) 'After recept of payment...
        Label_Pay2_1.Text = ChrW(178) & "... " & sLX_OrderAssistant(22) 'You receive the advice of delivery...
        Label_Misc.Text = sLX_OrderAssistant(23) 'Miscellaneous
        CheckBox_InfoMail.Text = sLX_OrderAssistant(24)   'I want to be irformed about new products...
        Label_Remarks.Text = sLX_OrderAssistant(25) 'Remarks:
        Button_Cancel.Text = sLX_General(11) 'Cancel
        Button_PriceList.Text = sLX_OrderAssistant(26)
        Button_OrderForm.Text = sLX_OrderAssistant(27)
        Button_EMail.Text = sLX_OrderAssistant(28) 'Generate e-mail
    End Sub

    Private Sub Button_PriceList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PriceList.Click
        ' Moving focus to Button_Focus raises Leave on a count or name box that still has focus,
        ' so its normalization runs first.
        Button_Focus.Focus()
        System.Diagnostics.Process.Start("https://www.lormelin.de/preisliste/")
    End Sub

    Private Sub Button_OrderForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OrderForm.Click
        Button_Focus.Focus()
        ' Same focus shift as the price list button, then the order form is shown by
        ' BASIC_ShowOrderForm.
        Call BASIC_ShowOrderForm()
    End Sub

    ''' <summary>
    ''' Validates the order, stores the customer data and opens a mail draft; iError records the
    ''' first problem found, and the Jump block at the end reports it.
    ''' </summary>
    Private Sub Button_EMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EMail.Click
        Dim iError As Integer   'Error identifier
        Dim sEMail As String    'Temp string for the mail address
        Dim sAll As String      'The whole text for the mail
        ' The focus shift lets a pending Leave handler normalize its box, and PriceCalc then
        ' reloads dOA_LicAnz, dOA_ULicAnz and dOA_GP from the current text.
        Button_Focus.Focus()
        Call PriceCalc()
        iError = 0
        ' Fails only when both counts are below one; for example 0 new and 2 upgrades passes.
        If dOA_LicAnz < 1 And dOA_ULicAnz < 1 Then iError = 1 'Missing Licence Number
        If iError = 0 Then
            'Transfer Data 
            sOA_Company = Trim(TextBox_Company.Text) : TextBox_Company.Text = sOA_Company                  'Company
            sOA_Anrede = Trim(TextBox_Title.Text) : TextBox_Title.Text = sOA_Anrede                  'Title
            sOA_Vorname = Trim(TextBox_FirstName.Text) : TextBox_FirstName.Text = sOA_Vorname            'First Name
            sOA_Name = Trim(TextBox_Surname.Text) : TextBox_Surname.Text = sOA_Name                  'Family Name
            ' Company, title and first name are optional. The nested checks run in screen order
            ' and stop at the first empty required field, so iError holds a single code and later
            ' boxes are not trimmed.
            If sOA_Name = "" Then
                iError = 2
            Else
                sOA_Street = Trim(TextBox_Street.Text) : TextBox_Street.Text = sOA_Street                  'Street
                If sOA_Street = "" Then
                    iError = 3
                Else
                    sOA_ZIP = Trim(TextBox_ZIP_Code.Text) : TextBox_ZIP_Code.Text = sOA_ZIP                  'ZIP Code
                    If sOA_ZIP = "" Then
                        iError = 4
                    Else
                        sOA_City = Trim(TextBox_Place.Text) : TextBox_Place.Text = sOA_City                  'City
                        If sOA_City = "" Then
                            iError = 5
                        Else
                            sOA_Country = Trim(TextBox_Country.Text) : TextBox_Country.Text = sOA_Country                  'Country
                            If sOA_Country = "" Then
                                iError = 6
                            Else
                                sOA_Email = Trim(TextBox_EMail.Text) : TextBox_EMail.Text = sOA_Email                  'E-Mail address
                                If sOA_Email = "" Then
                                    iError = 7
                                Else
                                    'CHECK THE VALIDITY OF THE EMAIL ADDRESS
                                    sEMail = ""
                                    'The position of the "@" in the string
                                    If sOA_Email.IndexOf("@") > 0 Then
                                        'Read EMail address for domain
                                        sEMail = sOA_Email.Substring(sOA_Email.IndexOf("@") + 1)
                                    Else
                                        ' IndexOf("@") > 0 requires at least one character before
                                        ' the @; for text with no @ or starting with one, this
                                        ' jumps straight to the report and skips every later step.
                                        iError = 7
                                        GoTo Jump
                                    End If
                                    'VALIDITY CHECK
                                    'Missing period or period first or last
                                    If sEMail.IndexOf(".") <= 0 Then
                                        iError = 7
                                    ElseIf sEMail.LastIndexOf(".") = sEMail.Length - 1 Then
                                        ' A trailing period fails too: for "a@b." the domain "b."
                                        ' has LastIndexOf 1, which equals Length - 1.
                                        iError = 7
                                    Else
                                        'Register
                                        sOA_Register = Trim(TextBox_Register.Text) : TextBox_Register.Text = sOA_Register                  'Register
                                        ' Register text is normally prefilled by the Leave
                                        ' handlers of company and surname, so it is empty only if
                                        ' the user cleared it.
                                        If sOA_Register = "" Then
                                            iError = 8
                                        Else
                                            'The Rest
                                            If RadioButton1.Checked Then iOA_Payment = 1
                                            ' If no radio button is checked, iOA_Payment keeps
                                            ' whatever value it held before.
                                            If RadioButton2.Checked Then iOA_Payment = 2
                                            If RadioButton3.Checked Then iOA_Payment = 3
                                            ' The CheckState is converted to Boolean, so Unchecked
                                            ' gives False and Checked or Indeterminate give True.
                                            bOA_InfoMail = CheckBox_InfoMail.CheckState
                                            sOA_Remarks = Trim(TextBox_Remarks.Text)                       'Anmerkungen
                                            'E-Mail Abfasen + versenden
                                            sEMail = ""
                                            sAll = ""
                                            sAll = sLX_OrderAssistant(29) & vbCrLf
                                            sAll = sAll & sLX_OrderAssistant(30) & vbCrLf 'Please send the order form for licences of
                                            ' The count check above excludes both counts being
                                            ' below one, so the last branch covers orders where
                                            ' both counts are positive and lists the purchase line
                                            ' and then the upgrade line.
                                            If dOA_LicAnz > 0 And dOA_ULicAnz < 1 Then
                                                'To buy
                                                sAll = sAll & sLX_OrderAssistant(32) & dOA_LicAnz.ToString & sLX_OrderAssistant(33) & "EUR " & sVC_Price & vbLf
                                            ElseIf dOA_LicAnz < 1 And dOA_ULicAnz > 0 Then
                                                'To upgrade
                                                sAll = sAll & sLX_OrderAssistant(32) & dOA_ULicAnz.ToString & sLX_OrderAssistant(38) & "EUR " & sVC_UPrice & vbLf
                                            Else
                                                'To buy and to upgrade
                                                sAll = sAll & sLX_OrderAssistant(32) & dOA_LicAnz.ToString & sLX_OrderAssistant(33) & "EUR " & sVC_Price & vbLf
                                                sAll = sAll & sLX_OrderAssistant(37)
                                                sAll = sAll & dOA_ULicAnz.ToString & sLX_OrderAssistant(38) & "EUR " & sVC_UPrice & vbLf
                                            End If
                                            'Price 
                                            sAll = sAll & sLX_OrderAssistant(36) & vbLf
                                            ' The total comes from the PriceCalc call at the top;
                                            ' "f2" gives two decimals in the current culture, for
                                            ' example 37.5 becomes "37.50" or "37,50".
                                            sAll = sAll & "EUR " & dOA_GP.ToString("f2") & vbCrLf
                                            'Payment method
                                            sAll = sAll & sLX_OrderAssistant(16) & ":" & vbLf
                                            ' Only payment codes 1 to 3 add a line; any other
                                            ' value leaves the payment section with just its
                                            ' heading.
                                            Select Case iOA_Payment
                                                Case 1
                                                    sAll = sAll & sLX_OrderAssistant(17) & vbCrLf
                                                Case 2
                                                    sAll = sAll & sLX_OrderAssistant(18) & vbCrLf
                                                Case 3
                                                    sAll = sAll & sLX_OrderAssistant(19) & vbCrLf
                                            End Select
                                            'Recipient Address
                                            sAll = sAll & sLX_OrderAssistant(34) & vbLf
                                            ' The company line appears only when one was entered,
                                            ' so private orders start the address with the name.
                                            If Len(sOA_Company) > 0 Then sAll = sAll & sOA_Company & vbLf
                                            sAll = sAll & sOA_Anrede & " " & sOA_Vorname & " " & sOA_Name & vbLf
                                            sAll = sAll & sOA_Street & vbLf
                                            sAll = sAll & sOA_ZIP & " " & sOA_City & vbLf
                                            sAll = sAll & sOA_Country & vbLf & vbCrLf
                                            'Register License for
                                            sAll = sAll & sLX_OrderAssistant(35) & sOA_Register & vbCrLf
                                            'Customer Number
                                            If sOA_KdNr <> "" Then sAll = sAll & sLX_OrderAssistant(2) & " " & sOA_KdNr & vbCrLf
                                            'E-Mail
                                            sAll = sAll & sLX_OrderAssistant(14) & " " & sOA_Email & vbCrLf
                                            'Information by e-mail
                                            If bOA_InfoMail Then sAll = sAll & sLX_OrderAssistant(24) & vbCrLf 'I want to be irformed about new products...
                                            'Remarks
                                            If sOA_Remarks.Length > 0 Then
                                                sAll = sAll & sLX_OrderAssistant(25) & vbLf 'Remarks:
                                                sAll = sAll & sOA_Remarks & vbCrLf
                                            End If
                                            'Signature
                                            sAll = sAll & sLX_OrderAssistant(31) & sLX_General(1) & ", " & sLX_General(2) & Application.ProductVersion 'Sent by lormelin Calculator version:
                                            'Save Customer Data
                                            Call Order_Save()
                                            ' The subject reuses the caption text of Label_Order
                                            ' (index 3).
                                            Call Bestellmail("lormelin@lormelin.de", sLX_OrderAssistant(3), sAll)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
Jump:
        ' Every path ends here; iError 0 shows nothing. Codes 2 to 8 share one message and differ
        ' only in which box receives focus and selection.
        Select Case iError
            Case 1  'Missing License Number
                ' Focus and SelectAll let the user overtype the bad value at once.
                TextBox_L.Focus()
                TextBox_L.SelectAll()
                MsgBox(sLX_MSG(12, 2), MsgBoxStyle.Critical, sLX_MSG(12, 1))
                'Fehlende Anzahl!
                'Bitte geben Sie Anzahl angeforderter Lizenzen ein (mindestens 1).
            Case 2  'Missing Last Name(s)
                TextBox_Surname.Focus()
                TextBox_Surname.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 3  'Missing Street
                TextBox_Street.Focus()
                TextBox_Street.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 4  'Missing ZIP Code
                TextBox_ZIP_Code.Focus()
                TextBox_ZIP_Code.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 5  'Missing City
                TextBox_Place.Focus()
                TextBox_Place.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 6  'Missing Country
                TextBox_Country.Focus()
                TextBox_Country.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 7  'Missing or Wrong  E-Mail
                TextBox_EMail.Focus()
                TextBox_EMail.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.
            Case 8  'Missing Register
                TextBox_Register.Focus()
                TextBox_Register.SelectAll()
                MsgBox(sLX_MSG(13, 2), MsgBoxStyle.Critical, sLX_MSG(13, 1))
                'Fehlende Angaben!
                'Bitte Angaben in allen kursiv dargestellten Feldern ausfüllen.

        End Select
    End Sub

    ''' <summary>
    ''' Builds "mailto: " plus the recipient and a query string; subject and body are added only
    ''' when non-empty. The body's line feeds and carriage returns become percent escapes, because a
    ''' mailto URI cannot carry raw line breaks, and all other characters pass through unchanged.
    ''' </summary>
    Private Sub Bestellmail(ByVal sRecipient As String, Optional ByVal sSubject As String = "", Optional ByVal sBody As String = "")
        Dim sParam As String = ""
        If sSubject.Length > 0 Then AddMailParam(sParam, "subject=" + sSubject)
        If sBody.Length > 0 Then AddMailParam(sParam, "body=" + sBody.Replace(vbLf, "%0d").Replace(vbCr, "%0a"))
        System.Diagnostics.Process.Start("mailto: " + sRecipient + sParam)
    End Sub

    ''' <summary>
    ''' The first parameter is prefixed with "?" and each later one with "&amp;"; a subject followed
    ''' by a body gives "?subject=...&amp;body=...".
    ''' </summary>
    Private Sub AddMailParam(ByRef sAllParam As String, ByVal sParam As String)
        If sAllParam = String.Empty Then
            sAllParam = "?" + sParam
        Else
            sAllParam = sAllParam + "&" + sParam
        End If
    End Sub

    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Closes without saving, but shared sOA_ values already set by the Leave handlers remain
        ' changed.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Accepts only digits and backspace, so periods, commas and minus signs are blocked. A zero is
    ''' refused only when the box holds exactly "0", preventing "00"; "05" can still be typed and is
    ''' cleaned up on Leave.
    ''' </summary>
    Private Sub TextBox_L_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_L.KeyPress
        With TextBox_L
            Select Case Asc(e.KeyChar)
                Case 48     'Null ?
                    If .Text.IndexOf("0") = 0 And .Text.Length = 1 Then
                        e.Handled = True
                    Else
                        '   ok
                    End If
                Case 49 To 57 'andere Zahlen sind ok
                    '   ok
                Case 8      'Backspace ist ok
                    '   ok
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Empty or zero-valued text becomes "0", and leading or trailing periods are repaired before
    ''' parsing. Val reads only period decimals, so commas are turned into periods first and back
    ''' again after Decimal.ToString. For example "05" gives Val 5 and the text "5". PriceCalc then
    ''' updates the total.
    ''' </summary>
    Private Sub TextBox_L_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_L.Leave
        Dim Wert As Decimal
        With TextBox_L
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                'Länge=0
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                'Erstes Zeichen ist "."
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    'Letztes Zeichen ist "."
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            Wert = Val(Replace(.Text, ",", "."))
            .Text = Replace(Wert.ToString, ",", ".")
        End With
        PriceCalc()
    End Sub

    ''' <summary>
    ''' Same keystroke filter as TextBox_L_KeyPress, applied to the upgrade count.
    ''' </summary>
    Private Sub TextBox_U_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_U.KeyPress
        With TextBox_U
            Select Case Asc(e.KeyChar)
                Case 48     'Null ?
                    If .Text.IndexOf("0") = 0 And .Text.Length = 1 Then
                        e.Handled = True
                    Else
                        '   ok
                    End If
                Case 49 To 57 'andere Zahlen sind ok
                    '   ok
                Case 8      'Backspace ist ok
                    '   ok
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_L_Leave, for the upgrade count, followed by a new total.
    ''' </summary>
    Private Sub TextBox_U_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_U.Leave
        Dim Wert As Decimal
        With TextBox_U
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                'Länge=0
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                'Erstes Zeichen ist "."
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    'Letztes Zeichen ist "."
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If
            Wert = Val(Replace(.Text, ",", "."))
            .Text = Replace(Wert.ToString, ",", ".")
        End With
        PriceCalc()
    End Sub

    ''' <summary>
    ''' Total = new count × price + upgrade count × upgrade price, with comma decimals in the price
    ''' strings read as periods. For example 2 × "49,00" + 1 × "19,50" gives 98 + 19.5 = 117.50. The
    ''' dOA_ values it writes are the ones the e-mail button checks and prints.
    ''' </summary>
    Private Sub PriceCalc()
        dOA_LicAnz = Val(TextBox_L.Text)
        dOA_ULicAnz = Val(TextBox_U.Text)
        dOA_GP = dOA_LicAnz * Val(Replace(sVC_Price, ",", ".")) + dOA_ULicAnz * Val(Replace(sVC_UPrice, ",", "."))
        Label_R_Price_Total.Text = dOA_GP.ToString("f2")
    End Sub

    ''' <summary>
    ''' Writes the trimmed company back and copies it into the register box only when that box is
    ''' empty, so text the user entered there is kept.
    ''' </summary>
    Private Sub TextBox_Company_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Company.Leave
        sOA_Company = Trim(TextBox_Company.Text) : TextBox_Company.Text = sOA_Company
        sOA_Register = Trim(TextBox_Register.Text)
        If sOA_Register.Length = 0 Then TextBox_Register.Text = sOA_Company
    End Sub

    ''' <summary>
    ''' Trims first name and surname and, when the register box is still empty, fills it with "first
    ''' name surname". Whichever of this handler or the company handler runs first with an empty
    ''' register decides the prefill.
    ''' </summary>
    Private Sub TextBox_Surname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Surname.Leave
        sOA_Vorname = Trim(TextBox_FirstName.Text) : TextBox_FirstName.Text = sOA_Vorname
        sOA_Name = Trim(TextBox_Surname.Text) : TextBox_Surname.Text = sOA_Name
        sOA_Register = Trim(TextBox_Register.Text)
        If sOA_Register.Length = 0 Then TextBox_Register.Text = sOA_Vorname & " " & sOA_Name
    End Sub

End Class
