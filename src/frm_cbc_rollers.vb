''' <summary>
''' Edits the tension drum and the roller list for a conveyor calculation, working on copies of the
''' shared CBC values so that nothing reaches them until Accept. Load copies the CBC values into the
''' bRollers/dRollers/sRollers working state, shows them and may run Berechnung. Berechnung re-reads
''' the text boxes, checks the drum inputs, sums roller masses and counts, and derives the drum
''' speeds. Roller rows live in sRollers_RollerField and are rebuilt into DGV_Rollers by
''' Fill_DGV_Rollers after every change; adding and editing go through the modal roller editor,
''' which reports back through bRollers_Editor_DataChanged. Accept reruns Berechnung and copies the
''' working state back only when it succeeds, while Cancel just closes.
''' </summary>
Public Class frm_cbc_rollers

    ''' <summary>
    ''' bRollers_Start stays true until all data is shown, so the contact radio handlers skip
    ''' ST_Check while ShowData_Rollers sets the radios.
    ''' </summary>
    Private Sub frm_cbc_rollers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'ApplyAUtoScaling
        If iASM_Other(1) = 1 Then
            Me.AutoScaleMode = iASM_Other(0)
        Else
        End If

        bRollers_Start = True

        ' Size follows the panels: the width is the tension drum panel plus 4, and the height ends
        ' 43 below the button bar top. With a 600 wide panel the client is 604, so Accept sits at
        ' 604 - 249 = 355 and Cancel at 604 - 127 = 477, keeping both right-aligned.
        Me.ClientSize = New Size(Panel_TensionDrum.Width + 4, Panel_Buttonbar.Top + 43)
        Me.BackColor = Color.DarkOrange
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        ' Decimal places start from the last accepted value, iCBC_Rollers_Dec. DecManager then
        ' sets the +/- buttons for it and also redraws the grid and the results.
        iRollers_Dec = iCBC_Rollers_Dec

        DecManager()
        Language_Set()

        'Daten in die Form laden
        ShowData_Rollers()

        ' The calculation only runs at load when the stored count is positive. An empty dataset
        ' therefore opens without the zero-diameter message that Berechnung would show.
        If iRollers_RollerCount > 0 Then
            Berechnung()
        End If

        ' Reset after setup, so values written during loading don't count as edits;
        ' bRollers_Data_Changed becomes true only in btn_Accept_Click.
        bRollers_Start = False
        bRollers_Data_Changed = False

        ' TabStopSorter is given this form; the instance itself isn't kept.
        Dim tss As New TabStopSorter(Me, Nothing)

    End Sub

    ''' <summary>
    ''' Enter recomputes like btn_Calc, but focus isn't moved first, so a text box's Leave
    ''' normalisation may not have run; Berechnung reads the raw text through Val.
    ''' </summary>
    Private Sub frm_cbc_rollers_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        'Hilfe / Help
        If e.KeyCode = Keys.F1 Then
        End If

        'Berechnung durchführen
        If e.KeyCode = Keys.Enter Then
            Berechnung()
        End If

    End Sub

    ''' <summary>
    ''' Every visible text comes by fixed index from the localized tables sLX_General, sLX_Rollers
    ''' and sLX_Main_TT; the grid headers are set separately in Fill_DGV_Rollers from
    ''' sLX_DGV_Rollers.
    ''' </summary>
    Private Sub Language_Set()

        Me.Text = sLX_General(1)

        lbl_Head.Text = sLX_Rollers(1)

        Label_TensionDrum.Text = sLX_Rollers(2)
        CheckBox_AT_ST.Text = sLX_Rollers(3)

        Label_dST.Text = sLX_Rollers(4)
        Label_BetaST.Text = sLX_Rollers(5)
        Label_mST.Text = sLX_Rollers(6)

        RadioButton_C1.Text = sLX_Rollers(7)
        RadioButton_C2.Text = sLX_Rollers(8)

        Label_Rollers.Text = sLX_Rollers(9)
        Label_mR.Text = sLX_Rollers(10)
        Label_Results.Text = sLX_Rollers(11)
        Label_mGR.Text = sLX_Rollers(12)

        Label_Info_FDTS.Text = sLX_Rollers(18)
        Label_z.Text = sLX_Rollers(19)

        Label_RPM.Text = sLX_Rollers(20)
        Label_RPM_max.Text = sLX_Rollers(21)

        btn_Rollers_Add.Text = sLX_General(39)
        btn_Rollers_Edit.Text = sLX_General(40)
        btn_Rollers_Remove.Text = sLX_General(41)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)
        btn_Calc.Text = sLX_General(32)

        ToolTip1.SetToolTip(btn_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(btn_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(lbl_Dec, sLX_General(35))

        ' The counter icon and the counter number share one tooltip.
        ToolTip1.SetToolTip(Panel_GFX_RCounter, sLX_Main_TT(52))
        ToolTip1.SetToolTip(Label_RCounter, sLX_Main_TT(52))


    End Sub

    ''' <summary>
    ''' Copies the CBC values into the working copies, recomputes each row's speeds, then fills the
    ''' grid, the buttons and the results.
    ''' </summary>
    Private Sub ShowData_Rollers()

        bRollers_AT_ST = bCBC_Rollers_AT_ST
        dRollers_dST = dCBC_Rollers_dST
        dRollers_BetaST = dCBC_Rollers_BetaST
        dRollers_mST = dCBC_Rollers_mST
        dRollers_z = dCBC_Rollers_z

        ' If neither contact flag is set, LS is forced true in the shared CBC value itself, so the
        ' drum always opens with a contact side selected.
        If bCBC_Rollers_Contact_ST_LS = False And bCBC_Rollers_Contact_ST_TS = False Then
            bCBC_Rollers_Contact_ST_LS = True
        End If

        bRollers_Contact_ST_LS = bCBC_Rollers_Contact_ST_LS
        bRollers_Contact_ST_TS = bCBC_Rollers_Contact_ST_TS

        iRollers_Roller_Anz = iCBC_Rollers_Roller_Anz

        ' Rows are 1-based and each holds 15 string fields, 0 to 14. Only the first
        ' iRollers_Roller_Anz rows are copied; rows beyond that are not touched here.
        For y1 = 1 To iRollers_Roller_Anz

            For x1 = 0 To 14
                sRollers_RollerField(y1, x1) = sCBC_Rollers_RollerField(y1, x1)
            Next

        Next

        dRollers_mR = dCBC_Rollers_mR
        dRollers_mGR = dCBC_Rollers_mGR

        iRollers_RollerCount = iCBC_Rollers_RollerCount

        CheckBox_AT_ST.Checked = bRollers_AT_ST

        ' Numeric ToString follows the current culture, so a comma separator is turned into a
        ' period; the text boxes and Val work with periods only.
        TextBox_dST.Text = Replace(dRollers_dST.ToString, ",", ".")
        TextBox_BetaST.Text = Replace(dRollers_BetaST.ToString, ",", ".")
        TextBox_mST.Text = Replace(dRollers_mST.ToString, ",", ".")
        TextBox_z.Text = Replace(dRollers_z.ToString, ",", ".")

        RadioButton_C1.Checked = bRollers_Contact_ST_LS
        RadioButton_C2.Checked = bRollers_Contact_ST_TS

        ' Runs after the check box is set, so a drum taken from the drive overwrites the stored
        ' diameter, angle and mass just shown.
        ST_Manager()

        ' Speeds are only computed for a positive diameter. When dCBC_Drive_v_max is 0, the max
        ' speed simply equals the normal one.
        If dRollers_dST > 0 Then

            dRollers_ST_RPM = dRollerCalc_RPM(dRollers_dST, dCBC_Drive_v)

            If dCBC_Drive_v_max = 0 Then
                dRollers_ST_RPM_max = dRollers_ST_RPM
            Else
                dRollers_ST_RPM_max = dRollerCalc_RPM(dRollers_dST, dCBC_Drive_v_max)
            End If

        End If

        ' Fields 12 and 13 are recomputed from the diameter in field 5, so the grid's speed
        ' columns always match the current dCBC_Drive_v and dCBC_Drive_v_max rather than the
        ' stored strings.
        For y1 = 1 To iRollers_Roller_Anz

            dRollers_Editor_dR = Val(Replace(sRollers_RollerField(y1, 5), ",", "."))

            dRollers_Editor_RPM = dRollerCalc_RPM(dRollers_Editor_dR, dCBC_Drive_v)

            If dCBC_Drive_v_max = 0 Then
                dRollers_Editor_RPM_max = dRollers_Editor_RPM
            Else
                dRollers_Editor_RPM_max = dRollerCalc_RPM(dRollers_Editor_dR, dCBC_Drive_v_max)
            End If

            sRollers_RollerField(y1, 12) = dRollers_Editor_RPM.ToString
            sRollers_RollerField(y1, 13) = dRollers_Editor_RPM_max.ToString

        Next

        Fill_DGV_Rollers()
        TB_Manager()
        Show_Results()

        ' The FDTS info panel is shown only when bCBC_Design_FDTS is set.
        Panel_Info_FDTS.Visible = bCBC_Design_FDTS

    End Sub

    ''' <summary>
    ''' With AT_ST checked, the drum takes the drive's diameter and angle, zero mass, and its
    ''' contact side from iCBC_Drive_Contact (2 selects C2, anything else C1), and its inputs are
    ''' disabled. Unchecking only re-enables the panels and leaves the copied values in the boxes
    ''' for editing.
    ''' </summary>
    Private Sub ST_Manager()

        'TD Manager
        If bRollers_AT_ST = True Then
            Panel_dST.Enabled = False
            Panel_BetaST.Enabled = False
            Panel_mST.Enabled = False
            Panel_ST_Contact.Enabled = False
            dRollers_dST = dCBC_Drive_dAT
            dRollers_BetaST = dCBC_Drive_BetaAT
            dRollers_mST = 0

            ' Outside of loading, setting a radio here fires its CheckedChanged handler, which
            ' runs ST_Check.
            Select Case iCBC_Drive_Contact
                Case 2
                    RadioButton_C2.Checked = True
                Case Else
                    RadioButton_C1.Checked = True
            End Select

            TextBox_dST.Text = Replace(dRollers_dST.ToString, ",", ".")
            TextBox_BetaST.Text = Replace(dRollers_BetaST.ToString, ",", ".")
            TextBox_mST.Text = Replace(dRollers_mST.ToString, ",", ".")

            Panel_GFX_AT_ST.BackgroundImage = My.Resources.drive_tension_drum_32

        Else
            Panel_dST.Enabled = True
            Panel_BetaST.Enabled = True
            Panel_mST.Enabled = True
            Panel_ST_Contact.Enabled = True
            Panel_GFX_AT_ST.BackgroundImage = My.Resources.drive_tension_drum_grey_32
        End If


    End Sub

    ''' <summary>
    ''' There is no bRollers_Start guard here, so when ShowData_Rollers changes Checked during load,
    ''' this handler also runs ST_Manager and Berechnung.
    ''' </summary>
    Private Sub CheckBox_AT_ST_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_AT_ST.CheckedChanged

        bRollers_AT_ST = CheckBox_AT_ST.Checked
        ST_Manager()

        Berechnung()

    End Sub

    ''' <summary>
    ''' The order is: re-read the four boxes, check the drum inputs (only when the drum isn't taken
    ''' from the drive), refresh the diameter warning, sum masses and count, compute the drum
    ''' speeds, then show results. bRollers_CalcSuccess is false on entry and becomes true only on
    ''' the success path, which btn_Accept_Click depends on.
    ''' </summary>
    Private Sub Berechnung()

        bRollers_CalcSuccess = False

        ' Val reads only a period as separator and stops at the first invalid character, so commas
        ' are replaced first: "1,5" becomes 1.5, while Val("1,5") alone would give 1.
        dRollers_dST = Val(Replace(TextBox_dST.Text, ",", "."))
        dRollers_BetaST = Val(Replace(TextBox_BetaST.Text, ",", "."))
        dRollers_mST = Val(Replace(TextBox_mST.Text, ",", "."))
        dRollers_z = Val(Replace(TextBox_z.Text, ",", "."))

        'Checks
        Dim _dR_Check As Decimal

        Dim iCheck As Integer = 0

        ' The first zero among diameter, angle and mass, in that order, jumps to End_Script with
        ' its code. For example, dST 500 with BetaST 0 gives code 2, and the mass is never
        ' checked.
        If bRollers_AT_ST = False Then

            If dRollers_dST = 0 Then
                iCheck = 1
                GoTo End_Script
            End If

            If dRollers_BetaST = 0 Then
                iCheck = 2
                GoTo End_Script
            End If

            If dRollers_mST = 0 Then
                iCheck = 3
                GoTo End_Script
            End If

        End If

        ' ST_Check only updates the warning icon; a diameter below the minimum doesn't stop the
        ' calculation.
        ST_Check()

        'Massen eintragen
        dRollers_mR = 0

        ' The tension drum counts as one roller when it has a diameter and AT_ST is unchecked;
        ' with AT_ST checked it isn't counted.
        iRollers_RollerCount = 0

        If dRollers_dST > 0 And bRollers_AT_ST = False Then
            iRollers_RollerCount = 1
        End If

        ' For each row, field 8 is added to the mass and field 2, truncated by Int, to the count.
        ' With the drum counted, rows holding "3"/"40" and "2.7"/"25.5" give a count of 1 + 3 + 2
        ' = 6 and an mR of 65.5.
        For y1 = 1 To iRollers_Roller_Anz

            'Trommelmasse errechnen
            _dR_Check = Val(Replace(sRollers_RollerField(y1, 8), ",", "."))
            dRollers_mR = dRollers_mR + _dR_Check

            'Anzahl der Rollen errechnen
            Dim _iStck_Check As Integer

            _iStck_Check = Int(Val(Replace(sRollers_RollerField(y1, 2), ",", ".")))

            iRollers_RollerCount = iRollers_RollerCount + _iStck_Check

        Next

        'Gesamtmasse
        dRollers_mGR = dRollers_mST + dRollers_mR

        'Drehzahl der Spanntrommel errechnen
        dRollers_ST_RPM = dRollerCalc_RPM(dRollers_dST, dCBC_Drive_v)

        ' This uses the same fallback as ShowData_Rollers: a zero v_max copies the normal drum
        ' speed.
        If dCBC_Drive_v_max = 0 Then
            dRollers_ST_RPM_max = dRollers_ST_RPM
        Else
            dRollers_ST_RPM_max = dRollerCalc_RPM(dRollers_dST, dCBC_Drive_v_max)
        End If

        ' Reached only when all checks passed. By then mGR = mST + mR, e.g. 120 + 65.5 = 185.5;
        ' with AT_ST, mST is 0, so the total equals mR.
        bRollers_CalcSuccess = True

        Show_Results()

        Exit Sub

' Each failure code focuses and selects the offending box so it can be retyped at once. All three
' codes show the same message, sLX_MSG(70, ...), and bRollers_CalcSuccess stays false.
End_Script:

        Select Case iCheck
            Case 1
                TextBox_dST.Focus()
                TextBox_dST.SelectAll()

                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))
            Case 2
                TextBox_BetaST.Focus()
                TextBox_BetaST.SelectAll()

                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))
            Case 3
                TextBox_mST.Focus()
                TextBox_mST.SelectAll()

                MsgBox(sLX_MSG(70, 2), vbCritical, sLX_MSG(70, 1))
        End Select

    End Sub

    ''' <summary>
    ''' Compares the drum diameter against a minimum from the belt data: sCBC_BeltData(12) for
    ''' contact LS, sCBC_BeltData(13) otherwise. The icon's tooltip names the limit. A zero diameter
    ''' hides the icon and returns.
    ''' </summary>
    Private Sub ST_Check()

        Dim _str As String = ""

        ' The radio states are stored here, which is how Berechnung and btn_Accept_Click get the
        ' current contact flags.
        bRollers_Contact_ST_LS = RadioButton_C1.Checked
        bRollers_Contact_ST_TS = RadioButton_C2.Checked

        dRollers_dST = Val(Replace(TextBox_dST.Text, ",", "."))


        If dRollers_dST = 0 Then
            PictureBox_Warning_dST.Visible = False
        End If

        If dRollers_dST = 0 Then
            Exit Sub
        End If

        If bRollers_Contact_ST_LS = True Then

            'Kein ZL-Check
            If dRollers_dST < Val(Replace(sCBC_BeltData(12), ",", ".")) Then

                ' For example, dST 80 against "100" shows the icon. The template's "#1" becomes
                ' "(D min = 100 mm)", and each "|" becomes a line break.
                PictureBox_Warning_dST.Visible = True
                _str = Replace(sLX_Rollers(13), "#1", "(D min = " & sCBC_BeltData(12) & " mm)")
                _str = Replace(_str, "|", vbCrLf)

                ToolTip1.SetToolTip(PictureBox_Warning_dST, _str)

            Else
                PictureBox_Warning_dST.Visible = False
            End If
        Else

            'Kein ZL-Check
            If dRollers_dST < Val(Replace(sCBC_BeltData(13), ",", ".")) Then

                ' This is the other contact side: it checks against sCBC_BeltData(13), labelled D2
                ' min, using the text sLX_Rollers(14).
                PictureBox_Warning_dST.Visible = True
                _str = Replace(sLX_Rollers(14), "#1", "(D2 min = " & sCBC_BeltData(13) & " mm)")
                _str = Replace(_str, "|", vbCrLf)

                ToolTip1.SetToolTip(PictureBox_Warning_dST, _str)

            Else
                PictureBox_Warning_dST.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' Values are rounded to iRollers_Dec and printed with the invariant culture, so the separator
    ''' is always a period; 123.456 at 2 decimals shows "123.46".
    ''' </summary>
    Private Sub Show_Results()

        Label_Result_RPM.Text = Math.Round(dRollers_ST_RPM, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_RPM_max.Text = Math.Round(dRollers_ST_RPM_max, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        Label_mR_Result.Text = Math.Round(dRollers_mR, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_mGR_Result.Text = Math.Round(dRollers_mGR, iRollers_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

        ' A count of 0 greys both the icon and the number; any other count, including a negative
        ' one, uses the coloured version.
        Select Case iRollers_RollerCount
            Case 0
                Panel_GFX_RCounter.BackgroundImage = My.Resources.rollercounter_grey_32
                Label_RCounter.ForeColor = Color.Silver
            Case Else
                Panel_GFX_RCounter.BackgroundImage = My.Resources.rollercounter_32
                Label_RCounter.ForeColor = Color.DarkOrange

        End Select

        Label_RCounter.Text = iRollers_RollerCount.ToString

    End Sub

    ''' <summary>
    ''' Nothing is written back to the CBC values, so the edits made in this dialog are dropped.
    ''' </summary>
    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click

        bRollers_Data_Changed = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Recomputes first; if a check fails, the form stays open with the message from Berechnung.
    ''' </summary>
    Private Sub btn_Accept_Click(sender As Object, e As EventArgs) Handles btn_Accept.Click

        'Daten zurück übertragen
        Berechnung()

        If bRollers_CalcSuccess = False Then
            Exit Sub
        End If

        bCBC_Rollers_AT_ST = bRollers_AT_ST
        dCBC_Rollers_dST = dRollers_dST
        dCBC_Rollers_BetaST = dRollers_BetaST
        dCBC_Rollers_mST = dRollers_mST
        dCBC_Rollers_z = dRollers_z

        dCBC_Rollers_ST_RPM = dRollers_ST_RPM
        dCBC_Rollers_ST_RPM_max = dRollers_ST_RPM_max

        bCBC_Rollers_Contact_ST_LS = bRollers_Contact_ST_LS
        bCBC_Rollers_Contact_ST_TS = bRollers_Contact_ST_TS

        ' Rows 1 to the count are copied back with all 15 fields, and an empty field 14 is stored
        ' as "-".
        iCBC_Rollers_Roller_Anz = iRollers_Roller_Anz

        For y1 = 1 To iCBC_Rollers_Roller_Anz

            For x1 = 0 To 14
                sCBC_Rollers_RollerField(y1, x1) = sRollers_RollerField(y1, x1)
            Next

            If sCBC_Rollers_RollerField(y1, 14) = "" Then
                sCBC_Rollers_RollerField(y1, 14) = "-"
            End If

        Next

        dCBC_Rollers_mR = dRollers_mR
        dCBC_Rollers_mGR = dRollers_mGR

        iCBC_Rollers_RollerCount = iRollers_RollerCount
        ' The chosen decimals are kept for the next opening of the form.
        iCBC_Rollers_Dec = iRollers_Dec

        ' Visited and Data_Changed tell the caller the dialog was accepted. Save is enabled on the
        ' main form only when the file isn't write-protected.
        bCBC_Rollers_Visited = True

        bRollers_Data_Changed = True

        'Hauptfenster aktualisieren
        If bCBC_Write_Protected = False Then
            frm_cbc_main.Button_SaveFile.Enabled = True
        End If

        Me.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on every call: it clears rows and columns, adds 17 text
    ''' columns, adds one row per roller, then inserts 4 image columns. It is called after each data
    ''' change and each decimal change.
    ''' </summary>
    Private Sub Fill_DGV_Rollers()

        With DGV_Rollers
            .RowCount = 0
            .ColumnCount = 0


            'ID wird als RowID benannt
            .RowTemplate.Height = 20
            ' ID holds the 1-based position in sRollers_RollerField and is hidden;
            ' DGV_Rollers_SelectionChanged reads it back to find the selected row.
            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' The column headers come from sLX_DGV_Rollers by fixed index.
            .Columns.Add("Pos", sLX_DGV_Rollers(1))
            .Columns("Pos").MinimumWidth = 40
            .Columns("Pos").Width = 40
            .Columns("Pos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Pos").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Stck", sLX_DGV_Rollers(2))
            .Columns("Stck").MinimumWidth = 40
            .Columns("Stck").Width = 40
            .Columns("Stck").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Stck").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Herst", sLX_DGV_Rollers(3))
            .Columns("Herst").MinimumWidth = 40
            .Columns("Herst").Width = 90
            .Columns("Herst").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Herst").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Bez", sLX_DGV_Rollers(4))
            .Columns("Bez").MinimumWidth = 40
            .Columns("Bez").Width = 120
            .Columns("Bez").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bez").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("dR", sLX_DGV_Rollers(5))
            .Columns("dR").MinimumWidth = 40
            .Columns("dR").Width = 50
            .Columns("dR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("dR").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Warning, check_nR, LS and TS are hidden value columns. Image columns inserted later
            ' show their state through DGV_Rollers_CellFormatting.
            .Columns.Add("Warning", sLX_DGV_Rollers(13))
            .Columns("Warning").MinimumWidth = 40
            .Columns("Warning").Width = 60
            .Columns("Warning").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Warning").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Warning").Visible = False

            .Columns.Add("Beta", sLX_DGV_Rollers(6))
            .Columns("Beta").MinimumWidth = 40
            .Columns("Beta").Width = 50
            .Columns("Beta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Beta").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("nR", sLX_DGV_Rollers(14))
            .Columns("nR").MinimumWidth = 40
            .Columns("nR").Width = 50
            .Columns("nR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("nR").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("nR_max", sLX_DGV_Rollers(15))
            .Columns("nR_max").MinimumWidth = 40
            .Columns("nR_max").Width = 50
            .Columns("nR_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("nR_max").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("check_nR", sLX_DGV_Rollers(16))
            .Columns("check_nR").MinimumWidth = 40
            .Columns("check_nR").Width = 60
            .Columns("check_nR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("check_nR").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("check_nR").Visible = False

            .Columns.Add("mR", sLX_DGV_Rollers(7))
            .Columns("mR").MinimumWidth = 40
            .Columns("mR").Width = 50
            .Columns("mR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mR").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("mG", sLX_DGV_Rollers(8))
            .Columns("mG").MinimumWidth = 40
            .Columns("mG").Width = 50
            .Columns("mG").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mG").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("LS", sLX_DGV_Rollers(9))
            .Columns("LS").MinimumWidth = 40
            .Columns("LS").Width = 60
            .Columns("LS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("LS").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("LS").Visible = False

            .Columns.Add("TS", sLX_DGV_Rollers(10))
            .Columns("TS").MinimumWidth = 40
            .Columns("TS").Width = 60
            .Columns("TS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("TS").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("TS").Visible = False

            .Columns.Add("Usage", sLX_DGV_Rollers(11))
            .Columns("Usage").MinimumWidth = 40
            .Columns("Usage").Width = 120
            .Columns("Usage").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Usage").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("Bem", sLX_DGV_Rollers(12))
            .Columns("Bem").MinimumWidth = 40
            .Columns("Bem").Width = 120
            .Columns("Bem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bem").SortMode = DataGridViewColumnSortMode.NotSortable

        End With

        'CellImages einbauen
        Dim pic_Warning As New DataGridViewImageColumn
        ' The image columns carry no values of their own; CellFormatting supplies each picture and
        ' tooltip.
        With pic_Warning
            .Name = "pic_Warning"
            .HeaderText = sLX_DGV_Rollers(13)
            .MinimumWidth = 20
            .Width = 50
        End With

        Dim pic_LS As New DataGridViewImageColumn
        With pic_LS
            .Name = "pic_LS"
            .HeaderText = sLX_DGV_Rollers(9)
            .MinimumWidth = 20
            .Width = 80
        End With

        Dim pic_TS As New DataGridViewImageColumn
        With pic_TS
            .Name = "pic_TS"
            .HeaderText = sLX_DGV_Rollers(10)
            .MinimumWidth = 20
            .Width = 80
        End With

        Dim pic_check_nR As New DataGridViewImageColumn
        With pic_check_nR
            .Name = "pic_check_nR"
            .HeaderText = sLX_DGV_Rollers(16)
            .MinimumWidth = 20
            .Width = 50
        End With

        'Daten eintragen
        Dim _dRollers_dR, _dRollers_Value As Double

        Dim _iImage As Integer

        Dim _Check_dR As Integer
        Dim _Check_dR_Surf As String

        _Check_dR = 0

        Dim _dRollers_mR, _dRollers_mG, _dRollers_nR, _dRollers_nR_max As String

        _dRollers_mR = ""
        _dRollers_mG = ""

        _dRollers_nR = ""
        _dRollers_nR_max = ""

        _iImage = 0

        Dim i As Integer


        For i = 1 To iRollers_Roller_Anz

            _iImage = 0

            'd_min checken vorstehende Spez. Werte
            _dRollers_dR = Val(Replace(sRollers_RollerField(i, 6), ",", "."))

            ' If field 6 is at most 1, a diameter below the minimum gets code 3 or 4 (shown with
            ' PicOK2) instead of 1 or 2 (warning). Field 9 picks which minimum applies. With field
            ' 5 "80", sCBC_BeltData(12) "100" and field 9 true: field 6 "180" gives 1, and "0.5"
            ' gives 3. With field 5 "120", the code is 0.
            If _dRollers_dR <= 1 Then

                _Check_dR_Surf = sRollers_RollerField(i, 9)

                ' Field 9 is a string matched against True, so it goes through VB's
                ' string-to-Boolean conversion.
                Select Case _Check_dR_Surf
                    Case True
                        If Val(Replace(sRollers_RollerField(i, 5), ",", ".")) < Val(Replace(sCBC_BeltData(12), ",", ".")) Then
                            _Check_dR = 3
                        Else
                            _Check_dR = 0
                        End If
                    Case Else
                        If Val(Replace(sRollers_RollerField(i, 5), ",", ".")) < Val(Replace(sCBC_BeltData(13), ",", ".")) Then
                            _Check_dR = 4
                        Else
                            _Check_dR = 0
                        End If
                End Select

            Else

                _Check_dR_Surf = sRollers_RollerField(i, 9)

                Select Case _Check_dR_Surf
                    Case True
                        If Val(Replace(sRollers_RollerField(i, 5), ",", ".")) < Val(Replace(sCBC_BeltData(12), ",", ".")) Then
                            _Check_dR = 1
                        Else
                            _Check_dR = 0
                        End If

                    Case Else
                        If Val(Replace(sRollers_RollerField(i, 5), ",", ".")) < Val(Replace(sCBC_BeltData(13), ",", ".")) Then
                            _Check_dR = 2
                        Else
                            _Check_dR = 0
                        End If
                End Select

            End If

            ' The mR, mG, nR and nR_max display strings are rounded to iRollers_Dec and written
            ' with invariant culture, the same as the results panel.
            _dRollers_Value = Math.Round(Val(Replace(sRollers_RollerField(i, 7), ",", ".")), iRollers_Dec)
            _dRollers_mR = _dRollers_Value.ToString("G", System.Globalization.CultureInfo.InvariantCulture)

            _dRollers_Value = Math.Round(Val(Replace(sRollers_RollerField(i, 8), ",", ".")), iRollers_Dec)
            _dRollers_mG = _dRollers_Value.ToString("G", System.Globalization.CultureInfo.InvariantCulture)

            _dRollers_Value = Math.Round(Val(Replace(sRollers_RollerField(i, 12), ",", ".")), iRollers_Dec)
            _dRollers_nR = _dRollers_Value.ToString("G", System.Globalization.CultureInfo.InvariantCulture)

            _dRollers_Value = Math.Round(Val(Replace(sRollers_RollerField(i, 13), ",", ".")), iRollers_Dec)
            _dRollers_nR_max = _dRollers_Value.ToString("G", System.Globalization.CultureInfo.InvariantCulture)

            ' The speed code works like this: field 13 above 650 sets 1, field 12 above 650 then
            ' overrides it with 2, and roller type 13 in field 11 turns either into 13. So nR 600
            ' / max 700 gives 1, nR 700 / max 720 gives 2, and the same row with type 13 gives 13.
            If Val(Replace(sRollers_RollerField(i, 13), ",", ".")) > 650 Then
                _iImage = 1
                If Val(sRollers_RollerField(i, 11)) = 13 Then
                    _iImage = 13
                End If
            End If

            If Val(Replace(sRollers_RollerField(i, 12), ",", ".")) > 650 Then
                _iImage = 2
                If Val(sRollers_RollerField(i, 11)) = 13 Then
                    _iImage = 13
                End If
            End If

            ' The 17 values follow the text column order: ID, Pos, Stck, Herst, Bez, dR, Warning
            ' code, Beta (field 6), nR, nR_max, check_nR code, mR (field 7), mG (field 8), LS, TS,
            ' Usage (type name from field 11), Bem (field 14). Field 8 therefore fills mG, which
            ' is the value Berechnung sums.
            With DGV_Rollers.Rows
                .Add(i.ToString, sRollers_RollerField(i, 1), sRollers_RollerField(i, 2), sRollers_RollerField(i, 3), sRollers_RollerField(i, 4), sRollers_RollerField(i, 5), _
                     _Check_dR.ToString, sRollers_RollerField(i, 6), _dRollers_nR, _dRollers_nR_max, _iImage.ToString, _dRollers_mR, _dRollers_mG, _
                     sRollers_RollerField(i, 9), sRollers_RollerField(i, 10), sLX_Roller_Types(Val(sRollers_RollerField(i, 11))), sRollers_RollerField(i, 14))
            End With

        Next

        ' The image columns are inserted after the rows so that the Add call matches the 17 text
        ' columns. Each insert shifts later columns, so this order gives the final positions 6, 9,
        ' 10 and 14 that CellFormatting hard-codes.
        With DGV_Rollers
            .Columns.Insert(6, pic_Warning)
            .Columns.Insert(9, pic_LS)
            .Columns.Insert(10, pic_TS)
            .Columns.Insert(14, pic_check_nR)
        End With

    End Sub

    ''' <summary>
    ''' Keeps iRollers_Roller_Index on the selected row's ID. It does nothing while bFillMode is set
    ''' or when there is no current row. If the conversion throws, the index stays 0.
    ''' </summary>
    Private Sub DGV_Rollers_SelectionChanged(sender As Object, e As EventArgs) Handles DGV_Rollers.SelectionChanged

        If bFillMode = True Or DGV_Rollers.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If DGV_Rollers.Rows(DGV_Rollers.CurrentRow.Index).Cells("ID").Value = Nothing Then
            Exit Sub
        End If

        Dim _iID_String As String = ""

        iRollers_Roller_Index = 0

        Try
            _iID_String = DGV_Rollers.Rows(DGV_Rollers.CurrentRow.Index).Cells("ID").Value.ToString()
            iRollers_Roller_Index = Val(_iID_String)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Paints each image column, chosen by index, from its hidden partner: 9 from LS, 10 from TS, 6
    ''' from Warning and 14 from check_nR. Codes map to images and tooltips, with "#1" filled by the
    ''' belt minimum where it applies.
    ''' </summary>
    Private Sub DGV_Rollers_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGV_Rollers.CellFormatting

        Dim _str As String = ""

        If e.RowIndex > -1 AndAlso e.ColumnIndex = 9 Then

            Dim _chk As Object = DGV_Rollers.Rows(e.RowIndex).Cells("LS").Value

            ' _chk is an Object, so the comparison with True goes through VB's late-bound
            ' conversion of the cell value.
            If _chk = True Then
                e.Value = picChecked.Image
            Else
                e.Value = picEmpty.Image
            End If

        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 10 Then
            Dim _chk As Object = DGV_Rollers.Rows(e.RowIndex).Cells("TS").Value

            If _chk = True Then
                e.Value = picChecked.Image
            Else
                e.Value = picEmpty.Image
            End If


        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 6 Then

            Dim _chk As Object = DGV_Rollers.Rows(e.RowIndex).Cells("Warning").Value
            ' Codes 1 and 2 warn, codes 3 and 4 use PicOK2 with their own texts, and 0 or any
            ' other value shows the plain OK image.
            If _chk = 1 Then
                e.Value = picWarning.Image
                _str = Replace(sLX_Rollers(16), "#1", "(D min = " & sCBC_BeltData(12) & " mm)")
                _str = Replace(_str, "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            ElseIf _chk = 2 Then
                e.Value = picWarning.Image
                _str = Replace(sLX_Rollers(17), "#1", "(D2 min = " & sCBC_BeltData(13) & " mm)")
                _str = Replace(_str, "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            ElseIf _chk = 3 Then
                e.Value = PicOK2.Image
                _str = Replace(sLX_Rollers(22), "#1", "(D min = " & sCBC_BeltData(12) & " mm)")
                _str = Replace(_str, "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            ElseIf _chk = 4 Then
                e.Value = PicOK2.Image
                _str = Replace(sLX_Rollers(23), "#1", "(D2 min = " & sCBC_BeltData(13) & " mm)")
                _str = Replace(_str, "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            Else
                e.Value = picOK.Image
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = sLX_Rollers(15)
            End If

        ElseIf e.RowIndex > -1 AndAlso e.ColumnIndex = 14 Then

            Dim _chk As Object = DGV_Rollers.Rows(e.RowIndex).Cells("check_nR").Value
            ' Codes 1 and 13 use PicOK2, code 2 warns, and anything else shows OK; each has its
            ' own sLX_Rollers text.
            If _chk = 1 Then
                e.Value = PicOK2.Image
                _str = Replace(sLX_Rollers(25), "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            ElseIf _chk = 2 Then
                e.Value = picWarning.Image
                _str = Replace(sLX_Rollers(26), "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            ElseIf _chk = 13 Then
                e.Value = PicOK2.Image
                _str = Replace(sLX_Rollers(27), "|", vbCrLf)
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = _str
            Else
                e.Value = picOK.Image
                DGV_Rollers.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = sLX_Rollers(24)
            End If

        End If

    End Sub

    Private Sub DGV_Rollers_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_Rollers.CellDoubleClick

        ' A double-click on the header row (index -1) is ignored. Any other double-click opens the
        ' editor in mode 2, the same as the Edit button.
        If e.RowIndex = -1 Then
            Exit Sub
        End If

        iRollers_Editor_Mode = 2
        frm_cbc_roller_editor.ShowDialog()

        If bRollers_Editor_DataChanged = True Then

            Fill_DGV_Rollers()
            TB_Manager()
            Berechnung()

        End If

    End Sub

    ''' <summary>
    ''' The list holds at most 100 rollers. At 0 only Add is enabled, from 1 to 99 all three buttons
    ''' are, and at 100 Add is disabled. Any other count leaves the buttons as they were.
    ''' </summary>
    Private Sub TB_Manager()

        Select Case iRollers_Roller_Anz

            Case 0
                btn_Rollers_Add.Enabled = True : btn_Rollers_Edit.Enabled = False : btn_Rollers_Remove.Enabled = False

            Case 1 To 99
                btn_Rollers_Add.Enabled = True : btn_Rollers_Edit.Enabled = True : btn_Rollers_Remove.Enabled = True

            Case 100
                btn_Rollers_Add.Enabled = False : btn_Rollers_Edit.Enabled = True : btn_Rollers_Remove.Enabled = True

        End Select

    End Sub

    Private Sub btn_Dec_Plus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Plus.Click

        ' Moving focus off the text box first runs its Leave handler before the grid is redrawn.
        btn_Focus.Focus()

        iRollers_Dec = iRollers_Dec + 1
        DecManager()

    End Sub

    Private Sub btn_Dec_Minus_Click(sender As Object, e As EventArgs) Handles btn_Dec_Minus.Click

        btn_Focus.Focus()

        iRollers_Dec = iRollers_Dec - 1
        DecManager()

    End Sub

    ''' <summary>
    ''' At 0 the minus button is disabled, from 1 to 5 both are enabled, and at 6 or above plus is
    ''' disabled, so the buttons keep the value between 0 and 6; for example, 5 plus one gives 6 and
    ''' turns plus off. The grid and results are then redrawn at the new precision, while the text
    ''' boxes keep their own text.
    ''' </summary>
    Private Sub DecManager()

        Select Case iRollers_Dec

            Case 0
                btn_Dec_Minus.Enabled = False
                btn_Dec_Plus.Enabled = True
            Case 1, 2, 3, 4, 5
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = True
            Case Else
                btn_Dec_Minus.Enabled = True
                btn_Dec_Plus.Enabled = False

        End Select

        lbl_Dec.Text = iRollers_Dec.ToString

        Fill_DGV_Rollers()
        Show_Results()

    End Sub

    ''' <summary>
    ''' Only digits, backspace and one separator are allowed. Comma and period both insert a period,
    ''' a separator typed into an empty box gives "0.", and a 0 typed when the box holds just "0" is
    ''' dropped. Typing ",5" gives "0.5", and "1,2,3" gives "1.23".
    ''' </summary>
    Private Sub TextBox_dST_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_dST.KeyPress

        With TextBox_dST
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Trennzeichen: Koma und Punkt
                    Dim _str As String = .Text
                    If _str.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf _str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If

                Case 48 '0

                    Dim _str As String = .Text
                    If _str.IndexOf("0") = 0 And _str.Length = 1 Then
                        e.Handled = True
                    End If

                Case 49 To 57 '1-9
                'Alles ok
                Case 8 'Backspace
                'Alles ok
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

    ''' <summary>
    ''' On leaving, an empty or zero value becomes "0", a leading period gets a "0" in front, and a
    ''' trailing period is dropped. The text is then parsed as Decimal and written back with a
    ''' period, so ".5" becomes "0.5", "12." becomes "12" and "05" becomes "5".
    ''' </summary>
    Private Sub TextBox_dST_Leave(sender As Object, e As EventArgs) Handles TextBox_dST.Leave

        With TextBox_dST
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" + .Text
                ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim _val As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(_val.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' The angle box uses the same filter as the diameter, so no minus sign can be typed.
    ''' </summary>
    Private Sub TextBox_BetaST_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_BetaST.KeyPress

        With TextBox_BetaST
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Trennzeichen: Koma und Punkt
                    Dim _str As String = .Text
                    If _str.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf _str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If

                Case 48 '0

                    Dim _str As String = .Text
                    If _str.IndexOf("0") = 0 And _str.Length = 1 Then
                        e.Handled = True
                    End If

                Case 49 To 57 '1-9
                'Alles ok
                Case 8 'Backspace
                'Alles ok
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Normalised like the diameter box; a resulting "0" fails check 2 in Berechnung unless AT_ST
    ''' is checked.
    ''' </summary>
    Private Sub TextBox_BetaST_Leave(sender As Object, e As EventArgs) Handles TextBox_BetaST.Leave
        With TextBox_BetaST
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" + .Text
                ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim _val As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(_val.ToString, ",", ".")
        End With
    End Sub

    ''' <summary>
    ''' The mass box uses the same filter; a zero mass fails check 3 in Berechnung unless AT_ST is
    ''' checked.
    ''' </summary>
    Private Sub TextBox_mST_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_mST.KeyPress

        With TextBox_mST
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Trennzeichen: Koma und Punkt
                    Dim _str As String = .Text
                    If _str.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf _str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If

                Case 48 '0

                    Dim _str As String = .Text
                    If _str.IndexOf("0") = 0 And _str.Length = 1 Then
                        e.Handled = True
                    End If

                Case 49 To 57 '1-9
                'Alles ok
                Case 8    'Backspace
                'Alles ok
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Normalised on leaving like the other three boxes, so Berechnung always sees a plain
    ''' period-separated number.
    ''' </summary>
    Private Sub TextBox_mST_Leave(sender As Object, e As EventArgs) Handles TextBox_mST.Leave
        With TextBox_mST
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" + .Text
                ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim _val As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(_val.ToString, ",", ".")
        End With

    End Sub

    ''' <summary>
    ''' Opens the editor in mode 1. The count is raised only after the dialog reports a change, and
    ''' then the grid, buttons and calculation are refreshed.
    ''' </summary>
    Private Sub btn_Rollers_Add_Click(sender As Object, e As EventArgs) Handles btn_Rollers_Add.Click

        btn_Focus.Focus()

        iRollers_Editor_Mode = 1
        frm_cbc_roller_editor.ShowDialog()

        If bRollers_Editor_DataChanged = True Then

            iRollers_Roller_Anz = iRollers_Roller_Anz + 1

            Fill_DGV_Rollers()
            TB_Manager()
            Berechnung()

        End If

    End Sub

    Private Sub btn_Rollers_Edit_Click(sender As Object, e As EventArgs) Handles btn_Rollers_Edit.Click

        btn_Focus.Focus()

        ' Mode 2 opens the editor on existing data; the follow-up refresh is the same as for Add,
        ' without changing the count.
        iRollers_Editor_Mode = 2
        frm_cbc_roller_editor.ShowDialog()

        If bRollers_Editor_DataChanged = True Then

            Fill_DGV_Rollers()
            TB_Manager()
            Berechnung()

        End If

    End Sub

    ''' <summary>
    ''' Asks first using the sLX_MSG(152) template, with "#1" replaced by the selected row's
    ''' manufacturer, designation, diameter and type (fields 3, 4, 5 and 11 at
    ''' iRollers_Roller_Index).
    ''' </summary>
    Private Sub btn_Rollers_Remove_Click(sender As Object, e As EventArgs) Handles btn_Rollers_Remove.Click

        btn_Focus.Focus()

        Dim _str As String = sLX_MSG(152, 2)
        Dim _str2 As String = "#1"

        Dim _Answer As MsgBoxResult = MsgBox(_str.Replace(_str2, "« " & sRollers_RollerField(iRollers_Roller_Index, 3) & " - " & sRollers_RollerField(iRollers_Roller_Index, 4) & " - dR = " & sRollers_RollerField(iRollers_Roller_Index, 5) & " mm - " & Trim(sLX_Roller_Types(Val(sRollers_RollerField(iRollers_Roller_Index, 11)))) & " »"), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, sLX_MSG(152, 1))

        If _Answer = MsgBoxResult.Ok Then

            Dim y1 As Integer

            ' Each row from the selected index onward takes the next row's fields 1 to 14, and
            ' field 0 is renumbered to its position. With 3 rows and row 2 removed, row 2 gets row
            ' 3 and row 3 gets row 4, then the count drops to 2.
            For y1 = iRollers_Roller_Index To iRollers_Roller_Anz
                sRollers_RollerField(y1, 0) = y1.ToString
                For x1 = 1 To 14
                    sRollers_RollerField(y1, x1) = sRollers_RollerField(y1 + 1, x1)
                Next
            Next

            iRollers_Roller_Anz = iRollers_Roller_Anz - 1

            Fill_DGV_Rollers()
            TB_Manager()
            Berechnung()

        End If

    End Sub

    Private Sub btn_Calc_Click(sender As Object, e As EventArgs) Handles btn_Calc.Click
        ' Moving focus first lets the current text box's Leave handler normalise its text before
        ' the calculation reads it.
        btn_Focus.Focus()
        Berechnung()
    End Sub

    Private Sub RadioButton_C1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_C1.CheckedChanged
        ' Skipped during load; afterwards the warning is re-checked against the minimum for the
        ' newly selected contact side.
        If bRollers_Start = True Then
            Exit Sub
        End If

        ST_Check()

    End Sub

    Private Sub RadioButton_C2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_C2.CheckedChanged
        If bRollers_Start = True Then
            Exit Sub
        End If

        ST_Check()

    End Sub

    ''' <summary>
    ''' The z box uses the same filter. Berechnung reads z and Accept copies it back, but neither
    ''' checks it for zero.
    ''' </summary>
    Private Sub TextBox_z_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_z.KeyPress

        With TextBox_z
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Trennzeichen: Koma und Punkt
                    Dim _str As String = .Text
                    If _str.IndexOf(".") > -1 Then
                        e.Handled = True
                    ElseIf _str.Length = 0 Then
                        .AppendText("0.")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If

                Case 48 '0

                    Dim _str As String = .Text
                    If _str.IndexOf("0") = 0 And _str.Length = 1 Then
                        e.Handled = True
                    End If

                Case 49 To 57 '1-9
                'Alles ok
                Case 8 'Backspace
                'Alles ok
                Case Else
                    e.Handled = True
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Normalised like the other boxes; a zero z stays "0" and is accepted as it is.
    ''' </summary>
    Private Sub TextBox_z_Leave(sender As Object, e As EventArgs) Handles TextBox_z.Leave

        With TextBox_z
            If Len(.Text) = 0 Or Val(.Text) = 0 Then
                .Text = "0"
            Else
                If Mid(.Text, 1, 1) = "." Then
                    .Text = "0" + .Text
                ElseIf Len(.Text) > 1 AndAlso Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            Dim _val As Decimal = Val(Replace(.Text, ",", "."))
            .Text = Replace(_val.ToString, ",", ".")
        End With

    End Sub
End Class
