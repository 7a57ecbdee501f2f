' Runs the cargo dialog's Accept and Cancel buttons and filters typing in its numeric text boxes.
' On Accept, the view mode picks a recalculation routine. The entries are then checked in a fixed
' order. If all pass, every working calculation value and text box reading is copied into the
' shared CBC fields and the form closes. The first failure instead jumps to one block that focuses
' the bad box and shows a localized message. Each numeric box pairs a KeyPress filter with a Leave
' handler that normalizes the text so Val reads it back the same way. The temperature Leave
' handlers also call Temp_GFX_Manager.
#Region "Imports"

Imports System.Math

#End Region

Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

#Region "Accept / Cancel"

    ''' <summary>
    ''' Recomputes, validates, then commits, in that order: the commit reads the dCargoCalc values
    ''' that the Berechnung routine has just refreshed. If validation fails, the CBC fields keep
    ''' their previous values and the form stays open.
    ''' </summary>
    Private Sub btn_Accept_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Accept.Click

        ' Moving focus away first raises Leave on the box being edited, so its normalization runs
        ' before any text box is read below.
        Button_Focus.Focus()

        ' Modes 2 and 4 also take the working speed from the result of their calculation. Any view
        ' mode other than 1 to 4 recalculates nothing and commits whatever the dCargoCalc fields
        ' already hold.
        Select Case iCargo_ViewMode
            Case 1
                ' only GC-Values or nothing 

                Call Berechnung_GC()

            Case 2
                ' only GC-Values or nothing for calculation, strapless
                ' single cargos

                Call Berechnung_GC_plus()

                ' Without this copy, dCargoCalc_v_ms would keep its earlier value and that value
                ' would be committed as the cargo speed.
                dCargoCalc_v_ms = dCargoCalc_GC_v_ms
            Case 3
                ' only BC3-Values or nothing

                Call Berechnung_BM()
            Case 4
                ' only BC3-Values or nothing


                Call Berechnung_BM_plus()

                dCargoCalc_v_ms = dCargoCalc_BM_v_ms
        End Select


        ' The view mode is stored so it can be restored later. It is then reduced to a cargo type:
        ' modes 1 and 2 map to type 1 (GC set), and every other mode maps to type 2 (BM set).
        iCBC_CargoViewMode = iCargo_ViewMode


        Select Case iCBC_CargoViewMode
            Case 1, 2
                iCBC_CargoTyp = 1
            Case Else
                iCBC_CargoTyp = 2
        End Select


        ' Abort codes: 0 means all valid; 1 is an empty name; 2 is a zero LW; 3 is a zero LW_Stck;
        ' 4 is a zero mL; 5 is a Tmin below -273.15; 6 is a Tmax below Tmin. Only the first
        ' failure found is reported.
        Dim iCargoAbort As Integer = 0
        If TextBox_Bez.Text.Length = 0 Then

            iCargoAbort = 1

        Else

            ' A mass per length is required only in modes 1 and 3. Val returns 0 for text that
            ' does not start with a number, so such text counts as missing.
            Select Case iCargo_ViewMode
                Case 1, 3
                    If Val(TextBox_mL.Text) = 0 Then
                        iCargoAbort = 4
                        GoTo cargo_blockexit
                    End If

            End Select

            ' Mode 2 requires the piece-goods value. Every other mode requires LW instead.
            Select Case iCargo_ViewMode
                Case 2
                    If Val(TextBox_LW_Stck.Text) = 0 Then
                        iCargoAbort = 3
                        GoTo cargo_blockexit
                    End If
                Case Else
                    If Val(TextBox_LW.Text) = 0 Then
                        iCargoAbort = 2
                        GoTo cargo_blockexit
                    End If
            End Select

            ' -273.15 is absolute zero on the Celsius scale. These last two checks sit in an
            ' If/ElseIf chain, so a failure falls through to cargo_blockexit without a GoTo.
            If Val(TextBox_Tmin.Text) < -273.15 Then

                iCargoAbort = 5

            ElseIf Val(TextBox_Tmax.Text) < Val(TextBox_Tmin.Text) Then

                iCargoAbort = 6

            Else

                ' In mode 3 the committed mass per length is what the user typed, replacing what
                ' Berechnung_BM left in dCargoCalc_BM_mL. Mode 4 keeps the calculated value.
                If iCargo_ViewMode = 3 Then
                    dCargoCalc_BM_mL = Val(TextBox_mL.Text)
                End If

                ' The cargo type decides whether the headline mass per length and minimum width
                ' come from the GC set or the BM set.
                Select Case iCBC_CargoTyp
                    Case 1
                        dCBC_Cargo_mL = dCargoCalc_GC_mL
                        dCBC_Cargo_Bmin = dCargoCalc_GC_bmin
                    Case 2
                        dCBC_Cargo_mL = dCargoCalc_BM_mL
                        dCBC_Cargo_Bmin = dCargoCalc_BM_bmin
                End Select

                dCBC_Cargo_v_ms = dCargoCalc_v_ms

                sCBC_Cargo_Bez = TextBox_Bez.Text
                sCBC_Cargo_Bem = TextBox_Bem.Text
                ' An empty remark is stored as "-", so the stored remark is never empty.
                If sCBC_Cargo_Bem.Length = 0 Then
                    sCBC_Cargo_Bem = "-"
                End If

                ' LW and LW_Stck are both committed with their units whatever the mode. Only the
                ' display string below depends on the mode.
                dCBC_Cargo_LW = Val(TextBox_LW.Text)
                iCBC_Cargo_Unit_LW = iCargoCalc_Cargo_Unit_LW

                dCBC_Cargo_LW_Stck = Val(TextBox_LW_Stck.Text)
                iCBC_Cargo_Unit_LW_Stck = iCargoCalc_Cargo_Unit_LW_Stck

                dCBC_Temp_min = Val(TextBox_Tmin.Text)
                dCBC_Temp_max = Val(TextBox_Tmax.Text)

                dCBC_Design_Alpha_max = dCargoCalc_Alpha_max

                ' In mode 2 the display string uses the piece value, for example 40 plus a space
                ' plus the label at index iCBC_Cargo_Unit_LW_Stck. ToString follows the current
                ' culture, so the separator in this string may be a comma.
                Select Case iCargo_ViewMode
                    Case 2
                        sCBC_Cargo_LW_String = dCBC_Cargo_LW_Stck.ToString & " " & sLX_Cargo_Unit_LW_Stck(iCBC_Cargo_Unit_LW_Stck)
                    Case Else
                        sCBC_Cargo_LW_String = dCBC_Cargo_LW.ToString & " " & sLX_Cargo_Unit_LW(iCBC_Cargo_Unit_LW)
                End Select

                ' Both the GC set and the BM set are copied whatever the cargo type, so values
                ' from the other calculation family also end up in the shared fields.
                dCBC_GC_me_kg = dCargoCalc_GC_me_kg
                dCBC_GC_l = dCargoCalc_GC_l
                dCBC_GC_w = dCargoCalc_GC_w

                dCBC_GC_gx = dCargoCalc_GC_gx
                dCBC_GC_dx = dCargoCalc_GC_dx
                iCBC_GC_Mode_gxdx = iCargoCalc_GC_Mode_gxdx

                dCBC_GC_n = dCargoCalc_GC_n
                dCBC_GC_n_max = dCargoCalc_GC_n_max
                dCBC_GC_mL = dCargoCalc_GC_mL
                dCBC_GC_mL_max = dCargoCalc_GC_mL_max

                dCBC_GC_v_ms = dCargoCalc_GC_v_ms

                bCBC_GC_MultiLane = bCargoCalc_GC_MultiLane

                dCBC_GC_ny = dCargoCalc_GC_ny
                dCBC_GC_dy = dCargoCalc_GC_dy
                dCBC_GC_bu = dCargoCalc_GC_b_used
                dCBC_GC_bmin = dCargoCalc_GC_bmin

                bCBC_EC = CheckBox_EC.Checked
                bCBC_FDA = CheckBox_FDA.Checked
                bCBC_Halal = CheckBox_Halal.Checked

                iCBC_Design_Style = iCargoCalc_Design_Style

                dCBC_Design_TBC_Gamma = dCargoCalc_TBC_Gamma
                dCBC_Design_TBC_Ground = dCargoCalc_TBC_Ground
                dCBC_Design_TBC_BeltRadius = dCargoCalc_BM_BeltRadius

                dCBC_Design_BBeff = dCargoCalc_BM_BBeff
                dCBC_Design_Epsilon = dCargoCalc_BM_Epsilon

                sCBC_BM_ID = sCargoCalc_BM_ID

                dCBC_BM_Rho_min = dCargoCalc_BM_Rho_min
                dCBC_BM_Rho_max = dCargoCalc_BM_Rho_max
                dCBC_BM_Rho = dCargoCalc_BM_Rho
                dCBC_BM_Beta = dCargoCalc_BM_Beta
                dCBC_BM_Height_mid = dCargoCalc_BM_Height_mid
                dCBC_BM_Delta_max = dCargoCalc_BM_Delta_max
                dCBC_Cargo_BM_CargoDim_max = dCargoCalc_BM_CargoDim_max
                dCBC_BM_f = dCargoCalc_BM_f

                dCBC_BM_b_used = dCargoCalc_BM_b_used
                dCBC_BM_bmin = dCargoCalc_BM_bmin

                dCBC_BM_hs_min = dCargoCalc_BM_hs_min
                dCBC_BM_b_SideWalls = dCargoCalc_BM_b_SideWalls
                dCBC_BM_h_total = dCargoCalc_BM_h_total

                dCBC_BM_Aq_mm2 = dCargoCalc_BM_Aq_mm2
                ' The area unit goes into iUnit_Area rather than a CBC-prefixed field.
                iUnit_Area = iCargoCalc_Cargo_Unit_Aq
                dCBC_BM_Aq_Faktor = dCargoCalc_BM_Aq_Faktor

                dCBC_BM_v_ms = dCargoCalc_BM_v_ms
                dCBC_BM_mL = dCargoCalc_BM_mL
                dCBC_BM_VL = dCargoCalc_BM_VL

                iCBC_Cargo_Dec = iCargo_Dec

                bCBC_Cargo_Visited = True

                ' Saving is enabled only when the file is not write-protected. Otherwise the save
                ' button is left as it was.
                If bCBC_Write_Protected = False Then
                    frm_cbc_main.Button_SaveFile.Enabled = True
                End If

                ' No Exit Sub follows Close, so execution still reaches cargo_blockexit. With
                ' iCargoAbort at 0 no case matches, and nothing more happens.
                Me.Close()

            End If
        End If

' Reached by the GoTo jumps and also by normal fall-through from both the failure and success
' paths.
cargo_blockexit:

        ' Each case focuses and selects the offending box, so the user can retype at once. Codes 2
        ' and 3 share message row 73, and codes 4 to 6 share row 70. Column 2 is the prompt and
        ' column 1 the title.
        Select Case iCargoAbort
            Case 1
                TextBox_Bez.Focus()
                TextBox_Bez.SelectAll()
                MsgBox(sLX_MSG(72, 2), MsgBoxStyle.Critical, sLX_MSG(72, 1))
            Case 2
                TextBox_LW.Focus()
                TextBox_LW.SelectAll()
                MsgBox(sLX_MSG(73, 2), MsgBoxStyle.Critical, sLX_MSG(73, 1))
            Case 3
                TextBox_LW_Stck.Focus()
                TextBox_LW_Stck.SelectAll()
                MsgBox(sLX_MSG(73, 2), MsgBoxStyle.Critical, sLX_MSG(73, 1))
            Case 4
                TextBox_mL.Focus()
                TextBox_mL.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 5
                TextBox_Tmin.Focus()
                TextBox_Tmin.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
            Case 6
                TextBox_Tmax.Focus()
                TextBox_Tmax.SelectAll()
                MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
        End Select


    End Sub

    ''' <summary>
    ''' Closes without copying anything, so the shared CBC fields keep the values from the last
    ''' accepted edit.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click

        Me.Close()

    End Sub

