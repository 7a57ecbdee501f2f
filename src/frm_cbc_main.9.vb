' Formats the conveyor calculation results already held in the shared module mdl_cbc_dim and shows
' them in the DataGridView DGV_Results. Each result becomes one row of the shared array
' sCBC_Main_ResultField, with four entries: a label, a formatted value, a unit text and a "###"
' marker that makes the row bold. Flags in the same module decide which optional blocks are
' included: gear ratio, FDTS, FU, cargo view mode, belt support and cargo type. Because of this, a
' given result does not sit at a fixed row. The grid is then rebuilt from the array, and the
' number of rows written is stored back in iMain_ResultCount.
Option Explicit On
Option Strict On
Imports System.Drawing.Printing
Imports System.Globalization

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is calculated here; stored values are only rounded and turned into text. Whatever
    ''' sets those mdl_cbc_dim fields has to run before this method, or the grid shows the values
    ''' from the previous run.
    ''' </summary>
    Private Sub Fill_DGV_Results()

        ' One style object is created per call and shared by every bold cell added in the row loop
        ' below.
        Dim Style_bold As DataGridViewCellStyle
        ' The index is incremented before each row is written, so the first row lands at index 1
        ' and index 0 is never filled here. After the last block, iR equals the number of rows
        ' written. Column 0 holds the label, column 1 the value, column 2 the unit and column 3
        ' the bold marker.
        Dim iR As Integer = 0 'iR ist rowindex
        ' Most rows round to iDec decimals and format with "G" under the invariant culture, so the
        ' decimal separator is always a dot whatever the user's locale. For example, 12.3456 with
        ' iDec = 2 becomes "12.35", and 4.0 becomes "4" because "G" drops trailing zeros.
        Dim sResult As String = ""

        'Zeile 0
        iR += 1 'Pos P_leistung in kW
        ' With iDec = 0 the power shows as a whole number; for example, 15.4 gives "15".
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_P_AT_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        ' Labels are taken from sLX_Main_Results by fixed index. A result therefore keeps its
        ' label whichever optional blocks come before it; only its row position shifts.
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(1)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "kW"
        ' An empty marker keeps the normal font; only the exact text "###" triggers bold in the
        ' row loop.
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_P_AT_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        iR += 1 'Pos P_leistung in kW
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_P_Mot_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(2)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "kW"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""


        'Zeile 2
        iR += 1
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(3)
        ' Unlike the neighbouring rows, this value is neither rounded to iDec nor formatted with
        ' the invariant culture, so its decimal separator and digit count follow the current
        ' culture.
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = mdl_cbc_dim.dCBC_Main_P_Mot_empf.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "kW"
        ' This marker makes the row bold.
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"

        'Zeile 3
        If mdl_cbc_dim.bCBC_Drive_GearRatio Then
            ' The three gear rows (n_Mot_erf, M_Mot_erf and the overall ratio) are added only when
            ' bCBC_Drive_GearRatio is set. When present, they push every later row down by three.
            iR += 1 'Pos n_Mot_erf !!
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_nMot_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(4)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "minˉ¹"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            'Zeile 4
            iR += 1 'Pos M_Mot_erf !!
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_M_Mot_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(5)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "Nm"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            'Zeile 5
            iR += 1 'Pos Gesamtübersetzung 
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_i, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(6)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
            ' The overall ratio has no unit, so column 2 stays empty.
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = ""
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
        End If

        'Zeile 3
        iR += 1
        ' Unconditional rows resume here. This row's index is 4 without the gear block and 7 with
        ' it.
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_nAT_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(7)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "minˉ¹"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 4
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_MAT_erf, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(8)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "Nm"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 5
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_FU, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(9)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 6
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_F2, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(10)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 7
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_F1, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(11)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 8
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Fmax_zul, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(12)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N" 'Pos Fzul
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 9
        iR += 1
        ' The value is shown with a "%" unit exactly as stored after rounding; no scaling is
        ' applied here.
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Epsilon, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(13) 'Pos Epsilon
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "%"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 10
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_F_Trum, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(14)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult.ToString
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 11
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Drive_dAT_min, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(15) 'Pos D_AT_min
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 12
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Fw_Stillstand, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(16) 'Pos Fw_Stillstand
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 13
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Fw_Betrieb, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(17) 'Pos Fw_Betrieb
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 14
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Spannweg_Minus_min, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(18) 'Pos Spannweg Minus
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 15
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Spannweg_Plus_min, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(19) 'Pos Spannweg Plus
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 16
        iR += 1
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Spannweg_Gesamt_min, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(20)  'Pos Spannweg Gesamt
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        ' These two rows (a force in N and a value in kg) appear only when bCBC_Design_FDTS is
        ' set.
        If mdl_cbc_dim.bCBC_Design_FDTS Then
            'Zeile 17
            iR += 1
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_F_FDTS, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(21) 'Pos Seilkraft FDTS
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "N"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            'Zeile 18
            iR += 1
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_F_FDTS_ST_senkrecht, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(22) 'Pos Spanngewicht Masseinheit Zusatzballast FDTS
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "kg"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
        End If
        'Zeile 19
        iR += 1
        ' This is the last unconditional row before the speed block.
        sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_mCargo_kg, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(23) 'Pos Masse Fördergut
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "kg"
        mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

        'Zeile 20/21 v
        If mdl_cbc_dim.bCBC_Drive_FU = True Then
            ' With bCBC_Drive_FU set, speed takes up to three rows: a 10 Hz minimum, the value at
            ' the set frequency and a 100 Hz maximum. The minimum row depends on dCBC_Main_Qmin
            ' not exceeding dCBC_Main_Q. The Q block below uses the same test, so both minimum
            ' rows appear or vanish together.
            If mdl_cbc_dim.dCBC_Main_Qmin <= mdl_cbc_dim.dCBC_Main_Q Then
                iR += 1 'Pos v_min
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_v_min, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                ' The "#1" placeholder in the label text is replaced with a fixed frequency note.
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(34), "#1", "(@ 10 Hz)")
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "m/s"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            End If
            ' The working-speed row is always added in this branch, even when the minimum row was
            ' skipped.
            iR += 1 'Pos v mit FU
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_v, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            ' The placeholder is filled with dCBC_Drive_Frequency rounded to one decimal and
            ' written with the invariant culture, and any comma is swapped for a dot. For example,
            ' 47.63 gives "(@ 47.6 Hz)" and 50.0 gives "(@ 50 Hz)".
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(33), "#1", "(@ " & Replace(System.Math.Round(mdl_cbc_dim.dCBC_Drive_Frequency, 1).ToString("G", System.Globalization.CultureInfo.InvariantCulture), ",", ".") & " Hz)")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "m/s"
            ' The speed at the working point is bold in both branches.
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"

            ' The maximum row is also added unconditionally within the FU branch; only the minimum
            ' depends on the Qmin test.
            iR += 1 'Pos v_max
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_v_max, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(35), "#1", "(@ 100 Hz)")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "m/s"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
        Else 'NoFu
            ' Without the FU flag, a single speed row is shown.
            iR += 1 'Pos v
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Drive_v, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            ' The placeholder is removed together with the blank that follows it, so the label has
            ' no frequency note and no doubled space. A "#1" not followed by a blank would remain
            ' in the label.
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(33), "#1 ", "")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "m/s"
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"
        End If

        'Zeile 22/23 Q
        If mdl_cbc_dim.bCBC_Drive_FU = True Then
            ' The Q rows follow the same pattern as the speed rows: the same Qmin <= Q test, the
            ' same 10 Hz, set-frequency and 100 Hz labels, and bold only on the set-frequency row.
            If mdl_cbc_dim.dCBC_Main_Qmin <= mdl_cbc_dim.dCBC_Main_Q Then
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Qmin, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(25), "#1", "(@ 10 Hz)")
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                ' The unit text is looked up in sLX_Cargo_Unit_LW by iCBC_Cargo_Unit_LW. An index
                ' outside that array raises an IndexOutOfRangeException here, before the grid is
                ' touched.
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW(mdl_cbc_dim.iCBC_Cargo_Unit_LW)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            End If
            iR += 1 'Pos Q mit FU
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Q, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            ' The frequency text is built the same way as for the speed row, so both show the same
            ' rounded frequency.
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(24), "#1", "(@ " & Replace(System.Math.Round(mdl_cbc_dim.dCBC_Drive_Frequency, 1).ToString("G", System.Globalization.CultureInfo.InvariantCulture), ",", ".") & " Hz)")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW(mdl_cbc_dim.iCBC_Cargo_Unit_LW)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"
            iR += 1 'Pos Q_max mit FU
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Qmax, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(26), "#1", "(@ 100 Hz)")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW(mdl_cbc_dim.iCBC_Cargo_Unit_LW)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
        Else
            ' Without the FU flag, exactly one Q row is written, and it is bold.
            iR += 1 'Pos Q
            sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Q, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
            ' Only "#1" itself is removed here, so any blank next to it stays in the label.
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(24), "#1", "")
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW(mdl_cbc_dim.iCBC_Cargo_Unit_LW)
            mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"
        End If

        ' When iCBC_CargoViewMode is 2, a second set of Q rows is added from the _Stck values.
        ' Their units come from sLX_Cargo_Unit_LW_Stck indexed by iCBC_Cargo_Unit_LW_Stck. The
        ' minimum row uses its own test, dCBC_Main_Qmin_Stck <= dCBC_Main_Q_Stck, which is
        ' separate from the first set's test. Any other mode adds nothing.
        If mdl_cbc_dim.iCBC_CargoViewMode = 2 Then 'sevral results
            'Zeile 22/23 Q
            If mdl_cbc_dim.bCBC_Drive_FU Then
                If mdl_cbc_dim.dCBC_Main_Qmin_Stck <= mdl_cbc_dim.dCBC_Main_Q_Stck Then
                    iR += 1
                    sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Qmin_Stck, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                    mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(25), "#1", "(@ 10 Hz)")
                    mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                    mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW_Stck(mdl_cbc_dim.iCBC_Cargo_Unit_LW_Stck)
                    mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
                End If
                iR += 1 'Pos Q mit FU
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Q_Stck, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(24), "#1", "(@ " & Replace(System.Math.Round(mdl_cbc_dim.dCBC_Drive_Frequency, 1).ToString("G", System.Globalization.CultureInfo.InvariantCulture), ",", ".") & " Hz)")
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW_Stck(mdl_cbc_dim.iCBC_Cargo_Unit_LW_Stck)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"
                iR += 1 'Pos Q_max mit FU
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Qmax_Stck, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(26), "#1", "(@ 100 Hz)")
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW_Stck(mdl_cbc_dim.iCBC_Cargo_Unit_LW_Stck)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            Else
                iR += 1 'Pos Q
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_Q_Stck, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = Replace(mdl_cbc_dim.sLX_Main_Results(24), "#1", "")
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = mdl_cbc_dim.sLX_Cargo_Unit_LW_Stck(mdl_cbc_dim.iCBC_Cargo_Unit_LW_Stck)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = "###"
            End If
        End If


        ' Belt sag rows are added only when dCBC_Design_TR_Abstand_OT is positive and
        ' iCBC_Design_BeltSupport is 2. A zero or negative value, or any other support mode, adds
        ' no sag rows.
        If mdl_cbc_dim.dCBC_Design_TR_Abstand_OT > 0 AndAlso mdl_cbc_dim.iCBC_Design_BeltSupport = 2 Then 'Troughingrolls only
            ' With iCBC_CargoTyp 2, each of the three sag positions gets one row without and one
            ' row with material, six rows in all. Any other cargo type writes only the three rows
            ' without material, using labels 27, 29 and 31.
            If mdl_cbc_dim.iCBC_CargoTyp = 2 Then 'bulk material
                'Zeile 22
                iR += 1
                ' Labels 27 and 28 pair the same position without and with material; 29/30 and
                ' 31/32 follow the same pattern.
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(27) 'Minimum belt sag - 2 idlers near discharge pulley   L 3130 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
                'Zeile 23
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F_mit_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(28) 'Minimum belt sag - 2 idlers near discharge pulley   L 3130 ; with bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

                'Zeile 23a
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F2_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(29) 'Minimum belt sag - middle of trough idlers    L2 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
                'Zeile 23b
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F2_mit_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(30) 'Minimum belt sag - middle of trough idlers    L2 ; with bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

                'Zeile 23c
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F1_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(31) 'Minimum belt sag - 2 idlers after loading point  L1 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
                'Zeile 23d
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F1_mit_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(32) 'Minimum belt sag - 2 idlers after loading point  L1 ; with bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""
            Else
                'Zeile 22
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(27) 'Minimum belt sag - 2 idlers near discharge pulley   L 3130 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

                'Zeile 23a
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F2_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(29) 'Minimum belt sag - middle of trough idlers    L2 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

                'Zeile 23c
                iR += 1
                sResult = System.Math.Round(mdl_cbc_dim.dCBC_Main_yB_F1_ohne_Gut, mdl_cbc_dim.iDec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 0) = mdl_cbc_dim.sLX_Main_Results(31) 'Minimum belt sag - 2 idlers after loading point  L1 ; without bulk material
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 1) = sResult
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 2) = "mm"
                mdl_cbc_dim.sCBC_Main_ResultField(iR, 3) = ""

            End If
        End If

        Style_bold = New DataGridViewCellStyle()
        ' The bold font takes its face and size from Control.DefaultFont, not from any font set on
        ' DGV_Results.
        Style_bold.Font = New Font(Control.DefaultFont, FontStyle.Bold)

        With DGV_Results
            ' Zeroing both counts throws away the previous rows and columns, so each call starts
            ' from an empty grid and the four columns below exist only once.
            .RowCount = 0
            .ColumnCount = 0
            .Refresh()

            ' The height is set before any row is added, so every new row takes the 20-pixel
            ' height from the template.
            .RowTemplate.Height = 20

            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10

            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' The ID column is kept but hidden; it receives the array row index z as text.
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Header texts come from sLX_DGV_Scrapers; the Result and Unit headers both take index
            ' 2.
            .Columns.Add("Designation", mdl_cbc_dim.sLX_DGV_Scrapers(1))
            .Columns("Designation").MinimumWidth = 40
            .Columns("Designation").Width = 409
            .Columns("Designation").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Designation").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Result", mdl_cbc_dim.sLX_DGV_Scrapers(2))
            .Columns("Result").MinimumWidth = 40
            .Columns("Result").Width = 90
            .Columns("Result").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Result").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Unit", mdl_cbc_dim.sLX_DGV_Scrapers(2))
            .Columns("Unit").MinimumWidth = 40
            .Columns("Unit").Width = 70
            .Columns("Unit").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Unit").SortMode = DataGridViewColumnSortMode.NotSortable


            If .ColumnCount > 0 Then
                ' Designation fills the width left over after the Result and Unit columns, minus 3
                ' more pixels. For example, a 600-pixel-wide grid gives 600 - 90 - 70 - 3 = 437.
                ' The hidden ID column is not subtracted.
                .Columns("Designation").Width = .Width - .Columns("Result").Width - .Columns("Unit").Width - 3
            End If

            ' Rows 1 through iR are copied in order. Array entries beyond iR, left from an earlier
            ' call that had more optional rows, are not shown.
            For z = 1 To iR
                ' Only array columns 0 to 2 become visible cells; column 3 is read just for the
                ' bold test below.
                .Rows.Add(z.ToString, mdl_cbc_dim.sCBC_Main_ResultField(z, 0), mdl_cbc_dim.sCBC_Main_ResultField(z, 1), mdl_cbc_dim.sCBC_Main_ResultField(z, 2))

                ' Bold goes to the three visible cells of the row just added, which is always the
                ' last row (RowCount - 1).
                If mdl_cbc_dim.sCBC_Main_ResultField(z, 3) = "###" Then
                    .Item("Designation", .RowCount - 1).Style = Style_bold
                    .Item("Result", .RowCount - 1).Style = Style_bold
                    .Item("Unit", .RowCount - 1).Style = Style_bold
                End If
            Next z 'Rows

            ' Selecting the first row and then clearing it leaves that row unhighlighted after the
            ' rebuild. The guard protects against indexing an empty grid, though at least 20 rows
            ' are always written.
            If .RowCount > 0 Then
                .Rows(0).Selected = True
                .Rows(0).Selected = False
            End If
        End With

        ' The row count is published for other code that reads sCBC_Main_ResultField, since the
        ' array is not cleared and may hold old rows past this index. The count ranges from 20
        ' with no optional block to 38 with every block and minimum row. The array's first
        ' dimension must therefore reach 38.
        mdl_cbc_dim.iMain_ResultCount = iR
    End Sub
End Class
