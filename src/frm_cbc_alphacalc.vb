''' <summary>
''' Solves a slope triangle from two heights, a slope length, a horizontal distance and an angle in
''' degrees, all held in shared dAlphaCalc_* variables that outlive the form. One of six modes in
''' iAlphaCalc_Mode picks which three values are typed in. TB_Manager shows those input panels and
''' the matching result panels, while Berechnung parses every text box, derives the missing values
''' and hands off to Show_Results and Alpha_GFX_Manager. Load fills the boxes from the shared values
''' and calculates once, and the KeyPress and Leave handlers keep each box a dot-decimal number that
''' Val can read. iAlphaCalc_Dec sets how results are rounded, and bAlphaCalc_Apply reports whether
''' the form was closed through Accept.
''' </summary>
Public Class frm_cbc_alphacalc

#Region "FORM HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'FORM HANDLING EVENTS---------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------

    Private Sub frm_cbc_alphacalc_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '-----------------------------------------------------------------------------------------------------
        'frm_cbc_alphacalc_Load()
        '   Initialisierungen
        '-----------------------------------------------------------------------------------------------------

        'AutoScale gemäss Einstellung in iASM_Other(): 
        If iASM_Other(1) = 1 Then
            ' Only when the flag in slot 1 is 1 does slot 0 replace the designer's AutoScaleMode;
            ' any other flag value keeps the designer setting.
            Me.AutoScaleMode = iASM_Other(0)
        End If

        'Panel_Buttonbar laden:
        Panel_Buttonbar.Top = Panel_Results.Top + Panel_Results.Height + 1
        ' The client area ends 2 px right of Panel_GFX and 43 px below the top of the button bar,
        ' which sits 1 px under Panel_Results, so the form size follows the designer layout of
        ' these panels.
        Me.ClientSize = New Size((Panel_GFX.Left + Panel_GFX.Width) + 2, (Panel_Buttonbar.Top + 43))

        'Tab
        Call TB_Init()

        'Buttons skalieren + platzieren:
        Button_Accept.Left = Me.ClientSize.Width - 246 - (3)
        ' bAlphaCalc_Apply is read here as input: Accept is shown only if the flag is True on
        ' load. It is then set to False, so closing the window counts as Cancel; the two command
        ' buttons later write it as output.
        Button_Accept.Visible = bAlphaCalc_Apply
        bAlphaCalc_Apply = False
        ' Accept sits 246 px and Cancel 124 px left of the right client edge, each with a further
        ' 3 px margin, so both stay right-aligned to the width set above.
        Button_Cancel.Left = Me.ClientSize.Width - 124 - (3)

        'GFX:
        Panel_GFX_2.Left = Panel_GFX.Left
        ' Panel_GFX_2 takes the exact place of Panel_GFX, so Alpha_GFX_Manager only has to swap
        ' their visibility to show the drawing for a negative or a non-negative angle.
        Panel_GFX_2.Top = Panel_GFX.Top

        'Initialisierungen:
        Call TB_Manager()
        ' DecManager ends in Show_Results, so at this point the result labels show the shared
        ' values as they came in; the text boxes are filled and recalculated only by
        ' ShowData_AlphaCalc at the end of Load.
        Call DecManager()

        'Sprache setzen:
        Call Language_Set()

        'Zahlenwerte anzeigen:
        Call ShowData_AlphaCalc()

    End Sub
    ''' <summary>
    ''' Enter is the only key with an effect here: it recalculates from the text boxes. The F1
    ''' branch is empty.
    ''' </summary>
    Private Sub frm_cbc_alphacalc_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '-----------------------------------------------------------------------------------------------------
        'frm_cbc_alphacalc_KeyDown()
        '   Key Down Events
        '-----------------------------------------------------------------------------------------------------
        'F1: HELP
        If e.KeyCode = Keys.F1 Then
            '--------------------------------------------------------------------------------------------------------------------------------
        End If
        'Return: Berechnung
        If e.KeyCode = Keys.Enter Then
            ' Berechnung reads the raw text, so Enter works even before a box's Leave clean-up has
            ' run; a box still holding "12." is read by Val as 12.
            Call Berechnung()
        End If
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Fills every caption from the shared language tables: sLX_General supplies the window title,
    ''' the command buttons and the decimal tooltips, and sLX_AlphaCalc supplies the rest.
    ''' </summary>
    Private Sub Language_Set()
        '-----------------------------------------------------------------------------------------------------
        'Language_Set()
        '   Setzen der Sprache      
        '-----------------------------------------------------------------------------------------------------
        Me.Text = sLX_General(1)
        '--------------------------------------------------------------------------------------------------------------------------------
        'Labels:
        Label_Head.Text = sLX_AlphaCalc(1)
        Label_TB_Sub1.Text = sLX_AlphaCalc(2)
        Button_H1_H2_LT.Text = sLX_AlphaCalc(3)
        Button_H1_H2_A.Text = sLX_AlphaCalc(4)
        Button_H1_Alpha_LT.Text = sLX_AlphaCalc(5)
        Button_H1_Alpha_A.Text = sLX_AlphaCalc(6)
        Button_H2_Alpha_LT.Text = sLX_AlphaCalc(7)
        Button_H2_Alpha_A.Text = sLX_AlphaCalc(8)
        Label_Input.Text = sLX_AlphaCalc(9)
        Label_H1.Text = sLX_AlphaCalc(10)
        Label_H2.Text = sLX_AlphaCalc(11)
        Label_LT.Text = sLX_AlphaCalc(12)
        Label_A.Text = sLX_AlphaCalc(13)
        ' Entry 18 serves both the Alpha input label and the Alpha result label; entry 14, between
        ' them, heads the results.
        Label_Alpha.Text = sLX_AlphaCalc(18)
        Label_Results.Text = sLX_AlphaCalc(14)
        Label_Delta_H.Text = sLX_AlphaCalc(15)
        Label_R_A.Text = sLX_AlphaCalc(16)
        Label_R_LT.Text = sLX_AlphaCalc(17)
        Label_R_Alpha.Text = sLX_AlphaCalc(18)
        ' The result labels for H1 and H2 reuse entries 10 and 11 of the input labels.
        Label_R_H1.Text = sLX_AlphaCalc(10)
        Label_R_H2.Text = sLX_AlphaCalc(11)
        'Buttons:
        Button_Cancel.Text = sLX_General(11)
        Button_Accept.Text = sLX_General(12)
        Button_Calc.Text = sLX_General(32)
        '--------------------------------------------------------------------------------------------------------------------------------
        'Tool Tips:
        ToolTip1.SetToolTip(Button_Dec_Plus, sLX_General(33))
        ToolTip1.SetToolTip(Button_Dec_Minus, sLX_General(34))
        ToolTip1.SetToolTip(Label_Dec, sLX_General(35))
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub

