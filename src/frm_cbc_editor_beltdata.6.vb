' Event handlers that keep two numeric text boxes in a consistent dot-decimal form. The radius box
' filters keystrokes so that only digits, backspace and one decimal point get in. Each box's Leave
' handler then rewrites its text as a plain number, turning empty or zero input into "0".
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports system.data.oledb
Imports System.globalization
Imports System.Math
Imports System.Windows
Imports System.Windows.Forms

Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

#Region "Events"

    Private Sub TextBox_pzul4_Leave(sender As Object, e As System.EventArgs) Handles TextBox_pzul4.Leave
        Dim tbx As System.Windows.Forms.TextBox
        Dim re As Decimal

        tbx = TextBox_pzul4

        ' Val only reads dot decimals, so commas are swapped first: "2,5" reads as 2.5. Empty
        ' text, zero, or non-numeric text such as "abc" all become "0".
        If Len(tbx.Text) = 0 Or Val(Replace(tbx.Text, ",", ".")) = 0 Then
            tbx.Text = "0"
        ElseIf Mid(tbx.Text, 1, 1) = "." Then
            tbx.Text = "0" & tbx.Text
        ElseIf Len(tbx.Text) > 1 AndAlso Mid(tbx.Text, Len(tbx.Text), 1) = "." Then
            tbx.Text = Mid(tbx.Text, 1, Len(tbx.Text) - 1)
        End If
        ' Passing the text through Decimal drops leading zeros and trailing zeros, so "02.50" ends
        ' as "2.5". ToString follows the current culture, so any comma it emits is turned back
        ' into a dot.
        re = Val(Replace(tbx.Text, ",", "."))
        tbx.Text = Replace(re.ToString, ",", ".")
        tbx = Nothing
    End Sub
    Private Sub TextBox_MKS_Radius_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_MKS_Radius.KeyPress
        Dim tbx As System.Windows.Forms.TextBox
        Dim retour As String
        tbx = TextBox_MKS_Radius
        Select Case Asc(e.KeyChar)
            ' Either separator key inserts a dot at the caret. Handled keeps the typed key from
            ' being added too. An empty field becomes "0.".
            Case 44, 46 'keychar . or ,
                retour = tbx.Text
                ' Only one point is allowed, so a second separator key is swallowed.
                If retour.IndexOf(".") > -1 Then
                    e.Handled = True
                    Exit Sub
                End If
                If retour.Length = 0 Then
                    tbx.AppendText("0" & ".")
                    e.Handled = True
                Else
                    tbx.SelectedText = "."
                    e.Handled = True
                End If
            Case 48 '0
                retour = tbx.Text
                ' Stops a second zero from being typed when the field holds just "0".
                If retour.IndexOf("0") = 0 And retour.Length = 1 Then
                    e.Handled = True
                    Exit Sub
                End If
            Case 49 To 57 '1 - 9
            ' Backspace (8) is left unhandled so editing still works.
            Case 8
            Case Else
                e.Handled = True
        End Select
        tbx = Nothing
    End Sub

    Private Sub TextBox_MKS_Radius_Leave(sender As Object, e As System.EventArgs) Handles TextBox_MKS_Radius.Leave
        Dim tbx As System.Windows.Forms.TextBox
        Dim re As Decimal

        tbx = TextBox_MKS_Radius

        If Len(tbx.Text) = 0 Or Val(tbx.Text) = 0 Then
            tbx.Text = "0"
        ElseIf Mid(tbx.Text, 1, 1) = "." Then
            tbx.Text = "0" & tbx.Text
        ElseIf Len(tbx.Text) > 1 AndAlso Mid(tbx.Text, Len(tbx.Text), 1) = "." Then
            tbx.Text = Mid(tbx.Text, 1, Len(tbx.Text) - 1)
        End If
        ' As above, "3.40" is stored back as "3.4".
        re = Val(Replace(tbx.Text, ",", "."))
        tbx.Text = Replace(re.ToString, ",", ".")
        tbx = Nothing
    End Sub

#End Region

End Class