#End Region

#Region "TextBoxes"


#Region "LW - Ladeeinheitenmasse"

    ''' <summary>
    ''' Besides the separator rule, digits 1 to 9 and backspace (8) pass unchanged. A 0 is blocked
    ''' only when the box holds exactly "0", which stops "00". Every other key, minus included, is
    ''' swallowed, so this box cannot go negative.
    ''' </summary>
    Private Sub TextBox_mL_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_mL.KeyPress

        ' The local alias keeps the body identical across every box's handler.
        Dim TextBox_Punkt As TextBox = TextBox_mL
        Select Case Asc(e.KeyChar)
            ' Comma and period both become "." because Val reads only a period. The separator is
            ' inserted at the caret, a second one is
            ' rejected, and an empty box gets "0." instead.
            Case 44, 46
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48
                Dim q As String = TextBox_Punkt.Text
                ' The test looks at the whole text, not the caret. "0" blocks a further 0, while
                ' "10" allows it because the first 0 is at index 1.
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

    ''' <summary>
    ''' Normalizes the text on Leave. Empty or zero-valued text becomes "0", ".5" becomes "0.5", and
    ''' "12." becomes "12". A final round trip through Decimal then strips leftovers, for example
    ''' "05" becomes "5".
    ''' </summary>
    Private Sub TextBox_mL_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_mL.Leave

        Dim TextBox_Punkt As TextBox = TextBox_mL

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else
            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else
                If Len(TextBox_Punkt.Text) > 1 Then
                    If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                        TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                    End If
                End If
            End If
        End If

        ' Val stops at a comma, so commas are turned into periods before parsing. The Decimal's
        ' culture-dependent ToString may then produce a comma, which is turned back into a period,
        ' so the box always holds the form Val reads.
        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

    End Sub

    ''' <summary>
    ''' Same filter as TextBox_mL_KeyPress: digits, one decimal point, and backspace, with no minus.
    ''' </summary>
    Private Sub TextBox_LW_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_LW.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_LW
        Select Case Asc(e.KeyChar)
            Case 44, 46
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing

    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_mL_Leave. For example "3." becomes "3" and ".25" becomes
    ''' "0.25".
    ''' </summary>
    Private Sub TextBox_LW_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_LW.Leave

        Dim TextBox_Punkt As TextBox = TextBox_LW

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else
            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else
                If Len(TextBox_Punkt.Text) > 1 Then
                    If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                        TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                    End If
                End If
            End If
        End If

        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

    End Sub


#End Region

#Region "LW Stück - Ladeeinheitenmasse (Stückgut)"

    ''' <summary>
    ''' Same filter as TextBox_mL_KeyPress, applied to the piece-goods box.
    ''' </summary>
    Private Sub TextBox_LW_Stck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_LW_Stck.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_LW_Stck
        Select Case Asc(e.KeyChar)
            Case 44, 46
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_mL_Leave, so a zero here is written back as "0", which the
    ''' mode 2 check on Accept rejects.
    ''' </summary>
    Private Sub TextBox_LW_Stck_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_LW_Stck.Leave

        Dim TextBox_Punkt As TextBox = TextBox_LW_Stck

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else

            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else

                If Len(TextBox_Punkt.Text) > 1 Then
                    If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                        TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                    End If
                End If


            End If
        End If

        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

    End Sub


