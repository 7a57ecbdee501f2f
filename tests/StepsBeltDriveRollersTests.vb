''' <summary>
''' Steps 3 to 5 (belt, drive, rollers) through their dialogs' own handlers, then the results table
''' and advice list. What the modal dialogs do after ShowDialog returns is called in their place.
''' </summary>
Public Class StepsBeltDriveRollersTests
    Implements IClassFixture(Of StartedProgram), IDisposable

    Private ReadOnly frmMain As frm_cbc_main

    Public Sub New(ByVal oMain As StartedProgram)
        frmMain = oMain.Main
        frmMain.CBC_Load(Application.StartupPath & "\data\default.cbc")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        With Global.telrato.My.MyProject.Forms
            For Each frm As Form In {.frm_cbc_belt, .frm_cbc_editor_belts, .frm_cbc_beltprofil_manager, .frm_cbc_change_beltlength, .frm_cbc_drive, .frm_cbc_rollers, .frm_cbc_roller_editor}
                frm.Dispose()
            Next
        End With
    End Sub

    ''' <summary>Belt form with the second standard belt picked in the select dialog, as Button_BeltSelect does.</summary>
    Private Function BeltWithSelectedBelt() As frm_cbc_belt
        dCBC_BeltWidth = 500
        Dim frm As frm_cbc_belt = Global.telrato.My.MyProject.Forms.frm_cbc_belt
        frm.Show()
        iBelts_Mode = 2
        Dim frmSelect As frm_cbc_editor_belts = Global.telrato.My.MyProject.Forms.frm_cbc_editor_belts
        frmSelect.Show()
        frmSelect.DGV_Belts.CurrentCell = frmSelect.DGV_Belts.Rows(1).Cells("Manufacturer")
        Click(frmSelect, "btn_Accept_Click")
        Invoke(frm, "Fill_DGV_Belt")
        frm.TextBox_BeltLength.Text = "10000"
        Return frm
    End Function

    ''' <summary>A transverse profile added by the profile manager (Add), as btn_TransPro_Add opens it.</summary>
    Private Sub AddTransProf(ByVal sPieces As String)
        iBelt_BP_Manager_Mode = 11 : iBeltProfil_ViewMode = 12
        Dim frm As frm_cbc_beltprofil_manager = Global.telrato.My.MyProject.Forms.frm_cbc_beltprofil_manager
        frm.Show()
        frm.TextBox_kgm.Text = "0.12" : frm.TextBox_LE.Text = "400" : frm.TextBox_Stck_laengs.Text = sPieces
        Click(frm, "btn_Accept_Click")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Belt_step_takes_a_belt_from_the_database_and_a_transverse_profile()
        Dim frm As frm_cbc_belt = BeltWithSelectedBelt()
        AddTransProf("20")
        Click(frm, "btn_Accept_Click")
        Assert.True(bCBC_Belt_Visited)
        Assert.Equal("S_00121", sCBC_BeltData(0))
        Assert.Equal(5D, dCBC_Belt_Ao)
        Assert.Equal(0.96D, dCBC_Belt_mTP)
        Assert.Equal(5.5D + 0.96D, dCBC_Belt_mG)
    End Sub

    <Fact>
    Public Sub New_belt_length_recalculates_the_pitch_of_every_transverse_profile()
        Dim frm As frm_cbc_belt = BeltWithSelectedBelt()
        AddTransProf("20")
        AddTransProf("10")
        frm.TextBox_BeltLength.Text = "12000"
        Click(frm, "btn_Calc_Click")
        Assert.Equal({"600", "1200"}, {sBelt_TransProf(1, 32), sBelt_TransProf(2, 32)})
    End Sub

    <Fact>
    Public Sub Belt_form_keeps_the_project_belt_when_one_of_its_fields_is_empty()
        For iCol As Integer = 0 To 55
            sCBC_BeltData(iCol) = sS_Belts(1, iCol)
        Next
        ' A custom belt no longer in the database is not compared with it.
        sCBC_BeltData(0) = "C_00001" : sCBC_BeltData(55) = ""
        Dim frm As frm_cbc_belt = Global.telrato.My.MyProject.Forms.frm_cbc_belt
        frm.Show()
        Assert.Equal("C_00001", sCBC_BeltData(0))
        Assert.Equal(sS_Belts(1, 2), frm.Label_Belt_Manufacturer.Text)
    End Sub

    <Fact>
    Public Sub Belt_length_off_the_pitch_of_an_equated_sidewall_offers_the_two_nearest_lengths()
        BeltWithSelectedBelt()
        ' Type 6, the corrugated sidewall, is the last type, which the transverse list leaves out.
        iBelt_BP_Manager_Mode = 11 : iBeltProfil_ViewMode = 12
        Dim frm As frm_cbc_beltprofil_manager = Global.telrato.My.MyProject.Forms.frm_cbc_beltprofil_manager
        frm.Show()
        Assert.DoesNotContain(frm.ComboBox_ProfileType.Items.Cast(Of String), Function(sItem) sItem.EndsWith("Wellkante"))
        frm.Dispose()
        iBelt_BP_Manager_Mode = 21 : iBeltProfil_ViewMode = 22
        frm = Global.telrato.My.MyProject.Forms.frm_cbc_beltprofil_manager
        frm.Show()
        frm.ComboBox_ProfileType.SelectedIndex = 6 : frm.TextBox_P.Text = "300" : frm.CheckBox_Equate.Checked = True
        Assert.EndsWith("Wellkante", CStr(frm.ComboBox_ProfileType.SelectedItem))
        Assert.True(frm.Button_Warning_L.Visible)
        ' What Button_Warning_L opens: 10000 mm lies between 33 and 34 pitches of 300 mm.
        Dim frmLength As frm_cbc_change_beltlength = Global.telrato.My.MyProject.Forms.frm_cbc_change_beltlength
        frmLength.Show()
        Assert.EndsWith("9900 mm", frmLength.RadioButton_L1.Text)
        frmLength.RadioButton_L2.Checked = True
        Click(frmLength, "Button_Accept_Click")
        Assert.True(bBP_Manager_CBL_changed)
        Assert.Equal(2, iBP_Manager_CBL_selected)
        Assert.Equal(10200D, dBP_Manager_L2)
    End Sub

    <Fact>
    Public Sub Scrolled_profile_grid_refilled_and_select_grid_given_new_handles_raise_no_error()
        Dim oError As Exception = Nothing
        Dim hError As Threading.ThreadExceptionEventHandler = Sub(o, e) oError = e.Exception
        AddHandler Application.ThreadException, hError
        Dim frm As frm_cbc_belt = BeltWithSelectedBelt()
        AddTransProf("20")
        Invoke(frm, "Fill_DGV_TransProf")
        frm.DGV_TransProf.CurrentCell = frm.DGV_TransProf.Rows(0).Cells(40)
        Invoke(frm, "Fill_DGV_TransProf")
        ' Under Mono a dialog shown again gets new handles, and its grid reports a selection change without a current row.
        Dim frmSelect As frm_cbc_editor_belts = Global.telrato.My.MyProject.Forms.frm_cbc_editor_belts
        frmSelect.Show()
        frmSelect.DGV_Belts.CurrentCell = frmSelect.DGV_Belts.Rows(1).Cells("Manufacturer")
        Invoke(frmSelect.DGV_Belts, "RecreateHandle")
        RemoveHandler Application.ThreadException, hError
        Assert.Null(oError)
    End Sub

    <Fact>
    Public Sub Drive_drum_of_100_mm_at_191_per_minute_runs_at_1_m_per_s()
        Dim frm As frm_cbc_drive = Global.telrato.My.MyProject.Forms.frm_cbc_drive
        frm.Show()
        ' A point typed inside a number goes in at the caret.
        frm.TextBox_BetaAT.Text = "1805" : frm.TextBox_BetaAT.Select(3, 0)
        Invoke(frm, "TextBox_BetaAT_KeyPress", frm.TextBox_BetaAT, New KeyPressEventArgs("."c))
        Assert.Equal("180.5", frm.TextBox_BetaAT.Text)
        frm.TextBox_dAT.Text = "100" : frm.TextBox_BetaAT.Text = "180" : frm.TextBox_nM.Text = "191" : frm.TextBox_Eta.Text = "0.9"
        frm.TextBox_MyAT_CBC.Text = "0.35" : frm.TextBox_pzul_CBC.Text = "0.015"
        Click(frm, "btn_Accept_Click")
        Assert.True(bCBC_Drive_Visited)
        Assert.Equal(191D, dCBC_Drive_nAT)
        Assert.Equal(1D, Math.Round(dCBC_Drive_v, 3))
    End Sub

    <Fact>
    Public Sub Rollers_step_takes_a_tension_drum_and_a_roller_from_its_editor()
        dCBC_Drive_v = 1 : dCBC_Drive_v_max = 0
        Dim frm As frm_cbc_rollers = Global.telrato.My.MyProject.Forms.frm_cbc_rollers
        frm.Show()
        frm.TextBox_dST.Text = "100" : frm.TextBox_BetaST.Text = "180" : frm.TextBox_mST.Text = "5"
        iRollers_Editor_Mode = 1
        Dim frmEditor As frm_cbc_roller_editor = Global.telrato.My.MyProject.Forms.frm_cbc_roller_editor
        frmEditor.Show()
        frmEditor.TextBox_Stck.Text = "4" : frmEditor.TextBox_dR.Text = "50" : frmEditor.TextBox_mE.Text = "2"
        frmEditor.TextBox_Bem.Text = "Zeile 1" & vbCrLf & "Zeile 2"
        Click(frmEditor, "btn_Accept_Click")
        ' What btn_Rollers_Add does once the editor closes.
        iRollers_Roller_Anz += 1
        Click(frm, "btn_Accept_Click")
        Assert.Equal(5, iCBC_Rollers_RollerCount)
        Assert.Equal(13D, dCBC_Rollers_mGR)
        Assert.Equal(382D, Math.Round(CDec(sCBC_Rollers_RollerField(1, 12))))
        Assert.Equal("Zeile 1 | Zeile 2", sCBC_Rollers_RollerField(1, 14))
    End Sub

    <Fact>
    Public Sub Results_table_and_advice_after_all_five_steps()
        bCBC_Cargo_Visited = True : iCBC_CargoTyp = 1 : dCBC_Cargo_mL = 25 : dCBC_Cargo_v_ms = 1
        bCBC_Design_Visited = True : dCBC_Design_LT = 5000 : dCBC_Design_ST_proz = 1 : iCBC_Design_DrivePos = 1
        Click(BeltWithSelectedBelt(), "btn_Accept_Click")
        bCBC_Drive_Visited = True : dCBC_Drive_dAT = 100 : dCBC_Drive_BetaAT = 180 : dCBC_Drive_MyAT_CBC = 0.35 : dCBC_Drive_pzul_CBC = 0.015
        dCBC_Drive_Eta = 0.9 : dCBC_Drive_i = 1 : dCBC_Drive_v = 1
        bCBC_Rollers_Visited = True : bCBC_Rollers_AT_ST = False : dCBC_Rollers_BetaST = 45 : dCBC_Rollers_mGR = 13
        dCBC_Design_TR_Abstand_OT = 1000
        ' The rollers form's working copy says the drive drum is the tension drum; the advice follows the project.
        bRollers_AT_ST = True
        Invoke(frmMain, "Show_ShortInfos")
        ' FU = 0.25 * 9.81 * (125 + 5.5 / 2) + 0.033 * 9.81 * (5.5 / 2 + 13) = 318.41 N, F1 = FU * 1.499 (0.35 at 180°),
        ' motor 318.41 N * 1 m/s / 0.9 = 0.35 kW, so 0.37 kW; 25 kg/m at 1 m/s = 1500 kg/min.
        Dim sResult = (From r As DataGridViewRow In frmMain.DGV_Results.Rows Select CStr(r.Cells("Result").Value)).ToArray
        Assert.Equal({"0,37", "318.41", "477.38", "1500"}, {sResult(2), sResult(5), sResult(7), sResult.Last})
        ' Sag of the carrying run, empty, at 1000 mm roller pitch: 1000² * 0.55 kg/m / 800 / 477.38 N.
        Assert.Equal(1.44D, Math.Round(dCBC_Main_yB_F1_ohne_Gut, 2))
        Assert.Contains(frmMain.DGV_Advice.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("Advice").Value).Contains("(45 °)"))
    End Sub

End Class
