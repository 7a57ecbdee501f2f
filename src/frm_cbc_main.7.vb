' Flattens the conveyor calculation state held in this form's fields into the two-dimensional
' string table sExport, one row per line of an export tree. Rows are appended in a fixed order of
' sections: project description, cargo, design, belt, drive, rollers, results and advice notes.
' Each row holds a label, a value as text, a unit and a level code, where B1 marks a section
' header, B2 a subgroup header and S a single entry. iExportCount is the shared write cursor and
' ends as the index of the last row written. The values exported are whatever the fields hold when
' this runs, and the routine also rewrites the shared sPDescr entries in place.
Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

#Region "ExportField erzeugen"

    ''' <summary>
    ''' Builds the export table row by row. Every append writes columns 0 to 3 and then advances
    ''' iExportCount. Column 0 is the label, column 1 the value text, column 2 the unit and column 3
    ''' the level code. Rows with empty label, value and unit and code S act as blank spacers
    ''' between sections. The first dimension of sExport must have room for every row the enabled
    ''' options can add, because no index is checked here and an overrun raises
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Sub CreateExportField()

        ' Variablen 
        Dim a, b, c, d, e, f, g As Integer

        ' The reset makes each call refill the table from row 0. Rows left from an earlier, longer
        ' run are not cleared here, but they lie past the final value of iExportCount.
        iExportCount = 0

        'Einzelne Exportfelder erzeugen und Bytecode festlegen (B1..B5 = Gruppe, S = Einzelinfo)

        'Wurzel
        sExport(iExportCount, 0) = sLX_PDescr(1)
        ' The root row is a B1 header with empty value and unit. Every header row below follows
        ' this pattern, with only the label and level code differing.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        ' Walks the six project description entries 0 to 5, turning each into one S row. The
        ' normalisation writes back into sPDescr itself, so the cleaned text stays in the shared
        ' array after the export.
        For a = 0 To 5

            'wenn Bez. nicht ausgefüllt dann ersetzen mit "-"
            If sPDescr(a) = "" Then
                ' Replacing an empty entry with "-" also guarantees at least one character for the
                ' Substring(0, 1) test below. That test would throw ArgumentOutOfRangeException on
                ' "".
                sPDescr(a) = "-"
            End If

            'Beschreibung mit "\n" (Protokolldesigner-Fehler) ersetzen durch ""
            If a = 5 Then
                ' Only entry 5 is stripped of line feeds. Text made only of line feeds, such as
                ' vbLf & vbLf, becomes "" here, which is why the "-" check is repeated right after
                ' the Replace.
                sPDescr(a) = Replace(sPDescr(a), vbLf, "")
                If sPDescr(a) = "" Then sPDescr(a) = "-"
            End If

            'keine Kapitelnummern auf Export
            If sPDescr(a).Substring(0, 1) = "0" Then
                ' Only the first character is tested. "01 Intro" becomes "_01 Intro" and "0"
                ' becomes "_0", while text starting with any other character is copied unchanged.
                sExport(iExportCount, 1) = "_" + sPDescr(a)     ' "_" für sortierung in Exportbaum
            Else
                sExport(iExportCount, 1) = sPDescr(a)
            End If

            ' The label index is shifted by two against the loop counter. For example, a = 0 reads
            ' sLX_PDescr(2) and a = 5 reads sLX_PDescr(7); sLX_PDescr(1) is taken by the root row.
            sExport(iExportCount, 0) = sLX_PDescr(a + 2)
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        Next

        'Fördergut
        sExport(iExportCount, 0) = ""
        ' A blank spacer row separates the description block from the cargo section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' The cargo section opens with a B1 header, followed by a B2 subgroup holding the cargo
        ' name and, when shown, the remark.
        sExport(iExportCount, 0) = sLX_Cargo(1)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(9)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(10)
        ' The cargo name is copied as stored, with no placeholder for an empty value, unlike the
        ' description entries above.
        sExport(iExportCount, 1) = sCBC_Cargo_Bez
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' The remark row depends on whether the remark label on the form is visible, not on
        ' whether sCBC_Cargo_Bem has content. Hiding the label therefore drops the row even when a
        ' remark exists.
        If Label_Step1_Bem.Visible = True Then
            sExport(iExportCount, 0) = sLX_Cargo(78)
            sExport(iExportCount, 1) = sCBC_Cargo_Bem
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If


        ' The cargo view mode adds one mode-specific row. Mode 4 adds density in kg/m³ and mode 2
        ' adds a mass in kg. Any other mode adds neither, and the two tests cannot both match.
        If iCBC_CargoViewMode = 4 Then
            sExport(iExportCount, 0) = sLX_Cargo(77)
            sExport(iExportCount, 1) = dCBC_BM_Rho.ToString
            sExport(iExportCount, 2) = "kg/m³"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If
        If iCBC_CargoViewMode = 2 Then
            sExport(iExportCount, 0) = sLX_Cargo(19)
            sExport(iExportCount, 1) = dCBC_GC_me_kg.ToString
            sExport(iExportCount, 2) = "kg"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Cargo(11)
        ' Computed values are rounded to iDec places before formatting. With iDec = 2, 12.3456
        ' becomes "12.35". Values written with a plain ToString keep full precision, and both
        ' forms use the current culture's decimal separator.
        sExport(iExportCount, 1) = Math.Round(dCBC_Cargo_mL, iDec).ToString
        sExport(iExportCount, 2) = "kg/m"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(12)
        sExport(iExportCount, 1) = dCBC_Cargo_LW.ToString
        ' The unit text is looked up by the selected unit index, so the unit column follows
        ' iCBC_Cargo_Unit_LW rather than a fixed string. The index must be valid for
        ' sLX_Cargo_Unit_LW.
        sExport(iExportCount, 2) = sLX_Cargo_Unit_LW(iCBC_Cargo_Unit_LW)
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(70)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' Each of these three flags adds one label-only row when set. If none is set, the B2
        ' subgroup header above stays in the table with no entries under it.
        If bCBC_EC = True Then
            sExport(iExportCount, 0) = sLX_Cargo(13)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If
        If bCBC_FDA = True Then
            sExport(iExportCount, 0) = sLX_Cargo(14)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If
        If bCBC_Halal = True Then
            sExport(iExportCount, 0) = sLX_Cargo(15)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Cargo(16)
        ' The minimum and maximum temperatures are written unrounded, in °C.
        sExport(iExportCount, 1) = dCBC_Temp_min.ToString
        sExport(iExportCount, 2) = "°C"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(17)
        sExport(iExportCount, 1) = dCBC_Temp_max.ToString
        sExport(iExportCount, 2) = "°C"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(74)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Cargo(66)
        ' The speed is rounded here, and the same value appears again in the drive section's speed
        ' block.
        sExport(iExportCount, 1) = Math.Round(dCBC_Cargo_v_ms, iDec).ToString
        sExport(iExportCount, 2) = "m/s"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the cargo section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1


        'Konstruktion
        sExport(iExportCount, 0) = sLX_Design(1)
        ' The design section opens with a B1 header and a B2 subgroup for the design style.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Design(2)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' The style label is chosen by offset. iCBC_Design_Style = 1 reads sLX_Design(3) and 4
        ' reads sLX_Design(6), so the style value must keep the index inside sLX_Design.
        sExport(iExportCount, 0) = sLX_Design(2 + iCBC_Design_Style)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Design(21)
        ' The belt width is written here in mm and repeated in the belt dimensions subgroup
        ' further down.
        sExport(iExportCount, 1) = dCBC_BeltWidth.ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Design(7)
        sExport(iExportCount, 1) = dCBC_Design_LT.ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Design(8)
        sExport(iExportCount, 1) = dCBC_Design_Alpha_max.ToString
        sExport(iExportCount, 2) = "°"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Design(9)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' The drive position label also uses an offset, so position 3 reads sLX_Design(12). Only
        ' position 3 adds the extra distance row that follows.
        sExport(iExportCount, 0) = sLX_Design(9 + iCBC_Design_DrivePos)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If iCBC_Design_DrivePos = 3 Then
            sExport(iExportCount, 0) = sLX_Design(13)
            sExport(iExportCount, 1) = dCBC_Design_Abst_Unterflur.ToString
            sExport(iExportCount, 2) = "mm"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        ' Each of these two flags adds one label-only row when set. Neither adds a value.
        If bCBC_Design_FDTS = True Then
            sExport(iExportCount, 0) = sLX_Design(14)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        If bCBC_Design_Reversing = True Then
            sExport(iExportCount, 0) = sLX_Design(15)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Design(16)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' The belt support label is 16 plus the support value, so 2 reads sLX_Design(18) and 3
        ' reads sLX_Design(19).
        sExport(iExportCount, 0) = sLX_Design(16 + iCBC_Design_BeltSupport)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' Support 2 adds two detail rows: a distance in mm and the unitless f. Support 3 adds five
        ' rows, repeating those two after three of its own. Any other support value adds no detail
        ' rows.
        Select Case iCBC_Design_BeltSupport
            Case 2  ' Trommelstat.
                sExport(iExportCount, 0) = sLX_Design(24)
                sExport(iExportCount, 1) = dCBC_Design_TR_Abstand_OT.ToString
                sExport(iExportCount, 2) = "mm"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                sExport(iExportCount, 0) = sLX_Design(25)
                sExport(iExportCount, 1) = dCBC_Design_f.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                Exit Select

            Case 3  'doppeltes Boot
                ' The mode label is offset from index 45, so iCBC_Design_ST_Mode = 1 reads
                ' sLX_Design(46).
                sExport(iExportCount, 0) = sLX_Design(45 + iCBC_Design_ST_Mode)

                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Design(22)
                sExport(iExportCount, 1) = dCBC_Design_ST.ToString
                sExport(iExportCount, 2) = "mm"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                sExport(iExportCount, 0) = sLX_Design(23)
                ' The share is held as a fraction and shown as a percentage. It is multiplied by
                ' 100 before rounding, so 0.25 is written as "25" and 0.12345 with iDec = 2 as
                ' "12.35".
                sExport(iExportCount, 1) = Math.Round(dCBC_Design_ST_proz * 100, iDec).ToString
                sExport(iExportCount, 2) = "%"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                sExport(iExportCount, 0) = sLX_Design(24)
                sExport(iExportCount, 1) = dCBC_Design_TR_Abstand_OT.ToString
                sExport(iExportCount, 2) = "mm"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                sExport(iExportCount, 0) = sLX_Design(25)
                sExport(iExportCount, 1) = dCBC_Design_f.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

        End Select

        ' The B2 subgroup is written only if at least one of the four flags is set, so no header
        ' appears without entries. Each set flag then adds its own label row, in the fixed order
        ' RMK1, RMK2, SMK1, SMK2.
        If bCBC_Design_RMK1 = True Or bCBC_Design_RMK2 = True _
        Or bCBC_Design_SMK1 = True Or bCBC_Design_SMK2 = True Then

            'Umlenkungen
            sExport(iExportCount, 0) = sLX_Design(26)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "B2"
            iExportCount = iExportCount + 1

            If bCBC_Design_RMK1 = True Then
                sExport(iExportCount, 0) = sLX_Design(27)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If
            If bCBC_Design_RMK2 = True Then
                sExport(iExportCount, 0) = sLX_Design(28)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If
            If bCBC_Design_SMK1 = True Then
                sExport(iExportCount, 0) = sLX_Design(29)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If
            If bCBC_Design_SMK2 = True Then
                sExport(iExportCount, 0) = sLX_Design(30)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If

            sExport(iExportCount, 0) = sLX_Design(31)
            ' A single force row in N follows the flag rows whenever the subgroup is written, no
            ' matter how many flags are set.
            sExport(iExportCount, 1) = dCBC_Design_FS_MK.ToString
            sExport(iExportCount, 2) = "N"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        End If

        ' Both the jam barrier and the deflector blocks are exported only in cargo view mode 2. In
        ' other modes they are skipped even when their flags are true.
        If iCBC_CargoViewMode = 2 Then
            'Stausperre
            If bCBC_Design_JamBarrier = True Then
                sExport(iExportCount, 0) = sLX_Design(32)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "B2"
                iExportCount = iExportCount + 1


                sExport(iExportCount, 0) = sLX_Design(33)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Design(34)
                ' Counts are held as Double values and formatted with ToString, so a whole number
                ' such as 3.0 appears as "3".
                sExport(iExportCount, 1) = dCBC_Design_Anz_Stausperren.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Design(35)
                sExport(iExportCount, 1) = dCBC_Design_Stck_pro_Stausperre.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If

            If bCBC_Design_Deflector = True Then
                sExport(iExportCount, 0) = sLX_Design(36)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "B2"
                iExportCount = iExportCount + 1


                sExport(iExportCount, 0) = sLX_Design(37)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Design(38)
                sExport(iExportCount, 1) = dCBC_Design_Anz_Deflector.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                'Fördergutmasse
                sExport(iExportCount, 0) = sLX_Design(39)
                ' This repeats the mass already exported in the cargo section. Both rows exist
                ' only in view mode 2, so they appear together.
                sExport(iExportCount, 1) = dCBC_GC_me_kg.ToString
                sExport(iExportCount, 2) = "kg"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
                'Stöhrfaktor
                sExport(iExportCount, 0) = sLX_Design(41)
                sExport(iExportCount, 1) = dCBC_Design_MyStau.ToString
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If
        End If

        'Schaber
        If iCBC_Design_Scraper_Anz > 0 Then
            ' The scraper subgroup appears only when at least one scraper exists. It holds a
            ' header, one row per scraper and a closing total.
            sExport(iExportCount, 0) = sLX_Design(44)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "B2"
            iExportCount = iExportCount + 1

            For b = 1 To iCBC_Design_Scraper_Anz
                ' Scraper rows 1 to the count are read, and row 0 of sCBC_Design_ScraperField is
                ' not used. The label joins columns 2, 3 and 4, so "2", "A" and "B" give "2x A -
                ' B". Column 9 is copied unrounded as a force in N.
                sExport(iExportCount, 0) = sCBC_Design_ScraperField(b, 2) + "x " + sCBC_Design_ScraperField(b, 3) + " - " + sCBC_Design_ScraperField(b, 4)
                sExport(iExportCount, 1) = sCBC_Design_ScraperField(b, 9)
                sExport(iExportCount, 2) = "N"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            Next

            sExport(iExportCount, 0) = sLX_Design(45)  'Rückhaltekraft
            ' The retention force total is rounded to iDec places, unlike the per-scraper values
            ' above.
            sExport(iExportCount, 1) = Math.Round(dCBC_Design_FS_Scraper, iDec).ToString
            sExport(iExportCount, 2) = "N"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        End If

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the design section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1


        'Gurt
        sExport(iExportCount, 0) = sLX_Belt(1)
        ' The belt section opens with a B1 header and a B2 subgroup for the belt type.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(2)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(4)
        sExport(iExportCount, 1) = sCBC_BeltData(2)
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' The displayed belt text depends on the UI language. "en" takes sCBC_BeltData(4), and any
        ' other code, including an empty one, takes sCBC_BeltData(3). Both use the same label
        ' sLX_Belt(5).
        Select Case sLanguage
            Case "en"
                sExport(iExportCount, 0) = sLX_Belt(5)
                sExport(iExportCount, 1) = sCBC_BeltData(4)
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

            Case Else
                sExport(iExportCount, 0) = sLX_Belt(5)
                sExport(iExportCount, 1) = sCBC_BeltData(3)
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

        End Select

        sExport(iExportCount, 0) = sLX_Belt(6)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Editor_BeltData(5)
        ' Labels come from the belt editor's label table and values are copied as stored strings,
        ' with no rounding. Label and value indices are paired by hand: 5↔7, 7↔10, 9↔12, 10↔13,
        ' 17↔27 and 18↔28. A change on either side must keep these pairs aligned.
        sExport(iExportCount, 1) = sCBC_BeltData(7)
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Editor_BeltData(7)
        sExport(iExportCount, 1) = sCBC_BeltData(10)
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Editor_BeltData(9)
        sExport(iExportCount, 1) = sCBC_BeltData(12)
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Editor_BeltData(10)
        sExport(iExportCount, 1) = sCBC_BeltData(13)
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Editor_BeltData(17)
        sExport(iExportCount, 1) = sCBC_BeltData(27)
        sExport(iExportCount, 2) = "N/mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Editor_BeltData(18)
        sExport(iExportCount, 1) = sCBC_BeltData(28)
        sExport(iExportCount, 2) = "N/mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(13)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Belt(15)
        ' The dimensions subgroup repeats the belt width from the design section and adds length
        ' and length tolerance.
        sExport(iExportCount, 1) = dCBC_BeltWidth.ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(17)
        sExport(iExportCount, 1) = dCBC_BeltLength.ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(18)
        ' The tolerance is exported in percent. The allowed length tolerance derived from it
        ' appears in mm in the summary subgroup below.
        sExport(iExportCount, 1) = dCBC_Belt_LTol.ToString
        sExport(iExportCount, 2) = "%"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' Exactly one branch runs. With fasteners, two rows are written: a label and the fastener
        ' text from sCBC_BeltData(54). Without fasteners, a single row with label sLX_Belt(72) is
        ' written.
        If bCBC_Belt_Fasteners = True Then
            sExport(iExportCount, 0) = sLX_Belt(31)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Belt(73)
            sExport(iExportCount, 1) = sCBC_BeltData(54)
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        Else
            sExport(iExportCount, 0) = sLX_Belt(72)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Belt(19)
        ' Both friction values are unitless and written unrounded.
        sExport(iExportCount, 1) = dCBC_Belt_myT.ToString
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Belt(20)
        sExport(iExportCount, 1) = dCBC_Belt_myR.ToString
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' A peeled belt adds a label row plus a width row in mm. Without the flag, neither row is
        ' written.
        If bCBC_Belt_Peeled = True Then
            sExport(iExportCount, 0) = sLX_Belt(22)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Belt(24)
            sExport(iExportCount, 1) = dCBC_Belt_bF.ToString
            sExport(iExportCount, 2) = "mm"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        ' The hole flag adds a label row and four value rows: counts nR and nH and sizes dH and iR
        ' in mm. The same flag later gates the cross-section reduction row in the summary.
        If bCBC_Belt_Holes = True Then
            sExport(iExportCount, 0) = sLX_Belt(26)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Belt(27)
            sExport(iExportCount, 1) = dCBC_Belt_Holes_nR.ToString
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
            sExport(iExportCount, 0) = sLX_Belt(28)
            sExport(iExportCount, 1) = dCBC_Belt_Holes_nH.ToString
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
            sExport(iExportCount, 0) = sLX_Belt(29)
            sExport(iExportCount, 1) = dCBC_Belt_Holes_dH.ToString
            sExport(iExportCount, 2) = "mm"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
            sExport(iExportCount, 0) = sLX_Belt(48)
            sExport(iExportCount, 1) = dCBC_Belt_Holes_iR.ToString
            sExport(iExportCount, 2) = "mm"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        ' The transverse profile subgroup appears only when at least one profile exists. Each
        ' row's label is built from columns 2, 3 and 4 as for scrapers, and column 40 gives the
        ' mass in kg.
        If iCBC_Belt_TP_Anz > 0 Then
            sExport(iExportCount, 0) = sLX_Belt(32)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "B2"
            iExportCount = iExportCount + 1

            For c = 1 To iCBC_Belt_TP_Anz
                sExport(iExportCount, 0) = sCBC_Belt_TransProf(c, 2) + "x " + sCBC_Belt_TransProf(c, 3) + " - " + sCBC_Belt_TransProf(c, 4)
                sExport(iExportCount, 1) = sCBC_Belt_TransProf(c, 40)
                sExport(iExportCount, 2) = "kg"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            Next

            sExport(iExportCount, 0) = sLX_Belt(36)
            ' The summed profile mass is rounded to iDec places, while the per-profile masses
            ' above are copied as text.
            sExport(iExportCount, 1) = Math.Round(dCBC_Belt_mTP, iDec).ToString
            sExport(iExportCount, 2) = "kg"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        ' Longitudinal profiles use the same layout as the transverse profiles, reading
        ' sCBC_Belt_LongProf and its total dCBC_Belt_mLP.
        If iCBC_Belt_LP_Anz > 0 Then
            sExport(iExportCount, 0) = sLX_Belt(37)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "B2"
            iExportCount = iExportCount + 1

            For d = 1 To iCBC_Belt_LP_Anz
                sExport(iExportCount, 0) = sCBC_Belt_LongProf(d, 2) + "x " + sCBC_Belt_LongProf(d, 3) + " - " + sCBC_Belt_LongProf(d, 4)
                sExport(iExportCount, 1) = sCBC_Belt_LongProf(d, 40)
                sExport(iExportCount, 2) = "kg"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            Next

            sExport(iExportCount, 0) = sLX_Belt(38)
            sExport(iExportCount, 1) = Math.Round(dCBC_Belt_mLP, iDec).ToString
            sExport(iExportCount, 2) = "kg"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Belt(39)
        ' The summary subgroup lists area in m², two masses, and the allowed length tolerance in
        ' mm, all rounded to iDec places.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(40)
        sExport(iExportCount, 1) = Math.Round(dCBC_Belt_Ao, iDec).ToString
        sExport(iExportCount, 2) = "m²"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(41)
        sExport(iExportCount, 1) = Math.Round(dCBC_Belt_m, iDec).ToString
        sExport(iExportCount, 2) = "kg"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1


        sExport(iExportCount, 0) = sLX_Belt(42)
        sExport(iExportCount, 1) = Math.Round(dCBC_Belt_mG, iDec).ToString
        sExport(iExportCount, 2) = "kg"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Belt(43)
        sExport(iExportCount, 1) = Math.Round(dCBC_Belt_LTol_zul, iDec).ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Belt_Holes = True Then
            sExport(iExportCount, 0) = sLX_Belt(44)
            ' The reduction is stored as a fraction and written as a percentage. For example,
            ' 0.125 is written as "12.5".
            sExport(iExportCount, 1) = Math.Round(dCBC_Belt_Holes_Aq_reduction * 100, iDec).ToString
            sExport(iExportCount, 2) = "%"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the belt section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        'Antrieb und Rollen
        sExport(iExportCount, 0) = sLX_Drive(1)
        ' The drive section opens with a B1 header and a B2 subgroup for the drive pulley
        ' geometry.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(2)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(3)
        sExport(iExportCount, 1) = dCBC_Drive_dAT.ToString
        sExport(iExportCount, 2) = "mm"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1
        sExport(iExportCount, 0) = sLX_Drive(4)
        sExport(iExportCount, 1) = dCBC_Drive_BetaAT.ToString
        sExport(iExportCount, 2) = "°"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' The contact and dry/wet labels are chosen by offset. iCBC_Drive_Contact = 1 reads
        ' sLX_Drive(5), and iCBC_Drive_DryWet = 1 reads sLX_Drive(7).
        sExport(iExportCount, 0) = sLX_Drive(4 + iCBC_Drive_Contact)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(6 + iCBC_Drive_DryWet)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' AT
        sExport(iExportCount, 0) = sLX_Drive(11)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(13)
        ' The friction coefficient and the permitted pressure each sit under their own B2 subgroup
        ' and are written unrounded.
        sExport(iExportCount, 1) = dCBC_Drive_MyAT_CBC.ToString
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(14)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(16)
        sExport(iExportCount, 1) = dCBC_Drive_pzul_CBC.ToString
        sExport(iExportCount, 2) = "N/mm²"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(18)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' Motor
        If bCBC_Drive_FU = True Then
            ' Inverter rows appear only when bCBC_Drive_FU is set. Inside that block, the speed
            ' range flag selects either a min/max pair of motor speeds or the single nominal
            ' speed, never both.
            sExport(iExportCount, 0) = sLX_Drive(24)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            If bCBC_Drive_SpeedRange = True Then
                sExport(iExportCount, 0) = sLX_Drive(28)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Drive(30)
                sExport(iExportCount, 1) = dCBC_Drive_nMot_min.ToString
                sExport(iExportCount, 2) = "minˉ¹"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

                sExport(iExportCount, 0) = sLX_Drive(31)
                sExport(iExportCount, 1) = dCBC_Drive_nMot_max.ToString
                sExport(iExportCount, 2) = "minˉ¹"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

            Else
                sExport(iExportCount, 0) = sLX_Drive(29)
                sExport(iExportCount, 1) = dCBC_Drive_nMot_Nenn.ToString
                sExport(iExportCount, 2) = "minˉ¹"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1

            End If
        End If

        If bCBC_Drive_GearRatio = True Then
            ' A gear ratio adds two label rows, the tooth counts z1 and z2, and the ratio i
            ' rounded to iDec places.
            sExport(iExportCount, 0) = sLX_Drive(33)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Drive(34)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Drive(35)
            sExport(iExportCount, 1) = dCBC_Drive_z1.ToString
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Drive(36)
            sExport(iExportCount, 1) = dCBC_Drive_z2.ToString
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Drive(37)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_i, iDec).ToString
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        End If

        sExport(iExportCount, 0) = sLX_Drive(21)
        ' The required motor speed row is written in every case.
        sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nMot_erf, iDec).ToString
        sExport(iExportCount, 2) = "minˉ¹"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Drive_FU = True Then
            ' Both branches use the same label sLX_Drive(22). With an inverter, the speed is
            ' rounded to iDec places; without one, dCBC_Drive_nMot is written with plain ToString.
            sExport(iExportCount, 0) = sLX_Drive(22)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nMot, iDec).ToString
            sExport(iExportCount, 2) = "minˉ¹"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        Else
            sExport(iExportCount, 0) = sLX_Drive(22)
            sExport(iExportCount, 1) = dCBC_Drive_nMot.ToString
            sExport(iExportCount, 2) = "minˉ¹"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        End If
        sExport(iExportCount, 0) = sLX_Drive(23)
        sExport(iExportCount, 1) = dCBC_Drive_Eta.ToString
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Drive(40)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        'AT
        sExport(iExportCount, 0) = sLX_Drive(20)
        ' The drive pulley speeds follow the order required, minimum, actual, maximum. Minimum and
        ' maximum appear only with an inverter, so without one this block has two rows instead of
        ' four.
        sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nAT_erf, iDec).ToString
        sExport(iExportCount, 2) = "minˉ¹"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Drive_FU = True Then
            sExport(iExportCount, 0) = sLX_Drive(41)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nAT_min, iDec).ToString
            sExport(iExportCount, 2) = "minˉ¹"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Drive(45)
        sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nAT, iDec).ToString
        sExport(iExportCount, 2) = "minˉ¹"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Drive_FU = True Then
            sExport(iExportCount, 0) = sLX_Drive(43)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_nAT_max, iDec).ToString
            sExport(iExportCount, 2) = "minˉ¹"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Drive(19)
        ' The belt speed from the cargo section is repeated here. The minimum, computed and
        ' maximum speeds follow with the same inverter gating.
        sExport(iExportCount, 1) = Math.Round(dCBC_Cargo_v_ms, iDec).ToString
        sExport(iExportCount, 2) = "m/s"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Drive_FU = True Then
            sExport(iExportCount, 0) = sLX_Drive(42)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_v_min, iDec).ToString
            sExport(iExportCount, 2) = "m/s"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        sExport(iExportCount, 0) = sLX_Drive(46)
        sExport(iExportCount, 1) = Math.Round(dCBC_Drive_v, iDec).ToString
        sExport(iExportCount, 2) = "m/s"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        If bCBC_Drive_FU = True Then
            sExport(iExportCount, 0) = sLX_Drive(44)
            sExport(iExportCount, 1) = Math.Round(dCBC_Drive_v_max, iDec).ToString
            sExport(iExportCount, 2) = "m/s"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        End If

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the drive section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        ' Rollen
        sExport(iExportCount, 0) = sLX_Rollers(1)
        ' The roller section opens with a B1 header and a B2 subgroup for the tail pulley.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Rollers(2)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' If bCBC_Rollers_AT_ST is set, only one label row is written. Otherwise, diameter, wrap
        ' angle and mass rows are written, followed by one of two contact labels chosen by
        ' bCBC_Rollers_Contact_ST_LS.
        If bCBC_Rollers_AT_ST = True Then
            sExport(iExportCount, 0) = sLX_Rollers(3)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        Else
            sExport(iExportCount, 0) = sLX_Rollers(4)
            sExport(iExportCount, 1) = dCBC_Rollers_dST.ToString
            sExport(iExportCount, 2) = "mm"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Rollers(5)
            sExport(iExportCount, 1) = dCBC_Rollers_BetaST.ToString
            sExport(iExportCount, 2) = "°"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = sLX_Rollers(6)
            sExport(iExportCount, 1) = dCBC_Rollers_mST.ToString
            sExport(iExportCount, 2) = "kg"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            If bCBC_Rollers_Contact_ST_LS Then
                sExport(iExportCount, 0) = sLX_Rollers(7)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            Else
                sExport(iExportCount, 0) = sLX_Rollers(8)
                sExport(iExportCount, 1) = ""
                sExport(iExportCount, 2) = ""
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            End If
        End If

        If iCBC_Rollers_Roller_Anz > 0 Then
            ' The roller subgroup appears only when at least one roller entry exists. Labels are
            ' built from columns 2, 3 and 4, and column 8 is copied as the mass in kg.
            sExport(iExportCount, 0) = sLX_Rollers(9)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "B2"
            iExportCount = iExportCount + 1

            For e = 1 To iCBC_Rollers_Roller_Anz
                sExport(iExportCount, 0) = sCBC_Rollers_RollerField(e, 2) + "x " + sCBC_Rollers_RollerField(e, 3) + " - " + sCBC_Rollers_RollerField(e, 4)
                sExport(iExportCount, 1) = sCBC_Rollers_RollerField(e, 8)
                sExport(iExportCount, 2) = "kg"
                sExport(iExportCount, 3) = "S"
                iExportCount = iExportCount + 1
            Next

            sExport(iExportCount, 0) = sLX_Rollers(10)
            ' The summed roller mass is rounded to iDec places.
            sExport(iExportCount, 1) = Math.Round(dCBC_Rollers_mR, iDec).ToString
            sExport(iExportCount, 2) = "kg"
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        End If

        sExport(iExportCount, 0) = sLX_Rollers(11)
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B2"
        iExportCount = iExportCount + 1

        ' This label is taken from the main tooltip table with a colon appended. The value is the
        ' integer roller count.
        sExport(iExportCount, 0) = sLX_Main_TT(52) + ":"
        sExport(iExportCount, 1) = iCBC_Rollers_RollerCount.ToString
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        sExport(iExportCount, 0) = sLX_Rollers(12)
        ' The total roller mass is rounded to iDec places.
        sExport(iExportCount, 1) = Math.Round(dCBC_Rollers_mGR, iDec).ToString
        sExport(iExportCount, 2) = "kg"
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the roller section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        'Ergebnisse
        sExport(iExportCount, 0) = sLX_Main_Project(16)
        ' The results header is written unconditionally, so it stays in the table even when
        ' iMain_ResultCount is 0 and the loop adds nothing.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        For f = 1 To iMain_ResultCount
            sExport(iExportCount, 0) = sCBC_Main_ResultField(f, 0)
            ' Result labels and units are copied as they are. In the value, every "." becomes ",",
            ' so "12.5" becomes "12,5" and "1.234.5" becomes "1,234,5".
            sExport(iExportCount, 1) = Replace(sCBC_Main_ResultField(f, 1), ".", ",")
            sExport(iExportCount, 2) = sCBC_Main_ResultField(f, 2)
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1
        Next

        'GAP
        sExport(iExportCount, 0) = ""
        ' A blank spacer row closes the results section.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "S"
        iExportCount = iExportCount + 1

        'Anmerkung
        sExport(iExportCount, 0) = sLX_Main_Project(17)
        ' The advice header is also written unconditionally, even when there are no advice
        ' entries.
        sExport(iExportCount, 1) = ""
        sExport(iExportCount, 2) = ""
        sExport(iExportCount, 3) = "B1"
        iExportCount = iExportCount + 1

        For g = 1 To iMain_Advice_Count
            ' Each advice entry produces two rows: the text itself and a spacer whose label is a
            ' single space rather than "". Two entries therefore add four rows.
            sExport(iExportCount, 0) = sAdvice(g)
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

            sExport(iExportCount, 0) = " "
            sExport(iExportCount, 1) = ""
            sExport(iExportCount, 2) = ""
            sExport(iExportCount, 3) = "S"
            iExportCount = iExportCount + 1

        Next

        ' The decrement turns the count into the index of the last row written. If rows 0 to 149
        ' were filled, the counter goes from 150 to 149. With no advice entries, the last row is
        ' the advice header. Readers must treat iExportCount as an inclusive upper bound.
        iExportCount -= 1

    End Sub

#End Region

End Class