#End Region

#Region "TAB HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'TAB HANDLING EVENTS----------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------
    Private Sub TB_Init()
        '-----------------------------------------------------------------------------------------------------
        'TB_Init()
        '   Initialisierungen der Controls der Tabs         
        '-----------------------------------------------------------------------------------------------------
        '--------------------------------------------------------------------------------------------------------------------------------
        'Panel_TB:
        Panel_TB.BackColor = Color.DimGray
        ' Panel_TB stretches from its own left edge to the right edge of Panel_GFX, the same edge
        ' that Load bases the client width on.
        Panel_TB.Width = (Panel_GFX.Left + Panel_GFX.Width) - Panel_TB.Left
        '--------------------------------------------------------------------------------------------------------------------------------
        'Panel_TB_Sub1:
        Panel_TB_Sub1.Left = 0
        ' The sub-panel ends 6 px past Button_H2_Alpha_A, which is taken to be the rightmost of
        ' the six mode buttons.
        Panel_TB_Sub1.Width = Button_H2_Alpha_A.Right + 6
        Label_TB_Sub1.Left = Button_H1_H2_LT.Left - 2
        ' The heading label runs from 2 px left of the first mode button to 2 px past the last
        ' one, so it spans the whole button row.
        Label_TB_Sub1.Width = (Button_H2_Alpha_A.Right) - (Label_TB_Sub1.Left) + 2
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Lays out the form for iAlphaCalc_Mode. A mode of 0 is first turned into 1, the chosen mode
    ''' button is highlighted, the mode's three input panels are stacked in rows Y1 to Y3, and the
    ''' result panels for the values it derives are shown. A value outside 0 to 6 matches no Case,
    ''' so panels keep their last visibility and no button is highlighted. The TabStopSorter is
    ''' created only after every panel has been shown, hidden and moved.
    ''' </summary>
    Private Sub TB_Manager()
        '-----------------------------------------------------------------------------------------------------
        'TB_Manager()
        '   Steuerung TabSubPanels       
        '-----------------------------------------------------------------------------------------------------
        Dim fOrder As TabStopSorter
        ' Rows are 23 px apart: Y1 = 30, Y2 = 53, Y3 = 76. Inputs fill all three rows, and the two
        ' toggled result panels use Y2 and Y3.
        Dim Y1 As Integer = 30
        Dim Y2 As Integer = Y1 + 23
        Dim Y3 As Integer = Y2 + 23
        '--------------------------------------------------------------------------------------------------------------------------------
        If iAlphaCalc_Mode = 0 Then iAlphaCalc_Mode = 1
        '--------------------------------------------------------------------------------------------------------------------------------
        Button_H1_H2_LT.BackColor = Color.FromArgb(158, 158, 158)
        ' All six mode buttons are reset to grey first, so the Gainsboro colour set in the Select
        ' below marks only the active mode.
        Button_H1_H2_A.BackColor = Color.FromArgb(158, 158, 158)
        Button_H1_Alpha_LT.BackColor = Color.FromArgb(158, 158, 158)
        Button_H1_Alpha_A.BackColor = Color.FromArgb(158, 158, 158)
        Button_H2_Alpha_LT.BackColor = Color.FromArgb(158, 158, 158)
        Button_H2_Alpha_A.BackColor = Color.FromArgb(158, 158, 158)
        ' Panels A, Alpha, R_LT, R_H1 and R_H2 take Panel_LT's left edge, so they line up in the
        ' same column when a mode moves them into its rows.
        Panel_A.Left = Panel_LT.Left
        Panel_Alpha.Left = Panel_LT.Left
        Panel_R_LT.Left = Panel_LT.Left
        Panel_R_H1.Left = Panel_LT.Left
        Panel_R_H2.Left = Panel_LT.Left
        ' The case numbers must match those in Berechnung: each mode shows as inputs exactly the
        ' values its formula reads, and as results the values it writes.
        Select Case iAlphaCalc_Mode
            ' Mode 1: H1, H2 and LT are inputs; A is shown in result row Y2 and Alpha in Y3.
            Case 1
                Button_H1_H2_LT.BackColor = Color.Gainsboro
                Panel_H1.Visible = True
                Panel_H2.Visible = True
                Panel_LT.Visible = True
                Panel_A.Visible = False
                Panel_Alpha.Visible = False
                Panel_H1.Top = Y1
                Panel_H2.Top = Y2
                Panel_LT.Top = Y3
                Panel_R_A.Visible = True
                Panel_R_Alpha.Visible = True
                Panel_R_LT.Visible = False
                Panel_R_H1.Visible = False
                Panel_R_H2.Visible = False
                Panel_R_A.Top = Y2
                Panel_R_Alpha.Top = Y3
            ' Mode 2: H1, H2 and A are inputs; LT and Alpha are results.
            Case 2
                Button_H1_H2_A.BackColor = Color.Gainsboro
                Panel_H1.Visible = True
                Panel_H2.Visible = True
                Panel_LT.Visible = False
                Panel_A.Visible = True
                Panel_Alpha.Visible = False
                Panel_H1.Top = Y1
                Panel_H2.Top = Y2
                Panel_A.Top = Y3
                Panel_R_A.Visible = False
                Panel_R_Alpha.Visible = True
                Panel_R_LT.Visible = True
                Panel_R_H1.Visible = False
                Panel_R_H2.Visible = False
                Panel_R_LT.Top = Y2
                Panel_R_Alpha.Top = Y3
            ' Mode 3: H1, Alpha and LT are inputs; H2 and A are results.
            Case 3
                Button_H1_Alpha_LT.BackColor = Color.Gainsboro
                Panel_H1.Visible = True
                Panel_H2.Visible = False
                Panel_LT.Visible = True
                Panel_A.Visible = False
                Panel_Alpha.Visible = True
                Panel_H1.Top = Y1
                Panel_Alpha.Top = Y2
                Panel_LT.Top = Y3
                Panel_R_A.Visible = True
                Panel_R_Alpha.Visible = False
                Panel_R_LT.Visible = False
                Panel_R_H1.Visible = False
                Panel_R_H2.Visible = True
                Panel_R_H2.Top = Y2
                Panel_R_A.Top = Y3
            ' Mode 4: H1, Alpha and A are inputs; H2 and LT are results.
            Case 4
                Button_H1_Alpha_A.BackColor = Color.Gainsboro
                Panel_H1.Visible = True
                Panel_H2.Visible = False
                Panel_LT.Visible = False
                Panel_A.Visible = True
                Panel_Alpha.Visible = True
                Panel_H1.Top = Y1
                Panel_Alpha.Top = Y2
                Panel_A.Top = Y3
                Panel_R_A.Visible = False
                Panel_R_Alpha.Visible = False
                Panel_R_LT.Visible = True
                Panel_R_H1.Visible = False
                Panel_R_H2.Visible = True
                Panel_R_H2.Top = Y2
                Panel_R_LT.Top = Y3
            ' Mode 5: H2 moves up to row Y1, above Alpha and LT; H1 and A are results.
            Case 5
                Button_H2_Alpha_LT.BackColor = Color.Gainsboro
                Panel_H1.Visible = False
                Panel_H2.Visible = True
                Panel_LT.Visible = True
                Panel_A.Visible = False
                Panel_Alpha.Visible = True
                Panel_H2.Top = Y1
                Panel_Alpha.Top = Y2
                Panel_LT.Top = Y3
                Panel_R_A.Visible = True
                Panel_R_Alpha.Visible = False
                Panel_R_LT.Visible = False
                Panel_R_H1.Visible = True
                Panel_R_H2.Visible = False
                Panel_R_H1.Top = Y2
                Panel_R_A.Top = Y3
            ' Mode 6: H2, Alpha and A are inputs; H1 and LT are results.
            Case 6
                Button_H2_Alpha_A.BackColor = Color.Gainsboro
                Panel_H1.Visible = False
                Panel_H2.Visible = True
                Panel_LT.Visible = False
                Panel_A.Visible = True
                Panel_Alpha.Visible = True
                Panel_H2.Top = Y1
                Panel_Alpha.Top = Y2
                Panel_A.Top = Y3
                Panel_R_A.Visible = False
                Panel_R_Alpha.Visible = False
                Panel_R_LT.Visible = True
                Panel_R_H1.Visible = True
                Panel_R_H2.Visible = False
                Panel_R_H1.Top = Y2
                Panel_R_LT.Top = Y3
        End Select
        '--------------------------------------------------------------------------------------------------------------------------------
        'TAB INDEX SORTIEREN/SETZEN
        fOrder = New TabStopSorter(Me, Nothing)
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Each of the six mode buttons sets its mode number and redoes the layout. None of them
    ''' recalculates, so the result labels keep the previous mode's figures until Berechnung runs
    ''' again.
    ''' </summary>
    Private Sub Button_H1_H2_LT_Click(sender As System.Object, e As System.EventArgs) Handles Button_H1_H2_LT.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H1_H2_LT_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 1
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_H1_H2_A_Click(sender As System.Object, e As System.EventArgs) Handles Button_H1_H2_A.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H1_H2_A_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 2
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_H1_Alpha_LT_Click(sender As Object, e As System.EventArgs) Handles Button_H1_Alpha_LT.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H1_Alpha_LT_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 3
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_H1_Alpha_A_Click(sender As Object, e As System.EventArgs) Handles Button_H1_Alpha_A.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H1_Alpha_A_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 4
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_H2_Alpha_LT_Click(sender As Object, e As System.EventArgs) Handles Button_H2_Alpha_LT.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H2_Alpha_LT_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 5
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_H2_Alpha_A_Click(sender As Object, e As System.EventArgs) Handles Button_H2_Alpha_A.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_H2_Alpha_A_Click()
        '   TabPanel Selection      
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        iAlphaCalc_Mode = 6
        Call TB_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub

