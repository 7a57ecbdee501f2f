' Edits a single bulk-material record held in the shared string array sBulkMatData_BulkMatTemp
' (slots 0 to 12). Load lays out the panels, applies the language strings and fills the
' density-unit list, then fills the array and the controls according to
' iBulkMat_DataEditor_ViewMode, and finally clears bBulkMatData_Changed. The four numeric boxes
' filter keystrokes and normalise their text on Leave. Accept validates the input, converts the
' densities, writes the values back into the array with comma decimals, sets the flag and closes.
' Cancel clears the flag and closes, so the array and the flag are the form's only output.
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Pen
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Devices

Public Class frm_cbc_bulkmat_editor

#Region "Main"

    Private Sub frm_cbc_bulkmat_editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' AutoScaleMode is overridden only when iASM_Other(1) equals 1; otherwise the designer
        ' setting stays.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)

        'Positionieren der Bedienpanels
        Panel_Buttonbar.Top = Panel_BM.Top + Panel_BM.Height + 1
        ' The window is sized from the data panel: 4 pixels wider than the panel, and 43 pixels
        ' taller than the button bar's top edge, so the bar placed just below the panel fits
        ' inside.
        Me.ClientSize = New Size(Panel_BM.Width + 4, Panel_Buttonbar.Top + 43)
        ' Both buttons are positioned from the right edge: Accept sits 249 pixels in (123 + 123 +
        ' 3) and Cancel 127 pixels in (124 + 3).
        btn_Accept.Left = Me.ClientSize.Width - 123 - 123 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        '--------------------------------------------------------------------
        'Sprache des Formulars setzen
        Call Language_Set()
        '--------------------------------------------------------------------

        'Default-Einheit setzen
        iBulkMatData_Unit_Rho = 3

        'Einheiten auflisten und vorauswählen
        Call Fill_Combo_Unit_Rho()

        ' Must run after the unit is set to 3 and the combo is filled, because it selects list
        ' entry iBulkMatData_Unit_Rho - 1 = 2, which raises SelectedIndexChanged and sets the unit
        ' labels.
        Call BulkMaterial_Data_Show() 'Daten anzeigen

        'Änderungsmerker setzen
        bBulkMatData_Changed = False

        'Bedienereihenfolge festlegen
        Dim tabSort2 As New TabStopSorter(Me, Nothing)

    End Sub

    ''' <summary>
    ''' Captions come from index tables: sLX_General 1, 11 and 12 for the title and buttons, and
    ''' sLX_Editor_BulkMat 1 to 8 for the heading and labels in screen order.
    ''' </summary>
    Private Sub Language_Set()

        'Aktuelle Ansicht übersetzen
        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_Editor_BulkMat(1)
        Label_BM.Text = sLX_Editor_BulkMat(2)
        Label_Bez.Text = sLX_Editor_BulkMat(3)
        Label_Rho_min.Text = sLX_Editor_BulkMat(4)
        Label_Rho_max.Text = sLX_Editor_BulkMat(5)
        Label_Beta.Text = sLX_Editor_BulkMat(6)
        Label_Delta_max.Text = sLX_Editor_BulkMat(7)
        Label_Bem.Text = sLX_Editor_BulkMat(8)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)

    End Sub

    ''' <summary>
    ''' Fills sBulkMatData_BulkMatTemp by view mode, then copies fields into the controls. Stored
    ''' numbers use a comma decimal separator, while the boxes use a dot because their key filters
    ''' accept only "." as the separator. With a view mode other than 1 to 4, the array keeps
    ''' whatever it already holds.
    ''' </summary>
    Private Sub BulkMaterial_Data_Show()

        Dim i As Integer
        Dim sTMP_STR As String
        ' Five zeros, cut to the needed length to pad the record number in the ID.
        Dim sIndex As String = "00000"

        Select Case iBulkMat_DataEditor_ViewMode

            Case 1 'Neues Schüttgut anlegen
                ' A new record takes the slot one past the current customer count iC_BulkMat_Anz.
                iBulkMat_IndexTmp = iC_BulkMat_Anz + 1 'hier wird iBulkMat_IndexTmp initialisiert

                ' Zero-pads the number to five digits. For example, 12 has length 2, so
                ' Substring(0, 3) gives "000" and the ID is "C_00012". This works for numbers up
                ' to 99999.
                sBulkMatData_BulkMatTemp(0) = "C_" & sIndex.Substring(0, 5 - Trim(iBulkMat_IndexTmp.ToString).Length) & Trim(iBulkMat_IndexTmp.ToString) 'ID-Bezeichnung (Tabellenschlüssel)
                sBulkMatData_BulkMatTemp(1) = "0" 'Aktivierungs-Status des Schüttguts
                sBulkMatData_BulkMatTemp(2) = "-" 'Bezeichnung/Name
                sBulkMatData_BulkMatTemp(3) = "-" 'Bezeichnung/Name (englisch)
                sBulkMatData_BulkMatTemp(4) = "-" 'Verschleißbeiwert
                sBulkMatData_BulkMatTemp(5) = "-" 'Wandreibungswinkel
                sBulkMatData_BulkMatTemp(6) = "0" 'min. Schüttgutdichte (kg/m³)
                sBulkMatData_BulkMatTemp(7) = "0" 'max. Schüttgutdichte (kg/m³)
                sBulkMatData_BulkMatTemp(8) = "0" 'mittlere Böschungswinkel beim Aufschütten (°)
                sBulkMatData_BulkMatTemp(9) = "0" 'max. zulässiger Längsneigungswinkel bei Band mit Rückführung (°)
                sBulkMatData_BulkMatTemp(10) = "-" 'Schurre: Schurrendesign
                sBulkMatData_BulkMatTemp(11) = "-" 'Schurre: Schurrenbeschichtung
                sBulkMatData_BulkMatTemp(12) = "-" 'Bemerkungen/Sonstiges (max. 500 Zeichen)

            Case 2

                ' Slot 0 is skipped because the copy gets a new ID below. iBulkMat_ViewMode 2
                ' reads from the customer table sC_BulkMat, and any other value reads from the
                ' standard table sS_BulkMat.
                For i = 1 To 12
                    Select Case iBulkMat_ViewMode

                        Case 2 'Bearbeitung eines kundeneigenen Schüttguts
                            sBulkMatData_BulkMatTemp(i) = sC_BulkMat(iBulkMat_Index, i)

                        Case Else
                            sBulkMatData_BulkMatTemp(i) = sS_BulkMat(iBulkMat_Index, i)

                    End Select
                Next

                'Status ändern
                iBulkMat_IndexTmp = iC_BulkMat_Anz + 1

                ' Whatever the source, the copy becomes a new customer record with a fresh "C_" ID
                ' and status "0".
                sBulkMatData_BulkMatTemp(0) = "C_" & sIndex.Substring(0, 5 - Trim(iBulkMat_IndexTmp.ToString).Length) & Trim(iBulkMat_IndexTmp.ToString) 'ID-Bezeichnung (Tabellenschlüssel)
                sBulkMatData_BulkMatTemp(1) = "0" 'Aktivierungs-Status des Schüttguts

            Case 3

                ' Editing copies all 13 slots including the ID, and iBulkMat_IndexTmp points to
                ' the source slot.
                For i = 0 To 12
                    Select Case iBulkMat_ViewMode

                        Case 2 'Bearbeitung eines kundeneigenen Schüttguts
                            sBulkMatData_BulkMatTemp(i) = sC_BulkMat(iBulkMat_Index, i)

                        Case Else
                            sBulkMatData_BulkMatTemp(i) = sS_BulkMat(iBulkMat_Index, i)

                    End Select
                Next

                iBulkMat_IndexTmp = iBulkMat_Index

            Case 4

                ' Same copy as mode 3, but iBulkMat_IndexTmp is left at its current value.
                For i = 0 To 12
                    Select Case iBulkMat_ViewMode

                        Case 2 'Bearbeitung eines kundeneigenen Schüttguts
                            sBulkMatData_BulkMatTemp(i) = sC_BulkMat(iBulkMat_Index, i)

                        Case Else
                            sBulkMatData_BulkMatTemp(i) = sS_BulkMat(iBulkMat_Index, i)

                    End Select
                Next
                'Daten sind bereits richtig eingetragen

        End Select

        'Bezeichnung/Name
        Select Case sLanguage
            ' Only "en" shows the English name in slot 3, and every other language shows slot 2.
            ' Accept writes back to the same slot, so the name in the other language is never
            ' changed here.
            Case "en"
                TextBox_Bez.Text = sBulkMatData_BulkMatTemp(3)
            Case Else
                TextBox_Bez.Text = sBulkMatData_BulkMatTemp(2)
        End Select

        'min. Schüttgutdichte (kg/m³)
        TextBox_Rho_min.Text = Replace(sBulkMatData_BulkMatTemp(6), ",", ".")

        'max. Schüttgutdichte (kg/m³)
        TextBox_Rho_max.Text = Replace(sBulkMatData_BulkMatTemp(7), ",", ".")

        'mittlere Böschungswinkel beim Aufschütten (°)
        TextBox_Beta.Text = Replace(sBulkMatData_BulkMatTemp(8), ",", ".")

        'max. zulässiger Längsneigungswinkel bei Band mit Rückführung (°)
        TextBox_Delta_max.Text = Replace(sBulkMatData_BulkMatTemp(9), ",", ".")

        'Bemerkungen/Sonstiges (max. 500 Zeichen)
        sTMP_STR = Replace(sBulkMatData_BulkMatTemp(12), " | ", vbCrLf)
        ' Remarks are stored on one line with " | " between lines. They are expanded to CRLF for
        ' the box, and Accept reverses this.
        TextBox_Bem.Text = sTMP_STR

        ' Raises SelectedIndexChanged, which sets the unit labels; the default unit 3 selects
        ' index 2.
        ComboBox_Unit_Rho.SelectedIndex = iBulkMatData_Unit_Rho - 1

        btn_Cancel.Focus()

    End Sub

    ''' <summary>
    ''' List position i - 1 holds unit i, which is the mapping that SelectedIndexChanged and Accept
    ''' rely on.
    ''' </summary>
    Private Sub Fill_Combo_Unit_Rho()

        Dim i As Integer

        With ComboBox_Unit_Rho
            .Items.Clear()

            For i = 1 To 3
                .Items.Add(sLX_BulkMat_Unit_Rho(i))
            Next

            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' Paints one list entry. A hot or selected entry gets the system highlight background, and all
    ''' others alternate shading by index.
    ''' </summary>
    Private Sub ComboBox_Unit_Rho_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Unit_Rho.DrawItem

        Dim fnt As Font
        Dim sText As String
        Dim iBackColor As Drawing.Color

        fnt = e.Font
        ' Index is -1 when there is no item to draw, so the method returns before Items is read.
        If e.Index < 0 Then Exit Sub
        sText = ComboBox_Unit_Rho.Items.Item(e.Index)


        ' And binds tighter than Or, so this reads (State And HotLight) Or (State And Selected),
        ' and any nonzero result counts as True.
        If e.State And DrawItemState.HotLight Or e.State And DrawItemState.Selected Then
            e.DrawBackground()
        Else
            ' Even indices get the grey-blue (225, 228, 232) and odd ones WhiteSmoke. For example,
            ' entries 0 and 2 are grey-blue and entry 1 is WhiteSmoke.
            iBackColor = IIf((e.Index Mod 2) = 0, Drawing.Color.FromArgb(225, 228, 232), Drawing.Color.WhiteSmoke)
            Using oBackBrush As New SolidBrush(iBackColor)
                e.Graphics.FillRectangle(oBackBrush, e.Bounds)
            End Using
        End If
        Using oForeBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(sText, fnt, oForeBrush, e.Bounds.X, e.Bounds.Y)
        End Using

    End Sub

    ''' <summary>
    ''' Turns the zero-based list position into unit number 1 to 3 and shows that unit's text beside
    ''' both density boxes.
    ''' </summary>
    Private Sub ComboBox_Unit_Rho_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Unit_Rho.SelectedIndexChanged

        iBulkMatData_Unit_Rho = ComboBox_Unit_Rho.SelectedIndex + 1 'Einheit
        Label_Unit_Rho_min.Text = sLX_BulkMat_Unit_Rho(iBulkMatData_Unit_Rho)
        Label_Unit_Rho_max.Text = Label_Unit_Rho_min.Text

    End Sub

    ''' <summary>
    ''' Opens the unit list from the separate button, then moves focus to Button_Focus instead of
    ''' leaving it on the clicked button.
    ''' </summary>
    Private Sub Button_Combo_Unit_Rho_Click(sender As System.Object, e As System.EventArgs) Handles Button_Combo_Unit_Rho.Click

        'Listfeld öffnen
        With Me.ComboBox_Unit_Rho
            If .DroppedDown = False Then
                .DroppedDown = True
            End If
        End With

        Button_Focus.Focus()

    End Sub

    Private Sub TextBox_Rho_min_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rho_min.KeyPress

        With TextBox_Rho_min

            Dim sDec As String
            ' Only digits, backspace and one decimal point are accepted, which also rules out a
            ' minus sign. A typed comma or point is inserted as "." at the caret; in an empty box
            ' it becomes "0.", and a second one is dropped.
            Select Case Asc(e.KeyChar)
                ' 44 is the comma and 46 is the period. Both are always marked handled, so the raw
                ' key never reaches the box. If a dot exists anywhere in the text, even inside the
                ' current selection, the key is dropped.
                Case 44, 46
                    sDec = .Text
                    If sDec.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sDec.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            ' Replaces the current selection, or inserts at the caret if nothing
                            ' is selected.
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                ' Key 48 is "0". It is blocked only when the whole text is already "0", so "00"
                ' cannot be typed but "10" can. The caret position is not considered.
                Case 48
                    sDec = .Text
                    If sDec.IndexOf("0") = 0 And sDec.Length = 1 Then
                        e.Handled = True
                    End If
                ' Keys 49 to 57 (digits 1 to 9) and 8 (backspace) pass through unchanged.
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Normalises the text after editing. An empty value or one that evaluates to zero becomes "0",
    ''' a leading dot gets a "0" prefix, a trailing dot is removed, and the value is then
    ''' re-rendered.
    ''' </summary>
    Private Sub TextBox_Rho_min_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Rho_min.Leave

        With TextBox_Rho_min

            ' Val("") is 0, so both tests catch an empty box, and text such as "0.0" also becomes
            ' "0".
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                ElseIf Len(.Text) > 1 Then
                    ' A trailing dot is dropped, for example "12." becomes "12".
                    If Mid(.Text, Len(.Text), 1) = "." Then
                        .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If

            ' Val always parses "." as the decimal point, independent of culture, and stops at the
            ' first character it cannot use. Decimal.ToString follows the current culture and may
            ' emit a comma, which is turned back into a dot. For example, "012.50" gives 12.5 and
            ' is shown as "12.5".
            Dim d As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d.ToString, ",", ".")

        End With

    End Sub

    ''' <summary>
    ''' Same key filter as the minimum density box.
    ''' </summary>
    Private Sub TextBox_Rho_max_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rho_max.KeyPress

        With TextBox_Rho_max

            Dim sDec As String
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sDec = .Text
                    If sDec.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sDec.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sDec = .Text
                    If sDec.IndexOf("0") = 0 And sDec.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Same normalisation as the minimum density box.
    ''' </summary>
    Private Sub TextBox_Rho_max_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Rho_max.Leave

        With TextBox_Rho_max

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                ElseIf Len(.Text) > 1 Then
                    If Mid(.Text, Len(.Text), 1) = "." Then
                        .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If

            Dim d As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d.ToString, ",", ".")

        End With

    End Sub

    ''' <summary>
    ''' Same key filter as the density boxes.
    ''' </summary>
    Private Sub TextBox_Beta_max_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Beta.KeyPress

        With TextBox_Beta

            Dim sDec As String
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sDec = .Text
                    If sDec.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sDec.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sDec = .Text
                    If sDec.IndexOf("0") = 0 And sDec.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Same normalisation as the density boxes.
    ''' </summary>
    Private Sub TextBox_Beta_max_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Beta.Leave

        With TextBox_Beta

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                ElseIf Len(.Text) > 1 Then
                    If Mid(.Text, Len(.Text), 1) = "." Then
                        .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If

            Dim d As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d.ToString, ",", ".")

        End With

    End Sub

    ''' <summary>
    ''' Same key filter as the density boxes.
    ''' </summary>
    Private Sub TextBox_Delta_max_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Delta_max.KeyPress

        With TextBox_Delta_max

            Dim sDec As String
            Select Case Asc(e.KeyChar)
                Case 44, 46
                    sDec = .Text
                    If sDec.IndexOf(".") > -1 Then
                        e.Handled = True
                    Else
                        If sDec.Length = 0 Then
                            .AppendText("0.")
                            e.Handled = True
                        Else
                            .SelectedText = "."
                            e.Handled = True
                        End If
                    End If
                Case 48
                    sDec = .Text
                    If sDec.IndexOf("0") = 0 And sDec.Length = 1 Then
                        e.Handled = True
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Same normalisation as the density boxes.
    ''' </summary>
    Private Sub TextBox_Delta_max_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Delta_max.Leave

        With TextBox_Delta_max

            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" & .Text
                ElseIf Len(.Text) > 1 Then
                    If Mid(.Text, Len(.Text), 1) = "." Then
                        .Text = Mid(.Text, 1, Len(.Text) - 1)
                    End If
                End If
            End If

            Dim d As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(d.ToString, ",", ".")

        End With

    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click

        Dim d1 As Decimal, d2 As Decimal
        Dim iResult As Integer
        Dim sTMP_STR As String

        'Falls oberer Grenzwert 0 ist wird er mit dem unteren Grenzwert überschrieben
        If Val(TextBox_Rho_min.Text) > 0 And Val(TextBox_Rho_max.Text) = 0 Then
            ' A positive minimum with an empty or zero maximum is copied into the maximum, so a
            ' single density value is accepted as both limits.
            TextBox_Rho_max.Text = TextBox_Rho_min.Text
        End If

        ' The checks run in order and only the first failure counts. The failing box gets focus
        ' and its text is selected.
        iResult = 0

        ' "-" is the placeholder a new record starts with, so it counts as no name.
        If TextBox_Bez.Text.Length = 0 Or TextBox_Bez.Text = "-" Then
            iResult = 1
            TextBox_Bez.Focus()
            TextBox_Bez.SelectAll()
        ElseIf Val(TextBox_Rho_max.Text) < Val(TextBox_Rho_min.Text) Then
            iResult = 2
            TextBox_Rho_max.Focus()
            TextBox_Rho_max.SelectAll()
        ElseIf Val(TextBox_Rho_min.Text) = 0 And Val(TextBox_Rho_max.Text) = 0 Then
            iResult = 3
            TextBox_Rho_min.Focus()
            TextBox_Rho_min.SelectAll()
        ElseIf Val(TextBox_Beta.Text) > 90 Then
            iResult = 4
            TextBox_Beta.Focus()
            TextBox_Beta.SelectAll()
        ElseIf Val(TextBox_Delta_max.Text) > 90 Then
            iResult = 5
            TextBox_Delta_max.Focus()
            TextBox_Delta_max.SelectAll()
        End If

        ' Codes 2, 4 and 5 show the same message 70. Column 2 of sLX_MSG is the text and column 1
        ' is the title.
        Select Case iResult

            Case 1
                MsgBox(sLX_MSG(72, 2), vbCritical, sLX_MSG(72, 1))

            Case 2
                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))

            Case 3
                MsgBox(sLX_MSG(74, 2), vbCritical, sLX_MSG(74, 1))

            Case 4
                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))

            Case 5
                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))

            Case Else

                'Bezeichnung/Name

                Select Case sLanguage
                    Case "en"
                        sBulkMatData_BulkMatTemp(3) = TextBox_Bez.Text
                    Case Else
                        sBulkMatData_BulkMatTemp(2) = TextBox_Bez.Text
                End Select

                'Einheiten-Umrechung: Schüttgutdichten

                d1 = Val(TextBox_Rho_min.Text) 'min. Schüttgutdichte (kg/m³)
                d2 = Val(TextBox_Rho_max.Text) 'max. Schüttgutdichte (kg/m³)

                ' Units 1 and 2 are multiplied by 1000 before storing, and unit 3 is stored
                ' unchanged. For example, 1.6 entered in unit 1 is stored as 1600.
                Select Case iBulkMatData_Unit_Rho

                    Case 1, 2
                        d1 = d1 * 1000
                        d2 = d2 * 1000

                End Select

                ' Stored with a comma decimal separator, the reverse of the dot conversion used
                ' for display.
                sBulkMatData_BulkMatTemp(6) = Replace(d1.ToString, ".", ",") 'min. Schüttgutdichte (kg/m³)
                sBulkMatData_BulkMatTemp(7) = Replace(d2.ToString, ".", ",") 'max. Schüttgutdichte (kg/m³)

                ' The angle text is stored as shown, already normalised by the boxes' Leave
                ' handlers.
                sBulkMatData_BulkMatTemp(8) = Replace(TextBox_Beta.Text, ".", ",") 'mittlere Böschungswinkel beim Aufschütten (°)
                sBulkMatData_BulkMatTemp(9) = Replace(TextBox_Delta_max.Text, ".", ",") 'max. zulässiger Längsneigungswinkel bei Band mit Rückführung (°)

                ' The two chute fields are reset to "-" whatever value was loaded.
                sBulkMatData_BulkMatTemp(10) = "-" 'Schurrendesign
                sBulkMatData_BulkMatTemp(11) = "-" 'Schurrenbeschichtung
                ' Each CRLF becomes " | ", so "a" CRLF "b" is stored as "a | b". A blank result is
                ' stored as "-".
                sTMP_STR = Replace(TextBox_Bem.Text, vbLf, "") 'Bemerkungen/Sonstiges (max. 500 Zeichen)
                sTMP_STR = Replace(sTMP_STR, vbCr, " | ") 'Bemerkungen/Sonstiges (max. 500 Zeichen)
                sBulkMatData_BulkMatTemp(12) = Trim(sTMP_STR)

                If sBulkMatData_BulkMatTemp(12) = "" Then
                    sBulkMatData_BulkMatTemp(12) = "-" 'Bemerkungen/Sonstiges
                End If

                ' This is the only place the flag is set to True, and it is reached only when all
                ' checks pass.
                bBulkMatData_Changed = True
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' The flag is cleared even though the array keeps the values that Load placed in it.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        bBulkMatData_Changed = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Moves focus to Button_Focus, then shows information message 60.
    ''' </summary>
    Private Sub btn_Info_Delta_max_Click(sender As System.Object, e As System.EventArgs) Handles btn_Info_Delta_max.Click

        Button_Focus.Focus()
        MsgBox(sLX_MSG(60, 2), vbInformation, sLX_MSG(60, 1))

    End Sub

#End Region

End Class
