' Reconciles the belt profile rows already transferred into sBelt_TransProf with the current
' master tables sS_BeltProfiles and sC_BeltProfiles. Check_TransProf_DB first walks the
' transferred rows and uses the key in column 0 of each to find its master row. It records the
' position of each row whose copied fields no longer match. If any differ, the user is asked once,
' in localized text from sLX_MSG, whether to update them; on Yes the same field mapping is applied
' in the opposite direction and Fill_DGV_TransProf redraws the grid. The comparison mapping and
' the copy mapping must stay identical column for column, or a refreshed row would still be
' reported as changed on the next check.
Option Strict Off
Option Explicit On



Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two passes: it collects mismatching rows without touching data, then rewrites only
    ''' those rows after confirmation, so declining leaves sBelt_TransProf exactly as it was.
    ''' </summary>
    Public Sub Check_TransProf_DB()
        ' With no transferred rows there is nothing to compare, and no message is shown.
        If iBelt_TP_Anz = 0 Then Exit Sub
        Dim index As Integer = 0
        Dim anz_mod As Integer = 0
        Dim i As Integer
        Dim b As Boolean = False
        ' Holds the 0 or 1 form of a transferred boolean so it can be compared with the numeric
        ' flags in the master tables; Option Strict Off lets the string literals convert to
        ' Integer.
        Dim xx As Integer = "0"
        ' Receives the row numbers of changed rows starting at position 1, so there is room for
        ' 100 of them.
        Dim pos(100) As Integer
        For i = 1 To iBelt_TP_Anz
            ' The first character of the key picks the master table: "S" uses the S table and "C"
            ' uses the C table, and rows with any other prefix are neither compared nor counted.
            Select Case sBelt_TransProf(i, 0).Substring(0, 1)
                Case "S"
                    b = False
                    ' The key needs at least seven characters. Characters 2 to 6 hold the master
                    ' row number, so a key such as "S_00012" gives index 12.
                    index = Val(sBelt_TransProf(i, 0).Substring(2, 5))
                    ' A row whose index lies beyond the master count is skipped rather than
                    ' reported, so entries missing from the master are left alone.
                    If index <= iS_BeltProfiles_Anz Then
                        If sBelt_TransProf(i, 3) <> sS_BeltProfiles(index, 4) Then b = True
                        ' The description and the second localized text come from different master
                        ' columns per language: 6 and 12 for "en", and 5 and 11 for any other
                        ' language.
                        Select Case sLanguage
                            Case "en"
                                If sBelt_TransProf(i, 4) <> sS_BeltProfiles(index, 6) Then b = True
                                If sBelt_TransProf(i, 14) <> sS_BeltProfiles(index, 12) Then b = True
                            Case Else
                                If sBelt_TransProf(i, 4) <> sS_BeltProfiles(index, 5) Then b = True
                                If sBelt_TransProf(i, 14) <> sS_BeltProfiles(index, 11) Then b = True
                        End Select
                        ' The remaining fields map to fixed master columns, for example
                        ' transferred column 5 to master column 31; a single difference is enough
                        ' to mark the row.
                        If sBelt_TransProf(i, 5) <> sS_BeltProfiles(index, 31) Then b = True
                        If sBelt_TransProf(i, 6) <> sS_BeltProfiles(index, 17) Then b = True
                        If sBelt_TransProf(i, 8) <> sS_BeltProfiles(index, 9) Then b = True
                        If sBelt_TransProf(i, 9) <> sS_BeltProfiles(index, 10) Then b = True
                        If sBelt_TransProf(i, 10) <> sS_BeltProfiles(index, 36) Then b = True
                        If sBelt_TransProf(i, 11) <> sS_BeltProfiles(index, 37) Then b = True
                        If sBelt_TransProf(i, 12) <> sS_BeltProfiles(index, 38) Then b = True
                        If sBelt_TransProf(i, 15) <> sS_BeltProfiles(index, 15) Then b = True
                        If sBelt_TransProf(i, 16) <> sS_BeltProfiles(index, 20) Then b = True
                        If sBelt_TransProf(i, 17) <> sS_BeltProfiles(index, 21) Then b = True
                        If sBelt_TransProf(i, 19) <> sS_BeltProfiles(index, 39) Then b = True
                        If sBelt_TransProf(i, 20) <> sS_BeltProfiles(index, 18) Then b = True
                        If sBelt_TransProf(i, 24) <> sS_BeltProfiles(index, 25) Then b = True
                        If sBelt_TransProf(i, 25) <> sS_BeltProfiles(index, 26) Then b = True
                        ' The transferred row stores these three flags as the text "True" or
                        ' "False", while the master stores 1 or 0. With Option Strict Off,
                        ' comparing the Integer xx with the master string is done numerically, so
                        ' "1" equals 1.
                        If sBelt_TransProf(i, 26) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        If xx <> sS_BeltProfiles(index, 28) Then b = True
                        If sBelt_TransProf(i, 27) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        ' Val turns the master text into a number before comparing; for example
                        ' "1" gives 1, and text with no leading digits gives 0.
                        If xx <> Val(sS_BeltProfiles(index, 29)) Then b = True
                        If sBelt_TransProf(i, 28) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        If xx <> Val(sS_BeltProfiles(index, 30)) Then b = True

                        ' The counter is increased before storing, which keeps pos 1-based to
                        ' match the later loop from 1 to anz_mod.
                        If b = True Then
                            anz_mod += 1
                            pos(anz_mod) = i
                        End If
                    End If
                ' Same checks as the "S" branch, but against sC_BeltProfiles and bounded by
                ' iC_BeltProfiles_Anz.
                Case "C"
                    b = False
                    index = Val(sBelt_TransProf(i, 0).Substring(2, 5))
                    If index <= iC_BeltProfiles_Anz Then
                        If sBelt_TransProf(i, 3) <> sC_BeltProfiles(index, 4) Then b = True
                        Select Case sLanguage
                            Case "en"
                                If sBelt_TransProf(i, 4) <> sC_BeltProfiles(index, 6) Then b = True
                                If sBelt_TransProf(i, 14) <> sC_BeltProfiles(index, 12) Then b = True
                            Case Else
                                If sBelt_TransProf(i, 4) <> sC_BeltProfiles(index, 5) Then b = True
                                If sBelt_TransProf(i, 14) <> sC_BeltProfiles(index, 11) Then b = True
                        End Select
                        If sBelt_TransProf(i, 5) <> sC_BeltProfiles(index, 31) Then b = True
                        If sBelt_TransProf(i, 6) <> sC_BeltProfiles(index, 17) Then b = True
                        If sBelt_TransProf(i, 8) <> sC_BeltProfiles(index, 9) Then b = True
                        If sBelt_TransProf(i, 9) <> sC_BeltProfiles(index, 10) Then b = True
                        If sBelt_TransProf(i, 10) <> sC_BeltProfiles(index, 36) Then b = True
                        If sBelt_TransProf(i, 11) <> sC_BeltProfiles(index, 37) Then b = True
                        If sBelt_TransProf(i, 12) <> sC_BeltProfiles(index, 38) Then b = True
                        If sBelt_TransProf(i, 15) <> sC_BeltProfiles(index, 15) Then b = True
                        If sBelt_TransProf(i, 16) <> sC_BeltProfiles(index, 20) Then b = True
                        If sBelt_TransProf(i, 17) <> sC_BeltProfiles(index, 21) Then b = True
                        If sBelt_TransProf(i, 19) <> sC_BeltProfiles(index, 39) Then b = True
                        If sBelt_TransProf(i, 20) <> sC_BeltProfiles(index, 18) Then b = True
                        If sBelt_TransProf(i, 24) <> sC_BeltProfiles(index, 25) Then b = True
                        If sBelt_TransProf(i, 25) <> sC_BeltProfiles(index, 26) Then b = True
                        ' Same True/False to 1/0 conversion as in the "S" branch.
                        If sBelt_TransProf(i, 26) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        If xx <> sC_BeltProfiles(index, 28) Then b = True
                        If sBelt_TransProf(i, 27) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        If xx <> Val(sC_BeltProfiles(index, 29)) Then b = True
                        If sBelt_TransProf(i, 28) = "True" Then
                            xx = "1"
                        Else
                            xx = "0"
                        End If
                        If xx <> Val(sC_BeltProfiles(index, 30)) Then b = True

                        If b = True Then
                            anz_mod += 1
                            pos(anz_mod) = i
                        End If
                    End If
            End Select
        Next
        ' When every row matches, the user sees no prompt.
        If anz_mod = 0 Then Exit Sub
        ' The "#" in message 2 is replaced by the count plus a space, so 3 changed rows give "3 "
        ' in the text. Message 3 follows on a new line, and message 1 is the title.
        Dim resp As MsgBoxResult = MsgBox(Replace(sLX_MSG(91, 2), "#", anz_mod.ToString() & " ") & vbNewLine & sLX_MSG(91, 3), MsgBoxStyle.YesNo + MsgBoxStyle.Question, sLX_MSG(91, 1))
        Dim g As Integer
        Dim h As Integer
        ' Any answer other than Yes leaves all rows and the grid unchanged.
        If resp = vbYes Then
            g = 0
            h = 0
            For i = 1 To anz_mod
                g = pos(i)
                ' The master index is read again from the key instead of being stored. Every row
                ' in pos passed the bound check in the first pass, so h is a valid row of the
                ' table chosen below.
                h = Val(sBelt_TransProf(g, 0).Substring(2, 5))
                Select Case sBelt_TransProf(g, 0).Substring(0, 1)
                    Case "S"
                        ' Copies exactly the columns compared in the first pass, using the same
                        ' language choice, so the row matches its master afterwards.
                        sBelt_TransProf(g, 3) = sS_BeltProfiles(h, 4)
                        Select Case sLanguage
                            Case "en"
                                sBelt_TransProf(g, 4) = sS_BeltProfiles(h, 6)
                                sBelt_TransProf(g, 14) = sS_BeltProfiles(h, 12)
                            Case Else
                                sBelt_TransProf(g, 4) = sS_BeltProfiles(h, 5)
                                sBelt_TransProf(g, 14) = sS_BeltProfiles(h, 11)
                        End Select
                        sBelt_TransProf(g, 5) = sS_BeltProfiles(h, 31)
                        sBelt_TransProf(g, 6) = sS_BeltProfiles(h, 17)
                        sBelt_TransProf(g, 8) = sS_BeltProfiles(h, 9)
                        sBelt_TransProf(g, 9) = sS_BeltProfiles(h, 10)
                        sBelt_TransProf(g, 10) = sS_BeltProfiles(h, 36)
                        sBelt_TransProf(g, 11) = sS_BeltProfiles(h, 37)
                        sBelt_TransProf(g, 12) = sS_BeltProfiles(h, 38)
                        sBelt_TransProf(g, 15) = sS_BeltProfiles(h, 15)
                        sBelt_TransProf(g, 16) = sS_BeltProfiles(h, 20)
                        sBelt_TransProf(g, 17) = sS_BeltProfiles(h, 21)
                        sBelt_TransProf(g, 19) = sS_BeltProfiles(h, 39)
                        sBelt_TransProf(g, 20) = sS_BeltProfiles(h, 18)
                        sBelt_TransProf(g, 24) = sS_BeltProfiles(h, 25)
                        sBelt_TransProf(g, 25) = sS_BeltProfiles(h, 26)
                        ' Converts the master flag back to text: only a value of 1 becomes "True",
                        ' and anything else, such as "0" or an empty entry, becomes "False".
                        If Val(sS_BeltProfiles(h, 28)) = 1 Then
                            sBelt_TransProf(g, 26) = "True"
                        Else
                            sBelt_TransProf(g, 26) = "False"
                        End If
                        If Val(sS_BeltProfiles(h, 29)) = 1 Then
                            sBelt_TransProf(g, 27) = "True"
                        Else
                            sBelt_TransProf(g, 27) = "False"
                        End If
                        If Val(sS_BeltProfiles(h, 30)) = 1 Then
                            sBelt_TransProf(g, 28) = "True"
                        Else
                            sBelt_TransProf(g, 28) = "False"
                        End If
                    ' Mirror of the "S" copy, taking values from sC_BeltProfiles.
                    Case "C"
                        sBelt_TransProf(g, 3) = sC_BeltProfiles(h, 4)
                        Select Case sLanguage
                            Case "en"
                                sBelt_TransProf(g, 4) = sC_BeltProfiles(h, 6)
                                sBelt_TransProf(g, 14) = sC_BeltProfiles(h, 12)
                            Case Else
                                sBelt_TransProf(g, 4) = sC_BeltProfiles(h, 5)
                                sBelt_TransProf(g, 14) = sC_BeltProfiles(h, 11)
                        End Select
                        sBelt_TransProf(g, 5) = sC_BeltProfiles(h, 31)
                        sBelt_TransProf(g, 6) = sC_BeltProfiles(h, 17)
                        sBelt_TransProf(g, 8) = sC_BeltProfiles(h, 9)
                        sBelt_TransProf(g, 9) = sC_BeltProfiles(h, 10)
                        sBelt_TransProf(g, 10) = sC_BeltProfiles(h, 36)
                        sBelt_TransProf(g, 11) = sC_BeltProfiles(h, 37)
                        sBelt_TransProf(g, 12) = sC_BeltProfiles(h, 38)
                        sBelt_TransProf(g, 15) = sC_BeltProfiles(h, 15)
                        sBelt_TransProf(g, 16) = sC_BeltProfiles(h, 20)
                        sBelt_TransProf(g, 17) = sC_BeltProfiles(h, 21)
                        sBelt_TransProf(g, 19) = sC_BeltProfiles(h, 39)
                        sBelt_TransProf(g, 20) = sC_BeltProfiles(h, 18)
                        sBelt_TransProf(g, 24) = sC_BeltProfiles(h, 25)
                        sBelt_TransProf(g, 25) = sC_BeltProfiles(h, 26)
                        ' Same 1 to "True" and otherwise "False" conversion as in the "S" branch.
                        If Val(sC_BeltProfiles(h, 28)) = 1 Then
                            sBelt_TransProf(g, 26) = "True"
                        Else
                            sBelt_TransProf(g, 26) = "False"
                        End If
                        If Val(sC_BeltProfiles(h, 29)) = 1 Then
                            sBelt_TransProf(g, 27) = "True"
                        Else
                            sBelt_TransProf(g, 27) = "False"
                        End If
                        If Val(sC_BeltProfiles(h, 30)) = 1 Then
                            sBelt_TransProf(g, 28) = "True"
                        Else
                            sBelt_TransProf(g, 28) = "False"
                        End If
                End Select
            Next
            ' The grid is rebuilt only after rows were rewritten, so the displayed values follow
            ' the updated array.
            Fill_DGV_TransProf()
        End If
    End Sub

End Class