#End Region

#Region "NUMERICAL DATA HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'NUMERICAL DATA HANDLING EVENTS-----------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------
    Private Sub ShowData_AlphaCalc()
        '-----------------------------------------------------------------------------------------------------
        'ShowData_AlphaCalc()
        '   Anzeigen der Variablenwerte	
        '-----------------------------------------------------------------------------------------------------
        TextBox_H1.Text = Replace(dAlphaCalc_H1.ToString, ",", ".")
        ' Each shared value is written with the current culture's ToString, and a decimal comma is
        ' turned into a point (12,5 becomes 12.5), the same form the KeyPress handlers allow.
        TextBox_H2.Text = Replace(dAlphaCalc_H2.ToString, ",", ".")
        TextBox_LT.Text = Replace(dAlphaCalc_LT.ToString, ",", ".")
        TextBox_A.Text = Replace(dAlphaCalc_A.ToString, ",", ".")
        TextBox_Alpha.Text = Replace(dAlphaCalc_Alpha.ToString, ",", ".")
        ' Recalculating at once makes the result labels match the boxes as just filled, and writes
        ' the values this mode derives back into the shared variables.
        Call Berechnung()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Reads all five boxes into the shared values, then overwrites the values the current mode
    ''' derives. Every box hidden in a mode holds a value that its formula overwrites, so only the
    ''' three visible boxes affect the result. Angles are in degrees and are converted with π/180
    ''' for Math.Sin, Cos and Tan.
    ''' </summary>
    Private Sub Berechnung()
        '-----------------------------------------------------------------------------------------------------
        'Berechnung
        '   Anzeigen der Variablenwerte	
        '-----------------------------------------------------------------------------------------------------
        'Set:
        dAlphaCalc_H1 = Val((Replace(TextBox_H1.Text, ",", ".")))
        ' Val stops at the first character it cannot read and gives 0 for empty text, so an empty
        ' box counts as 0. Commas are turned into points first because Val reads only a point as
        ' the decimal sign.
        dAlphaCalc_H2 = Val((Replace(TextBox_H2.Text, ",", ".")))
        dAlphaCalc_LT = Val((Replace(TextBox_LT.Text, ",", ".")))
        dAlphaCalc_A = Val((Replace(TextBox_A.Text, ",", ".")))
        dAlphaCalc_Alpha = Val((Replace(TextBox_Alpha.Text, ",", ".")))
        'Calc:
        Select Case iAlphaCalc_Mode
            ' Example: H1 = 10, H2 = 13, LT = 5 gives ΔH = 3, A = √(25 − 9) = 4 and Alpha =
            ' asin(0.6) ≈ 36.87°. A downhill slope (H2 below H1) gives a negative angle.
            Case Is = 1
                dAlphaCalc_Delta_H = dAlphaCalc_H2 - dAlphaCalc_H1
                ' Math.Abs keeps the root real when |ΔH| is larger than LT.
                dAlphaCalc_A = Math.Sqrt(Math.Abs((dAlphaCalc_LT * dAlphaCalc_LT) - (dAlphaCalc_Delta_H * dAlphaCalc_Delta_H)))
                ' With an LT of 0 or below the ratio cannot be formed, so the angle is set to 0
                ' instead of dividing.
                If dAlphaCalc_LT > 0 Then
                    dAlphaCalc_Alpha = Math.Asin(dAlphaCalc_Delta_H / dAlphaCalc_LT) * (180 / Math.PI)
                Else
                    dAlphaCalc_Alpha = 0
                End If
            ' Example: H1 = 10, H2 = 13, A = 4 gives LT = √(16 + 9) = 5 and the same angle of
            ' about 36.87°.
            Case Is = 2
                dAlphaCalc_Delta_H = dAlphaCalc_H2 - dAlphaCalc_H1
                dAlphaCalc_LT = Math.Sqrt((dAlphaCalc_A * dAlphaCalc_A) + (dAlphaCalc_Delta_H * dAlphaCalc_Delta_H))
                ' LT is 0 only when A and ΔH are both 0, and that zero-length case gets angle 0.
                If dAlphaCalc_LT > 0 Then
                    dAlphaCalc_Alpha = Math.Asin(dAlphaCalc_Delta_H / dAlphaCalc_LT) * (180 / Math.PI)
                Else
                    dAlphaCalc_Alpha = 0
                End If
            ' Example: LT = 5, Alpha = 30° gives ΔH = 2.5, A ≈ 4.330 and H2 = H1 + 2.5. A negative
            ' angle makes ΔH negative, so H2 ends below H1.
            Case Is = 3
                dAlphaCalc_Delta_H = dAlphaCalc_LT * Math.Sin((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_A = dAlphaCalc_LT * Math.Cos((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_H2 = dAlphaCalc_H1 + dAlphaCalc_Delta_H
            Case Is = 4
                ' Example: A = 4, Alpha = 45° gives ΔH ≈ 4 and LT = √32 ≈ 5.657. Tan grows without
                ' bound as Alpha nears ±90°, and ΔH and LT grow with it.
                dAlphaCalc_Delta_H = dAlphaCalc_A * Math.Tan((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_LT = Math.Sqrt((dAlphaCalc_A * dAlphaCalc_A) + (dAlphaCalc_Delta_H * dAlphaCalc_Delta_H))
                dAlphaCalc_H2 = dAlphaCalc_H1 + dAlphaCalc_Delta_H
            ' Same formulas as mode 3, but H2 is given and H1 is derived: H2 = 13, LT = 5, Alpha =
            ' 30° gives H1 = 13 − 2.5 = 10.5.
            Case Is = 5
                dAlphaCalc_Delta_H = dAlphaCalc_LT * Math.Sin((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_A = dAlphaCalc_LT * Math.Cos((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_H1 = dAlphaCalc_H2 - dAlphaCalc_Delta_H
            ' Mirrors mode 4, deriving H1 from H2 instead of H2 from H1.
            Case Is = 6
                dAlphaCalc_Delta_H = dAlphaCalc_A * Math.Tan((dAlphaCalc_Alpha * Math.PI) / 180)
                dAlphaCalc_LT = Math.Sqrt((dAlphaCalc_A * dAlphaCalc_A) + (dAlphaCalc_Delta_H * dAlphaCalc_Delta_H))
                dAlphaCalc_H1 = dAlphaCalc_H2 - dAlphaCalc_Delta_H
        End Select
        '--------------------------------------------------------------------------------------------------------------------------------
        'Ergebnisse
        Show_Results()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Writes all six result labels whether or not their panels are visible, then updates the
    ''' drawing. It reads only the shared values, which lets DecManager call it to re-round without
    ''' recalculating.
    ''' </summary>
    Private Sub Show_Results()
        '-----------------------------------------------------------------------------------------------------
        'Show_Results
        '   Anzeigen der Ergebnisse	
        '-----------------------------------------------------------------------------------------------------
        'Ergebnisse Tab 2:
        Label_Result_Delta_H.Text = (Math.Round(Math.Abs(dAlphaCalc_Delta_H), iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        ' Math.Round with iAlphaCalc_Dec digits rounds a midpoint to even by default, and the
        ' invariant "G" format always prints a point: 4.33012 at 2 decimals shows "4.33", and 2.0
        ' shows "2". ΔH above is shown as its absolute value, so a slope's direction appears only
        ' in the sign of the angle.
        Label_Result_A.Text = (Math.Round(dAlphaCalc_A, iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_LT.Text = (Math.Round(dAlphaCalc_LT, iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_Alpha.Text = (Math.Round(dAlphaCalc_Alpha, iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_H1.Text = (Math.Round(dAlphaCalc_H1, iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        Label_Result_H2.Text = (Math.Round(dAlphaCalc_H2, iAlphaCalc_Dec)).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        'GFX Manager:
        Call Alpha_GFX_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Chooses one of the two stacked drawings from the sign of dAlphaCalc_Alpha: below 0 shows
    ''' Panel_GFX_2, and 0 or above shows Panel_GFX.
    ''' </summary>
    Private Sub Alpha_GFX_Manager()
        '-----------------------------------------------------------------------------------------------------
        'Alpha_GFX_Manager
        '   GFX Manager
        '-----------------------------------------------------------------------------------------------------
        Select Case dAlphaCalc_Alpha
            Case Is < 0
                'Negative Alpha-Werte
                Panel_GFX.Visible = False
                Panel_GFX_2.Visible = True
                '---------------------------------------------------------------------
            Case Else
                'Positive Alpha-Werte bzw. O
                Panel_GFX.Visible = True
                Panel_GFX_2.Visible = False
                '---------------------------------------------------------------------
        End Select
    End Sub
    Private Sub Button_Calc_Click(sender As System.Object, e As System.EventArgs) Handles Button_Calc.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_Calc_Click()
        '   Berechnung	
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        ' Runs the same calculation as Enter and Accept, from the text now in the boxes.
        Call Berechnung()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Filters typed characters: digits, one decimal point and backspace pass through, and anything
    ''' else is dropped by setting Handled. The same filter is repeated for H2, LT and A, while
    ''' Alpha also allows a leading minus.
    ''' </summary>
    Private Sub TextBox_H1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_H1.KeyPress
        '-----------------------------------------------------------------------------------------------------
        'H1 KeyPress
        '   Nur Punkt und Zahlen zulassen	
        '-----------------------------------------------------------------------------------------------------
        Dim MyTextbox As TextBox = TextBox_H1
        Dim strData As String

        With MyTextbox
            ' Character codes: 44 is the comma, 46 the point, 48 the digit 0, 49 to 57 the digits
            ' 1 to 9, and 8 backspace.
            Select Case Asc(e.KeyChar)
                ' Comma and dot both become ".", so Val in Berechnung can read it. The point goes
                ' in at the caret: caret after "1" in "123" gives "1.23".
                Case 44, 46 'Komma und Punkt
                    strData = .Text
                    ' A second point is refused even if the first one lies inside a selection the
                    ' keystroke would replace.
                    If strData.IndexOf(".") > -1 Then 'Only one
                        e.Handled = True
                        Exit Sub
                    ElseIf strData.Length = 0 Then 'Add preceding zero
                        ' A point typed into an empty box gives "0.", so the text never starts
                        ' with a bare point.
                        .AppendText("0" & ".")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 'Zero
                    strData = .Text
                    ' A zero is refused only when the box holds exactly "0", which blocks "00".
                    ' Other leading zeros, such as "05", can still be typed and are cleaned up on
                    ' Leave.
                    If strData.IndexOf("0") = 0 And strData.Length() = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                ' The empty Case branches let digits 1 to 9 and backspace through unchanged.
                Case 49 To 57
                Case 8
                ' Everything else, including letters, a minus sign and the Enter character, is
                ' swallowed.
                Case Else
                    e.Handled = True
            End Select
        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Normalises the box when focus leaves it. Empty or zero text becomes "0", a leading point
    ''' gets a 0 in front, a trailing point is dropped, and the text is then rewritten from its
    ''' parsed value.
    ''' </summary>
    Private Sub TextBox_H1_Leave(sender As Object, e As System.EventArgs) Handles TextBox_H1.Leave
        '-----------------------------------------------------------------------------------------------------
        'Nur . an den richtigen Stellen zulassen
        '-----------------------------------------------------------------------------------------------------
        Dim DNum As Decimal
        Dim MyTextbox As TextBox = TextBox_H1

        With MyTextbox
            ' Val of empty text is 0, so either test alone catches an empty box; text such as
            ' "0.000" also lands here and becomes "0".
            If Len(.Text) = 0 Or Val(.Text) = CDbl(0) Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                ' For example ".5" becomes "0.5".
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                ' Only text longer than one character is trimmed, so "12." becomes "12"; a lone
                ' "." has value 0 and was already turned into "0" by the first branch.
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            ' Passing through Val and Decimal drops redundant zeros: "12.50" gives 12.5 and shows
            ' as "12.5", and "05" shows as "5". The comma replacement covers cultures that print a
            ' decimal comma.
            DNum = Val((Replace(.Text, ",", ".")))
            .Text = Replace(DNum.ToString, ",", ".")

        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same character filter as TextBox_H1_KeyPress, applied to H2.
    ''' </summary>
    Private Sub TextBox_H2_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_H2.KeyPress
        '-----------------------------------------------------------------------------------------------------
        'H2 KeyPress
        '   Nur Punkt und Zahlen zulassen	
        '-----------------------------------------------------------------------------------------------------
        Dim MyTextbox As TextBox = TextBox_H2
        Dim strData As String

        With MyTextbox
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Komma und Punkt
                    strData = .Text
                    If strData.IndexOf(".") > -1 Then 'Only one
                        e.Handled = True
                        Exit Sub
                    ElseIf strData.Length = 0 Then 'Add preceding zero
                        .AppendText("0" & ".")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 'Zero
                    strData = .Text
                    If strData.IndexOf("0") = 0 And strData.Length() = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same normalisation as TextBox_H1_Leave, applied to H2.
    ''' </summary>
    Private Sub TextBox_H2_Leave(sender As Object, e As System.EventArgs) Handles TextBox_H2.Leave
        '-----------------------------------------------------------------------------------------------------
        'Nur . an den richtigen Stellen zulassen
        '-----------------------------------------------------------------------------------------------------
        Dim DNum As Decimal
        Dim MyTextbox As TextBox = TextBox_H2

        With MyTextbox
            If Len(.Text) = 0 Or Val(.Text) = CDbl(0) Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            DNum = Val((Replace(.Text, ",", ".")))
            .Text = Replace(DNum.ToString, ",", ".")

        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same character filter as TextBox_H1_KeyPress, applied to LT.
    ''' </summary>
    Private Sub TextBox_LT_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_LT.KeyPress
        '-----------------------------------------------------------------------------------------------------
        'LT KeyPress
        '   Nur Punkt und Zahlen zulassen	
        '-----------------------------------------------------------------------------------------------------
        Dim MyTextbox As TextBox = TextBox_LT
        Dim strData As String

        With MyTextbox
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Komma und Punkt
                    strData = .Text
                    If strData.IndexOf(".") > -1 Then 'Only one
                        e.Handled = True
                        Exit Sub
                    ElseIf strData.Length = 0 Then 'Add preceding zero
                        .AppendText("0" & ".")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 'Zero
                    strData = .Text
                    If strData.IndexOf("0") = 0 And strData.Length() = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same normalisation as TextBox_H1_Leave, applied to LT.
    ''' </summary>
    Private Sub TextBox_LT_Leave(sender As Object, e As System.EventArgs) Handles TextBox_LT.Leave
        '-----------------------------------------------------------------------------------------------------
        'Nur . an den richtigen Stellen zulassen
        '-----------------------------------------------------------------------------------------------------
        Dim DNum As Decimal
        Dim MyTextbox As TextBox = TextBox_LT

        With MyTextbox
            If Len(.Text) = 0 Or Val(.Text) = CDbl(0) Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            DNum = Val((Replace(.Text, ",", ".")))
            .Text = Replace(DNum.ToString, ",", ".")

        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same character filter as TextBox_H1_KeyPress, applied to A.
    ''' </summary>
    Private Sub TextBox_A_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_A.KeyPress
        '-----------------------------------------------------------------------------------------------------
        'A KeyPress
        '   Nur Punkt und Zahlen zulassen	
        '-----------------------------------------------------------------------------------------------------
        Dim MyTextbox As TextBox = TextBox_A
        Dim strData As String

        With MyTextbox
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Komma und Punkt
                    strData = .Text
                    If strData.IndexOf(".") > -1 Then 'Only one
                        e.Handled = True
                        Exit Sub
                    ElseIf strData.Length = 0 Then 'Add preceding zero
                        .AppendText("0" & ".")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 'Zero
                    strData = .Text
                    If strData.IndexOf("0") = 0 And strData.Length() = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same normalisation as TextBox_H1_Leave, applied to A.
    ''' </summary>
    Private Sub TextBox_A_Leave(sender As Object, e As System.EventArgs) Handles TextBox_A.Leave
        '-----------------------------------------------------------------------------------------------------
        'Nur . an den richtigen Stellen zulassen
        '-----------------------------------------------------------------------------------------------------
        Dim DNum As Decimal
        Dim MyTextbox As TextBox = TextBox_A

        With MyTextbox
            If Len(.Text) = 0 Or Val(.Text) = CDbl(0) Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            DNum = Val((Replace(.Text, ",", ".")))
            .Text = Replace(DNum.ToString, ",", ".")

        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Same filter as the other boxes, plus a minus sign that may stand only first, because the
    ''' angle may be negative while the heights and lengths carry no sign.
    ''' </summary>
    Private Sub TextBox_Alpha_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Alpha.KeyPress
        '-----------------------------------------------------------------------------------------------------
        'Alpha KeyPress
        '   Nur Punkt und Zahlen zulassen	
        '-----------------------------------------------------------------------------------------------------
        Dim MyTextbox As TextBox = TextBox_Alpha
        Dim strData As String

        With MyTextbox
            Select Case Asc(e.KeyChar)
                Case 44, 46 'Komma und Punkt
                    strData = .Text
                    If strData.IndexOf(".") > -1 Then 'Only one
                        e.Handled = True
                        Exit Sub
                    ElseIf strData.Length = 0 Then 'Add preceding zero
                        .AppendText("0" & ".")
                        e.Handled = True
                    Else
                        .SelectedText = "."
                        e.Handled = True
                    End If
                Case 48 'Zero
                    strData = .Text
                    If strData.IndexOf("0") = 0 And strData.Length() = 1 Then
                        e.Handled = True
                        Exit Sub
                    End If
                Case 49 To 57
                Case 8
                ' A minus is refused if the text already starts with one or the caret is not at
                ' the start. At the start, it is put in front of the existing text. On an empty
                ' box none of these branches runs, so the key passes through and the minus is
                ' typed normally.
                Case 45 '"-"
                    strData = .Text
                    If strData.Length > 0 Then
                        If strData.Substring(0, 1) = "-" Then
                            e.Handled = True
                            Exit Sub
                        Else
                            If .SelectionStart > 0 Then
                                e.Handled = True
                                Exit Sub
                            Else
                                If .SelectionStart = 0 And strData.Substring(0, 1) <> "-" Then
                                    .Text = "-" & .Text
                                    ' Prefixing a box that holds just "0" would give "-0", so it
                                    ' is cut back to "-" to wait for the digits.
                                    If .Text.Length = 2 And .Text = "-0" Then
                                        .Text = "-"
                                    End If
                                    ' The caret is placed after the new minus, and Handled stops
                                    ' the keystroke from adding a second one.
                                    .SelectionStart = 1
                                    e.Handled = True
                                    Exit Sub
                                Else
                                    If strData.Length > 1 And strData.Substring(0, 1) <> "-" Then
                                        e.Handled = True
                                    End If
                                End If
                            End If
                        End If
                    End If
                Case Else
                    e.Handled = True
            End Select
        End With
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Works like the other Leave handlers, with one more rule for a negative fraction, and it
    ''' refreshes the drawing afterwards.
    ''' </summary>
    Private Sub TextBox_Alpha_Leave(sender As Object, e As System.EventArgs) Handles TextBox_Alpha.Leave
        '-----------------------------------------------------------------------------------------------------
        'Nur . an den richtigen Stellen zulassen
        '-----------------------------------------------------------------------------------------------------
        Dim DNum As Decimal
        Dim MyTextbox As TextBox = TextBox_Alpha

        With MyTextbox
            If Len(.Text) = 0 Or Val(.Text) = CDbl(0) Then
                .Text = "0"
            ElseIf Mid(.Text, 1, 1) = "." Then
                .Text = "0" & .Text
            ElseIf Mid(.Text, 1, 2) = "-." Then
                .Text = Replace(.Text, "-.", "-0.")
            ElseIf Len(.Text) > 1 Then
                If Mid(.Text, Len(.Text), 1) = "." Then
                    .Text = Mid(.Text, 1, Len(.Text) - 1)
                End If
            End If

            ' Val reads the minus sign, so "-12.50" ends as "-12.5".
            DNum = Val((Replace(.Text, ",", ".")))
            .Text = Replace(DNum.ToString, ",", ".")

        End With

        ' Alpha_GFX_Manager reads dAlphaCalc_Alpha, which only Berechnung sets from this box, so
        ' the drawing follows the last calculated angle, not the text just left.
        Call Alpha_GFX_Manager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub

#End Region

#Region "LIST HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'LIST HANDLING EVENTS-------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------

#End Region

#Region "GFX HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'GFX HANDLING EVENTS----------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------

#End Region

#Region "DECIMAL HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'DECIMAL HANDLING EVENTS------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------
    Private Sub Button_Dec_Plus_Click(sender As Object, e As System.EventArgs) Handles Button_Dec_Plus.Click
        '-----------------------------------------------------------------------------------------------------
        'BTN dec +
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        ' DecManager disables the plus button once the count passes 5, so clicks raise it to 6 at
        ' most.
        iAlphaCalc_Dec += 1
        Call DecManager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_Dec_Minus_Click(sender As Object, e As System.EventArgs) Handles Button_Dec_Minus.Click
        '-----------------------------------------------------------------------------------------------------
        'BTN dec -
        '-----------------------------------------------------------------------------------------------------
        Button_Focus.Focus()
        ' DecManager disables the minus button at 0, so clicks do not take the count below 0.
        iAlphaCalc_Dec -= 1
        Call DecManager()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Enables the two step buttons for the current decimal count, shows the count and re-rounds
    ''' the results without recalculating.
    ''' </summary>
    Private Sub DecManager()
        '-----------------------------------------------------------------------------------------------------
        'DecManager
        '-----------------------------------------------------------------------------------------------------
        Select Case iAlphaCalc_Dec
            ' At 0 only plus is offered, from 1 to 5 both are offered, and any other value, which
            ' the buttons reach only as 6, offers only minus. Keeping the count between 0 and 6
            ' also keeps Math.Round in Show_Results within the digit counts it accepts.
            Case 0
                Button_Dec_Minus.Enabled = False
                Button_Dec_Plus.Enabled = True
            Case 1 To 5
                Button_Dec_Minus.Enabled = True
                Button_Dec_Plus.Enabled = True
            Case Else
                Button_Dec_Minus.Enabled = True
                Button_Dec_Plus.Enabled = False
        End Select
        Label_Dec.Text = iAlphaCalc_Dec.ToString
        Show_Results()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub

#End Region

#Region "COMMAND BUTTON HANDLING EVENTS"
    '-----------------------------------------------------------------------------------------------------
    'COMMAND BUTTON HANDLING EVENTS-----------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------
    Private Sub Button_Cancel_Click(sender As Object, e As System.EventArgs) Handles Button_Cancel.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_Cancel_Click()
        '   Abbrechen - schliessen	
        '-----------------------------------------------------------------------------------------------------
        bAlphaCalc_Apply = False
        ' Load sets bAlphaCalc_Apply to False; the two command buttons write it later: Accept
        ' writes True, Cancel False. The globals are left as they are either way.
        Me.Close()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub
    Private Sub Button_Accept_Click(sender As System.Object, e As System.EventArgs) Handles Button_Accept.Click
        '-----------------------------------------------------------------------------------------------------
        'Button_Accept_Click()
        '   Werte übernehmen und schliessen
        '-----------------------------------------------------------------------------------------------------
        bAlphaCalc_Apply = True
        ' Accept recalculates first, so the globals hold the values of the current text boxes.
        Call Berechnung()
        Me.Close()
        '--------------------------------------------------------------------------------------------------------------------------------
    End Sub

#End Region

End Class
