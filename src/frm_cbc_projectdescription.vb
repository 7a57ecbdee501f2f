''' <summary>
''' Edits the six project description entries held in the shared sPDescr array. Loading fills the
''' text boxes from it and takes captions from the sLX_General and sLX_PDescr tables. Accept writes
''' the boxes back, marks the project changed and enables the main form's save button; Cancel only
''' closes.
''' </summary>
Public Class frm_cbc_projectdescription

    Private Sub frm_cbc_projectdescription_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sDescr, sUserName As String
        '
        ' initialize dialog settings:
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)
        Me.ClientSize = New Size(516, 286)
        Me.Left = frm_cbc_main.Left + 12
        Me.Top = frm_cbc_main.Top + 128
        ' inscription of form labels:
        Me.Text = sLX_General(1)
        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        lbl_Head.Text = sLX_PDescr(1)
        Label0.Text = sLX_PDescr(2)
        Label1.Text = sLX_PDescr(3)
        Label2.Text = sLX_PDescr(4)
        Label3.Text = sLX_PDescr(5)
        Label4.Text = sLX_PDescr(6)
        Label5.Text = sLX_PDescr(7)
        ' initialize arrays:
        sUserName = Environment.UserName
        ' Index 4 is given the Windows user name when it is empty, and that default stays in the
        ' array even if the dialog is cancelled.
        If sPDescr(4) = "" Then sPDescr(4) = sUserName
        TextBox0.Text = sPDescr(0)
        TextBox1.Text = sPDescr(1)
        TextBox2.Text = sPDescr(2)
        TextBox3.Text = sPDescr(3)
        TextBox4.Text = sPDescr(4)
        ' Remarks are stored on one line with " | " as line separator; it becomes vbCrLf for the
        ' multiline box.
        sDescr = Replace(sPDescr(5), " | ", vbCrLf)
        TextBox5.Text = sDescr
    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click
        Dim sOutput As String
        '
        sPDescr(0) = TextBox0.Text
        sPDescr(1) = TextBox1.Text
        sPDescr(2) = TextBox2.Text
        sPDescr(3) = TextBox3.Text
        sPDescr(4) = TextBox4.Text
        ' Removing LF first and then turning CR into the separator maps each CRLF to one " | ", so
        ' "a" CRLF "b" becomes "a | b".
        sOutput = Replace(TextBox5.Text, Chr(10), "")
        sOutput = Replace(sOutput, Chr(13), " | ")
        ' Trim drops the edge spaces, so a trailing line break ends as "a |".
        sPDescr(5) = Trim(sOutput)
        '
        bProjectChanged_Save = True
        frm_cbc_main.Button_SaveFile.Enabled = True
        Me.Close()
    End Sub


    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        '
        Me.Close()
    End Sub
End Class
