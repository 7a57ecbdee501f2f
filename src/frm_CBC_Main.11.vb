' Collects advice messages for the current conveyor project and shows them in the DGV_Advice grid.
' Each message is one row of sLX_Advice: column 1 gives the heading, column 2 the link and column
' 3 the text. In the text, # becomes a line break and other marker characters are filled with
' current values. Reminders for unvisited tabs come first, then the checks of each visited tab in
' the order cargo, design, belt, drive, rollers, and a fallback row when nothing was added. The
' texts stay in the shared sAdvice array and their number in iMain_Advice_Count after the grid is
' rebuilt, and bFillMode is True for the whole run.
Imports System
Imports System.Globalization
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices

Partial Public Class frm_cbc_main
    Inherits Form

    '####################################################################################################################################################
    Private Sub Fill_DGV_Advice()

        ' i indexes the profiles in the belt checks and then the collected entries when the grid
        ' rows are added.
        Dim i, k As Integer
        ' Holds rounded values turned into text for the belt strength message and the drive
        ' minimum message.
        Dim sCaption As String = ""                 ' "Unterüberschrift" / Pictureheader
        Dim sHead() As String                       ' "Überschrift" / Pictureheader
        Dim sLink() As String                       ' Absatz-Link
        ' Both image columns are built fresh on each call and inserted only after the rows have
        ' been filled.
        Dim PIC_Head As DataGridViewImageColumn     ' Spaltenkopf-Tabellen
        Dim PIC_Link As DataGridViewImageColumn     ' Spaltenkopf-Tabellen
        ' d_dummy is reused: first for the cargo-to-belt-width ratio, then for rounded values
        ' before they are turned into text.
        Dim d_dummy As Decimal

        ' Set by the profile scan in the belt section, where dAlpha holds each profile's column 5
        ' value and iBelt is that loop's index.
        Dim bBelt_HD, bBelt_LD As Boolean       ' Kennung, ob Heavy/Light-Duty werkstoffe bereits verwendet werden
        Dim dAlpha As Double
        Dim iBelt As Integer

        ' bFillMode stays True while the grid is cleared and refilled below and is set back to
        ' False only at the very end; there is no Try block, so an exception on the way leaves it
        ' True.
        bFillMode = True

        ' The count is shared with the rest of the form and doubles as the index of the newest
        ' entry; it is incremented before each write, so entries start at index 1.
        iMain_Advice_Count = 0

        ' Indices 0 to 99; with index 0 unused, at most 99 entries fit into sHead and sLink.
        ' sAdvice is a form-level array and is not resized here.
        ReDim sHead(99)
        ReDim sLink(99)

        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If Not bCBC_Cargo_Visited Then
            ' Each tab not yet visited adds a reminder from sLX_Advice rows 2 to 6 in a fixed
            ' order. Every later check is guarded by the visited flag of its own tab, so with no
            ' tab visited the list holds exactly these five reminders and the fallback row is not
            ' used. These texts are copied as they are, without the line-break replacement.
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(2, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(2, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(2, 3)
        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If Not bCBC_Design_Visited Then
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(3, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(3, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(3, 3)
        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If Not bCBC_Belt_Visited Then
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(4, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(4, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(4, 3)
        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If Not bCBC_Drive_Visited Then
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(5, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(5, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(5, 3)
        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If Not bCBC_Rollers_Visited Then
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(6, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(6, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(6, 3)
        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------
        ' Cargo-Tab
        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If bCBC_Cargo_Visited Then
            ' Cargo checks depend on the cargo type; types other than 1 and 2 add nothing here.
            Select Case iCBC_CargoTyp

                Case 1  ' Gutdefinition
                    ' Row 7 is added when dCBC_GC_gx is zero or negative while the cargo view mode
                    ' is 2; with any other view mode it is skipped even for a zero value.
                    If dCBC_GC_gx <= Decimal.Zero And iCBC_CargoViewMode = 2 Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(7, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(7, 2)
                        ' In every text taken from sLX_Advice from here on, each # becomes a line
                        ' break first, and only then are other marker characters filled in.
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(7, 3), "#", vbNewLine)
                    End If

                    ' Lane check only for multi-lane cargo with more than one lane. For example,
                    ' ny = 3, dy = 40 and w = 50 gives dy <= w and adds row 8, while dy = 60 adds
                    ' nothing; equal values also add the row.
                    If bCBC_GC_MultiLane And dCBC_GC_ny > 1 Then

                        If dCBC_GC_dy <= dCBC_GC_w Then
                            iMain_Advice_Count += 1
                            sHead(iMain_Advice_Count) = sLX_Advice(8, 1)
                            sLink(iMain_Advice_Count) = sLX_Advice(8, 2)
                            sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(8, 3), "#", vbNewLine)
                        End If

                    End If

                Case 2  ' Stückgut

                    ' Or evaluates both sides, so column 49 is read even when there are no
                    ' transverse profiles. Val gives 0 for an empty or non-numeric column, which
                    ' counts the same as zero. Row 9 then needs the absolute maximum design angle
                    ' to exceed a positive dCBC_BM_Delta_max: -12 against 10 adds it, while a
                    ' limit of 0 turns the check off.
                    If iCBC_Belt_TP_Anz = 0 Or Val(sCBC_BeltData(49)) = 0 Then
                        ' - Förderbedingungen sind sehr ungünstig, da hohe Querneigung und kein Trough
                        If Math.Abs(dCBC_Design_Alpha_max) > dCBC_BM_Delta_max And dCBC_BM_Delta_max > 0 Then
                            iMain_Advice_Count += 1
                            sHead(iMain_Advice_Count) = sLX_Advice(9, 1)
                            sLink(iMain_Advice_Count) = sLX_Advice(9, 2)
                            sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(9, 3), "#", vbNewLine)
                        End If

                    End If

            End Select

        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------
        ' Design-Tab
        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If bCBC_Design_Visited Then

            ' The design check runs only for cargo type 2.
            If iCBC_CargoTyp = 2 Then

                ' The ratio of the largest cargo dimension to the belt width picks one of two
                ' messages. 200 over 500 gives 0.4 and row 40, 100 over 500 gives 0.2 and row 39,
                ' and 40 over 500 gives 0.08 and no message. Both lower bounds are inclusive, so
                ' exactly 0.35 gives row 40.
                d_dummy = (dCBC_Cargo_BM_CargoDim_max / dCBC_BeltWidth)

                If d_dummy >= 0.35D Then
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(40, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(40, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(40, 3), "#", vbNewLine)
                    ' ~ takes the cargo dimension and the section sign ChrW(167) takes the belt
                    ' width. Both are printed in the current culture, and then any comma becomes a
                    ' dot, so 12,5 shows as 12.5 whatever the regional settings.
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "~", Replace(dCBC_Cargo_BM_CargoDim_max.ToString, ",", "."))   ' group 1
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), Replace(dCBC_BeltWidth.ToString, ",", ".")) ' Gurtbreite
                ElseIf d_dummy >= 0.1D Then
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(39, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(39, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(39, 3), "#", vbNewLine)
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "~", Replace(dCBC_Cargo_BM_CargoDim_max.ToString, ",", "."))   ' group 1
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), Replace(dCBC_BeltWidth.ToString, ",", ".")) ' Gurtbreite

                End If

            End If

        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------
        ' Belt-Tab
        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If bCBC_Belt_Visited Then

            ' Row 10 is used when the belt value dCBC_Main_Belt_Kmax is below the required
            ' dCBC_Main_Belt_Kmax_erf.
            If dCBC_Main_Belt_Kmax < dCBC_Main_Belt_Kmax_erf Then
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(10, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(10, 2)
                ' Normwert angegeben - Belastbarkeit zu gering
                d_dummy = Math.Round(dCBC_Main_Belt_Kmax_erf, iDec)
                ' The required value is rounded to iDec decimals and written with the invariant
                ' culture, so it shows a dot: 12.3456 with iDec = 2 prints 12.35. Unlike the other
                ' texts, this one has no marker for the value; the value is appended at the end,
                ' followed by N/mm.
                sCaption = d_dummy.ToString("G", CultureInfo.InvariantCulture)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(10, 3), "#", vbNewLine) & sCaption & " N/mm"
            End If

            ' And evaluates both sides. Belt data columns 37, 38 and 39 are checked against the
            ' options bCBC_EC, bCBC_FDA and bCBC_Halal. A zero, empty or non-numeric column adds
            ' row 11, 12 or 13 respectively.
            If bCBC_EC And (Val(sCBC_BeltData(37)) = 0) Then
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(11, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(11, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(11, 3), "#", vbNewLine)

            End If

            If bCBC_FDA And (Val(sCBC_BeltData(38)) = 0) Then
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(12, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(12, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(12, 3), "#", vbNewLine)

            End If

            If bCBC_Halal And (Val(sCBC_BeltData(39)) = 0) Then
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(13, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(13, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(13, 3), "#", vbNewLine)

            End If

            '############################################################################
            If bCBC_EC And (iCBC_Belt_TP_Anz > 0) Then
                ' Each transverse profile is tested on its own, so two profiles without the column
                ' 26 flag add two entries of row 14, each naming its profile through column 1 in
                ' place of the section sign. CBool accepts True/False or numeric text; any other
                ' text, including an empty string, throws an InvalidCastException.
                For i = 1 To iCBC_Belt_TP_Anz
                    'last 26 TRANSPRO
                    If CBool(sCBC_Belt_TransProf(i, 26)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(14, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(14, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(14, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_TransProf(i, 1))  ' Label ohne *,1      '
                    End If
                Next
            End If

            If bCBC_FDA And (iCBC_Belt_TP_Anz > 0) Then
                ' Same per-profile pattern for bCBC_FDA, with column 27 and row 15.
                For i = 1 To iCBC_Belt_TP_Anz
                    'last 27 TRANSPRO
                    If CBool(sCBC_Belt_TransProf(i, 27)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(15, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(15, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(15, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_TransProf(i, 1))  ' Label ohne *,1      '
                    End If
                Next
            End If

            If bCBC_Halal And (iCBC_Belt_TP_Anz > 0) Then
                ' Same per-profile pattern for bCBC_Halal, with column 28 and row 16.
                For i = 1 To iCBC_Belt_TP_Anz
                    'last 28 TRANSPRO
                    If CBool(sCBC_Belt_TransProf(i, 28)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(16, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(16, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(16, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_TransProf(i, 1))
                    End If
                Next
            End If
            '############################################################################
            If bCBC_EC And (iCBC_Belt_LP_Anz > 0) Then
                ' Longitudinal profiles repeat the three option checks with columns 26, 27 and 28
                ' of sCBC_Belt_LongProf and rows 17, 18 and 19. Each failing profile again adds
                ' its own entry, labelled by column 1.
                For i = 1 To iCBC_Belt_LP_Anz
                    'last 26 LONGPRO
                    If CBool(sCBC_Belt_LongProf(i, 26)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(17, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(17, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(17, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_LongProf(i, 1))           ' Label ohne *,1      '
                    End If
                Next
            End If

            If bCBC_FDA And (iCBC_Belt_LP_Anz > 0) Then
                For i = 1 To iCBC_Belt_LP_Anz
                    'last 27 LONGPRO
                    If CBool(sCBC_Belt_LongProf(i, 27)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(18, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(18, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(18, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_LongProf(i, 1))            ' Label ohne *,1      '
                    End If
                Next
            End If

            If bCBC_Halal And (iCBC_Belt_LP_Anz > 0) Then
                For i = 1 To iCBC_Belt_LP_Anz
                    'last 28 LONGPRO
                    If CBool(sCBC_Belt_LongProf(i, 28)) = False Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(19, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(19, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(19, 3), "#", vbNewLine)
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_LongProf(i, 1))
                    End If
                Next
            End If
            '############################################################################

            If dCBC_Temp_min < Val(Replace(sCBC_BeltData(14), ",", ".")) Then
                ' Umgebungstemperatur unter Grenzwert (Material)
                iMain_Advice_Count += 1
                ' The check above compares dCBC_Temp_min with column 14 after turning a comma into
                ' a dot, because Val reads only a dot as the decimal separator: -20,5 becomes
                ' -20.5, while Val("-20,5") alone would give -20. An empty column reads as 0, so
                ' any minimum below 0 then adds row 20.
                sHead(iMain_Advice_Count) = sLX_Advice(20, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(20, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(20, 3), "#", vbNewLine)        ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von mind. §" 
                ' % takes the raw column text, so the message shows the limit as stored, comma
                ' included.
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_BeltData(14))      ' Label ohne *,1      '
            End If
            ' Same pattern for the upper limit: dCBC_Temp_max above the column 15 value adds row
            ' 21, and with an empty column any maximum above 0 adds it.
            If dCBC_Temp_max > Val(Replace(sCBC_BeltData(15), ",", ".")) Then
                ' Umgebungstemperatur über Grenzwert (Material)
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(21, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(21, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(21, 3), "#", vbNewLine)        ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von max. §"
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_BeltData(15))      ' Label ohne *,1      '
            End If

            If iCBC_Belt_TP_Anz > 0 Then
                ' Each transverse profile has its own limits in columns 24 and 25. A profile can
                ' add row 22, row 23, both or neither; the section sign takes its label from
                ' column 1 and % takes its raw limit.
                For i = 1 To iCBC_Belt_TP_Anz
                    'TRANSPRO
                    If dCBC_Temp_min < Val(Replace(sCBC_Belt_TransProf(i, 24), ",", ".")) Then
                        ' Umgebungstemperatur unter Grenzwert (Material)
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(22, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(22, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(22, 3), "#", vbNewLine)        ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von mind. §"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_TransProf(i, 1))  ' Label ohne *,1      '
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_Belt_TransProf(i, 24))  ' Label ohne *,1      '
                    End If
                    If dCBC_Temp_max > Val(Replace(sCBC_Belt_TransProf(i, 25), ",", ".")) Then
                        ' Umgebungstemperatur über Grenzwert (Material)
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(23, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(23, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(23, 3), "#", vbNewLine)        ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von max. §"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_TransProf(i, 1))  ' Label ohne *,1      '
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_Belt_TransProf(i, 25))  ' Label ohne *,1      '
                    End If
                Next
            End If

            If iCBC_Belt_LP_Anz > 0 Then
                ' Longitudinal profiles use the same columns 24 and 25 and add rows 24 and 25, one
                ' pair of checks per profile.
                For i = 1 To iCBC_Belt_LP_Anz
                    'LongPRO
                    If dCBC_Temp_min < Val(Replace(sCBC_Belt_LongProf(i, 24), ",", ".")) Then
                        ' Umgebungstemperatur unter Grenzwert (Material)
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(24, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(24, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(24, 3), "#", vbNewLine)  ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von mind. §"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_LongProf(i, 1))  ' Label ohne *,1      '
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_Belt_LongProf(i, 24))  ' Label ohne *,1      '
                    End If
                    If dCBC_Temp_max > Val(Replace(sCBC_Belt_LongProf(i, 25), ",", ".")) Then
                        ' Umgebungstemperatur über Grenzwert (Material)
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(25, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(25, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(25, 3), "#", vbNewLine)        ' "Der Einsatz des Bandförderers erfordert Bandwerkstoffe mit einer unteren Einsatztemperatur von max. §"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_Belt_LongProf(i, 1))          ' Label ohne *,1      '
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", sCBC_Belt_LongProf(i, 25))  ' Label ohne *,1      '
                    End If
                Next
            End If

            ' Only styles other than 1 and 2 check column 41; for those, a zero or empty column
            ' adds row 29 without any filled values.
            Select Case iCBC_Design_Style

                Case 1, 2       ' Tragrollen / Kernband

                Case Else       ' Troughing
                    If Val(sCBC_BeltData(41)) = 0 Then
                        ' Ordnen von losem Fördergut
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(29, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(29, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(29, 3), "#", vbNewLine)        ' "Achtung: Für die Option "Ordnen von losem Fördergut" muss der max. Winkel eingehalten werden."
                    End If
            End Select

            ' Belt width above the column 9 value adds a message. A zero or empty column gives row
            ' 41 with no values; any other value gives row 30, with the belt width in % and the
            ' column 9 text in §, the same character as ChrW(167). For example, a width of 650
            ' against 500 gives row 30 showing 650 and 500.
            If dCBC_BeltWidth > Val(Replace(sCBC_BeltData(9), ",", ".")) Then
                ' Tragrollenbreite überschritten
                Select Case Val(sCBC_BeltData(9))
                    Case 0
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(41, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(41, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(41, 3), "#", vbNewLine)
                    Case Else
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(30, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(30, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(30, 3), "#", vbNewLine)        ' "Die max. Belastung für Fördergurtbreite % überschreitet die zulässigen Werte für den/die gewählten Tragrollendurchmesser!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_BeltWidth.ToString, ",", "."))        ' "Die max. Belastung für Fördergurtbreite 500 mm überschreitet die zulässigen Werte für den/die gewählten Tragrollendurchmesser 60 mm!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "§", sCBC_BeltData(9))
                End Select

            End If

            '-------------------------------------------------------------------------------------------------------
            ' Lagenzahl vs. Bandmaterial
            '-------------------------------------------------------------------------------------------------------
            bBelt_HD = False
            ' Both flags are reset on every call, so they reflect only the profiles present now.
            bBelt_LD = False

            If iCBC_Belt_TP_Anz > 0 Then

                ' Column 5 of each transverse profile is read as a number: 1 to 6 sets bBelt_HD, 7
                ' sets bBelt_LD, and 0 or any other value sets neither. With values 3 and 7 across
                ' two profiles, both flags become True and both checks below can fire.
                For iBelt = 1 To iCBC_Belt_TP_Anz
                    ' ID_VRF (nur einen Wert ermitteln)
                    dAlpha = Val(sCBC_Belt_TransProf(iBelt, 5))
                    If dAlpha = 0 Then Continue For ' error-value
                    If dAlpha >= 1 And dAlpha <= 6 Then ' 1-6
                        bBelt_HD = True
                    ElseIf dAlpha = 7 Then      ' 7
                        bBelt_LD = True
                    End If
                Next

                ' Row 37 needs a zero or empty column 46 and at least one profile in 1 to 6; row
                ' 38 needs a zero or empty column 48 and at least one profile with 7. Without
                ' transverse profiles neither check runs.
                If Val(sCBC_BeltData(46)) = 0 And bBelt_HD = True Then
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(37, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(37, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(37, 3), "#", vbNewLine)        ' "Fördergurt für Heavy-Duty Einsatzempfehlung, bitte anderen Fördergurt auswählen!"
                End If
                If Val(sCBC_BeltData(48)) = 0 And bBelt_LD = True Then
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(38, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(38, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(38, 3), "#", vbNewLine)        ' "Fördergurt für Light-Duty Einsatzempfehlung, bitte anderen Fördergurt auswählen!"
                End If


            End If


        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------
        ' Drive-Tab
        '----------------------------------------------------------------------------------------------------------------------------------------------------

        ' ggf. nach oben, da immer vorhanden

        If bCBC_Drive_Visited Then

            ' The wrap angle dCBC_Drive_BetaAT is accepted from 90 to 270 inclusive. Below that
            ' adds row 26 and above adds row 32, so at most one of the two fires. The angle is
            ' printed in the current culture with any comma turned into a dot.
            If dCBC_Drive_BetaAT < 90 Then
                ' Trommelumschlingung kleiner als zulässig
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(26, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(26, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(26, 3), "#", vbNewLine)      ' "Die tatsächliche Trommelumschlingung % ist kleiner als der zulässige Wert von 90°!"
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Drive_BetaAT.ToString, ",", "."))    ' "Die tatsächliche Trommelumschlingung 50.0 ist kleiner als der zulässige Wert von 90°!"
            End If

            If dCBC_Drive_BetaAT > 270 Then
                ' Trommelumschlingung größer als zulässig
                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(32, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(32, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(32, 3), "#", vbNewLine)       ' "Die tatsächliche Trommelumschlingung % ist größer als der zulässige Wert von 270°!"
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Drive_BetaAT.ToString, ",", "."))    ' "Die tatsächliche Trommelumschlingung 50.0 ist kleiner als der zulässige Wert von 270°!"
            End If

            ' When dCBC_Drive_dAT falls below dCBC_Main_Drive_dAT_min, row 31 shows the actual
            ' value in % and the minimum in the section sign.
            If dCBC_Drive_dAT < dCBC_Main_Drive_dAT_min Then
                ' Herleitung: Reibwert abhängig vom Oberflächenmaterial
                ' Gummiüberzug vulkanisiert Standard-Werte nahe 0.35 (m:0.38 -> mu:0.34, nm:0.32 -> mu:0.36, mod:0.35 -> mu:0.35, elast:0.39 -> mu:0.33)

                iMain_Advice_Count += 1
                sHead(iMain_Advice_Count) = sLX_Advice(31, 1)
                sLink(iMain_Advice_Count) = sLX_Advice(31, 2)
                sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(31, 3), "#", vbNewLine)       ' "Die tatsächliche Kontaktlänge % ist kleiner als der normgerechte Reibwert §!"
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Drive_dAT.ToString, ",", "."))     ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert!"

                ' Norm-Dummit
                d_dummy = Math.Round(dCBC_Main_Drive_dAT_min, iDec)
                ' The minimum is rounded to iDec decimals and printed with the invariant culture,
                ' so it shows a dot: 0.7349 with iDec = 2 prints 0.73.
                sCaption = d_dummy.ToString("G", CultureInfo.InvariantCulture)
                sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), Replace(sCaption, ",", "."))      ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert 0.70!"

            End If

            ' Contact type 1 compares dCBC_Drive_dAT with belt data column 12 and adds row 27;
            ' every other type uses column 13 and row 28. § takes the raw column text and % the
            ' actual value. An empty column reads as 0, so the check then fires only for a
            ' negative value.
            Select Case iCBC_Drive_Contact

                Case 1
                    If dCBC_Drive_dAT < Val(Replace(sCBC_BeltData(12), ",", ".")) Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(27, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(27, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(27, 3), "#", vbNewLine)         ' "Die tatsächliche Kontaktlänge % ist kleiner als der normgerechte Reibwert §!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Drive_dAT.ToString, ",", "."))      ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_BeltData(12))
                    End If

                Case Else
                    If dCBC_Drive_dAT < Val(Replace(sCBC_BeltData(13), ",", ".")) Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(28, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(28, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(28, 3), "#", vbNewLine)         ' "Die tatsächliche Kontaktlänge % ist kleiner als der normgerechte Reibwert §!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Drive_dAT.ToString, ",", "."))      ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_BeltData(13))
                    End If

            End Select

        End If

        '----------------------------------------------------------------------------------------------------------------------------------------------------
        ' Rollers-Tab, nur falls ST-AT /1-1
        '----------------------------------------------------------------------------------------------------------------------------------------------------

        If bCBC_Rollers_Visited Then
            ' The rollers checks run only while bCBC_Rollers_AT_ST is False. They use the same 90 to
            ' 270 range and the same columns 12 and 13 as the drive checks.
            If Not bCBC_Rollers_AT_ST Then
                ' Rows 33 and 34 belong to the roller angle; an angle of exactly 90 or 270 adds
                ' nothing.
                If dCBC_Rollers_BetaST < 90 Then
                    ' Trommelumschlingung kleiner als zulässig
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(33, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(33, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(33, 3), "#", vbNewLine)      ' "Die tatsächliche Trommelumschlingung % ist kleiner als der zulässige Wert von 90°!"
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Rollers_BetaST.ToString, ",", "."))    ' "Die tatsächliche Trommelumschlingung 50.0 ist kleiner als der zulässige Wert von 90°!"
                End If

                If dCBC_Rollers_BetaST > 270 Then
                    ' Trommelumschlingung größer als zulässig
                    iMain_Advice_Count += 1
                    sHead(iMain_Advice_Count) = sLX_Advice(34, 1)
                    sLink(iMain_Advice_Count) = sLX_Advice(34, 2)
                    sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(34, 3), "#", vbNewLine)       ' "Die tatsächliche Trommelumschlingung % ist größer als der zulässige Wert von 270°!"
                    sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Rollers_BetaST.ToString, ",", "."))    ' "Die tatsächliche Trommelumschlingung 50.0 ist kleiner als der zulässige Wert von 270°!"
                End If

                ' bCBC_Rollers_Contact_ST_LS selects row 35, otherwise row 36 is used, mirroring
                ' the choice between rows 27 and 28 on the drive side.
                If bCBC_Rollers_Contact_ST_LS Then
                    If dCBC_Rollers_dST < Val(Replace(sCBC_BeltData(12), ",", ".")) Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(35, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(35, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(35, 3), "#", vbNewLine)         ' "Die tatsächliche Kontaktlänge % ist kleiner als der normgerechte Reibwert §!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Rollers_dST.ToString, ",", "."))      ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_BeltData(12))
                    End If
                Else
                    If dCBC_Rollers_dST < Val(Replace(sCBC_BeltData(13), ",", ".")) Then
                        iMain_Advice_Count += 1
                        sHead(iMain_Advice_Count) = sLX_Advice(36, 1)
                        sLink(iMain_Advice_Count) = sLX_Advice(36, 2)
                        sAdvice(iMain_Advice_Count) = Replace(sLX_Advice(36, 3), "#", vbNewLine)         ' "Die tatsächliche Kontaktlänge % ist kleiner als der normgerechte Reibwert §!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "%", Replace(dCBC_Rollers_dST.ToString, ",", "."))      ' "Die tatsächliche Kontaktlänge 0.06 ist kleiner als der normgerechte Reibwert!"
                        sAdvice(iMain_Advice_Count) = Replace(sAdvice(iMain_Advice_Count), "" & ChrW(167), sCBC_BeltData(13))
                    End If
                End If
            End If
        End If

        ' Alternative bei unzulässigen Eingabe.
        If iMain_Advice_Count = 0 Then
            ' Only reached when every tab was visited and no check fired; row 1 then fills the
            ' list, so the grid always gets at least one row.
            iMain_Advice_Count += 1
            sHead(iMain_Advice_Count) = sLX_Advice(1, 1)
            sLink(iMain_Advice_Count) = sLX_Advice(1, 2)
            sAdvice(iMain_Advice_Count) = sLX_Advice(1, 3)
        End If
        '--------------------------------------------------------------------------------------------
        ' DGV_ADVICE
        '--------------------------------------------------------------------------------------------
        With DGV_Advice

            ' Clearing rows and columns rebuilds the grid from scratch on each call, so columns
            ' from an earlier call do not pile up.
            .RowCount = 0
            .ColumnCount = 0
            ' The template height applies to the rows added below, which are all rows of this
            ' call.
            .RowTemplate.Height = 20                ' Zielhöhe ist 20
            .GridColor = Color.Black

            ' With a single row, which is the minimum here, the grid lines are drawn dark grey
            ' instead of black.
            If iMain_Advice_Count < 2 Then
                ' bei leerem Grid: Ausblenden über GridColor, dies gilt unabhängig vom Header-Visible-Status
                .GridColor = Color.FromArgb(50, 50, 50)

            End If

            'ID
            .Columns.Add("ID", "ID")
            ' Four text columns are created in the order ID, Icon, Advice, Link; Rows.Add fills
            ' them by position, so this order decides where each array ends up.
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False                                                  ' standardmäßig versteckt
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            'Icon-Spalte (aus Fast-Code übernommen, noch nicht gefüllt, daher Versteckt)
            .Columns.Add("Icon", "-")
            .Columns("Icon").MinimumWidth = 20
            .Columns("Icon").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Icon").SortMode = DataGridViewColumnSortMode.NotSortable
            ' Icon and Link are hidden, as is ID, so of the text columns only Advice is shown.
            .Columns("Icon").Visible = False

            'Titel
            .Columns.Add("Advice", "-")
            .Columns("Advice").MinimumWidth = 40
            .Columns("Advice").Width = 407
            .Columns("Advice").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Advice").SortMode = DataGridViewColumnSortMode.NotSortable

            'Link-Spalte
            .Columns.Add("Link", "-")
            .Columns("Link").MinimumWidth = 20
            .Columns("Link").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Link").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Link").Visible = False

            ' Spaltenkopf-Pictures, ist nur in der ersten Spalte sichtbar
            PIC_Head = New DataGridViewImageColumn()
            ' The image columns are inserted only after the rows exist, so that the four values of
            ' each Rows.Add still map onto the four text columns.
            With PIC_Head
                .Name = "pic_Icon"
                .HeaderText = "-"
                .MinimumWidth = 20
                .Width = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            ' Spaltenkopf-Pictures, ist nur in der ersten Spalte sichtbar
            PIC_Link = New DataGridViewImageColumn()
            With PIC_Link
                .Name = "pic_Link"
                .HeaderText = "-"
                .MinimumWidth = 20
                .Width = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            If .ColumnCount > 0 Then
                ' Four columns exist at this point, so the Advice column is set to the grid width
                ' minus 43 pixels, replacing the 407 set above.
                .Columns("Advice").Width = .Width - 43
            End If

            ' Fill Rows
            For i = 1 To iMain_Advice_Count

                ' Values go by position: the running number into ID, the heading into the hidden
                ' Icon column, the text into Advice and the link into the hidden Link column.
                .Rows.Add(i.ToString, sHead(i), sAdvice(i), sLink(i))

            Next i

            ' nach dem Füllen: Insert des Pictures an der gewünschten Position, 
            ' aber im Fill-Mode nur sichtbar, wenn die Icons auch geladen werden und der Picturemode aktiv ist!

            .Columns.Insert(2, PIC_Head)
            ' Inserting at 2 gives ID, Icon, pic_Icon, Advice, Link; inserting at 4 then places
            ' pic_Link between Advice and Link. The existing rows receive cells in both new
            ' columns.
            .Columns.Insert(4, PIC_Link)

            If .RowCount > 0 Then
                ' Selecting and then deselecting the first row leaves no row shown as selected
                ' after the rebuild.
                .Rows(0).Selected = True
                .Rows(0).Selected = False
            End If
        End With

        ' The shared row index is set to -1 after the rebuild, so no row index from before the
        ' rebuild is kept.
        iDGV_Row = -1

        bFillMode = False
    End Sub

    '####################################################################################################################################################
End Class
