' Checks every row of sBelt_LongProf against the entry it points to in the S or C profile table
' and offers to overwrite rows whose copied fields no longer match. Column 0 of each row supplies
' a type letter (first character) and an entry index (characters 2 to 6). A first pass records the
' numbers of the mismatching rows in a local list. The user then gets a yes/no message built from
' sLX_MSG entries, and on Yes a second pass copies the table values back into those rows.
' Fill_DGV_LongProf is called afterwards to redisplay them. The method works on shared form-level
' state: the row and table arrays, their counts (iBelt_LP_Anz, iS_BeltProfiles_Anz,
' iC_BeltProfiles_Anz) and sLanguage, which decides which table columns supply two of the text
' fields.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rows are read as 1-based, from 1 to iBelt_LP_Anz. Detection and repair use the same pairs of
    ''' row column and table column, so any pair added or changed in one pass must also be changed
    ''' in the other.
    ''' </summary>
    Public Sub Check_LongProf_DB()
        Dim y As Integer
        Dim Ind_Prof As Integer
        Dim i As Integer
        Dim Change_Prof As Boolean
        Dim Prof_Type As String
        Dim Count_Error_Prof As Integer
        Dim Error_Prof() As Integer
        Dim Answer As Microsoft.VisualBasic.MsgBoxResult
        Dim Ind_Elems As Integer
        Dim t_ind As Integer

        Dim k As Integer


        ' With no rows there is nothing to compare, so the method returns without showing any
        ' dialog.
        If iBelt_LP_Anz = 0 Then Exit Sub

        Ind_Prof = 0
        Change_Prof = False
        ' k holds a row's True/False flag as 1 or 0, so it can be compared numerically with the
        ' table's flag columns.
        k = CInt("0")
        Count_Error_Prof = 0
        ' Slot 0 is never written, because the counter is incremented before each store. This
        ' leaves room for 100 recorded row numbers.
        ReDim Error_Prof(100)

        For y = 1 To iBelt_LP_Anz
            ' Only "S" and "C" are handled. A row that starts with any other letter is neither
            ' checked nor repaired.
            Prof_Type = sBelt_LongProf(y, 0).Substring(0, 1)
            Select Case Prof_Type
                Case "S"
                    Change_Prof = False
                    ' Substring(2, 5) takes characters 2 to 6. For example, "S_00012" gives
                    ' "00012", and Val turns that into 12. Text that does not start with a number
                    ' gives 0.
                    Ind_Prof = CInt(Val(sBelt_LongProf(y, 0).Substring(2, 5)))
                    ' A row whose index is above the table count is skipped silently. It is never
                    ' recorded, so the repair pass never reads past the table.
                    If Ind_Prof <= iS_BeltProfiles_Anz Then
                        ' The comparison is between the stored texts. Any textual difference, even
                        ' one in number formatting, marks the row as changed.
                        If sBelt_LongProf(y, 3) <> sS_BeltProfiles(Ind_Prof, 4) Then Change_Prof = True

                        ' With "en" the row's columns 4 and 14 are compared with table columns 6
                        ' and 12; with any other language they are compared with columns 5 and 11.
                        ' Rows saved under one language can therefore be reported as changed after
                        ' the language is switched.
                        Select Case sLanguage
                            Case "en"
                                If sBelt_LongProf(y, 4) <> sS_BeltProfiles(Ind_Prof, 6) Then Change_Prof = True
                                If sBelt_LongProf(y, 14) <> sS_BeltProfiles(Ind_Prof, 12) Then Change_Prof = True
                            Case Else
                                If sBelt_LongProf(y, 4) <> sS_BeltProfiles(Ind_Prof, 5) Then Change_Prof = True
                                If sBelt_LongProf(y, 14) <> sS_BeltProfiles(Ind_Prof, 11) Then Change_Prof = True

                        End Select

                        ' The column mapping is not positional. For example, row column 5 pairs
                        ' with table column 31, and row column 19 pairs with column 39. Row
                        ' columns 7, 13 and 21 to 23 are not compared.
                        If sBelt_LongProf(y, 5) <> sS_BeltProfiles(Ind_Prof, 31) Then Change_Prof = True
                        If sBelt_LongProf(y, 6) <> sS_BeltProfiles(Ind_Prof, 17) Then Change_Prof = True
                        If sBelt_LongProf(y, 8) <> sS_BeltProfiles(Ind_Prof, 9) Then Change_Prof = True
                        If sBelt_LongProf(y, 9) <> sS_BeltProfiles(Ind_Prof, 10) Then Change_Prof = True
                        If sBelt_LongProf(y, 10) <> sS_BeltProfiles(Ind_Prof, 36) Then Change_Prof = True
                        If sBelt_LongProf(y, 11) <> sS_BeltProfiles(Ind_Prof, 37) Then Change_Prof = True
                        If sBelt_LongProf(y, 12) <> sS_BeltProfiles(Ind_Prof, 38) Then Change_Prof = True
                        If sBelt_LongProf(y, 15) <> sS_BeltProfiles(Ind_Prof, 15) Then Change_Prof = True
                        If sBelt_LongProf(y, 16) <> sS_BeltProfiles(Ind_Prof, 22) Then Change_Prof = True
                        If sBelt_LongProf(y, 17) <> sS_BeltProfiles(Ind_Prof, 23) Then Change_Prof = True
                        If sBelt_LongProf(y, 18) <> sS_BeltProfiles(Ind_Prof, 24) Then Change_Prof = True
                        If sBelt_LongProf(y, 19) <> sS_BeltProfiles(Ind_Prof, 39) Then Change_Prof = True
                        If sBelt_LongProf(y, 20) <> sS_BeltProfiles(Ind_Prof, 18) Then Change_Prof = True

                        If sBelt_LongProf(y, 24) <> sS_BeltProfiles(Ind_Prof, 25) Then Change_Prof = True
                        If sBelt_LongProf(y, 25) <> sS_BeltProfiles(Ind_Prof, 26) Then Change_Prof = True
                        ' Row columns 26 to 28 hold flags as text. Only the exact text "True"
                        ' counts as 1; anything else counts as 0. So the row "True" against the
                        ' table "1" is a match, but "true" in lower case becomes 0 and is reported
                        ' as a mismatch.
                        If sBelt_LongProf(y, 26) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        ' CDbl raises an exception if table column 28 is not numeric text. The
                        ' next two comparisons use Val, which gives 0 in that case instead.
                        If CDbl(k) <> CDbl(sS_BeltProfiles(Ind_Prof, 28)) Then Change_Prof = True

                        If sBelt_LongProf(y, 27) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        If CDbl(k) <> Val(sS_BeltProfiles(Ind_Prof, 29)) Then Change_Prof = True

                        If sBelt_LongProf(y, 28) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        If CDbl(k) <> Val(sS_BeltProfiles(Ind_Prof, 30)) Then Change_Prof = True

                        ' Change_Prof is reset at the start of every row, so each row number is
                        ' recorded at most once, however many of its fields differ.
                        If Change_Prof = True Then
                            Count_Error_Prof = Count_Error_Prof + 1
                            Error_Prof(Count_Error_Prof) = y
                        End If


                    End If

                ' Same checks as the S branch, with identical column pairs, but read from
                ' sC_BeltProfiles and bounded by iC_BeltProfiles_Anz.
                Case "C"
                    Change_Prof = False
                    Ind_Prof = CInt(Val(sBelt_LongProf(y, 0).Substring(2, 5)))
                    If Ind_Prof <= iC_BeltProfiles_Anz Then
                        If sBelt_LongProf(y, 3) <> sC_BeltProfiles(Ind_Prof, 4) Then Change_Prof = True


                        Select Case sLanguage
                            Case "en"
                                If sBelt_LongProf(y, 4) <> sC_BeltProfiles(Ind_Prof, 6) Then Change_Prof = True
                                If sBelt_LongProf(y, 14) <> sC_BeltProfiles(Ind_Prof, 12) Then Change_Prof = True
                            Case Else
                                If sBelt_LongProf(y, 4) <> sC_BeltProfiles(Ind_Prof, 5) Then Change_Prof = True
                                If sBelt_LongProf(y, 14) <> sC_BeltProfiles(Ind_Prof, 11) Then Change_Prof = True

                        End Select


                        If sBelt_LongProf(y, 5) <> sC_BeltProfiles(Ind_Prof, 31) Then Change_Prof = True
                        If sBelt_LongProf(y, 6) <> sC_BeltProfiles(Ind_Prof, 17) Then Change_Prof = True
                        If sBelt_LongProf(y, 8) <> sC_BeltProfiles(Ind_Prof, 9) Then Change_Prof = True
                        If sBelt_LongProf(y, 9) <> sC_BeltProfiles(Ind_Prof, 10) Then Change_Prof = True
                        If sBelt_LongProf(y, 10) <> sC_BeltProfiles(Ind_Prof, 36) Then Change_Prof = True
                        If sBelt_LongProf(y, 11) <> sC_BeltProfiles(Ind_Prof, 37) Then Change_Prof = True
                        If sBelt_LongProf(y, 12) <> sC_BeltProfiles(Ind_Prof, 38) Then Change_Prof = True
                        If sBelt_LongProf(y, 15) <> sC_BeltProfiles(Ind_Prof, 15) Then Change_Prof = True
                        If sBelt_LongProf(y, 16) <> sC_BeltProfiles(Ind_Prof, 22) Then Change_Prof = True
                        If sBelt_LongProf(y, 17) <> sC_BeltProfiles(Ind_Prof, 23) Then Change_Prof = True
                        If sBelt_LongProf(y, 18) <> sC_BeltProfiles(Ind_Prof, 24) Then Change_Prof = True
                        If sBelt_LongProf(y, 19) <> sC_BeltProfiles(Ind_Prof, 39) Then Change_Prof = True
                        If sBelt_LongProf(y, 20) <> sC_BeltProfiles(Ind_Prof, 18) Then Change_Prof = True

                        If sBelt_LongProf(y, 24) <> sC_BeltProfiles(Ind_Prof, 25) Then Change_Prof = True
                        If sBelt_LongProf(y, 25) <> sC_BeltProfiles(Ind_Prof, 26) Then Change_Prof = True
                        If sBelt_LongProf(y, 26) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        If CDbl(k) <> CDbl(sC_BeltProfiles(Ind_Prof, 28)) Then Change_Prof = True
                        If sBelt_LongProf(y, 27) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        If CDbl(k) <> Val(sC_BeltProfiles(Ind_Prof, 29)) Then Change_Prof = True
                        If sBelt_LongProf(y, 28) = "True" Then
                            k = CInt("1")
                        Else
                            k = CInt("0")
                        End If
                        If CDbl(k) <> Val(sC_BeltProfiles(Ind_Prof, 30)) Then Change_Prof = True
                        If Change_Prof = True Then
                            Count_Error_Prof = Count_Error_Prof + 1
                            Error_Prof(Count_Error_Prof) = y
                        End If

                    End If

            End Select

        Next

        ' When no mismatch was found the method ends without a message and without refreshing the
        ' grid.
        If Count_Error_Prof = 0 Then Exit Sub
        ' The "#" in sLX_MSG(92, 2) is replaced by the count and a space. For example, 3
        ' mismatches put "3 " in its place. A line break and sLX_MSG(92, 3) follow, and
        ' sLX_MSG(92, 1) is the dialog title.
        Answer = MsgBox(Replace(sLX_MSG(92, 2), "#", Count_Error_Prof.ToString + " ") & Chr(13) & Chr(10) & sLX_MSG(92, 3), MsgBoxStyle.Question + MsgBoxStyle.YesNo, sLX_MSG(92, 1))

        ' Answering No leaves every row unchanged and skips the grid refresh.
        If Answer = MsgBoxResult.Yes Then
            Ind_Elems = 0
            t_ind = 0
            For i = 1 To Count_Error_Prof
                Ind_Elems = Error_Prof(i)
                ' The index is parsed again from the row. Only rows that passed the bound check
                ' were recorded, so t_ind lies within the matching table's count.
                t_ind = CInt(Val(sBelt_LongProf(Ind_Elems, 0).Substring(2, 5)))


                Select Case sBelt_LongProf(Ind_Elems, 0).Substring(0, 1)
                    Case "S"
                        ' Text fields are copied back through the same column pairs used in
                        ' detection. After the copy, a rerun finds those fields equal.
                        sBelt_LongProf(Ind_Elems, 3) = sS_BeltProfiles(t_ind, 4)

                        ' The language choice must match the one made during detection, or the
                        ' rewritten row would still be reported on the next check.
                        Select Case sLanguage
                            Case "en"
                                sBelt_LongProf(Ind_Elems, 4) = sS_BeltProfiles(t_ind, 6)
                                sBelt_LongProf(Ind_Elems, 14) = sS_BeltProfiles(t_ind, 12)
                            Case Else
                                sBelt_LongProf(Ind_Elems, 4) = sS_BeltProfiles(t_ind, 5)
                                sBelt_LongProf(Ind_Elems, 14) = sS_BeltProfiles(t_ind, 11)
                        End Select


                        sBelt_LongProf(Ind_Elems, 5) = sS_BeltProfiles(t_ind, 31)
                        sBelt_LongProf(Ind_Elems, 6) = sS_BeltProfiles(t_ind, 17)

                        sBelt_LongProf(Ind_Elems, 8) = sS_BeltProfiles(t_ind, 9)
                        sBelt_LongProf(Ind_Elems, 9) = sS_BeltProfiles(t_ind, 10)

                        sBelt_LongProf(Ind_Elems, 10) = sS_BeltProfiles(t_ind, 36)
                        sBelt_LongProf(Ind_Elems, 11) = sS_BeltProfiles(t_ind, 37)
                        sBelt_LongProf(Ind_Elems, 12) = sS_BeltProfiles(t_ind, 38)
                        sBelt_LongProf(Ind_Elems, 15) = sS_BeltProfiles(t_ind, 15)
                        sBelt_LongProf(Ind_Elems, 16) = sS_BeltProfiles(t_ind, 22)
                        sBelt_LongProf(Ind_Elems, 17) = sS_BeltProfiles(t_ind, 23)

                        sBelt_LongProf(Ind_Elems, 18) = sS_BeltProfiles(t_ind, 24)
                        sBelt_LongProf(Ind_Elems, 19) = sS_BeltProfiles(t_ind, 39)
                        sBelt_LongProf(Ind_Elems, 20) = sS_BeltProfiles(t_ind, 18)

                        sBelt_LongProf(Ind_Elems, 24) = sS_BeltProfiles(t_ind, 25)
                        sBelt_LongProf(Ind_Elems, 25) = sS_BeltProfiles(t_ind, 26)

                        ' A flag is written as "True" only when the table value parses to exactly
                        ' 1. Every other value, including 0, 2 or non-numeric text, is stored as
                        ' "False".
                        If CDbl(Val(sS_BeltProfiles(t_ind, 28))) = 1 Then
                            sBelt_LongProf(Ind_Elems, 26) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 26) = "False"
                        End If

                        If Val(sS_BeltProfiles(t_ind, 29)) = 1 Then
                            sBelt_LongProf(Ind_Elems, 27) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 27) = "False"
                        End If

                        If Val(sS_BeltProfiles(t_ind, 30)) = 1 Then
                            sBelt_LongProf(Ind_Elems, 28) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 28) = "False"
                        End If


                    ' Mirror of the S branch, copying from sC_BeltProfiles with the same column
                    ' pairs and flag rules.
                    Case "C"
                        sBelt_LongProf(Ind_Elems, 3) = sC_BeltProfiles(t_ind, 4)

                        Select Case sLanguage
                            Case "en"
                                sBelt_LongProf(Ind_Elems, 4) = sC_BeltProfiles(t_ind, 6)
                                sBelt_LongProf(Ind_Elems, 14) = sC_BeltProfiles(t_ind, 12)
                            Case Else
                                sBelt_LongProf(Ind_Elems, 4) = sC_BeltProfiles(t_ind, 5)
                                sBelt_LongProf(Ind_Elems, 14) = sC_BeltProfiles(t_ind, 11)
                        End Select

                        sBelt_LongProf(Ind_Elems, 5) = sC_BeltProfiles(t_ind, 31)
                        sBelt_LongProf(Ind_Elems, 6) = sC_BeltProfiles(t_ind, 17)

                        sBelt_LongProf(Ind_Elems, 8) = sC_BeltProfiles(t_ind, 9)
                        sBelt_LongProf(Ind_Elems, 9) = sC_BeltProfiles(t_ind, 10)
                        sBelt_LongProf(Ind_Elems, 10) = sC_BeltProfiles(t_ind, 36)
                        sBelt_LongProf(Ind_Elems, 11) = sC_BeltProfiles(t_ind, 37)
                        sBelt_LongProf(Ind_Elems, 12) = sC_BeltProfiles(t_ind, 38)
                        sBelt_LongProf(Ind_Elems, 15) = sC_BeltProfiles(t_ind, 15)
                        sBelt_LongProf(Ind_Elems, 16) = sC_BeltProfiles(t_ind, 22)
                        sBelt_LongProf(Ind_Elems, 17) = sC_BeltProfiles(t_ind, 23)

                        sBelt_LongProf(Ind_Elems, 18) = sC_BeltProfiles(t_ind, 24)
                        sBelt_LongProf(Ind_Elems, 19) = sC_BeltProfiles(t_ind, 39)
                        sBelt_LongProf(Ind_Elems, 20) = sC_BeltProfiles(t_ind, 18)

                        sBelt_LongProf(Ind_Elems, 24) = sC_BeltProfiles(t_ind, 25)
                        sBelt_LongProf(Ind_Elems, 25) = sC_BeltProfiles(t_ind, 26)

                        If CDbl(Val(sC_BeltProfiles(t_ind, 28))) = 1 Then
                            sBelt_LongProf(Ind_Elems, 26) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 26) = "False"
                        End If

                        If Val(sC_BeltProfiles(t_ind, 29)) = 1 Then
                            sBelt_LongProf(Ind_Elems, 27) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 27) = "False"
                        End If

                        If Val(sC_BeltProfiles(t_ind, 30)) = 1 Then
                            sBelt_LongProf(Ind_Elems, 28) = "True"
                        Else
                            sBelt_LongProf(Ind_Elems, 28) = "False"
                        End If

                End Select

            Next

            ' The grid is refreshed once, after every recorded row has been rewritten, and only
            ' when the user answered Yes.
            Fill_DGV_LongProf()

        End If


    End Sub




End Class
