' Loads one belt record into a string array, shows it in the form's controls, and sets the control
' captions for the current language. The record lives in the shared array sBeltData_BeltsTemp with
' slots 0 to 55. BeltData_Show fills that array according to iBeltData_ViewMode, either with
' defaults or from sC_Belts or sS_Belts, and then copies its slots into text boxes, check boxes
' and radio groups. Fill_ComboBoxColor is called from BeltData_Show and reads slot 8, so it must
' run only after the array is filled. Language_Set only sets captions and does not touch the
' record.
Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each caption is taken by position from sLX_Editor_BeltData, and the positions do not follow
    ''' the order of the controls. Entry 39 goes to a radio button and entries 46 to 48 go to the
    ''' labels at the end, so check the table before moving any index.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_Editor_BeltData(1)
        Label_General.Text = sLX_Editor_BeltData(2)
        Label_Herst.Text = sLX_Editor_BeltData(3)
        Label_Bez.Text = sLX_Editor_BeltData(4)
        Label_Color.Text = sLX_Editor_BeltData(5)
        Label_Bmax.Text = sLX_Editor_BeltData(6)
        Label_t.Text = sLX_Editor_BeltData(7)
        Label_kgm2.Text = sLX_Editor_BeltData(8)
        Label_dmin.Text = sLX_Editor_BeltData(9)
        Label_d2min.Text = sLX_Editor_BeltData(10)
        Label_Tmin.Text = sLX_Editor_BeltData(11)
        Label_Tmax.Text = sLX_Editor_BeltData(12)
        Label_HT.Text = sLX_Editor_BeltData(13)
        Label_myT.Text = sLX_Editor_BeltData(14)
        Label_myR.Text = sLX_Editor_BeltData(15)
        Label_myStau.Text = sLX_Editor_BeltData(16)
        Label_k1.Text = sLX_Editor_BeltData(17)
        Label_kmax.Text = sLX_Editor_BeltData(18)

        Label_MyAT.Text = sLX_Editor_BeltData(19)
        Label_MyAT1.Text = sLX_Editor_BeltData(20)
        Label_MyAT2.Text = sLX_Editor_BeltData(21)
        Label_MyAT3.Text = sLX_Editor_BeltData(22)
        Label_MyAT4.Text = sLX_Editor_BeltData(23)
        Label_pzul.Text = sLX_Editor_BeltData(24)
        Label_pzul1.Text = sLX_Editor_BeltData(25)
        Label_pzul2.Text = sLX_Editor_BeltData(26)
        Label_pzul3.Text = sLX_Editor_BeltData(27)
        Label_pzul4.Text = sLX_Editor_BeltData(28)
        Label_Features.Text = sLX_Editor_BeltData(29)
        CheckBox_MKR.Text = sLX_Editor_BeltData(30)     'MK:ziehend,schiebend
        CheckBox_MKS.Text = sLX_Editor_BeltData(31)
        Label_MKS_Radius.Text = sLX_Editor_BeltData(32)
        CheckBox_EC.Text = sLX_Editor_BeltData(33)
        CheckBox_FDA.Text = sLX_Editor_BeltData(34)
        CheckBox_Halal.Text = sLX_Editor_BeltData(35)
        CheckBox_quersteif.Text = sLX_Editor_BeltData(36)
        CheckBox_schwerentflammbar.Text = sLX_Editor_BeltData(37)
        CheckBox_antistatisch.Text = sLX_Editor_BeltData(38)
        ' Entry 39 is skipped here because RadioButton_Mulde1 uses it further down.
        CheckBox_oelfett.Text = sLX_Editor_BeltData(40)
        CheckBox_kurve.Text = sLX_Editor_BeltData(41)
        CheckBox_PT.Text = sLX_Editor_BeltData(42)
        CheckBox_PL.Text = sLX_Editor_BeltData(43)
        CheckBox_WK.Text = sLX_Editor_BeltData(44)
        CheckBox_OS.Text = sLX_Editor_BeltData(45)
        ' Entries 46 to 48 are skipped here because the three labels in the last group use them.
        CheckBox_BS_GT.Text = sLX_Editor_BeltData(49)
        CheckBox_BS_R.Text = sLX_Editor_BeltData(50)

        RadioButton_Mulde1.Text = sLX_Editor_BeltData(39)
        RadioButton_Mulde2.Text = sLX_Editor_BeltData(51)
        RadioButton_Mulde0.Text = sLX_Editor_BeltData(52)

        RadioButton_Stau1.Text = sLX_Editor_BeltData(53)
        RadioButton_Stau2.Text = sLX_Editor_BeltData(54)
        RadioButton_Stau0.Text = sLX_Editor_BeltData(55)

        CheckBox_mechVerb.Text = sLX_Editor_BeltData(56)

        Label_Misc.Text = sLX_Editor_BeltData(46)
        Label_Bem.Text = sLX_Editor_BeltData(47)
        Label_Anno.Text = sLX_Editor_BeltData(48)
        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
    End Sub

    ''' <summary>
    ''' The array is filled first and then shown, so every control below reads from
    ''' sBeltData_BeltsTemp and never reads from the source tables directly. If iBeltData_ViewMode
    ''' is not 1 to 4, the array keeps its earlier contents and those are shown.
    ''' </summary>
    Private Sub BeltData_Show()
        'Get BeltData to TextBoxes
        Dim iCount2 As Integer
        Dim iCount3 As Integer
        Dim iCount4 As Integer
        ' These five zeros are used to left-pad the numeric part of a new record ID.
        Dim sTmp1 As String = "00000"
        Dim sTmp2 As String = ""

        'Get Goodscode to Beltdata
        Select Case iBeltData_ViewMode
            Case 1  'New Belt
                ' A new record gets "-" in slots 2, 3, 7, 17 to 20, 54 and 55 and "0" in every
                ' other slot from 1 to 55. The lines that follow then overwrite some slots with
                ' default values.
                For iCount2 = 1 To 55
                    Select Case iCount2
                        Case Is = 2, 3, 7, 17, 18, 19, 20, 54, 55
                            sBeltData_BeltsTemp(iCount2) = "-"
                        Case Else
                            sBeltData_BeltsTemp(iCount2) = "0"
                    End Select
                Next iCount2

                sBeltData_BeltsTemp(14) = "-10"     'Tmin
                sBeltData_BeltsTemp(15) = "50"      'Tmax

                sBeltData_BeltsTemp(24) = "0.33"    'reibz.Trommelgurt
                sBeltData_BeltsTemp(25) = "0.033"   'reibz.Rücklaufrolle
                sBeltData_BeltsTemp(26) = "0.5"     'reibz.Staubänder

                sBeltData_BeltsTemp(29) = "0.35"    'Arbeitsteilkoeffzient 20%_AT
                sBeltData_BeltsTemp(30) = "0.2"     'Arbeitsteilkoeffzient 10%_AT
                sBeltData_BeltsTemp(31) = "0.5"     'Arbeitsteilkoeffzient 30%_AT
                sBeltData_BeltsTemp(32) = "0.35"    'Arbeitsteilkoeffzient 20%_AT
                sBeltData_BeltsTemp(33) = "0.015"   'Sicherheit Anschlussstell
                sBeltData_BeltsTemp(34) = "0.01"    'Sicherheitszugkraft im Betrieb
                sBeltData_BeltsTemp(35) = "0.03"    'Sicherheitszugkraft beim Anfahren
                sBeltData_BeltsTemp(36) = "0.015"   'Sicherheitszugkraft Diverse

                ' Slot 50 set to "1" makes CheckBox_BS_GT start checked for a new belt.
                sBeltData_BeltsTemp(50) = "1"
                iBelts_IndexTmp = iC_Belts_Anz + 1
                ' The ID is "C_" followed by the number padded to five digits. For example, 7
                ' becomes "7", which has length 1, so Substring(0, 4) gives "0000" and the result
                ' is "C_00007". A number of six or more digits gives a negative length, and
                ' Substring then throws.
                sBeltData_BeltsTemp(0) = "C_" & _
                sTmp1.Substring(0, 5 - Trim(iBelts_IndexTmp.ToString).Length) & _
                Trim(iBelts_IndexTmp.ToString)

                ' Slot 1 is reset to "0" in both New and Edit, while Copy keeps the value from the
                ' source record.
                sBeltData_BeltsTemp(1) = "0"
            Case 2  'Edit
                ' Slots 1 to 55 are copied from sC_Belts when iBelts_ViewMode is 2 and from
                ' sS_Belts otherwise. Slot 0 is not copied because a fresh ID is built below.
                For iCount2 = 1 To 55
                    Select Case iBelts_ViewMode
                        Case 2  'Editor-Database
                            sBeltData_BeltsTemp(iCount2) = sC_Belts(iBelts_Index, iCount2)
                        Case Else   'Database-Browser
                            sBeltData_BeltsTemp(iCount2) = sS_Belts(iBelts_Index, iCount2)
                    End Select
                Next iCount2
                iBelts_IndexTmp = iC_Belts_Anz + 1
                sBeltData_BeltsTemp(0) = "C_" & _
                sTmp1.Substring(0, 5 - Trim(iBelts_IndexTmp.ToString).Length) & _
                Trim(iBelts_IndexTmp.ToString)

                sBeltData_BeltsTemp(1) = "0"
            Case 3  'Copy : iBelts_Index=old belt
                ' Copy takes slots 0 to 55 from the source, including its ID in slot 0.
                ' iBelts_IndexTmp then points at the source row instead of a new count.
                For iCount3 = 0 To 55
                    Select Case iBelts_ViewMode
                        Case 2  'Editor-Database
                            sBeltData_BeltsTemp(iCount3) = sC_Belts(iBelts_Index, iCount3)
                        Case Else
                            sBeltData_BeltsTemp(iCount3) = sS_Belts(iBelts_Index, iCount3)
                    End Select
                Next iCount3
                iBelts_IndexTmp = iBelts_Index      'show copy index
            Case 4  'Copy: Name<-- name from production list, iBeltss_Index=old belt
                ' This does the same full copy as Copy, but it leaves iBelts_IndexTmp as it was.
                For iCount4 = 0 To 55
                    Select Case iBelts_ViewMode
                        Case 2  'Editor-Database
                            sBeltData_BeltsTemp(iCount4) = sC_Belts(iBelts_Index, iCount4)
                        Case Else
                            sBeltData_BeltsTemp(iCount4) = sS_Belts(iBelts_Index, iCount4)
                    End Select
                Next iCount4
        End Select

        TextBox_Herst.Text = sBeltData_BeltsTemp(2)     'Manufacturer
        ' With "en", the name and remark come from slots 4 and 18, and any other language uses
        ' slots 3 and 17. The text boxes show only one language pair.
        Select Case sLanguage
            Case Is = "en"
                TextBox_Bez.Text = sBeltData_BeltsTemp(4)       'Belt name
                ' Stored text separates lines with " | ", so "a | b" is shown as two lines split
                ' by vbCrLf.
                sTmp2 = Replace(sBeltData_BeltsTemp(18), " | ", vbCrLf)
                TextBox_Bem.Text = sTmp2
            Case Else
                TextBox_Bez.Text = sBeltData_BeltsTemp(3)       'Belt name
                sTmp2 = Replace(sBeltData_BeltsTemp(17), " | ", vbCrLf)
                TextBox_Bem.Text = sTmp2
        End Select
        ' belt colors
        Call Fill_ComboBoxColor()

        ' Decimal commas are changed to points for display only, so "0,33" is shown as "0.33". The
        ' array itself keeps the comma.
        TextBox_Bmax.Text = Replace(sBeltData_BeltsTemp(9), ",", ".")       'Max belt Width
        TextBox_t.Text = Replace(sBeltData_BeltsTemp(10), ",", ".")         'Thickness
        TextBox_kgm2.Text = Replace(sBeltData_BeltsTemp(11), ",", ".")      'Gewicht
        TextBox_dmin.Text = Replace(sBeltData_BeltsTemp(12), ",", ".")      'min drums dia
        TextBox_d2min.Text = Replace(sBeltData_BeltsTemp(13), ",", ".")     'min drums dia 2
        TextBox_Tmin.Text = Replace(sBeltData_BeltsTemp(14), ",", ".")      'Tmin
        TextBox_Tmax.Text = Replace(sBeltData_BeltsTemp(15), ",", ".")      'Tmax
        TextBox_HT.Text = Replace(sBeltData_BeltsTemp(16), ",", ".")        'Hovatemp

        'checkbox -1= TRUE; 0= FALSE 
        CheckBox_MKR.Checked = Not (Val(sBeltData_BeltsTemp(21)) = 0)
        ' Val of any nonzero number checks the box, so both "-1" and "1" count as true. "-" and
        ' other non-numeric text give 0 and leave the box unchecked.
        CheckBox_MKS.Checked = Not (Val(sBeltData_BeltsTemp(22)) = 0)
        'groupbox dependency
        Panel_MKS_Radius.Enabled = CheckBox_MKS.Checked
        ' The radius text is filled even when its panel is disabled, so the stored value stays
        ' visible.
        TextBox_MKS_Radius.Text = Replace(sBeltData_BeltsTemp(23), ",", ".")
        'numbers
        TextBox_myT.Text = Replace(sBeltData_BeltsTemp(24), ",", ".")
        TextBox_myR.Text = Replace(sBeltData_BeltsTemp(25), ",", ".")
        TextBox_myStau.Text = Replace(sBeltData_BeltsTemp(26), ",", ".")
        TextBox_k1.Text = Replace(sBeltData_BeltsTemp(27), ",", ".")
        TextBox_kmax.Text = Replace(sBeltData_BeltsTemp(28), ",", ".")

        TextBox_MyAT1.Text = Replace(sBeltData_BeltsTemp(29), ",", ".")         '20% AT
        TextBox_MyAT2.Text = Replace(sBeltData_BeltsTemp(30), ",", ".")         '10% AT
        TextBox_MyAT3.Text = Replace(sBeltData_BeltsTemp(31), ",", ".")         '30% AT
        TextBox_MyAT4.Text = Replace(sBeltData_BeltsTemp(32), ",", ".")         '20% AT

        TextBox_pzul1.Text = Replace(sBeltData_BeltsTemp(33), ",", ".")
        TextBox_pzul2.Text = Replace(sBeltData_BeltsTemp(34), ",", ".")
        TextBox_pzul3.Text = Replace(sBeltData_BeltsTemp(35), ",", ".")
        TextBox_pzul4.Text = Replace(sBeltData_BeltsTemp(36), ",", ".")

        CheckBox_EC.Checked = Not (Val(sBeltData_BeltsTemp(37)) = 0)
        CheckBox_FDA.Checked = Not (Val(sBeltData_BeltsTemp(38)) = 0)
        CheckBox_Halal.Checked = Not (Val(sBeltData_BeltsTemp(39)) = 0)
        CheckBox_quersteif.Checked = Not (Val(sBeltData_BeltsTemp(40)) = 0)

        'radiobuttons  mulden breite brl-> col index 41
        Select Case CDbl(Val(sBeltData_BeltsTemp(41)))
            ' Val and CDbl turn the slot into a number. "1" and "2" pick their own buttons, while
            ' "0", "-" or "1.5" fall through to RadioButton_Mulde0, so one button in the group is
            ' always checked.
            Case Is = 1
                RadioButton_Mulde1.Checked = True
            Case Is = 2
                RadioButton_Mulde2.Checked = True
            Case Else
                RadioButton_Mulde0.Checked = True
        End Select

        CheckBox_schwerentflammbar.Checked = Not (Val(sBeltData_BeltsTemp(42)) = 0)
        CheckBox_oelfett.Checked = Not (Val(sBeltData_BeltsTemp(43)) = 0)
        CheckBox_antistatisch.Checked = Not (Val(sBeltData_BeltsTemp(44)) = 0)
        CheckBox_kurve.Checked = Not (Val(sBeltData_BeltsTemp(45)) = 0)
        CheckBox_PT.Checked = Not (Val(sBeltData_BeltsTemp(46)) = 0)
        CheckBox_PL.Checked = Not (Val(sBeltData_BeltsTemp(47)) = 0)
        CheckBox_WK.Checked = Not (Val(sBeltData_BeltsTemp(48)) = 0)
        CheckBox_OS.Checked = Not (Val(sBeltData_BeltsTemp(49)) = 0)
        ' Slot 50 is "1" for every new belt, so this box is checked by default.
        CheckBox_BS_GT.Checked = Not (Val(sBeltData_BeltsTemp(50)) = 0)
        CheckBox_BS_R.Checked = Not (Val(sBeltData_BeltsTemp(51)) = 0)

        'radiobuttons  staubänder , brl-> col index 52
        Select Case CDbl(Val(sBeltData_BeltsTemp(52)))
            ' This uses the same mapping as the first radio group: 1 and 2 pick their buttons, and
            ' anything else picks RadioButton_Stau0.
            Case Is = 1
                RadioButton_Stau1.Checked = True
            Case Is = 2
                RadioButton_Stau2.Checked = True
            Case Else
                RadioButton_Stau0.Checked = True
        End Select

        CheckBox_mechVerb.Checked = Not (Val(sBeltData_BeltsTemp(53)) = 0)

        ' The annotation uses the same " | " line separator as the remark. A new belt shows "-"
        ' here.
        sTmp2 = Replace(sBeltData_BeltsTemp(55), " | ", vbCrLf)
        TextBox_Anno.Text = sTmp2

        ' Focus goes to Cancel so that the first key press does not edit a field.
        btn_Cancel.Focus()
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every call, with entries 0 to iBelt_Colors_Count. Entry 0 is forced
    ''' to "-" by overwriting sLX_Belt_Colors(0), so a record with colour 0 shows "-".
    ''' </summary>
    Private Sub Fill_ComboBoxColor()
        Dim sTempNag As String = ""
        Dim iIndex As Integer
        sLX_Belt_Colors(0) = "-"
        With Me.ComboBox_Color
            .Items.Clear()
            For iIndex = 0 To iBelt_Colors_Count
                sTempNag = iIndex.ToString
                ' Single-digit indexes get a leading zero, so 5 becomes "05" and 12 stays "12".
                ' This keeps the number column two characters wide before the spacing and colour
                ' name.
                Select Case sTempNag.Length
                    Case 1
                        sTempNag = "0" & sTempNag
                End Select
                .Items.Add(sTempNag & "         " & sLX_Belt_Colors(iIndex))
            Next
            ' Slot 8 holds the colour as a list position. A new belt has "0", which selects the
            ' "-" entry. A value below -1 or at least the item count makes SelectedIndex throw
            ' ArgumentOutOfRangeException.
            .SelectedIndex = CInt(Val(sBeltData_BeltsTemp(8)))
        End With
    End Sub

End Class
