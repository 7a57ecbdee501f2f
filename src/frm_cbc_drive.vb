' Prepares the drive form on load and recalculates when Enter is pressed. Load sizes the form to
' its panels, copies the stored decimal setting, then shows the data and calculates while
' bDrive_Start is set. It clears the change flag afterward.
Partial Class frm_cbc_drive
    Inherits System.Windows.Forms.Form


    Private Sub frm_cbc_drive_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)
        bDrive_Start = True
        Me.ClientSize = New System.Drawing.Size(Panel_AT.Width + 4, Panel_Buttonbar.Top + 43)
        Me.BackColor = Color.DarkOrange
        'Lage der Schaltflächen unten rechts.
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        iDrive_Dec = iCBC_Drive_Dec
        DecManager()
        iDrive_nMot_Mode = 1
        Language_Set()
        ShowData_Drive()
        Berechnung()
        bDrive_Start = False
        ' Reset only after Berechnung, so whatever the setup steps left in this flag is discarded.
        bDrive_Data_Changed = False
        Dim myTabStopSorter As New TabStopSorter(Me, Nothing)
    End Sub

    Private Sub frm_cbc_drive_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
        End If
        If e.KeyCode = Keys.Enter Then
            ' Enter re-runs the calculation from the current entries.
            Call Berechnung()
        End If
    End Sub


End Class
