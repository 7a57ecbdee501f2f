' Loading the form sizes and colours the window, right-aligns its buttons, applies language and
' decimal settings, shows and checks the belt and profile data, then runs Berechnung while
' bBelt_Start is True.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

#Region " Form-Events "

    Private Sub frm_cbc_belt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Sorter As TabStopSorter

        ' The scale mode from iASM_Other(0) is applied only when iASM_Other(1) equals 1.
        If iASM_Other(1) = 1 Then
            Me.AutoScaleMode = iASM_Other(0)
        End If

        bBelt_Start = True

        With Me
            .ClientSize = New System.Drawing.Size(Panel_DGV_BeltData.Width + 4, _
                                                  Panel_Buttonbar.Top + 43)
            .BackColor = System.Drawing.Color.DarkOrange
        End With

        TB_Init()

        ' Offsets from the client width keep both buttons at the right edge; a width of 800 puts
        ' Accept at 551 and Cancel at 673.
        Button_Accept.Left = ClientSize.Width - 246 - 3
        Button_Cancel.Left = ClientSize.Width - 124 - 3

        Language_Set()

        ' The decimal count is copied before DecManager runs.
        iBeltCalc_Dec = iCBC_Belt_Dec

        DecManager()

        ShowData_Belt()
        Check_Belt_DB()

        Check_TransProf_DB()

        Check_LongProf_DB()

        Berechnung()

        bBelt_Start = False

        ' The sorter is built only after all the load steps have run.
        Sorter = New TabStopSorter(Me, Nothing)
    End Sub

#End Region

End Class
