' Partial form that localizes its captions, loads one belt profile record into the shared staging
' array sBP_Editor_Data_Temp and shows that record in the editor's controls. ShowData_BP chooses
' how the staging array is filled (blank defaults, a copy under a new ID, or an existing record).
' It then pushes each field into a control and calls the two combo fillers. Those fillers set
' SelectedIndex from staged fields 17 and 31, which drives the colour preview through
' ComboBox_Color_SelectedIndexChanged. The colour swatches are images taken from
' frm_cbc_editor_belts, and the colour list is owner-drawn with the same two-digit prefixes that
' pick the preview. The CheckBox_TP and CheckBox_LP handlers make sure at least one of the two
' stays checked.
Partial Public Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every caption is read by position from sLX_General or sLX_Beltprofil_Editor, so reordering
    ''' those tables changes which text lands on which control.
    ''' </summary>
    Private Sub Language_Set()
        Me.Text = sLX_General(1)

        lbl_Head.Text = sLX_Beltprofil_Editor(1)

        Label_BP.Text = sLX_Beltprofil_Editor(2)
        CheckBox_TP.Text = sLX_Beltprofil_Editor(3)
        CheckBox_LP.Text = sLX_Beltprofil_Editor(4)
        Label_Herst.Text = sLX_Beltprofil_Editor(5)
        Label_Bez.Text = sLX_Beltprofil_Editor(6)
        Label_Color.Text = sLX_Beltprofil_Editor(7)
        Label_B.Text = sLX_Beltprofil_Editor(8)
        Label_H.Text = sLX_Beltprofil_Editor(9)
        Label_Abm.Text = sLX_Beltprofil_Editor(10)
        Label_RAmin.Text = sLX_Beltprofil_Editor(11)
        Label_kgm.Text = sLX_Beltprofil_Editor(12)
        Label_mE.Text = sLX_Beltprofil_Editor(13)
        Label_amin_TP.Text = sLX_Beltprofil_Editor(14)
        Label_dT_min_TP.Text = sLX_Beltprofil_Editor(15)
        Label_amin_LP.Text = sLX_Beltprofil_Editor(16)
        Label_dT_min_LP.Text = sLX_Beltprofil_Editor(17)
        Label_dL_min_LP.Text = sLX_Beltprofil_Editor(18)
        Label_Tmin.Text = sLX_Beltprofil_Editor(19)
        Label_Tmax.Text = sLX_Beltprofil_Editor(20)
        Label_HT.Text = sLX_Beltprofil_Editor(21)
        CheckBox_EC.Text = sLX_Beltprofil_Editor(22)
        CheckBox_FDA.Text = sLX_Beltprofil_Editor(23)
        CheckBox_Halal.Text = sLX_Beltprofil_Editor(24)
        Label_Bem.Text = sLX_Beltprofil_Editor(25)
        Label_d2min.Text = sLX_Beltprofil_Editor(26)
        Label_S.Text = sLX_Beltprofil_Editor(27)
        Label_T.Text = sLX_Beltprofil_Editor(28)
        Label_P.Text = sLX_Beltprofil_Editor(29)
        Label_ProfileType.Text = sLX_Beltprofil_Editor(30)
        RadioButton_P0.Text = sLX_Beltprofil_Editor(31)
        RadioButton_P1.Text = sLX_Beltprofil_Editor(32)
        Label_L.Text = sLX_Beltprofil_Editor(33)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
    End Sub

    ''' <summary>
    ''' Fills sBP_Editor_Data_Temp (fields 0 to 45) according to iBP_Editor_Data_ViewMode and sets
    ''' iBP_Editor_IndexTmp. It then copies the staged fields into the controls; a view mode other
    ''' than 1, 2 or 3 leaves both the array and the index as they were.
    ''' </summary>
    Private Sub ShowData_BP()
        Dim s3 As String
        Dim s4 As String
        Dim j As Integer

        ' s4 supplies the leading zeros that pad the numeric part of a new profile ID to five
        ' digits.
        s4 = "00000"

        s3 = ""

        ' With both boxes checked first, the assignments below cannot be undone by the guards in
        ' the CheckedChanged handlers unless the data clears both. When fields 2 and 3 are both
        ' "0", TP is cleared, then clearing LP makes its handler re-check TP, so TP ends up
        ' checked.
        CheckBox_TP.Checked = True
        CheckBox_LP.Checked = True

        Select Case iBP_Editor_Data_ViewMode
            Case 1  'new
                ' Start mode 1 marks the new record as TP only (field 2 = 1, field 3 = 0); any
                ' other start mode marks it as LP only.
                Select Case iBP_Editor_StartMode
                    Case 1          'TP
                        sBP_Editor_Data_Temp(2) = 1      '0=keine / 1=vorhanden
                        sBP_Editor_Data_Temp(3) = 0      '0=keine / 1=vorhanden
                    Case Else       'LP
                        sBP_Editor_Data_Temp(2) = 0      '0=keine / 1=vorhanden
                        sBP_Editor_Data_Temp(3) = 1      '0=keine / 1=vorhanden
                End Select
                ' Leerschreiben sBP_Editor_Data_Temp():
                For j = 4 To 45
                    Select Case j
                        ' These fields are blanked with "-" and all other fields from 4 to 45 with
                        ' "0".
                        Case 4, 5, 6, 7, 8, 11, 12, 13, 14, 16, 32, 33, 34, 35, 42, 43, 44, 45
                            sBP_Editor_Data_Temp(j) = "-"
                        Case Else
                            sBP_Editor_Data_Temp(j) = "0"
                    End Select
                Next
                ' These values overwrite the loop's "0" in fields 25 and 26, which are shown in
                ' TextBox_Tmin and TextBox_Tmax.
                sBP_Editor_Data_Temp(25) = "-10"
                sBP_Editor_Data_Temp(26) = "70"

                ' The new ID is "C_" plus the count + 1, padded to five digits. Example: with
                ' iC_BeltProfiles_Anz = 41 the index is 42, so "42" takes s4.Substring(0, 3) =
                ' "000" and the ID is "C_00042". An index of more than five digits would give
                ' Substring a negative length and throw.
                iBP_Editor_IndexTmp = iC_BeltProfiles_Anz + 1
                sBP_Editor_Data_Temp(0) = "C_" & s4.Substring(0, 5 - Trim(iBP_Editor_IndexTmp.ToString).Length) & Trim(iBP_Editor_IndexTmp.ToString)
                sBP_Editor_Data_Temp(1) = "0"
            ' Fields 1 to 45 are copied from sC_BeltProfiles when iBeltProfilData_ViewMode is 2
            ' and from sS_BeltProfiles otherwise. Field 0 is not copied; it gets a fresh C_ ID
            ' below, so the record is staged as a new entry.
            Case 2
                For j = 1 To 45
                    Select Case iBeltProfilData_ViewMode
                        Case 2
                            sBP_Editor_Data_Temp(j) = sC_BeltProfiles(iBeltProfiles_Index, j)
                        Case Else
                            sBP_Editor_Data_Temp(j) = sS_BeltProfiles(iBeltProfiles_Index, j)
                    End Select
                Next
                iBP_Editor_IndexTmp = iC_BeltProfiles_Anz + 1
                sBP_Editor_Data_Temp(0) = "C_" & s4.Substring(0, 5 - Trim(iBP_Editor_IndexTmp.ToString).Length) & Trim(iBP_Editor_IndexTmp.ToString)
                sBP_Editor_Data_Temp(1) = "0"
            ' Fields 0 to 45 are copied, ID included, and the index stays on the source row, so
            ' the record is staged under its existing ID and position.
            Case 3
                'Belt C-DB 
                For j = 0 To 45
                    Select Case iBeltProfilData_ViewMode
                        Case 2
                            sBP_Editor_Data_Temp(j) = sC_BeltProfiles(iBeltProfiles_Index, j)
                        Case Else
                            sBP_Editor_Data_Temp(j) = sS_BeltProfiles(iBeltProfiles_Index, j)
                    End Select
                Next
                iBP_Editor_IndexTmp = iBeltProfiles_Index
        End Select

        ' Val turns "1" into 1 (True), while "0" or the "-" placeholder gives 0 (False).
        CheckBox_TP.Checked = CBool(Val(sBP_Editor_Data_Temp(2)))

        CheckBox_LP.Checked = CBool(Val(sBP_Editor_Data_Temp(3)))
        TextBox_Herst.Text = sBP_Editor_Data_Temp(4)

        ' Only "en" shows the fields 6, 12 and 33; every other language shows fields 5, 11 and 32.
        Select Case sLanguage
            Case "en"
                TextBox_Bez.Text = sBP_Editor_Data_Temp(6)
                TextBox_Abm.Text = sBP_Editor_Data_Temp(12)

                ' Remarks are stored on one line with " | " as the separator, which is turned into
                ' line breaks here for the multiline box.
                s3 = Replace(sBP_Editor_Data_Temp(33), " | ", vbCrLf)
                TextBox_Bem.Text = s3
            Case Else
                TextBox_Bez.Text = sBP_Editor_Data_Temp(5)
                TextBox_Abm.Text = sBP_Editor_Data_Temp(11)

                s3 = Replace(sBP_Editor_Data_Temp(32), " | ", vbCrLf)
                TextBox_Bem.Text = s3
        End Select

        ' Numeric fields may be stored with a decimal comma; each one is shown with a dot instead.
        TextBox_B.Text = Replace(sBP_Editor_Data_Temp(9), ",", ".")
        TextBox_H.Text = Replace(sBP_Editor_Data_Temp(10), ",", ".")
        TextBox_RAmin.Text = Replace(sBP_Editor_Data_Temp(15), ",", ".")
        ' Fill_ComboBoxColor reads field 17, so the staging array must be filled before this call.
        Fill_ComboBoxColor()

        TextBox_kgm.Text = Replace(sBP_Editor_Data_Temp(18), ",", ".")
        TextBox_mE.Text = Replace(sBP_Editor_Data_Temp(19), ",", ".")
        TextBox_amin_TP.Text = Replace(sBP_Editor_Data_Temp(20), ",", ".")
        TextBox_dT_min_TP.Text = Replace(sBP_Editor_Data_Temp(21), ",", ".")
        TextBox_amin_LP.Text = Replace(sBP_Editor_Data_Temp(22), ",", ".")
        TextBox_dT_min_LP.Text = Replace(sBP_Editor_Data_Temp(23), ",", ".")
        TextBox_dL_min_LP.Text = Replace(sBP_Editor_Data_Temp(24), ",", ".")
        TextBox_Tmin.Text = Replace(sBP_Editor_Data_Temp(25), ",", ".")
        TextBox_Tmax.Text = Replace(sBP_Editor_Data_Temp(26), ",", ".")
        TextBox_HT.Text = Replace(sBP_Editor_Data_Temp(27), ",", ".")
        CheckBox_EC.Checked = CBool(Val(sBP_Editor_Data_Temp(28)))
        CheckBox_FDA.Checked = CBool(Val(sBP_Editor_Data_Temp(29)))
        CheckBox_Halal.Checked = CBool(Val(sBP_Editor_Data_Temp(30)))

        ' Fill_ComboBox_ProfilType reads field 31 for its selection.
        Fill_ComboBox_ProfilType()

        TextBox_S.Text = Replace(sBP_Editor_Data_Temp(36), ",", ".")
        TextBox_T.Text = Replace(sBP_Editor_Data_Temp(37), ",", ".")
        TextBox_P.Text = Replace(sBP_Editor_Data_Temp(38), ",", ".")
        TextBox_d2min.Text = Replace(sBP_Editor_Data_Temp(39), ",", ".")
        ' Only a field 40 value of 1 selects RadioButton_P1; 0, "-" or any other value selects
        ' RadioButton_P0.
        Select Case Val(sBP_Editor_Data_Temp(40))
            Case 1
                RadioButton_P1.Checked = True
            Case Else
                RadioButton_P0.Checked = True
        End Select
        TextBox_L.Text = Replace(sBP_Editor_Data_Temp(41), ",", ".")

        btn_Cancel.Focus()

    End Sub

    ''' <summary>
    ''' Enables the two TP panels only while TP is checked, and re-checks LP if TP was just cleared
    ''' while LP was also clear.
    ''' </summary>
    Private Sub CheckBox_TP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_TP.CheckedChanged
        Panel_amin_TP.Enabled = CheckBox_TP.Checked
        Panel_dT_min_TP.Enabled = CheckBox_TP.Checked
        If Not CheckBox_TP.Checked And Not CheckBox_LP.Checked Then
            CheckBox_LP.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' Enables the three LP panels only while LP is checked, and re-checks TP so that the two boxes
    ''' are never both clear.
    ''' </summary>
    Private Sub CheckBox_LP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_LP.CheckedChanged
        Panel_amin_LP.Enabled = CheckBox_LP.Checked
        Panel_dT_min_LP.Enabled = CheckBox_LP.Checked
        Panel_dL_min_LP.Enabled = CheckBox_LP.Checked
        If Not CheckBox_LP.Checked And Not CheckBox_TP.Checked Then
            CheckBox_TP.Checked = True
        End If
    End Sub

    Private Sub Fill_ComboBoxColor()
        Dim s2 As String = ""
        Dim i As Integer, k As Integer
        Dim i10 As ComboBox

        ' Entry 0 of the colour names is forced to "-", so the first list item stands for no
        ' colour.
        sLX_Belt_Colors(0) = "-"

        i10 = Me.ComboBox_Color
        i10.Items.Clear()

        ' The loop includes iBelt_Colors_Count, so the list holds count + 1 items, indexed 0 to
        ' count.
        For i = 0 To iBelt_Colors_Count
            s2 = i.ToString
            k = s2.Length
            If k = 1 Then s2 = "0" & s2
            ' Each item is a two-digit index, nine spaces and the name, for example "03         "
            ' followed by the third colour name. DrawItem and the preview both key on those first
            ' two characters.
            i10.Items.Add(s2 & "         " & sLX_Belt_Colors(i))

        Next

        ' Field 17 must lie between 0 and iBelt_Colors_Count. Setting the index raises
        ' SelectedIndexChanged when the value changes, which refreshes the preview image and
        ' label.
        i10.SelectedIndex = CInt(Val(sBP_Editor_Data_Temp(17)))

    End Sub

    ''' <summary>
    ''' Updates the preview picture and label for the colour the user picked in ComboBox_Color.
    ''' </summary>
    Private Sub ComboBox_Color_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox_Color.SelectedIndexChanged
        Dim s1 As String = ""
        Dim i As Integer
        i = Me.ComboBox_Color.SelectedIndex
        s1 = i.ToString

        ' A one-digit index gets a leading "0" so it matches the two-digit cases below, for
        ' example 7 becomes "07".
        Select Case s1.Length
            Case 1
                s1 = "0" & s1
        End Select

        ' Indexes 1 to 20 take the matching picColor image from frm_cbc_editor_belts. Index 0, or
        ' any index with no case, shows picEmpty.
        With frm_cbc_editor_belts
            Select Case s1.Substring(0, 2)
                Case "01"
                    picColor.Image = .picColor_1.Image
                Case "02"
                    picColor.Image = .picColor_2.Image
                Case "03"
                    picColor.Image = .picColor_3.Image
                Case "04"
                    picColor.Image = .picColor_4.Image
                Case "05"
                    picColor.Image = .picColor_5.Image
                Case "06"
                    picColor.Image = .picColor_6.Image
                Case "07"
                    picColor.Image = .picColor_7.Image
                Case "08"
                    picColor.Image = .picColor_8.Image
                Case "09"
                    picColor.Image = .picColor_9.Image
                Case "10"
                    picColor.Image = .picColor_10.Image
                Case "11"
                    picColor.Image = .picColor_11.Image
                Case "12"
                    picColor.Image = .picColor_12.Image
                Case "13"
                    picColor.Image = .picColor_13.Image
                Case "14"
                    picColor.Image = .picColor_14.Image
                Case "15"
                    picColor.Image = .picColor_15.Image
                Case "16"
                    picColor.Image = .picColor_16.Image
                Case "17"
                    picColor.Image = .picColor_17.Image
                Case "18"
                    picColor.Image = .picColor_18.Image
                Case "19"
                    picColor.Image = .picColor_19.Image
                Case "20"
                    picColor.Image = .picColor_20.Image
                Case Else
                    picColor.Image = .picEmpty.Image
            End Select
        End With

        ' The colour name is shown after a run of leading spaces.
        Label_Combo_Color.Text = "          " & sLX_Belt_Colors(ComboBox_Color.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Owner-draws each colour item as a background, a 20×12 swatch and the item text.
    ''' </summary>
    Private Sub ComboBox_Color_DrawItem(sender As System.Object, e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Color.DrawItem
        ' Windows can request a draw with index -1 when there is no item, so nothing is drawn
        ' then.
        If e.Index < 0 Then Exit Sub
        Dim sItemText As String = CStr(ComboBox_Color.Items(e.Index))
        ' In VB And binds tighter than Or, so this tests DrawItemState.HotLight (&H40) or
        ' DrawItemState.Selected (&H1). Those rows get the system highlight background.
        If ((CInt(e.State) And &H40 Or CInt(e.State) And &H1) <> 0) Then
            e.DrawBackground()
        Else
            ' Other rows alternate shading: even indexes are RGB(225, 228, 232) and odd ones are
            ' WhiteSmoke.
            Using bkBrush As New SolidBrush(CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color))
                e.Graphics.FillRectangle(bkBrush, e.Bounds)
            End Using
        End If

        With frm_cbc_editor_belts
            ' The swatch is chosen by the same two-digit prefix as in SelectedIndexChanged and
            ' drawn 2 px in from the left and 1 px down.
            Select Case sItemText.Substring(0, 2)
                Case "01"
                    e.Graphics.DrawImage(.picColor_1.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "02"
                    e.Graphics.DrawImage(.picColor_2.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "03"
                    e.Graphics.DrawImage(.picColor_3.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "04"
                    e.Graphics.DrawImage(.picColor_4.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "05"
                    e.Graphics.DrawImage(.picColor_5.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "06"
                    e.Graphics.DrawImage(.picColor_6.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "07"
                    e.Graphics.DrawImage(.picColor_7.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "08"
                    e.Graphics.DrawImage(.picColor_8.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "09"
                    e.Graphics.DrawImage(.picColor_9.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "10"
                    e.Graphics.DrawImage(.picColor_10.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "11"
                    e.Graphics.DrawImage(.picColor_11.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "12"
                    e.Graphics.DrawImage(.picColor_12.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "13"
                    e.Graphics.DrawImage(.picColor_13.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "14"
                    e.Graphics.DrawImage(.picColor_14.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "15"
                    e.Graphics.DrawImage(.picColor_15.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "16"
                    e.Graphics.DrawImage(.picColor_16.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "17"
                    e.Graphics.DrawImage(.picColor_17.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "18"
                    e.Graphics.DrawImage(.picColor_18.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "19"
                    e.Graphics.DrawImage(.picColor_19.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case "20"
                    e.Graphics.DrawImage(.picColor_20.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
                Case Else
                    e.Graphics.DrawImage(.picEmpty.Image, e.Bounds.Left + 2, e.Bounds.Top + 1, 20, 12)
            End Select
        End With

        ' Removing the two-digit prefix leaves the nine padding spaces, so text drawn at the
        ' item's left edge starts to the right of the swatch.
        sItemText = sItemText.Substring(2)
        Using fgBrush As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(sItemText, e.Font, _
                                  fgBrush, _
                                  e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Opens the colour list if it is closed, then moves focus to Button_Focus.
    ''' </summary>
    Private Sub Button_Combo_Color_Click(sender As System.Object, e As System.EventArgs) Handles Button_Combo_Color.Click
        With Me.ComboBox_Color
            If Not .DroppedDown Then
                .DroppedDown = True
            End If
        End With

        Button_Focus.Focus()
    End Sub

    ''' <summary>
    ''' Fills the profile-type list in the same "NN         name" format as the colour list, without
    ''' any swatch.
    ''' </summary>
    Private Sub Fill_ComboBox_ProfilType()
        Dim s2 As String = ""
        Dim i As Integer, k As Integer
        Dim i10 As ComboBox

        i10 = Me.ComboBox_ProfileType
        i10.Items.Clear()

        ' Item indexes start at 0 but the names are read from sLX_Beltprofil_Types starting at
        ' entry 1, so there are iBeltprofil_Types_Count items in total.
        For i = 0 To iBeltprofil_Types_Count - 1
            s2 = i.ToString
            k = s2.Length
            If k = 1 Then s2 = "0" & s2
            i10.Items.Add(s2 & "         " & sLX_Beltprofil_Types(i + 1))

        Next

        ' Field 31 must lie between 0 and iBeltprofil_Types_Count - 1.
        i10.SelectedIndex = CInt(Val(sBP_Editor_Data_Temp(31)))

    End Sub

End Class
