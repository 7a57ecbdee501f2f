' Edits one belt profile entry and writes it into a shared profile table. DB_LockCheck enables or
' locks the profile data fields depending on the ID held in sBeltProf_ID. btn_Accept_Click first
' runs Berechnung. It then builds a 46-character column visibility string and copies the form
' values into a 46-column row of either sBelt_TransProf or sBelt_LongProf, chosen by
' iBelt_BP_Manager_Mode. Accept and Cancel both close the form and report through
' bBeltData_Changed whether the tables were written. A KeyPress filter limits one count field to
' typed digits.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the form between two states: every profile data field editable with the disconnect
    ''' button off, or every field locked with the disconnect button on. TextBox_LE is the one
    ''' exception, and its final state depends on bBP_Manager_Lfix, the mode and CheckBox_Equate.
    ''' </summary>
    Private Sub DB_LockCheck()
        ' Only the exact ID "XXX" selects the editable branch; any other ID, including an empty
        ' one, locks the fields.
        If sBeltProf_ID = "XXX" Then
            TextBox_Herst.Enabled = True
            TextBox_Bez.Enabled = True
            Button_Combo_ProfilType.Enabled = True
            ComboBox_ProfileType.Enabled = True
            Button_Combo_Color.Enabled = True
            ComboBox_Color.Enabled = True
            TextBox_B.Enabled = True
            TextBox_H.Enabled = True
            TextBox_S.Enabled = True
            TextBox_T.Enabled = True
            TextBox_P.Enabled = True
            TextBox_Abm.Enabled = True
            TextBox_RAmin.Enabled = True
            TextBox_amin.Enabled = True
            TextBox_dT_min.Enabled = True
            TextBox_dL_min.Enabled = True
            TextBox_d2min.Enabled = True
            TextBox_kgm.Enabled = True
            TextBox_LE.Enabled = True
            TextBox_mE.Enabled = True
            ' Clearing the flag here matters later: a following call that takes the locked branch
            ' leaves TextBox_LE editable, because that branch tests this flag. The flag is also
            ' stored as column 30 of the row on accept.
            bBP_Manager_Lfix = False

            TextBox_Tmin.Enabled = True
            TextBox_Tmax.Enabled = True
            CheckBox_EC.Enabled = True
            CheckBox_FDA.Enabled = True
            CheckBox_Halal.Enabled = True

            ' Must come after the blanket enable of TextBox_LE above, because it overrides it. In
            ' modes 21 and 22, a checked CheckBox_Equate locks the length field to the belt
            ' length.
            If (iBelt_BP_Manager_Mode = 21) Or (iBelt_BP_Manager_Mode = 22) Then
                If CheckBox_Equate.Checked = True Then
                    TextBox_LE.Enabled = False
                    ' Copies the belt form's length text once, at the moment of this call. Later
                    ' edits on that form do not reach this box until DB_LockCheck runs again.
                    TextBox_LE.Text = frm_cbc_belt.TextBox_BeltLength.Text
                Else
                    TextBox_LE.Enabled = True
                End If
                TextBox_dL_min.Enabled = True
            End If

            Button_DB_Disconnect.Enabled = False
        Else
            TextBox_Herst.Enabled = False
            TextBox_Bez.Enabled = False
            Button_Combo_ProfilType.Enabled = False
            ComboBox_ProfileType.Enabled = False
            Button_Combo_Color.Enabled = False
            ComboBox_Color.Enabled = False
            TextBox_B.Enabled = False
            TextBox_H.Enabled = False
            TextBox_S.Enabled = False
            TextBox_T.Enabled = False
            TextBox_P.Enabled = False
            TextBox_Abm.Enabled = False
            TextBox_RAmin.Enabled = False
            TextBox_amin.Enabled = False
            TextBox_dT_min.Enabled = False
            TextBox_dL_min.Enabled = False
            TextBox_d2min.Enabled = False
            TextBox_kgm.Enabled = False
            TextBox_LE.Enabled = False
            TextBox_mE.Enabled = False

            TextBox_Tmin.Enabled = False
            TextBox_Tmax.Enabled = False
            CheckBox_EC.Enabled = False
            CheckBox_FDA.Enabled = False
            CheckBox_Halal.Enabled = False

            ' The locked branch still leaves the length field editable unless bBP_Manager_Lfix is
            ' True. In modes 21 and 22 the same Equate rule as the editable branch then applies.
            If bBP_Manager_Lfix = False Then
                TextBox_LE.Enabled = True
                If (iBelt_BP_Manager_Mode = 21) Or (iBelt_BP_Manager_Mode = 22) Then
                    If CheckBox_Equate.Checked = True Then
                        TextBox_LE.Enabled = False
                        TextBox_LE.Text = frm_cbc_belt.TextBox_BeltLength.Text
                    Else
                        TextBox_LE.Enabled = True
                    End If
                End If
            End If

            Button_DB_Disconnect.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits the edited profile. It runs the calculation, saves the column visibility string,
    ''' writes the row at the index chosen by the mode, sets the changed flag and closes the form.
    ''' </summary>
    Private Sub btn_Accept_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Accept.Click
        Dim ColActive(45) As String
        Dim c1 As Integer
        Dim s1 As String
        Dim s2 As String

        ' Berechnung runs before any value is read. Whatever it updates, such as the result label
        ' or the dBP_Manager_* values, is therefore current when the row is copied.
        Call Berechnung()

        ' Every one of the 46 slots starts as "0". Slots 0, 2, 4, 13, 30, 39 and 41 to 45 have no
        ' checkbox below, so they are always saved as "0".
        For c1 = 0 To 45
            ColActive(c1) = "0"
        Next
        ' Each slot index equals the table column it controls. For example, CheckBox_Herst sets
        ' slot 3, and slot 3 governs column 3, which holds TextBox_Herst.
        If CheckBox_Pos.Checked = True Then ColActive(1) = "1"
        If CheckBox_Herst.Checked = True Then ColActive(3) = "1"
        If CheckBox_Type.Checked = True Then ColActive(5) = "1"
        If CheckBox_Color.Checked = True Then ColActive(6) = "1"
        If CheckBox_ProfPos.Checked = True Then ColActive(7) = "1"
        If CheckBox_w.Checked = True Then ColActive(8) = "1"
        If CheckBox_H.Checked = True Then ColActive(9) = "1"
        If CheckBox_S.Checked = True Then ColActive(10) = "1"
        If CheckBox_T.Checked = True Then ColActive(11) = "1"
        If CheckBox_P.Checked = True Then ColActive(12) = "1"
        If CheckBox_Abm.Checked = True Then ColActive(14) = "1"
        If CheckBox_e_min.Checked = True Then ColActive(15) = "1"
        If CheckBox_a_min.Checked = True Then ColActive(16) = "1"
        If CheckBox_dT_min.Checked = True Then ColActive(17) = "1"
        If CheckBox_dL_min.Checked = True Then ColActive(18) = "1"
        If CheckBox_d2min.Checked = True Then ColActive(19) = "1"
        If CheckBox_kgm.Checked = True Then ColActive(20) = "1"
        If CheckBox_LE.Checked = True Then ColActive(21) = "1"
        If CheckBox_L_equate.Checked = True Then ColActive(22) = "1"
        If CheckBox_mE.Checked = True Then ColActive(23) = "1"

        If CheckBox_Tmin.Checked = True Then ColActive(24) = "1"
        If CheckBox_Tmax.Checked = True Then ColActive(25) = "1"
        If CheckBox_DGV_EC.Checked = True Then ColActive(26) = "1"
        If CheckBox_DGV_FDA.Checked = True Then ColActive(27) = "1"
        If CheckBox_DGV_Halal.Checked = True Then ColActive(28) = "1"

        If CheckBox_Bem.Checked = True Then ColActive(29) = "1"

        If CheckBox_ny.Checked = True Then ColActive(31) = "1"
        If CheckBox_ay.Checked = True Then ColActive(32) = "1"
        If CheckBox_wy.Checked = True Then ColActive(33) = "1"

        If CheckBox_Pos_quer.Checked = True Then ColActive(34) = "1"
        If CheckBox_nx.Checked = True Then ColActive(35) = "1"
        If CheckBox_ax.Checked = True Then ColActive(36) = "1"
        If CheckBox_wx.Checked = True Then ColActive(37) = "1"

        If CheckBox_e.Checked = True Then ColActive(38) = "1"
        If CheckBox_mP.Checked = True Then ColActive(40) = "1"

        'Sichtbarkeiten speichern
        Select Case iBelt_BP_Manager_Mode
            ' The slots are joined in index order into one 46-character string. If only
            ' CheckBox_Pos and CheckBox_Herst are checked, the result is "0101" followed by 42
            ' zeros. Modes 11 and 12 keep it in sBeltProf_TP_DGV; every other mode uses
            ' sBeltProf_LP_DGV.
            Case 11, 12
                sBeltProf_TP_DGV = ""
                For c1 = 0 To 45
                    sBeltProf_TP_DGV = sBeltProf_TP_DGV & ColActive(c1)
                Next
            Case Else
                sBeltProf_LP_DGV = ""
                For c1 = 0 To 45
                    sBeltProf_LP_DGV = sBeltProf_LP_DGV & ColActive(c1)
                Next
        End Select

        Select Case iBelt_BP_Manager_Mode
            ' Mode 11 appends: the count rises by one and the new count becomes the target row, so
            ' with 3 existing entries row 4 is written. Every other mode writes to whatever row
            ' index is already set, and the Case Else branch below uses iBelt_LP_Index for it.
            Case 11
                iBelt_TP_Anz += 1
                iBelt_TP_Index = iBelt_TP_Anz
            Case 21
                iBelt_LP_Anz += 1
                iBelt_LP_Index = iBelt_LP_Anz
        End Select
        Select Case iBelt_BP_Manager_Mode
            Case 11, 12

                ' Column 0 holds the profile ID. Columns 1 to 45 follow the same order as the
                ' visibility slots.
                sBelt_TransProf(iBelt_TP_Index, 0) = sBeltProf_ID
                sBelt_TransProf(iBelt_TP_Index, 1) = TextBox_Pos.Text
                ' Decimal points become commas, so a value shown as "12.5" is stored as "12,5".
                ' Text that already uses a comma is left unchanged.
                sBelt_TransProf(iBelt_TP_Index, 2) = Replace(Label_Result_Stck_Ges.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 3) = TextBox_Herst.Text
                sBelt_TransProf(iBelt_TP_Index, 4) = TextBox_Bez.Text
                sBelt_TransProf(iBelt_TP_Index, 5) = iBelt_BP_Manager_Type.ToString
                sBelt_TransProf(iBelt_TP_Index, 6) = iBelt_BP_Manager_Color.ToString
                If RadioButton_P1.Checked = True Then
                    ' The profile position is taken from the radio buttons: 1 when RadioButton_P1
                    ' is checked, 2 in every other case. It is written back to the shared variable
                    ' before it is stored.
                    iBelt_BP_Manager_ProfPos = 1
                Else
                    iBelt_BP_Manager_ProfPos = 2
                End If
                sBelt_TransProf(iBelt_TP_Index, 7) = iBelt_BP_Manager_ProfPos.ToString
                sBelt_TransProf(iBelt_TP_Index, 8) = Replace(TextBox_B.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 9) = Replace(TextBox_H.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 10) = Replace(TextBox_S.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 11) = Replace(TextBox_T.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 12) = Replace(TextBox_P.Text, ".", ",")
                ' The sBelt_TransProf row gets the fixed "-" in columns 13, 39 and 41 to 45,
                ' exactly as the sBelt_LongProf row does.
                sBelt_TransProf(iBelt_TP_Index, 13) = "-" 'R1
                sBelt_TransProf(iBelt_TP_Index, 14) = TextBox_Abm.Text
                sBelt_TransProf(iBelt_TP_Index, 15) = Replace(TextBox_RAmin.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 16) = Replace(TextBox_amin.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 17) = Replace(TextBox_dT_min.Text, ".", ",")
                ' The two branches differ in columns 18 and 22. In this branch column 18 is always
                ' "0" and column 22 always "False". The sBelt_LongProf branch stores
                ' TextBox_dL_min and CheckBox_Equate there instead.
                sBelt_TransProf(iBelt_TP_Index, 18) = "0"
                sBelt_TransProf(iBelt_TP_Index, 19) = Replace(TextBox_d2min.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 20) = Replace(TextBox_kgm.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 21) = Replace(TextBox_LE.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 22) = "False"
                sBelt_TransProf(iBelt_TP_Index, 23) = Replace(TextBox_mE.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 24) = Replace(TextBox_Tmin.Text, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 25) = Replace(TextBox_Tmax.Text, ".", ",")
                ' A Boolean assigned to a string element is converted implicitly, so the stored
                ' text is "True" or "False".
                sBelt_TransProf(iBelt_TP_Index, 26) = CheckBox_EC.Checked
                sBelt_TransProf(iBelt_TP_Index, 27) = CheckBox_FDA.Checked
                sBelt_TransProf(iBelt_TP_Index, 28) = CheckBox_Halal.Checked

                ' Flattens the remark to a single line. Line feeds are removed first, then
                ' carriage returns become " | ", so a CR LF break yields exactly one separator.
                ' For example, "a" CR LF "b" becomes "a | b".
                s1 = Replace(TextBox_Bem.Text, vbLf, "")
                s1 = Replace(s1, vbCr, " | ")
                ' Trim strips spaces at both ends. A remark ending in a line break, giving "a | ",
                ' is stored as "a |".
                sBelt_TransProf(iBelt_TP_Index, 29) = Trim(s1)

                sBelt_TransProf(iBelt_TP_Index, 30) = bBP_Manager_Lfix
                ' ToString formats with the current culture, and any "." in the result is then
                ' turned into ",". A value of 0.5 is stored as "0,5" in either case.
                sBelt_TransProf(iBelt_TP_Index, 31) = Replace(dBP_Manager_Stck_laengs.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 32) = Replace(dBP_Manager_ay.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 33) = Replace(dBP_Manager_wy.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 34) = iBelt_BP_Manager_ProfQuer.ToString
                sBelt_TransProf(iBelt_TP_Index, 35) = Replace(dBP_Manager_Stck_quer.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 36) = Replace(dBP_Manager_ax.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 37) = Replace(dBP_Manager_wx.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 38) = Replace(dBP_Manager_e.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 39) = "-"
                sBelt_TransProf(iBelt_TP_Index, 40) = Replace(dBP_Manager_mP.ToString, ".", ",")
                sBelt_TransProf(iBelt_TP_Index, 41) = "-"
                sBelt_TransProf(iBelt_TP_Index, 42) = "-"
                sBelt_TransProf(iBelt_TP_Index, 43) = "-"
                sBelt_TransProf(iBelt_TP_Index, 44) = "-"
                sBelt_TransProf(iBelt_TP_Index, 45) = "-"

            Case Else

                ' Every mode other than 11 and 12 lands here, including 21, 22 and any unexpected
                ' value. The row goes to sBelt_LongProf at iBelt_LP_Index, using the same column
                ' layout as above.
                sBelt_LongProf(iBelt_LP_Index, 0) = sBeltProf_ID
                sBelt_LongProf(iBelt_LP_Index, 1) = TextBox_Pos.Text
                sBelt_LongProf(iBelt_LP_Index, 2) = Replace(Label_Result_Stck_Ges.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 3) = TextBox_Herst.Text
                sBelt_LongProf(iBelt_LP_Index, 4) = TextBox_Bez.Text
                sBelt_LongProf(iBelt_LP_Index, 5) = iBelt_BP_Manager_Type.ToString
                sBelt_LongProf(iBelt_LP_Index, 6) = iBelt_BP_Manager_Color.ToString
                If RadioButton_P1.Checked = True Then
                    iBelt_BP_Manager_ProfPos = 1
                Else
                    iBelt_BP_Manager_ProfPos = 2
                End If
                sBelt_LongProf(iBelt_LP_Index, 7) = iBelt_BP_Manager_ProfPos.ToString
                sBelt_LongProf(iBelt_LP_Index, 8) = Replace(TextBox_B.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 9) = Replace(TextBox_H.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 10) = Replace(TextBox_S.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 11) = Replace(TextBox_T.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 12) = Replace(TextBox_P.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 13) = "-" 'R1
                sBelt_LongProf(iBelt_LP_Index, 14) = TextBox_Abm.Text
                sBelt_LongProf(iBelt_LP_Index, 15) = Replace(TextBox_RAmin.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 16) = Replace(TextBox_amin.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 17) = Replace(TextBox_dT_min.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 18) = Replace(TextBox_dL_min.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 19) = Replace(TextBox_d2min.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 20) = Replace(TextBox_kgm.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 21) = Replace(TextBox_LE.Text, ".", ",")
                ' Unlike the sBelt_TransProf branch, this branch keeps the real Equate state,
                ' stored as "True" or "False".
                sBelt_LongProf(iBelt_LP_Index, 22) = CheckBox_Equate.Checked
                sBelt_LongProf(iBelt_LP_Index, 23) = Replace(TextBox_mE.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 24) = Replace(TextBox_Tmin.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 25) = Replace(TextBox_Tmax.Text, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 26) = CheckBox_EC.Checked
                sBelt_LongProf(iBelt_LP_Index, 27) = CheckBox_FDA.Checked
                sBelt_LongProf(iBelt_LP_Index, 28) = CheckBox_Halal.Checked

                ' Uses the same remark flattening as the sBelt_TransProf branch, with CR LF turned
                ' into " | " and surrounding spaces trimmed.
                s2 = Replace(TextBox_Bem.Text, vbLf, "")
                s2 = Replace(s2, vbCr, " | ")
                sBelt_LongProf(iBelt_LP_Index, 29) = Trim(s2)

                sBelt_LongProf(iBelt_LP_Index, 30) = bBP_Manager_Lfix
                sBelt_LongProf(iBelt_LP_Index, 31) = Replace(dBP_Manager_Stck_laengs.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 32) = Replace(dBP_Manager_ay.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 33) = Replace(dBP_Manager_wy.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 34) = iBelt_BP_Manager_ProfQuer.ToString
                sBelt_LongProf(iBelt_LP_Index, 35) = Replace(dBP_Manager_Stck_quer.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 36) = Replace(dBP_Manager_ax.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 37) = Replace(dBP_Manager_wx.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 38) = Replace(dBP_Manager_e.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 39) = "-"
                sBelt_LongProf(iBelt_LP_Index, 40) = Replace(dBP_Manager_mP.ToString, ".", ",")
                sBelt_LongProf(iBelt_LP_Index, 41) = "-"
                sBelt_LongProf(iBelt_LP_Index, 42) = "-"
                sBelt_LongProf(iBelt_LP_Index, 43) = "-"
                sBelt_LongProf(iBelt_LP_Index, 44) = "-"
                sBelt_LongProf(iBelt_LP_Index, 45) = "-"

        End Select
        ' Set only after a row has been written, so a caller reading the flag after the form
        ' closes knows the tables changed.
        bBeltData_Changed = True

        Me.Close()

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click
        ' Cancel writes nothing to the tables or the visibility strings and clears the flag. A
        ' value left over from an earlier accept is therefore not reported again.
        bBeltData_Changed = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Lets only the digit keys 0 to 9 (character codes 48 to 57) and backspace (8) through, so
    ''' whole numbers only; a decimal separator or minus sign cannot be typed.
    ''' </summary>
    Private Sub TextBox_Stck_laengs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Stck_laengs.KeyPress
        With TextBox_Stck_laengs
            Select Case Asc(e.KeyChar)
                ' The empty case lets these keys pass unchanged. Any other key is marked handled
                ' and is dropped before it reaches the text box.
                Case 48 To 57, 8
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

End Class
