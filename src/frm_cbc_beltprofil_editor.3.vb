' Cleans up numeric entry for the T, P and L text boxes and switches which input panels are active
' based on two radio buttons. The KeyPress handlers for P and L accept only digits, backspace and
' a single "." as the user types. The Leave handlers for T, P and L then rewrite whatever remains
' into a plain number string that uses "." as the separator. The P0 and P1 radio buttons both
' route to BP_Length_Manager, which sets the Enabled state of the three panels.
Partial Public Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

#Region "Beletprofil Parameters"

#Region "TextBox Handlers"

    Private Sub TextBox_T_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_T.Leave
        Dim thereValue As Decimal
        With Me.TextBox_T
            ' An empty box, or text whose leading numeric part is zero, becomes "0". Val reads
            ' only up to the first character it cannot parse, so "abc" and "0.0" both end up as
            ' "0". Commas are changed to "." first because Val accepts only "." as the decimal
            ' point.
            If (Len(.Text) = 0 Or Val(Replace(.Text, ",", ".")) = 0) Then
                .Text = "0"
            ElseIf (Mid(.Text, 1, 1) = ".") Then
                .Text = "0" & .Text
            ElseIf (Len(.Text) > 1) AndAlso (Mid(.Text, Len(.Text), 1) = ".") Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            ' Parsing again drops leading zeros, so "05" becomes "5". Decimal.ToString can output
            ' a comma under some cultures, which is why the result is switched back to ".". For
            ' example, ".5" becomes "0.5" after the prefix step and then stays "0.5".
            thereValue = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(thereValue.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Only digits, backspace, comma and period get through this filter, and a second separator is
    ''' discarded. For example, typing "," after "12" gives "12.", and typing "," again has no
    ''' effect.
    ''' </summary>
    Private Sub TextBox_P_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_P.KeyPress
        Dim tmpStr As String
        With Me.TextBox_P
            Select Case (Asc(e.KeyChar))
                ' Both comma and period insert "." at the caret and the typed key is dropped, so
                ' typing never puts a comma in the box.
                Case 44, 46
                    tmpStr = .Text
                    If (tmpStr.IndexOf(".") > -1) Then
                        e.Handled = True
                        Exit Sub
                    End If
                    If (tmpStr.Length = 0) Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    tmpStr = .Text
                    ' A box holding only "0" rejects another 0, so "00" cannot be entered. Typing
                    ' "0" followed by "5" still gives "05", which Leave reduces to "5".
                    If (tmpStr.IndexOf("0") = 0 And tmpStr.Length = 1) Then
                        e.Handled = True
                        Exit Sub
                    End If
                ' The digits 1–9 and backspace leave Handled as False, so the key is inserted
                ' normally.
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_P_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_P.Leave
        Dim thereValue As Decimal
        With Me.TextBox_P
            ' Unlike T, the zero test runs Val on the raw text with no comma replacement. Val
            ' stops at a comma, but the KeyPress filter never types one into this box.
            If (Len(.Text) = 0 Or Val(.Text) = 0) Then
                .Text = "0"
            ElseIf (Mid(.Text, 1, 1) = ".") Then
                .Text = "0" & .Text
            ElseIf (Len(.Text) > 1) AndAlso (Mid(.Text, Len(.Text), 1) = ".") Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            thereValue = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(thereValue.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' Applies the same key rules as TextBox_P_KeyPress.
    ''' </summary>
    Private Sub TextBox_L_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_L.KeyPress
        Dim tmpStr As String
        With Me.TextBox_L
            Select Case (Asc(e.KeyChar))
                Case 44, 46
                    tmpStr = .Text
                    If (tmpStr.IndexOf(".") > -1) Then
                        e.Handled = True
                        Exit Sub
                    End If
                    If (tmpStr.Length = 0) Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48
                    tmpStr = .Text
                    If (tmpStr.IndexOf("0") = 0 And tmpStr.Length = 1) Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub TextBox_L_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_L.Leave
        Dim thereValue As Decimal
        With Me.TextBox_L
            If (Len(.Text) = 0 Or Val(.Text) = 0) Then
                .Text = "0"
            ElseIf (Mid(.Text, 1, 1) = ".") Then
                .Text = "0" & .Text
            ElseIf (Len(.Text) > 1) AndAlso (Mid(.Text, Len(.Text), 1) = ".") Then
                .Text = Mid(.Text, 1, Len(.Text) - 1)
            End If
            thereValue = CDec(Val(Replace(.Text, ",", ".")))
            .Text = Replace(thereValue.ToString, ",", ".")
        End With
    End Sub

    Private Sub RadioButton_P0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_P0.CheckedChanged
        ' Changing the selection raises CheckedChanged on both buttons. Returning early when
        ' unchecked means the panels are updated only once.
        If (Not RadioButton_P0.Checked) Then Exit Sub
        BP_Length_Manager()
    End Sub

    Private Sub RadioButton_P1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_P1.CheckedChanged
        If (Not RadioButton_P1.Checked) Then Exit Sub
        BP_Length_Manager()
    End Sub

    ''' <summary>
    ''' When P0 is checked, only Panel_kgm is enabled. In every other case, Panel_L and Panel_mE are
    ''' enabled and Panel_kgm is disabled.
    ''' </summary>
    Private Sub BP_Length_Manager()
        If (RadioButton_P0.Checked) Then
            'kgm
            Panel_L.Enabled = False
            Panel_kgm.Enabled = True
            Panel_mE.Enabled = False
        Else
            'mE
            Panel_L.Enabled = True
            Panel_kgm.Enabled = False
            Panel_mE.Enabled = True
        End If
    End Sub

#End Region '>--- TextBox Handlers

#End Region 'Beletprofil Parameters

End Class
