' Fills the belt profile editor from shared state each time it opens for one profile entry.
' ShowData_BP first copies the belt width and length from the frm_cbc_belt form. It then sets
' which field checkboxes are ticked from a flag string, one character per field, chosen by
' iBelt_BP_Manager_Mode. Next it fills the input controls, either with defaults for a new entry or
' with the columns of an existing row in sBelt_TransProf or sBelt_LongProf. The mode and the
' matching row index must be set before the call, and DB_LockCheck and Berechnung run last, after
' every control holds its value.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

#Region "General"

    ''' <summary>
    ''' Precondition: iBelt_BP_Manager_Mode is 11 or 12 for the TP list and 21 or 22 for the LP
    ''' list. For 12 and 22, iBelt_TP_Index or iBelt_LP_Index must name an existing row. Any other
    ''' mode still sets the checkboxes from the LP flags, but skips the fill step.
    ''' </summary>
    Private Sub ShowData_BP()
        ' Both values are read from the frm_cbc_belt instance at call time, so they show whatever
        ' that form holds now, not a stored copy.
        Label_Belt_Result_B.Text = frm_cbc_belt.Label_Belt_Result_B.Text
        Label_Belt_Result_L.Text = frm_cbc_belt.TextBox_BeltLength.Text

        'Profile
        Select Case iBelt_BP_Manager_Mode
            ' Each character at a fixed position becomes one checkbox through CBool. The positions
            ' match the array columns used below, for example position 8 for CheckBox_w and column
            ' 8 for TextBox_B. A character "1" gives True and "0" gives False; a non-numeric
            ' character throws InvalidCastException. The string must be at least 41 characters
            ' long, or Substring(40, 1) throws. Positions 0, 2, 4, 13, 18, 22, 30 and 39 are not
            ' read in this branch.
            Case 11, 12
                CheckBox_Pos.Checked = CBool(sBeltProf_TP_DGV.Substring(1, 1))
                CheckBox_Herst.Checked = CBool(sBeltProf_TP_DGV.Substring(3, 1))
                CheckBox_Type.Checked = CBool(sBeltProf_TP_DGV.Substring(5, 1))
                CheckBox_Color.Checked = CBool(sBeltProf_TP_DGV.Substring(6, 1))
                CheckBox_ProfPos.Checked = CBool(sBeltProf_TP_DGV.Substring(7, 1))
                CheckBox_w.Checked = CBool(sBeltProf_TP_DGV.Substring(8, 1))
                CheckBox_H.Checked = CBool(sBeltProf_TP_DGV.Substring(9, 1))
                CheckBox_S.Checked = CBool(sBeltProf_TP_DGV.Substring(10, 1))
                CheckBox_T.Checked = CBool(sBeltProf_TP_DGV.Substring(11, 1))
                CheckBox_P.Checked = CBool(sBeltProf_TP_DGV.Substring(12, 1))
                CheckBox_Abm.Checked = CBool(sBeltProf_TP_DGV.Substring(14, 1))
                CheckBox_e_min.Checked = CBool(sBeltProf_TP_DGV.Substring(15, 1))
                CheckBox_a_min.Checked = CBool(sBeltProf_TP_DGV.Substring(16, 1))
                CheckBox_dT_min.Checked = CBool(sBeltProf_TP_DGV.Substring(17, 1))
                CheckBox_d2min.Checked = CBool(sBeltProf_TP_DGV.Substring(19, 1))
                CheckBox_kgm.Checked = CBool(sBeltProf_TP_DGV.Substring(20, 1))
                CheckBox_LE.Checked = CBool(sBeltProf_TP_DGV.Substring(21, 1))
                CheckBox_mE.Checked = CBool(sBeltProf_TP_DGV.Substring(23, 1))
                CheckBox_Tmin.Checked = CBool(sBeltProf_TP_DGV.Substring(24, 1))
                CheckBox_Tmax.Checked = CBool(sBeltProf_TP_DGV.Substring(25, 1))
                CheckBox_DGV_EC.Checked = CBool(sBeltProf_TP_DGV.Substring(26, 1))
                CheckBox_DGV_FDA.Checked = CBool(sBeltProf_TP_DGV.Substring(27, 1))
                CheckBox_DGV_Halal.Checked = CBool(sBeltProf_TP_DGV.Substring(28, 1))
                CheckBox_Bem.Checked = CBool(sBeltProf_TP_DGV.Substring(29, 1))
                CheckBox_ny.Checked = CBool(sBeltProf_TP_DGV.Substring(31, 1))
                CheckBox_ay.Checked = CBool(sBeltProf_TP_DGV.Substring(32, 1))
                CheckBox_wy.Checked = CBool(sBeltProf_TP_DGV.Substring(33, 1))
                CheckBox_Pos_quer.Checked = CBool(sBeltProf_TP_DGV.Substring(34, 1))
                CheckBox_nx.Checked = CBool(sBeltProf_TP_DGV.Substring(35, 1))
                CheckBox_ax.Checked = CBool(sBeltProf_TP_DGV.Substring(36, 1))
                CheckBox_wx.Checked = CBool(sBeltProf_TP_DGV.Substring(37, 1))
                CheckBox_e.Checked = CBool(sBeltProf_TP_DGV.Substring(38, 1))
                CheckBox_mP.Checked = CBool(sBeltProf_TP_DGV.Substring(40, 1))
            ' Every mode other than 11 and 12 lands here, not only 21 and 22. Unlike the TP
            ' branch, it also reads positions 18 and 22 into CheckBox_dL_min and
            ' CheckBox_L_equate. In modes 11 and 12 those two boxes keep whatever state they had
            ' before.
            Case Else
                CheckBox_Pos.Checked = CBool(sBeltProf_LP_DGV.Substring(1, 1))
                CheckBox_Herst.Checked = CBool(sBeltProf_LP_DGV.Substring(3, 1))
                CheckBox_Type.Checked = CBool(sBeltProf_LP_DGV.Substring(5, 1))
                CheckBox_Color.Checked = CBool(sBeltProf_LP_DGV.Substring(6, 1))
                CheckBox_ProfPos.Checked = CBool(sBeltProf_LP_DGV.Substring(7, 1))
                CheckBox_w.Checked = CBool(sBeltProf_LP_DGV.Substring(8, 1))
                CheckBox_H.Checked = CBool(sBeltProf_LP_DGV.Substring(9, 1))
                CheckBox_S.Checked = CBool(sBeltProf_LP_DGV.Substring(10, 1))
                CheckBox_T.Checked = CBool(sBeltProf_LP_DGV.Substring(11, 1))
                CheckBox_P.Checked = CBool(sBeltProf_LP_DGV.Substring(12, 1))
                CheckBox_Abm.Checked = CBool(sBeltProf_LP_DGV.Substring(14, 1))
                CheckBox_e_min.Checked = CBool(sBeltProf_LP_DGV.Substring(15, 1))
                CheckBox_a_min.Checked = CBool(sBeltProf_LP_DGV.Substring(16, 1))
                CheckBox_dT_min.Checked = CBool(sBeltProf_LP_DGV.Substring(17, 1))
                CheckBox_dL_min.Checked = CBool(sBeltProf_LP_DGV.Substring(18, 1))
                CheckBox_d2min.Checked = CBool(sBeltProf_LP_DGV.Substring(19, 1))
                CheckBox_kgm.Checked = CBool(sBeltProf_LP_DGV.Substring(20, 1))
                CheckBox_LE.Checked = CBool(sBeltProf_LP_DGV.Substring(21, 1))
                CheckBox_L_equate.Checked = CBool(sBeltProf_LP_DGV.Substring(22, 1))
                CheckBox_mE.Checked = CBool(sBeltProf_LP_DGV.Substring(23, 1))
                CheckBox_Tmin.Checked = CBool(sBeltProf_LP_DGV.Substring(24, 1))
                CheckBox_Tmax.Checked = CBool(sBeltProf_LP_DGV.Substring(25, 1))
                CheckBox_DGV_EC.Checked = CBool(sBeltProf_LP_DGV.Substring(26, 1))
                CheckBox_DGV_FDA.Checked = CBool(sBeltProf_LP_DGV.Substring(27, 1))
                CheckBox_DGV_Halal.Checked = CBool(sBeltProf_LP_DGV.Substring(28, 1))
                CheckBox_Bem.Checked = CBool(sBeltProf_LP_DGV.Substring(29, 1))
                CheckBox_ny.Checked = CBool(sBeltProf_LP_DGV.Substring(31, 1))
                CheckBox_ay.Checked = CBool(sBeltProf_LP_DGV.Substring(32, 1))
                CheckBox_wy.Checked = CBool(sBeltProf_LP_DGV.Substring(33, 1))
                CheckBox_Pos_quer.Checked = CBool(sBeltProf_LP_DGV.Substring(34, 1))
                CheckBox_nx.Checked = CBool(sBeltProf_LP_DGV.Substring(35, 1))
                CheckBox_ax.Checked = CBool(sBeltProf_LP_DGV.Substring(36, 1))
                CheckBox_wx.Checked = CBool(sBeltProf_LP_DGV.Substring(37, 1))
                CheckBox_e.Checked = CBool(sBeltProf_LP_DGV.Substring(38, 1))
                CheckBox_mP.Checked = CBool(sBeltProf_LP_DGV.Substring(40, 1))
        End Select

        'Antriebsprofil / Längsprofil
        Select Case iBelt_BP_Manager_Mode
            ' New TP entry: the ID is the placeholder "XXX" and the position is the current count
            ' plus one. For example, with 3 TP entries TextBox_Pos shows "4", so the new entry
            ' follows the last one. Numeric fields default to "0", text fields to "-", and the
            ' temperature range to -10 and 50.
            Case 11

                sBeltProf_ID = "XXX"

                TextBox_Pos.Text = CStr(iBelt_TP_Anz + 1)
                TextBox_Stck_laengs.Text = "1"
                TextBox_Herst.Text = "-"
                TextBox_Bez.Text = "-"
                TextBox_B.Text = "0"
                TextBox_H.Text = "0"
                TextBox_S.Text = "0"
                TextBox_T.Text = "0"
                TextBox_P.Text = "0"
                TextBox_Abm.Text = "-"
                TextBox_RAmin.Text = "0"
                TextBox_kgm.Text = "0"
                TextBox_LE.Text = "0"
                TextBox_mE.Text = "0"
                TextBox_dT_min.Text = "0"
                TextBox_dL_min.Text = "0"
                TextBox_d2min.Text = "0"
                TextBox_amin.Text = "0"
                TextBox_Tmin.Text = "-10"
                TextBox_Tmax.Text = "50"
                ' Assigning the Integer 0 to a Boolean property relies on implicit conversion, and
                ' 0 gives False.
                CheckBox_EC.Checked = 0
                CheckBox_FDA.Checked = 0
                CheckBox_Halal.Checked = 0
                TextBox_Bem.Text = "-"

                TextBox_Stck_laengs.Text = "1"
                ' PQ1 matches a stored value of 1 in column 34, which the edit cases read back.
                RadioButton_PQ1.Checked = True

                ' A new entry starts with the flag cleared; the edit cases load it from column 30.
                bBP_Manager_Lfix = 0

            ' Edit an existing TP row: each control reads the column whose number matches its flag
            ' position above. Numeric columns have commas replaced by dots, so a stored "12,5"
            ' shows as "12.5". Val, used here for the index columns, reads only a dot as the
            ' decimal separator.
            Case 12


                Dim sDumm As String

                sBeltProf_ID = CStr(sBelt_TransProf(iBelt_TP_Index, 0))

                TextBox_Pos.Text = CStr(sBelt_TransProf(iBelt_TP_Index, 1))
                TextBox_Herst.Text = CStr(sBelt_TransProf(iBelt_TP_Index, 3))
                TextBox_Bez.Text = CStr(sBelt_TransProf(iBelt_TP_Index, 4))

                ' Val of an empty column is 0, so an empty cell selects the first item. An index
                ' outside the item range makes the SelectedIndex setter throw
                ' ArgumentOutOfRangeException.
                ComboBox_ProfileType.SelectedIndex = CInt(Val(sBelt_TransProf(iBelt_TP_Index, 5)))
                ComboBox_Color.SelectedIndex = CInt(Val(sBelt_TransProf(iBelt_TP_Index, 6)))

                ' Only a value of exactly 1 selects P1; 0, 2 or an empty column all select P2.
                If Val(sBelt_TransProf(iBelt_TP_Index, 7)) = 1 Then
                    RadioButton_P1.Checked = True
                Else
                    RadioButton_P2.Checked = True
                End If

                TextBox_B.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 8), ",", ".")
                TextBox_H.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 9), ",", ".")
                TextBox_S.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 10), ",", ".")
                TextBox_T.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 11), ",", ".")
                TextBox_P.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 12), ",", ".")
                TextBox_Abm.Text = CStr(sBelt_TransProf(iBelt_TP_Index, 14))

                TextBox_RAmin.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 15), ",", ".")
                TextBox_amin.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 16), ",", ".")
                TextBox_dT_min.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 17), ",", ".")
                TextBox_d2min.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 19), ",", ".")
                TextBox_kgm.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 20), ",", ".")
                TextBox_LE.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 21), ",", ".")
                TextBox_mE.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 23), ",", ".")
                TextBox_Tmin.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 24), ",", ".")
                TextBox_Tmax.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 25), ",", ".")
                ' CBool on the column string accepts "True"/"False" or a number. An empty or other
                ' text column throws InvalidCastException, so these columns must always hold one
                ' of those values.
                CheckBox_EC.Checked = CBool(sBelt_TransProf(iBelt_TP_Index, 26))
                CheckBox_FDA.Checked = CBool(sBelt_TransProf(iBelt_TP_Index, 27))
                CheckBox_Halal.Checked = CBool(sBelt_TransProf(iBelt_TP_Index, 28))
                ' Remarks are stored on one line with " | " between lines. Each separator becomes
                ' a line break for display.
                sDumm = Replace(sBelt_TransProf(iBelt_TP_Index, 29), " | ", vbCrLf)
                TextBox_Bem.Text = sDumm
                ' The stored flag replaces the value left by any earlier call, so it always
                ' reflects the row being edited.
                bBP_Manager_Lfix = CBool(sBelt_TransProf(iBelt_TP_Index, 30))

                ' Only the TP edit case enables this box. The other cases leave its Enabled state
                ' as earlier code set it.
                TextBox_Stck_laengs.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 31), ",", ".")
                TextBox_Stck_laengs.Enabled = True

                Dim dAC As Double
                ' Column 34 chooses the radio button: 1 selects PQ1, 2 selects PQ2, and anything
                ' else, including 0 or an empty cell, selects PQ3. Val stops at a comma, so "2,0"
                ' reads as 2 and still selects PQ2.
                dAC = Val(sBelt_TransProf(iBelt_TP_Index, 34))
                If dAC = 1 Then
                    RadioButton_PQ1.Checked = True
                ElseIf dAC = 2 Then
                    RadioButton_PQ2.Checked = True
                Else
                    RadioButton_PQ3.Checked = True
                End If

                ' Columns 35 and 36 are loaded only when editing. The new-entry cases do not set
                ' TextBox_Stck_quer or TextBox_ax, so those keep their previous contents.
                TextBox_Stck_quer.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 35), ",", ".")
                TextBox_ax.Text = Replace(sBelt_TransProf(iBelt_TP_Index, 36), ",", ".")


            ' New LP entry: the same defaults as mode 11, with the position taken from
            ' iBelt_LP_Anz + 1. It also clears CheckBox_Equate, which mode 11 leaves alone.
            Case 21

                sBeltProf_ID = "XXX"

                TextBox_Pos.Text = CStr(iBelt_LP_Anz + 1)
                TextBox_Stck_laengs.Text = "1"
                TextBox_Herst.Text = "-"
                TextBox_Bez.Text = "-"
                TextBox_B.Text = "0"
                TextBox_H.Text = "0"
                TextBox_S.Text = "0"
                TextBox_T.Text = "0"
                TextBox_P.Text = "0"
                TextBox_Abm.Text = "-"
                TextBox_RAmin.Text = "0"
                TextBox_kgm.Text = "0"
                TextBox_LE.Text = "0"
                CheckBox_Equate.Checked = 0
                TextBox_mE.Text = "0"
                TextBox_dT_min.Text = "0"
                TextBox_dL_min.Text = "0"
                TextBox_d2min.Text = "0"
                TextBox_amin.Text = "0"
                TextBox_Tmin.Text = "-10"
                TextBox_Tmax.Text = "50"
                CheckBox_EC.Checked = 0
                CheckBox_FDA.Checked = 0
                CheckBox_Halal.Checked = 0
                TextBox_Bem.Text = "-"

                TextBox_Stck_laengs.Text = "1"
                RadioButton_PQ1.Checked = True

                bBP_Manager_Lfix = 0

            ' Edit an existing LP row at iBelt_LP_Index. Unlike mode 12, it also reads column 18
            ' into TextBox_dL_min and column 22 into CheckBox_Equate. It does not touch
            ' TextBox_Stck_laengs.Enabled.
            Case 22

                sBeltProf_ID = CStr(sBelt_LongProf(iBelt_LP_Index, 0))

                TextBox_Pos.Text = CStr(sBelt_LongProf(iBelt_LP_Index, 1))
                TextBox_Herst.Text = CStr(sBelt_LongProf(iBelt_LP_Index, 3))
                TextBox_Bez.Text = CStr(sBelt_LongProf(iBelt_LP_Index, 4))

                ComboBox_ProfileType.SelectedIndex = CInt(Val(sBelt_LongProf(iBelt_LP_Index, 5)))
                ComboBox_Color.SelectedIndex = CInt(Val(sBelt_LongProf(iBelt_LP_Index, 6)))

                If Val(sBelt_LongProf(iBelt_LP_Index, 7)) = 1 Then
                    RadioButton_P1.Checked = True
                Else
                    RadioButton_P2.Checked = True
                End If

                TextBox_B.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 8), ",", ".")
                TextBox_H.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 9), ",", ".")
                TextBox_S.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 10), ",", ".")
                TextBox_T.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 11), ",", ".")
                TextBox_P.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 12), ",", ".")
                TextBox_Abm.Text = CStr(sBelt_LongProf(iBelt_LP_Index, 14))

                TextBox_RAmin.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 15), ",", ".")
                TextBox_amin.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 16), ",", ".")
                TextBox_dT_min.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 17), ",", ".")
                TextBox_dL_min.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 18), ",", ".")
                TextBox_d2min.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 19), ",", ".")
                TextBox_kgm.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 20), ",", ".")
                ' The equate flag must be loaded before this branch, because it decides where LE
                ' and the lengthwise count come from. When it is set, columns 21 and 31 are not
                ' read and Equate_Manager runs instead. So what those two boxes hold afterwards
                ' comes from that method or from their earlier contents, not from the stored row.
                CheckBox_Equate.Checked = CBool(sBelt_LongProf(iBelt_LP_Index, 22))
                If CheckBox_Equate.Checked Then
                    Call Equate_Manager()
                Else
                    TextBox_LE.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 21), ",", ".")
                    TextBox_Stck_laengs.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 31), ",", ".")
                End If
                TextBox_mE.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 23), ",", ".")
                TextBox_Tmin.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 24), ",", ".")
                TextBox_Tmax.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 25), ",", ".")
                CheckBox_EC.Checked = CBool(sBelt_LongProf(iBelt_LP_Index, 26))
                CheckBox_FDA.Checked = CBool(sBelt_LongProf(iBelt_LP_Index, 27))
                CheckBox_Halal.Checked = CBool(sBelt_LongProf(iBelt_LP_Index, 28))
                ' Each Case block has its own scope, so reusing the names sDumm and dAC from the
                ' mode 12 block does not clash.
                Dim sDumm As String
                sDumm = Replace(sBelt_LongProf(iBelt_LP_Index, 29), " | ", vbCrLf)
                TextBox_Bem.Text = sDumm
                bBP_Manager_Lfix = CBool(sBelt_LongProf(iBelt_LP_Index, 30))
                Dim dAC As Double
                dAC = Val(sBelt_LongProf(iBelt_LP_Index, 34))
                If dAC = 1 Then
                    RadioButton_PQ1.Checked = True
                ElseIf dAC = 2 Then
                    RadioButton_PQ2.Checked = True
                Else
                    RadioButton_PQ3.Checked = True
                End If

                TextBox_Stck_quer.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 35), ",", ".")
                TextBox_ax.Text = Replace(sBelt_LongProf(iBelt_LP_Index, 36), ",", ".")


        End Select

        ' Runs for every mode, including ones with no fill case. DB_LockCheck is called before
        ' Berechnung, and both see the fully filled controls.
        Call DB_LockCheck()
        Call Berechnung()

    End Sub

#End Region

End Class
