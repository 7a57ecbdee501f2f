' Lays out the belt profile dialog on load: the button bar goes under the results panel, the
' window is sized to fit, the buttons are placed from the right edge, and the graphic panels are
' stacked at fixed spots. Manager mode picks which position graphic shows. The combo boxes are
' then filled, both profile indices reset to 1 and the data displayed.
Partial Public Class frm_cbc_beltprofil_manager
    Inherits System.Windows.Forms.Form

    Private Sub frm_cbc_beltprofil_manager_Load(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles MyBase.Load
        ' The mode is applied only when the second element of iASM_Other is 1, and the first
        ' element holds it.
        If (iASM_Other(1) = 1) Then _
            Me.AutoScaleMode = iASM_Other(0)

        Me.Panel_Buttonbar.Top = Me.Panel_BP_Results.Top + Me.Panel_BP_Results.Height + _
                                 1


        Me.ClientSize = New System.Drawing.Size(Panel_BP.Width + 4, _
                                                Me.Panel_Buttonbar.Top + 43)
        ' For a client width of 800, Accept starts at 551 and Cancel at 673.
        Me.btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        Me.btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        Panel_GFX_00.Left = 430
        Panel_GFX_00.Top = 40

        Panel_GFX_01.Left = 430
        Panel_GFX_01.Top = 40

        Panel_GFX_02.Left = 430
        Panel_GFX_02.Top = 40

        Panel_GFX_03.Left = 430
        Panel_GFX_03.Top = 40

        Panel_GFX_04.Left = 430
        Panel_GFX_04.Top = 40

        Panel_GFX_05.Left = 430
        Panel_GFX_05.Top = 40

        Panel_GFX_06.Left = 430
        Panel_GFX_06.Top = 40

        Panel_GFX_TP_Pos.Left = 583
        Panel_GFX_TP_Pos.Top = 40

        Panel_GFX_LP_Pos.Left = 583
        Panel_GFX_LP_Pos.Top = 40

        Select Case iBelt_BP_Manager_Mode
            ' Modes 11 and 12 show the TP position graphic; all other modes show the LP one.
            Case 11, 12
                Panel_GFX_TP_Pos.Visible = True
                Panel_GFX_LP_Pos.Visible = False
            Case Else
                Panel_GFX_TP_Pos.Visible = False
                Panel_GFX_LP_Pos.Visible = True
        End Select

        Language_Set()
        Fill_ComboBox_ProfilType()
        Fill_ComboBoxColor()

        Me.PictureBox_Warning_ay.Visible = False

        iBelt_BP_Manager_ProfPos = 1
        iBelt_BP_Manager_ProfQuer = 1
        ShowData_BP()

        ' Cleared last, so filling the controls above is not counted as a user change.
        bBeltData_Changed = False

        Dim oTabStopSorter As New TabStopSorter(Me, Nothing)

    End Sub

    Private Sub frm_cbc_beltprofil_manager_KeyDown(ByVal sender As Object, _
                                                   ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.F1 Then
        End If

        ' Enter runs the calculation from anywhere on the form.
        If e.KeyCode = Keys.Enter Then
            Call Berechnung()
        End If

    End Sub
End Class
