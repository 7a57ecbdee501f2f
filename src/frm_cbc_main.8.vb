' Calculates a conveyor belt design from form-level fields and writes every result back into
' form-level fields. The calculation runs in this order: belt and profile masses, peripheral force
' by cargo type, tight- and slack-side forces, slip and strand force, shaft loads, take-up travel,
' minimum drum diameter, speeds, torque, power and motor choice, sag, and throughput in the chosen
' units. Each step reads values written by earlier steps, and everything depends on the fields
' being filled before the call. Some inputs are adjusted in place, including C4, the drive ratio
' and the flagged longitudinal profile rows. The results and advice grids are filled last.
Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned. All inputs and outputs are shared fields, so calling it again
    ''' recalculates from the current field values. Results guarded by a failed condition keep their
    ''' value from the previous run.
    ''' </summary>
    Private Sub Berechnung()

        Dim k As Integer
        Dim iRow As Integer

        ' Val reads only a period as the decimal separator, so commas are replaced first. Text
        ' that Val cannot read yields 0, and a K1 of 0 later skips the slip calculation.
        dCBC_Main_Belt_K1 = Val(Replace(sCBC_BeltData(27), ",", "."))
        dCBC_Main_Belt_Kmax = Val(Replace(sCBC_BeltData(28), ",", "."))

        ' The effective width is reduced by the holes fraction, e.g. width 500 with reduction 0.1
        ' gives 450. This width feeds the required and permitted force and the slip.
        If bCBC_Belt_Holes = True Then
            dCBC_Main_BeltWidth_Qeff = dCBC_BeltWidth - dCBC_BeltWidth * dCBC_Belt_Holes_Aq_reduction
        Else
            dCBC_Main_BeltWidth_Qeff = dCBC_BeltWidth
        End If

        ' Length times width divided by 1,000,000, e.g. 4000 and 500 give 2. The result is
        ' multiplied by column 11 of the belt data to get the belt mass.
        dCBC_Belt_Ao = dCBC_BeltLength * dCBC_BeltWidth / 1000000
        dCBC_Belt_m = dCBC_Belt_Ao * Val(Replace(sCBC_BeltData(11), ",", "."))

        ' Gesamtmasse Transportprofile
        Dim dtmp, dtmp_Laenge As Decimal
        dtmp = 0
        dCBC_Belt_mTP = 0

        ' The loop is 1-based and sums column 40, the stored mass of each transport profile.
        For i As Integer = 1 To iCBC_Belt_TP_Anz
            dtmp = Val(Replace(sCBC_Belt_TransProf(i, 40), ",", "."))
            dCBC_Belt_mTP = dCBC_Belt_mTP + dtmp
        Next

        ' Längsprofile

        dCBC_Belt_mLP = 0
        dtmp_Laenge = 0

        For iRow = 1 To iCBC_Belt_LP_Anz
            ' Flagged rows are rebuilt from the current belt length. Column 21 becomes that
            ' length, column 23 is length times column 20 divided by 1000, and column 40 is column
            ' 2 times column 23. For example, 4000, 2 and 0.5 give 8 and 4. Unflagged rows keep
            ' their stored column 40.
            If CBool(sCBC_Belt_LongProf(iRow, 22)) = True Then

                ' Teillängen neu berechnen
                sCBC_Belt_LongProf(iRow, 21) = dCBC_BeltLength.ToString
                ' Gesamtlänge berechnen
                dtmp_Laenge = dCBC_BeltLength * Val(Replace(sCBC_Belt_LongProf(iRow, 20), ",", ".")) / 1000
                sCBC_Belt_LongProf(iRow, 23) = dtmp_Laenge.ToString
                ' Gesamtgewicht berechnen
                sCBC_Belt_LongProf(iRow, 40) = (Val(Replace(sCBC_Belt_LongProf(iRow, 2), ",", ".")) * dtmp_Laenge).ToString
            End If

            ' Every row adds its column 40, so values rewritten just above are counted in this
            ' same pass.
            dtmp = Val(Replace(sCBC_Belt_LongProf(iRow, 40), ",", "."))
            dCBC_Belt_mLP = dCBC_Belt_mLP + dtmp

        Next

        ' The total belt mass is used as half per strand in cargo type 1 and as mass per metre in
        ' the sag and cargo type 2 formulas.
        dCBC_Belt_mG = dCBC_Belt_m + dCBC_Belt_mTP + dCBC_Belt_mLP

        dCBC_Main_mCargo_kg = (dCBC_Design_LT / 1000) * dCBC_Cargo_mL

        ' C1 is the Euler-Eytelwein factor 1/(1−e^(−μβ)) with β converted from degrees. For
        ' example, μ 0.3 and β 180° give C1 ≈ 1.64. When μβ ≤ 0, C1 keeps its previous value.
        If dCBC_Drive_MyAT_CBC * dCBC_Drive_BetaAT > 0 Then
            dCBC_Main_C1 = 1 / (1 - 1 / Math.E ^ (dCBC_Drive_MyAT_CBC * dCBC_Drive_BetaAT * Math.PI / 180))
        End If

        ' C4 is clamped to at least 1 in the shared field itself, so FN = (C4−1)·FH is never
        ' negative.
        If dCBC_Design_C4 < 1 Then
            dCBC_Design_C4 = 1
        End If

        ' Umfangskräfte

        ' The sag formulas below also read the belt mass per metre.
        If dCBC_BeltLength > 0 Then
            ' Dividing by length/1000 gives mass per metre, e.g. 10 and 4000 give 2.5. A zero
            ' length gives 0 instead of dividing by zero.
            dCBC_Main_Belt_kg_pro_m = dCBC_Belt_mG / (dCBC_BeltLength / 1000)
        Else
            dCBC_Main_Belt_kg_pro_m = 0
        End If

        ' Only cargo types 1 and 2 set FU. Any other value keeps FU from the previous run before
        ' the extra forces are added.
        Select Case iCBC_CargoTyp
            Case 1
                ' The top strand load, cargo plus half the belt, is split by ST_proz between
                ' friction coefficients myT and myR. The return strand uses myR on half the belt
                ' plus the roller mass.
                dCBC_Main_FU_OT_ST = dCBC_Belt_myT * 9.81D * (dCBC_Main_mCargo_kg + dCBC_Belt_mG / 2) * dCBC_Design_ST_proz
                dCBC_Main_FU_OT_R = dCBC_Belt_myR * 9.81D * (dCBC_Main_mCargo_kg + dCBC_Belt_mG / 2) * (1 - dCBC_Design_ST_proz)
                dCBC_Main_FU_UT = dCBC_Belt_myR * 9.81D * (dCBC_Belt_mG / 2 + dCBC_Rollers_mGR)
                If bCBC_Design_Reversing Then
                    ' When reversing, the absolute angle keeps the incline term positive in either
                    ' direction. Otherwise a negative angle lowers FU.
                    dCBC_Main_FU_Alpha = 9.81D * dCBC_Main_mCargo_kg * Math.Sin(Math.Abs(dCBC_Design_Alpha_max) * Math.PI / 180)
                Else
                    dCBC_Main_FU_Alpha = 9.81D * dCBC_Main_mCargo_kg * Math.Sin(dCBC_Design_Alpha_max * Math.PI / 180)
                End If
                dCBC_Main_FU = dCBC_Main_FU_OT_ST + dCBC_Main_FU_OT_R + dCBC_Main_FU_UT + dCBC_Main_FU_Alpha

            ' This case builds FU from the main resistance FH, the extra resistance (C4−1)·FH, the
            ' ST share and the incline term. FU_OT_R and FU_UT are not recalculated here. A design
            ' length ≤ 0 forces FU to 0.
            Case 2
                dCBC_Main_FU_OT_ST = dCBC_Belt_myT * 9.81D * (dCBC_Main_mCargo_kg + dCBC_Belt_mG / 2) * dCBC_Design_ST_proz
                If bCBC_Design_Reversing Then
                    dCBC_Main_FU_Alpha = 9.81D * dCBC_Main_mCargo_kg * Math.Sin(Math.Abs(dCBC_Design_Alpha_max) * Math.PI / 180)
                Else
                    dCBC_Main_FU_Alpha = 9.81D * dCBC_Main_mCargo_kg * Math.Sin(dCBC_Design_Alpha_max * Math.PI / 180)
                End If

                If dCBC_Design_LT > 0 Then
                    dCBC_Main_FH = dCBC_Design_LT / 1000 * dCBC_Design_f * 9.81D * (dCBC_Rollers_mGR / (dCBC_Design_LT / 1000) + (dCBC_Main_Belt_kg_pro_m + (1 - dCBC_Design_ST_proz) * (dCBC_Main_Belt_kg_pro_m + dCBC_Cargo_mL)) * Math.Cos(dCBC_Design_Alpha_max * Math.PI / 180))
                    dCBC_Main_FN = (dCBC_Design_C4 - 1) * dCBC_Main_FH
                    dCBC_Main_FU = dCBC_Main_FH + dCBC_Main_FN + dCBC_Main_FU_OT_ST + dCBC_Main_FU_Alpha
                Else
                    dCBC_Main_FU = 0
                End If

        End Select

        ' Reinigungs- und Schaberkräfte

        If bCBC_Design_RMK1 = True Or bCBC_Design_RMK2 = True Or bCBC_Design_SMK1 = True Or bCBC_Design_SMK2 = True Then
            ' FS_MK is added once if any of the four flags is set, not once per flag.
            dCBC_Main_FU = dCBC_Main_FU + dCBC_Design_FS_MK
        End If
        If iCBC_CargoViewMode = 2 Then
            If bCBC_Design_Deflector = True Or bCBC_Design_JamBarrier = True Then
                ' The deflector or jam barrier force counts only in view mode 2.
                dCBC_Main_FU = dCBC_Main_FU + dCBC_Design_FS_JB_Deflector
            End If
        End If
        ' The scraper force is always added, so it must be 0 when no scraper is present.
        dCBC_Main_FU = dCBC_Main_FU + dCBC_Design_FS_Scraper

        ' Spannkräfte

        dCBC_Main_F1 = dCBC_Main_FU * dCBC_Main_C1
        ' F1 = FU·C1 is the tight side and F2 = F1 − FU the slack side. For example, FU 1000 and
        ' C1 1.64 give 1640 and 640.
        dCBC_Main_F2 = dCBC_Main_F1 - dCBC_Main_FU

        ' Gurtkennungsüberprüfung

        If dCBC_Main_BeltWidth_Qeff > 0 Then
            ' This is the required force per unit of effective width. It is left unchanged when
            ' the effective width is 0.
            dCBC_Main_Belt_Kmax_erf = dCBC_Main_F1 / dCBC_Main_BeltWidth_Qeff
        End If

        ' Zulässige Maximalkraft GE
        dCBC_Main_Fmax_zul = dCBC_Main_Belt_Kmax * dCBC_Main_BeltWidth_Qeff

        ' Korrekturwerte K

        Select Case iCBC_Design_DrivePos
            ' K depends on drive position. Positions 1 and 2 use fixed values, while position 3
            ' varies K with the underfloor distance. Any other position keeps the previous K.
            Case 1
                dCBC_Main_K = 0.75
                If bCBC_Design_Reversing Then
                    dCBC_Main_K = 0.25
                End If

            Case 2
                dCBC_Main_K = 0.25

            Case 3
                dCBC_Main_K = 0.75

                ' A distance beyond the design length gives 0.25. Otherwise K runs linearly from
                ' 0.75 at distance 0 to 0.25 at the design length. When reversing in the first
                ' half, the distance is mirrored to LT − distance.
                If dCBC_Design_Abst_Unterflur > dCBC_Design_LT Then
                    dCBC_Main_K = 0.25
                Else
                    dCBC_Main_K = R_Interpolation_Linear(0, dCBC_Design_LT, 0.75, 0.25, dCBC_Design_Abst_Unterflur)

                    If bCBC_Design_Reversing And (dCBC_Design_Abst_Unterflur < dCBC_Design_LT / 2) Then
                        dCBC_Main_K = R_Interpolation_Linear(0, dCBC_Design_LT, 0.75, 0.25, dCBC_Design_LT - dCBC_Design_Abst_Unterflur)
                    End If

                End If

        End Select

        ' Relatives Schlupfmaß

        If dCBC_Main_BeltWidth_Qeff > 0 And dCBC_Main_Belt_K1 > 0 Then
            ' Epsilon = FU·(C1−K)/(K1·Qeff). It keeps its old value when the width or K1 guard
            ' fails.
            dCBC_Main_Epsilon = dCBC_Main_FU * (dCBC_Main_C1 - dCBC_Main_K) / dCBC_Main_Belt_K1 / dCBC_Main_BeltWidth_Qeff
        End If

        ' Scaling back by K1·Qeff gives FU·(C1−K) whenever the guard above passed. This force is
        ' used for both strands in the standstill shaft load and as the tension in the first sag
        ' pair.
        dCBC_Main_F_Trum = dCBC_Main_Epsilon * dCBC_Main_Belt_K1 * dCBC_Main_BeltWidth_Qeff

        ' Scheinkraft bei Stillstand des Bandes (idealer Gurt)

        dCBC_Main_Fw_Stillstand = Math.Sqrt(dCBC_Main_F_Trum * dCBC_Main_F_Trum + dCBC_Main_F_Trum * dCBC_Main_F_Trum - 2 * dCBC_Main_F_Trum * dCBC_Main_F_Trum * Math.Cos(dCBC_Drive_BetaAT * Math.PI / 180))

        ' Scheinkraft bei Betrieb (ohne Trommelfliehkraft) (ideales Band)

        dCBC_Main_Fw_Betrieb = Math.Sqrt(dCBC_Main_F1 * dCBC_Main_F1 + dCBC_Main_F2 * dCBC_Main_F2 - 2 * dCBC_Main_F1 * dCBC_Main_F2 * Math.Cos(dCBC_Drive_BetaAT * Math.PI / 180))

        ' Spannweg Bänder

        dCBC_Main_Spannweg_Minus_min = dCBC_Belt_LTol * dCBC_BeltLength / 100 / 2 * (-1)
        ' Epsilon is applied as a percentage of length, like the tolerance. For example, tolerance
        ' 0.5, length 4000 and epsilon 0.2 give minus −10, plus 14, and a total of 24 plus roller
        ' z.
        dCBC_Main_Spannweg_Plus_min = Math.Abs(dCBC_Main_Spannweg_Minus_min) + (dCBC_Main_Epsilon * dCBC_BeltLength / 100 / 2)
        dCBC_Main_Spannweg_Gesamt_min = Math.Abs(dCBC_Main_Spannweg_Minus_min) + dCBC_Main_Spannweg_Plus_min + dCBC_Rollers_z

        ' Rückkraft des seitlichen Druckrollensystems

        dCBC_Main_F_FDTS = 0
        If bCBC_Design_FDTS Then
            ' F2·√(2(1−cos β)) is the resultant of two equal F2 forces at angle β, e.g. 60° gives
            ' F2. Without the flag, the vertical value keeps its previous content.
            dCBC_Main_F_FDTS = dCBC_Main_F2 * Math.Sqrt(2 * (1 - Math.Cos(dCBC_Rollers_BetaST * Math.PI / 180)))
            dCBC_Main_F_FDTS_ST_senkrecht = dCBC_Main_F_FDTS - dCBC_Rollers_mST * 9.81D
        End If

        ' Mindestdurchmesser der Antriebstrommel

        If dCBC_Drive_pzul_CBC > 0 Then
            If dCBC_BeltWidth > 0 And dCBC_Drive_BetaAT > 0 Then
                ' The force FU is spread over width times the wrapped arc and divided by the
                ' permitted pressure p. If any guard fails, the result is 0.
                dCBC_Main_Drive_dAT_min = dCBC_Main_FU * 360 / dCBC_BeltWidth / dCBC_Drive_BetaAT / Math.PI / dCBC_Drive_pzul_CBC
            Else
                dCBC_Main_Drive_dAT_min = 0
            End If
        Else
            dCBC_Main_Drive_dAT_min = 0
        End If

        If dCBC_Drive_i = 0 Then
            ' A ratio of 0 becomes 1 in the shared field, so the motor speed and torque below stay
            ' defined.
            dCBC_Drive_i = 1
        End If

        ' erforderliche Drehzahl der Antriebstrommel (nAT)

        If dCBC_Drive_dAT > 0 Then
            ' For example, speed 1 and drum diameter 100 give 1/π/100·60000 ≈ 191.
            dCBC_Drive_nAT_erf = dCBC_Cargo_v_ms / Math.PI / dCBC_Drive_dAT * 1000 * 60
        Else
            dCBC_Drive_nAT_erf = 0
        End If

        ' erforderliche Motordrehzahl

        dCBC_Drive_nMot_erf = dCBC_Drive_nAT_erf * dCBC_Drive_i

        ' erforderliches Antriebsmoment

        dCBC_Main_MAT_erf = dCBC_Main_FU * dCBC_Drive_dAT / 2000

        ' The drum torque is FU·d/2000, and the motor torque divides it by the ratio.
        dCBC_Main_M_Mot_erf = dCBC_Main_MAT_erf / dCBC_Drive_i

        ' erforderliche Antriebsleistung

        dCBC_Main_P_AT_erf = dCBC_Main_FU * dCBC_Drive_v / 1000

        ' erforderliche Motorleistung

        If dCBC_Drive_Eta > 0 Then
            ' An efficiency ≤ 0 is treated as 1, so motor power equals drum power.
            dCBC_Main_P_Mot_erf = dCBC_Main_P_AT_erf / dCBC_Drive_Eta
        Else
            dCBC_Main_P_Mot_erf = dCBC_Main_P_AT_erf
        End If

        ' The first catalogue entry at least as large as the required power is taken, so the list
        ' must be ascending to get the smallest fitting motor. If none fits, the power is rounded
        ' up to the next 100, e.g. 1234 becomes 1300.
        dCBC_Main_P_Mot_empf = dCBC_Main_Motors_Field(1)

        For k = 1 To iCBC_Main_Motors_Anz
            If dCBC_Main_P_Mot_erf <= dCBC_Main_Motors_Field(k) Then
                dCBC_Main_P_Mot_empf = dCBC_Main_Motors_Field(k)
                Exit For
            End If
        Next

        If dCBC_Main_P_Mot_empf < dCBC_Main_P_Mot_erf Then
            dCBC_Main_P_Mot_empf = Math.Ceiling(dCBC_Main_P_Mot_erf / 100) * 100
        End If

        ' Gurtdurchhang (yB)

        If dCBC_Main_F_Trum > 0 Then
            ' ohne Gut
            dCBC_Main_yB_F_ohne_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * dCBC_Main_Belt_kg_pro_m / 800 / dCBC_Main_F_Trum
            ' mit Gut
            dCBC_Main_yB_F_mit_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * (dCBC_Main_Belt_kg_pro_m + dCBC_Cargo_mL) / 800 / dCBC_Main_F_Trum
        End If

        ' Sag is pitch²·mass per metre/800/force, computed with and without cargo for F_Trum, F2
        ' and F1. Each pair is left unchanged when its force is ≤ 0.
        If dCBC_Main_F2 > 0 Then
            ' ohne Gut
            dCBC_Main_yB_F2_ohne_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * dCBC_Main_Belt_kg_pro_m / 800 / dCBC_Main_F2
            ' mit Gut
            dCBC_Main_yB_F2_mit_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * (dCBC_Main_Belt_kg_pro_m + dCBC_Cargo_mL) / 800 / dCBC_Main_F2
        End If

        If dCBC_Main_F1 > 0 Then
            ' ohne Gut
            dCBC_Main_yB_F1_ohne_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * dCBC_Main_Belt_kg_pro_m / 800 / dCBC_Main_F1
            ' mit Gut
            dCBC_Main_yB_F1_mit_Gut = dCBC_Design_TR_Abstand_OT * dCBC_Design_TR_Abstand_OT * (dCBC_Main_Belt_kg_pro_m + dCBC_Cargo_mL) / 800 / dCBC_Main_F1
        End If

        ' Förderstrom

        dCBC_Main_Q = dCBC_Cargo_mL * dCBC_Drive_v

        ' Förderstrom Minimum

        dCBC_Main_Qmin = dCBC_Cargo_mL * dCBC_Drive_v_min

        ' Förderstrom Maximum

        dCBC_Main_Qmax = dCBC_Cargo_mL * dCBC_Drive_v_max

        ' Förderstrom Stuck-Goods

        If dCBC_GC_me_kg > 0 Then

            ' Förderstrom

            dCBC_Main_Q_Stck = dCBC_Main_Q / dCBC_GC_me_kg

            ' Förderstrom Minimum

            dCBC_Main_Qmin_Stck = dCBC_Main_Qmin / dCBC_GC_me_kg

            ' Förderstrom Maximum

            dCBC_Main_Qmax_Stck = dCBC_Main_Qmax / dCBC_GC_me_kg
        End If

        ' Förderstrom umrechnen LW

        Select Case iCBC_Cargo_Unit_LW

            ' kg/h

            Case 1
                ' The t/h case changes nothing, so mass per metre times speed is the t/h figure.
                ' Every other case scales Q, Qmin and Qmax by the same factor.
                dCBC_Main_Q = dCBC_Main_Q * 1000
                dCBC_Main_Qmin = dCBC_Main_Qmin * 1000
                dCBC_Main_Qmax = dCBC_Main_Qmax * 1000

                ' kg/min

            Case 2
                dCBC_Main_Q = dCBC_Main_Q * 60000
                dCBC_Main_Qmin = dCBC_Main_Qmin * 60000
                dCBC_Main_Qmax = dCBC_Main_Qmax * 60000

                ' kg/s

            Case 3
                dCBC_Main_Q = dCBC_Main_Q * 3600000
                dCBC_Main_Qmin = dCBC_Main_Qmin * 3600000
                dCBC_Main_Qmax = dCBC_Main_Qmax * 3600000

                ' t/h

            Case 4

                ' t/min

            Case 5
                dCBC_Main_Q = dCBC_Main_Q * 60
                dCBC_Main_Qmin = dCBC_Main_Qmin * 60
                dCBC_Main_Qmax = dCBC_Main_Qmax * 60

                ' t/s

            Case 6
                dCBC_Main_Q = dCBC_Main_Q * 3600
                dCBC_Main_Qmin = dCBC_Main_Qmin * 3600
                dCBC_Main_Qmax = dCBC_Main_Qmax * 3600

                ' kg/m

            Case 7
                dCBC_Main_Q = dCBC_Main_Q / 1000
                dCBC_Main_Qmin = dCBC_Main_Qmin / 1000
                dCBC_Main_Qmax = dCBC_Main_Qmax / 1000

                ' kg/m*min

            Case 8
                dCBC_Main_Q = dCBC_Main_Q / 1000 * 60
                dCBC_Main_Qmin = dCBC_Main_Qmin / 1000 * 60
                dCBC_Main_Qmax = dCBC_Main_Qmax / 1000 * 60

                ' kg/m*s

            Case 9
                dCBC_Main_Q = dCBC_Main_Q / 1000 * 3600
                dCBC_Main_Qmin = dCBC_Main_Qmin / 1000 * 3600
                dCBC_Main_Qmax = dCBC_Main_Qmax / 1000 * 3600
        End Select

        ' Förderstrom umrechnen Stck-LW

        Select Case iCBC_Cargo_Unit_LW_Stck

            ' Stck/h

            Case 1

                ' Stck/min

            Case 2
                ' Piece rates are recalculated only when the piece mass is > 0. Otherwise their
                ' previous values are still scaled here.
                dCBC_Main_Q_Stck = dCBC_Main_Q_Stck * 60
                dCBC_Main_Qmin_Stck = dCBC_Main_Qmin_Stck * 60
                dCBC_Main_Qmax_Stck = dCBC_Main_Qmax_Stck * 60

                ' Stck/s

            Case 3
                dCBC_Main_Q_Stck = dCBC_Main_Q_Stck * 3600
                dCBC_Main_Qmin_Stck = dCBC_Main_Qmin_Stck * 3600
                dCBC_Main_Qmax_Stck = dCBC_Main_Qmax_Stck * 3600
        End Select

        ' The grids are filled last, after every value above has been set.
        Fill_DGV_Results()
        Fill_DGV_Advice()

    End Sub

End Class