#End Region

#Region "Tmin - Minimum Transporttemperatur"

    ''' <summary>
    ''' Same digit and separator filter as the mass boxes, plus a minus sign (45), so temperatures
    ''' can be negative.
    ''' </summary>
    Private Sub TextBox_Tmin_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_Tmin.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_Tmin
        Select Case Asc(e.KeyChar)
            Case 44, 46

                Dim q As String = TextBox_Punkt.Text

                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else

                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48

                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            ' On an empty box the minus is typed normally. It is blocked if the text already
            ' starts with "-" or the caret is not at position 0. Otherwise the sign is added by
            ' hand: "12" becomes "-12", and "0" becomes "-" so no "-0" is left. The caret goes
            ' after the sign.
            Case 45

                Dim q As String = TextBox_Punkt.Text
                If q.Length > 0 Then
                    If q.Substring(0, 1) = "-" Then
                        e.Handled = True
                    Else
                        ' Only the start of the selection is tested. With text selected from
                        ' position 0, the sign is prefixed and the selection is not replaced.
                        If TextBox_Punkt.SelectionStart > 0 Then
                            e.Handled = True
                        Else
                            If TextBox_Punkt.SelectionStart = 0 And q.Substring(0, 1) <> "-" Then
                                TextBox_Punkt.Text = "-" & TextBox_Punkt.Text
                                If TextBox_Punkt.Text.Length = 2 And TextBox_Punkt.Text = "-0" Then
                                    TextBox_Punkt.Text = "-"
                                End If
                                TextBox_Punkt.SelectionStart = 1
                                e.Handled = True
                            Else
                                If q.Length > 1 And q.Substring(0, 1) <> "-" Then
                                    e.Handled = True
                                End If
                            End If
                        End If

                    End If
                End If

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

    ''' <summary>
    ''' Same as the mass Leave handlers, plus a case for negatives: "-.5" becomes "-0.5". "-5."
    ''' starts with "-5", not "-.", so it reaches the trailing-point branch and becomes "-5". A lone
    ''' "-" parses to 0 and becomes "0".
    ''' </summary>
    Private Sub TextBox_Tmin_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Tmin.Leave

        Dim TextBox_Punkt As TextBox = TextBox_Tmin

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else

            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else

                If Mid(TextBox_Punkt.Text, 1, 2) = "-." Then
                    TextBox_Punkt.Text = Replace(TextBox_Punkt.Text, "-.", "-0.")
                Else
                    If Len(TextBox_Punkt.Text) > 1 Then
                        If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                            TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                        End If
                    End If
                End If
            End If
        End If

        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

        ' Temp_GFX_Manager is called on every Leave, after the text has reached its final form.
        Temp_GFX_Manager()

    End Sub

#End Region

#Region "Tmax - Maximal Transporttemperatur"

    ''' <summary>
    ''' Same filter as TextBox_Tmin_KeyPress, including the leading-minus rules.
    ''' </summary>
    Private Sub TextBox_Tmax_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_Tmax.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_Tmax
        Select Case Asc(e.KeyChar)
            Case 44, 46

                Dim q As String = TextBox_Punkt.Text

                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else

                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48

                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case 45

                Dim q As String = TextBox_Punkt.Text
                If q.Length > 0 Then
                    If q.Substring(0, 1) = "-" Then
                        e.Handled = True
                    Else
                        If TextBox_Punkt.SelectionStart > 0 Then
                            e.Handled = True
                        Else
                            If TextBox_Punkt.SelectionStart = 0 And q.Substring(0, 1) <> "-" Then
                                TextBox_Punkt.Text = "-" & TextBox_Punkt.Text
                                If TextBox_Punkt.Text.Length = 2 And TextBox_Punkt.Text = "-0" Then
                                    TextBox_Punkt.Text = "-"
                                End If
                                TextBox_Punkt.SelectionStart = 1
                                e.Handled = True
                            Else
                                If q.Length > 1 And q.Substring(0, 1) <> "-" Then
                                    e.Handled = True
                                End If
                            End If
                        End If

                    End If
                End If

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_Tmin_Leave, including the "-." case, then Temp_GFX_Manager is
    ''' called. Tmax below Tmin is not checked here, only on Accept.
    ''' </summary>
    Private Sub TextBox_Tmax_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_Tmax.Leave

        Dim TextBox_Punkt As TextBox = TextBox_Tmax

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else

            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else

                If Mid(TextBox_Punkt.Text, 1, 2) = "-." Then
                    TextBox_Punkt.Text = Replace(TextBox_Punkt.Text, "-.", "-0.")
                Else
                    If Len(TextBox_Punkt.Text) > 1 Then
                        If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                            TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                        End If
                    End If
                End If
            End If
        End If

        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

        Temp_GFX_Manager()

    End Sub


