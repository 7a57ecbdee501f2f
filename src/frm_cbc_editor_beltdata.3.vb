' Edits one belt record held in the shared string array sBeltData_BeltsTemp. On accept, the input
' fields are checked in a fixed order and the first failing field gets focus and a localized error
' box. If every check passes, all fields are copied into fixed slots of the array,
' bBeltData_Changed is set, and the form closes. Cancel only clears that flag and closes, leaving
' the array as it was. The MKS checkbox enables or disables the panel holding the MKS radius
' field.
Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    '########################## BUTTON CLICK Pass changes through ##########################
    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click
        ' Scratch text reused for the multi-line remark and the annotation before each is stored.
        Dim Message As String = ""
        ' Stays 0 when every check passes; any other value is a code handled by the error Select
        ' Case below. Codes 3–8 and 17–22 are never set here.
        Dim mode As Integer = 0

        ' The checks form one ElseIf chain, so only the first failing field is reported;
        ' reordering them changes which field the user is sent to first.
        If TextBox_Herst.Text.Length = 0 Then
            mode = 1
        ElseIf TextBox_Bez.Text.Length = 0 Then
            mode = 2
        ElseIf Val(TextBox_Bmax.Text) = 0.0 Then
            mode = 9
        ElseIf Val(TextBox_t.Text) = 0.0 Then
            mode = 10
        ElseIf Val(TextBox_kgm2.Text) = 0.0 Then
            mode = 11
        ElseIf Val(TextBox_dmin.Text) = 0.0 Then
            mode = 12
        ElseIf Val(TextBox_d2min.Text) = 0.0 Then
            mode = 13
        ElseIf Val(TextBox_Tmin.Text) < -273.15 Then
            mode = 14
        ElseIf Val(TextBox_Tmax.Text) < Val(TextBox_Tmin.Text) Then
            mode = 15
        ElseIf Val(TextBox_HT.Text) > 100.0 Then
            mode = 16
        ElseIf CheckBox_MKS.Checked And Val(TextBox_MKS_Radius.Text) = 0 Then
            mode = 23

        ElseIf (Val(TextBox_myT.Text) = 0.0 Or Val(TextBox_myT.Text) > 1.0) Then
            mode = 24
        ElseIf (Val(TextBox_myR.Text) = 0.0 Or Val(TextBox_myR.Text) > 1.0) Then
            mode = 25
        ElseIf (Val(TextBox_myStau.Text) = 0.0 Or Val(TextBox_myStau.Text) > 1.0) Then
            mode = 26
        ElseIf Val(TextBox_k1.Text) = 0.0 Then
            mode = 27
        ElseIf Val(TextBox_kmax.Text) = 0.0 Or Val(TextBox_kmax.Text) < Val(TextBox_k1.Text) Then
            mode = 28
        ElseIf (Val(TextBox_MyAT1.Text) = 0.0 Or Val(TextBox_MyAT1.Text) > 1.0) Then
            mode = 29
        ElseIf (Val(TextBox_MyAT2.Text) = 0.0 Or Val(TextBox_MyAT2.Text) > 1.0) Then
            mode = 30
        ElseIf (Val(TextBox_MyAT3.Text) = 0.0 Or Val(TextBox_MyAT3.Text) > 1.0) Then
            mode = 31
        ElseIf (Val(TextBox_MyAT4.Text) = 0.0 Or Val(TextBox_MyAT4.Text) > 1.0) Then
            mode = 32
        ElseIf (Val(TextBox_pzul1.Text) = 0.0 Or Val(TextBox_pzul1.Text) > 1.0) Then
            mode = 33
        ElseIf (Val(TextBox_pzul2.Text) = 0.0 Or Val(TextBox_pzul2.Text) > 1.0) Then
            mode = 34
        ElseIf (Val(TextBox_pzul3.Text) = 0.0 Or Val(TextBox_pzul3.Text) > 1.0) Then
            mode = 35
        ElseIf (Val(TextBox_pzul4.Text) = 0.0 Or Val(TextBox_pzul4.Text) > 1.0) Then
            mode = 36

            'data for new belt to be created
        Else

            ' Only slots 2 to 55 are written here; slots 0, 1, 19 and 20 keep whatever the array
            ' already held.
            sBeltData_BeltsTemp(2) = TextBox_Herst.Text

            ' The language picks the slots: "en" writes designation and remark to 4 and 18, and
            ' every other value writes them to 3 and 17. The other language's slots are left
            ' untouched.
            Select Case sLanguage
                Case "en"
                    sBeltData_BeltsTemp(4) = TextBox_Bez.Text
                    ' Line feeds are dropped first and carriage returns then become " | ". A CR-LF
                    ' break in "a\r\nb" therefore ends up as "a | b", and Trim removes outer
                    ' spaces.
                    Message = Replace(TextBox_Bem.Text, Chr(10), "")
                    Message = Replace(Message, Chr(13), " | ")
                    sBeltData_BeltsTemp(18) = Trim(Message)
                Case Else
                    sBeltData_BeltsTemp(3) = TextBox_Bez.Text
                    Message = Replace(TextBox_Bem.Text, Chr(10), "")
                    Message = Replace(Message, Chr(13), " | ")
                    sBeltData_BeltsTemp(17) = Trim(Message)
            End Select

            ' Slots 5 and 6 are always set to the fixed text "-".
            sBeltData_BeltsTemp(5) = "-"
            sBeltData_BeltsTemp(6) = "-"
            ' Both the label text and the combo index are stored. The index is implicitly
            ' converted to text and is "-1" when nothing is selected.
            sBeltData_BeltsTemp(7) = Label_Combo_Color.Text
            sBeltData_BeltsTemp(8) = ComboBox_Color.SelectedIndex

            ' The raw field text is stored with "." turned into ",", so "12.5" is saved as "12,5".
            ' The value parsed by Val during validation is not what gets stored.
            sBeltData_BeltsTemp(9) = Replace(TextBox_Bmax.Text, ".", ",")
            sBeltData_BeltsTemp(10) = Replace(TextBox_t.Text, ".", ",")
            sBeltData_BeltsTemp(11) = Replace(TextBox_kgm2.Text, ".", ",")
            sBeltData_BeltsTemp(12) = Replace(TextBox_dmin.Text, ".", ",")
            sBeltData_BeltsTemp(13) = Replace(TextBox_d2min.Text, ".", ",")
            sBeltData_BeltsTemp(14) = Replace(TextBox_Tmin.Text, ".", ",")
            sBeltData_BeltsTemp(15) = Replace(TextBox_Tmax.Text, ".", ",")
            sBeltData_BeltsTemp(16) = Replace(TextBox_HT.Text, ".", ",")

            'questions
            If CheckBox_MKR.Checked Then
                ' Each checkbox flag is stored as the text "1" or "0".
                sBeltData_BeltsTemp(21) = "1"
            Else
                sBeltData_BeltsTemp(21) = "0"
            End If

            If CheckBox_MKS.Checked Then
                sBeltData_BeltsTemp(22) = "1"
            Else
                sBeltData_BeltsTemp(22) = "0"
            End If
            'insert MKS radius
            sBeltData_BeltsTemp(23) = Replace(TextBox_MKS_Radius.Text, ".", ",")

            ' Coefficients, momentum classes and punch-depth factors fill slots 24 to 36 in the
            ' same order as the validation chain checked them.
            sBeltData_BeltsTemp(24) = Replace(TextBox_myT.Text, ".", ",")
            sBeltData_BeltsTemp(25) = Replace(TextBox_myR.Text, ".", ",")
            sBeltData_BeltsTemp(26) = Replace(TextBox_myStau.Text, ".", ",")
            sBeltData_BeltsTemp(27) = Replace(TextBox_k1.Text, ".", ",")
            sBeltData_BeltsTemp(28) = Replace(TextBox_kmax.Text, ".", ",")
            sBeltData_BeltsTemp(29) = Replace(TextBox_MyAT1.Text, ".", ",")
            sBeltData_BeltsTemp(30) = Replace(TextBox_MyAT2.Text, ".", ",")
            sBeltData_BeltsTemp(31) = Replace(TextBox_MyAT3.Text, ".", ",")
            sBeltData_BeltsTemp(32) = Replace(TextBox_MyAT4.Text, ".", ",")
            sBeltData_BeltsTemp(33) = Replace(TextBox_pzul1.Text, ".", ",")
            sBeltData_BeltsTemp(34) = Replace(TextBox_pzul2.Text, ".", ",")
            sBeltData_BeltsTemp(35) = Replace(TextBox_pzul3.Text, ".", ",")
            sBeltData_BeltsTemp(36) = Replace(TextBox_pzul4.Text, ".", ",")

            ' Flags for slots 37 to 51 follow the same "1"/"0" pattern, one slot per checkbox.
            If CheckBox_EC.Checked Then
                sBeltData_BeltsTemp(37) = "1"
            Else
                sBeltData_BeltsTemp(37) = "0"
            End If

            If CheckBox_FDA.Checked Then
                sBeltData_BeltsTemp(38) = "1"
            Else
                sBeltData_BeltsTemp(38) = "0"
            End If

            If CheckBox_Halal.Checked Then
                sBeltData_BeltsTemp(39) = "1"
            Else
                sBeltData_BeltsTemp(39) = "0"
            End If

            If CheckBox_quersteif.Checked Then
                sBeltData_BeltsTemp(40) = "1"
            Else
                sBeltData_BeltsTemp(40) = "0"
            End If

            ' These radio buttons write 0, 1 or 2 into slot 41; if none is checked, the slot keeps
            ' its previous value.
            If RadioButton_Mulde0.Checked Then
                sBeltData_BeltsTemp(41) = "0"
            End If
            If RadioButton_Mulde1.Checked Then
                sBeltData_BeltsTemp(41) = "1"
            End If
            If RadioButton_Mulde2.Checked Then
                sBeltData_BeltsTemp(41) = "2"
            End If

            If CheckBox_schwerentflammbar.Checked Then
                sBeltData_BeltsTemp(42) = "1"
            Else
                sBeltData_BeltsTemp(42) = "0"
            End If

            If CheckBox_oelfett.Checked Then
                sBeltData_BeltsTemp(43) = "1"
            Else
                sBeltData_BeltsTemp(43) = "0"
            End If

            If CheckBox_antistatisch.Checked Then
                sBeltData_BeltsTemp(44) = "1"
            Else
                sBeltData_BeltsTemp(44) = "0"
            End If

            If CheckBox_kurve.Checked Then
                sBeltData_BeltsTemp(45) = "1"
            Else
                sBeltData_BeltsTemp(45) = "0"
            End If

            If CheckBox_PT.Checked Then
                sBeltData_BeltsTemp(46) = "1"
            Else
                sBeltData_BeltsTemp(46) = "0"
            End If

            If CheckBox_PL.Checked Then
                sBeltData_BeltsTemp(47) = "1"
            Else
                sBeltData_BeltsTemp(47) = "0"
            End If

            If CheckBox_WK.Checked Then
                sBeltData_BeltsTemp(48) = "1"
            Else
                sBeltData_BeltsTemp(48) = "0"
            End If

            If CheckBox_OS.Checked Then
                sBeltData_BeltsTemp(49) = "1"
            Else
                sBeltData_BeltsTemp(49) = "0"
            End If

            If CheckBox_BS_GT.Checked Then
                sBeltData_BeltsTemp(50) = "1"
            Else
                sBeltData_BeltsTemp(50) = "0"
            End If

            If CheckBox_BS_R.Checked Then
                sBeltData_BeltsTemp(51) = "1"
            Else
                sBeltData_BeltsTemp(51) = "0"
            End If


            ' Slot 52 uses the same three-way pattern as slot 41 and also keeps its old value when
            ' no button is checked.
            If RadioButton_Stau0.Checked Then
                sBeltData_BeltsTemp(52) = "0"
            End If
            If RadioButton_Stau1.Checked Then
                sBeltData_BeltsTemp(52) = "1"
            End If
            If RadioButton_Stau2.Checked Then
                sBeltData_BeltsTemp(52) = "2"
            End If

            ' Same "1"/"0" flag pattern, written with a single-line Else.
            If CheckBox_mechVerb.Checked Then
                sBeltData_BeltsTemp(53) = "1"
            Else : sBeltData_BeltsTemp(53) = "0"
            End If

            'remark
            sBeltData_BeltsTemp(54) = "-"

            'anno
            Message = Replace(TextBox_Anno.Text, Chr(10), "")
            ' The annotation goes through the same line-break flattening as the remark before it
            ' is stored in slot 55.
            Message = Replace(Message, Chr(13), " | ")
            sBeltData_BeltsTemp(55) = Trim(Message)

            ' The flag is raised only after every slot is written, so whoever reads it finds a
            ' complete record in the array.
            bBeltData_Changed = True

            ' Exit Sub skips the error Select Case; with mode at 0 no case would match in any
            ' event.
            Me.Close()
            Exit Sub
        End If

        'cases error
        Select Case mode
            ' Each case focuses the failing field and selects its text so the user can retype it,
            ' then shows the message. Row 1 of sLX_MSG supplies the title and row 2 the text.
            Case 1 'Herst
                TextBox_Herst.Focus()
                TextBox_Herst.SelectAll()
                ' Manufacturer and designation have their own messages (rows 71 and 72); every
                ' numeric check shares row 70.
                MsgBox(sLX_MSG(71, 2), MsgBoxStyle.Critical, sLX_MSG(71, 1))
            Case 2 'no Bez
                TextBox_Bez.Focus()
                TextBox_Bez.SelectAll()
                MsgBox(sLX_MSG(72, 2), MsgBoxStyle.Critical, sLX_MSG(72, 1))
            Case 9 'Bmax
                TextBox_Bmax.Focus()
                TextBox_Bmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 10 't
                TextBox_t.Focus()
                TextBox_t.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 11 'kgm2
                TextBox_kgm2.Focus()
                TextBox_kgm2.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 12 'dmin
                TextBox_dmin.Focus()
                TextBox_dmin.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 13 'd2min
                TextBox_d2min.Focus()
                TextBox_d2min.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 14 'Tmin
                TextBox_Tmin.Focus()
                TextBox_Tmin.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 15 'Tmax
                TextBox_Tmax.Focus()
                TextBox_Tmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 16 'HT
                TextBox_HT.Focus()
                TextBox_HT.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

                'check: if MKS is yes => MKS-Radius > 0
            Case 23
                ' This case is only reached while MKS is checked, so the radius panel is enabled
                ' when focus moves there.
                TextBox_MKS_Radius.Focus()
                TextBox_MKS_Radius.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

                'myT
            Case 24
                ' The coefficient, momentum class and punch-depth cases below repeat the same
                ' focus, select and message pattern with row 70.
                TextBox_myT.Focus()
                TextBox_myT.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 25 'myR
                TextBox_myR.Focus()
                TextBox_myR.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 26 'myStau
                TextBox_myStau.Focus()
                TextBox_myStau.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

                'momentum classes
            Case 27 'k1
                TextBox_k1.Focus()
                TextBox_k1.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 28 'kmax
                TextBox_kmax.Focus()
                TextBox_kmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 29 'MyAT1
                TextBox_MyAT1.Focus()
                TextBox_MyAT1.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 30 'MyAT2
                TextBox_MyAT2.Focus()
                TextBox_MyAT2.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 31 'MyAT3
                TextBox_MyAT3.Focus()
                TextBox_MyAT3.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 32 'MyAT4
                TextBox_MyAT4.Focus()
                TextBox_MyAT4.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))

                'factors for punch depth
            Case 33 'p1
                TextBox_pzul1.Focus()
                TextBox_pzul1.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 34 'p2
                TextBox_pzul2.Focus()
                TextBox_pzul2.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 35 'p3
                TextBox_pzul3.Focus()
                TextBox_pzul3.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 36 'p4
                TextBox_pzul4.Focus()
                TextBox_pzul4.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' The array is not touched here, so a cleared flag is the only signal that the edit was
        ' discarded.
        bBeltData_Changed = False
        Me.Close()
    End Sub

    Private Sub CheckBox_MKS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_MKS.CheckedChanged
        ' Disabling the panel does not clear the radius text, and accept still writes that text to
        ' slot 23 even when MKS is unchecked.
        Panel_MKS_Radius.Enabled = CheckBox_MKS.Checked

    End Sub

End Class