#End Region

#Region "gxm - Schwerpunkt Masse"

    ''' <summary>
    ''' Handles TextBox_GC_me despite its name. It uses the same non-negative filter as
    ''' TextBox_mL_KeyPress.
    ''' </summary>
    Private Sub TextBox_GC_m_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_GC_me.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_GC_me
        Select Case Asc(e.KeyChar)
            Case 44, 46
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

    ''' <summary>
    ''' Same normalization as TextBox_mL_Leave, applied to TextBox_GC_me.
    ''' </summary>
    Private Sub TextBox_GC_m_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_GC_me.Leave

        Dim TextBox_Punkt As TextBox = TextBox_GC_me

        If Len(TextBox_Punkt.Text) = 0 Or Val(TextBox_Punkt.Text) = 0 Then
            TextBox_Punkt.Text = "0"
        Else
            If Mid(TextBox_Punkt.Text, 1, 1) = "." Then
                TextBox_Punkt.Text = "0" & TextBox_Punkt.Text
            Else
                If Len(TextBox_Punkt.Text) > 1 Then
                    If Mid(TextBox_Punkt.Text, Len(TextBox_Punkt.Text), 1) = "." Then
                        TextBox_Punkt.Text = Mid(TextBox_Punkt.Text, 1, Len(TextBox_Punkt.Text) - 1)
                    End If
                End If

            End If
        End If

        Dim Ausgabe As Decimal = Val(Replace(TextBox_Punkt.Text, ",", "."))
        TextBox_Punkt.Text = Replace(Ausgabe.ToString, ",", ".")

        TextBox_Punkt = Nothing

    End Sub


#End Region

#Region "gyl - Schwerpunkt Lage "

    ''' <summary>
    ''' Same non-negative digit and separator filter as TextBox_mL_KeyPress, applied to
    ''' TextBox_GC_l.
    ''' </summary>
    Private Sub TextBox_GC_l_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox_GC_l.KeyPress

        Dim TextBox_Punkt As TextBox = TextBox_GC_l
        Select Case Asc(e.KeyChar)
            Case 44, 46
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf(".") > -1 Then
                    e.Handled = True
                Else
                    If q.Length = 0 Then
                        TextBox_Punkt.AppendText("0.")
                        e.Handled = True
                    Else
                        TextBox_Punkt.SelectedText = "."
                        e.Handled = True
                    End If
                End If

            Case 48
                Dim q As String = TextBox_Punkt.Text
                If q.IndexOf("0") = 0 And q.Length = 1 Then
                    e.Handled = True
                End If

            Case 49 To 57

            Case 8

            Case Else
                e.Handled = True
        End Select
        TextBox_Punkt = Nothing
    End Sub

#End Region

#End Region

End Class
