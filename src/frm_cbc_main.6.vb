' Saves the calculation project held in the form's shared variables to a tab-separated CBC file.
' CBC_Save rebuilds the shared table sDB_Field from scratch. It writes a header row and the
' project descriptions, then one key/value row per value in a fixed order by section: cargo, belt,
' drive, rollers, design and decimals. Profiles, rollers and scrapers are written as counted
' blocks. By the end the running index i holds the last written row, and that index is handed to
' DB_Save, which writes the table. Afterwards the title, recent list, lock file and changed flag
' are updated, except that saving to the default file leaves the title without a project name.
Imports System.IO

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

#Region "Subroutinen"

    ''' <summary>
    ''' Takes the full path of the target file. Column 0 of each row holds the key with a trailing
    ''' colon and column 1 holds the value as text. The row order is the file layout, so inserting
    ''' or moving a row shifts every later row, including the rows 1 to 6 and 22 that the
    ''' default-filling loop below addresses by number.
    ''' </summary>
    Private Sub CBC_Save(ByVal sCBC_FName As String)
        '=====================
        ' Subroutine speichert alle relevanten Daten in der CBC-Datei

        If sCBC_FName.Length < 7 Then Exit Sub

        ' The length check above returns before anything is touched: a name like "a.cbc" (5
        ' characters) leaves sDB_Field, the title and the changed flag as they were. i is the row
        ' cursor for the whole method.
        Dim i As Integer = 0
        ' Dropping the old table and then re-dimensioning without Preserve leaves every element
        ' unset, so no entry from an earlier load or save can end up in this file.
        sDB_Field = Nothing                 ' Datenbank löschen
        ' This gives 20000 rows of 100 columns, so every counted block below has to fit below row
        ' 19999. Only columns 0 and 1 are filled here.
        ReDim sDB_Field(19999, 99)


        '1.1.---------------------------------------
        sDB_Field(0, 0) = "cbc project file"
        ' Row 0 is the header: a fixed file-type marker in column 0 and the format version in
        ' column 1.
        sDB_Field(0, 1) = "V4.0"
        ' Rows 1 to 6 take the six project descriptions sPDescr(0) to sPDescr(5), with keys pd_1:
        ' to pd_6:.
        For i = 1 To 6
            sDB_Field(i, 0) = "pd_" & i.ToString & ":"
            sDB_Field(i, 1) = sPDescr(i - 1)
        Next
        '1.2.--->                       ------------------
        i = 7
        ' Up to the cargo speed row, each line writes row i and then advances, so i points to the
        ' next free row; this first flag lands in row 7. Boolean values become the text True or
        ' False through ToString.
        sDB_Field(i, 0) = "bCBC_Cargo_Visited:" : sDB_Field(i, 1) = bCBC_Cargo_Visited.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_Design_Visited:" : sDB_Field(i, 1) = bCBC_Design_Visited.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_Belt_Visited:" : sDB_Field(i, 1) = bCBC_Belt_Visited.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_Drive_Visited:" : sDB_Field(i, 1) = bCBC_Drive_Visited.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_Rollers_Visited:" : sDB_Field(i, 1) = bCBC_Rollers_Visited.ToString : i += 1
        ' The free rows are written with "0" only to occupy their positions; removing one would
        ' move every following row up by one.
        sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "free2:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "free3:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "free4:" : sDB_Field(i, 1) = "0" : i += 1

        '2.Cargo----------------------              ------------------
        sDB_Field(i, 0) = "iCBC_CargoTyp:" : sDB_Field(i, 1) = iCBC_CargoTyp.ToString : i += 1
        sDB_Field(i, 0) = "iCBC_CargoViewMode:" : sDB_Field(i, 1) = iCBC_CargoViewMode.ToString : i += 1

        ' Numbers are turned into text by ToString with the current culture, so the decimal
        ' separator in the file follows the machine's regional settings.
        sDB_Field(i, 0) = "dCBC_Cargo_LW:" : sDB_Field(i, 1) = dCBC_Cargo_LW.ToString : i += 1
        sDB_Field(i, 0) = "iCBC_Cargo_Unit_LW:" : sDB_Field(i, 1) = iCBC_Cargo_Unit_LW.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Cargo_LW_Stck:" : sDB_Field(i, 1) = dCBC_Cargo_LW_Stck.ToString : i += 1
        sDB_Field(i, 0) = "iCBC_Cargo_Unit_LW_Stck:" : sDB_Field(i, 1) = iCBC_Cargo_Unit_LW_Stck.ToString : i += 1


        sDB_Field(i, 0) = "sCBC_Cargo_Bez:" : sDB_Field(i, 1) = sCBC_Cargo_Bez : i += 1
        sDB_Field(i, 0) = "sCBC_Cargo_Bem:" : sDB_Field(i, 1) = sCBC_Cargo_Bem : i += 1
        ' The key reads sCBC_Cargo_mL: although the value comes from dCBC_Cargo_mL; the key text
        ' written here is what identifies the row.
        sDB_Field(i, 0) = "sCBC_Cargo_mL:" : sDB_Field(i, 1) = dCBC_Cargo_mL.ToString : i += 1
        sDB_Field(i, 0) = "sCBC_Cargo_LW_String:" : sDB_Field(i, 1) = sCBC_Cargo_LW_String : i += 1

        sDB_Field(i, 0) = "dCBC_Temp_min:" : sDB_Field(i, 1) = dCBC_Temp_min.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Temp_max:" : sDB_Field(i, 1) = dCBC_Temp_max.ToString : i += 1

        sDB_Field(i, 0) = "bCBC_EC:" : sDB_Field(i, 1) = bCBC_EC.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_FDA:" : sDB_Field(i, 1) = bCBC_FDA.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_Halal:" : sDB_Field(i, 1) = bCBC_Halal.ToString : i += 1

        sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "dCBC_GC_me_kg:" : sDB_Field(i, 1) = dCBC_GC_me_kg.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_l:" : sDB_Field(i, 1) = dCBC_GC_l.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_w:" : sDB_Field(i, 1) = dCBC_GC_w.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_gx:" : sDB_Field(i, 1) = dCBC_GC_gx.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_dx:" : sDB_Field(i, 1) = dCBC_GC_dx.ToString : i += 1
        sDB_Field(i, 0) = "iCBC_GC_Mode_gxdx:" : sDB_Field(i, 1) = iCBC_GC_Mode_gxdx.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_n:" : sDB_Field(i, 1) = dCBC_GC_n.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_n_max:" : sDB_Field(i, 1) = dCBC_GC_n_max.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_mL:" : sDB_Field(i, 1) = dCBC_GC_mL.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_mL_max:" : sDB_Field(i, 1) = dCBC_GC_mL_max.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_v_ms:" : sDB_Field(i, 1) = dCBC_GC_v_ms.ToString : i += 1
        sDB_Field(i, 0) = "bCBC_GC_MultiLane:" : sDB_Field(i, 1) = bCBC_GC_MultiLane.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_ny:" : sDB_Field(i, 1) = dCBC_GC_ny.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_dy:" : sDB_Field(i, 1) = dCBC_GC_dy.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_GC_bu:" : sDB_Field(i, 1) = dCBC_GC_bu.ToString : i += 1

        sDB_Field(i, 0) = "dCBC_GC_bmin:" : sDB_Field(i, 1) = dCBC_GC_bmin.ToString : i += 1

        sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "free2:" : sDB_Field(i, 1) = "0" : i += 1
        sDB_Field(i, 0) = "free3:" : sDB_Field(i, 1) = "0" : i += 1

        '3.Belt-----------------------------------------------------------       ----------------------
        sDB_Field(i, 0) = "sCBC_BM_ID:" : sDB_Field(i, 1) = sCBC_BM_ID : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Rho_min:" : sDB_Field(i, 1) = dCBC_BM_Rho_min.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Rho_max:" : sDB_Field(i, 1) = dCBC_BM_Rho_max.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Rho:" : sDB_Field(i, 1) = dCBC_BM_Rho.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Beta:" : sDB_Field(i, 1) = dCBC_BM_Beta.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Delta_max:" : sDB_Field(i, 1) = dCBC_BM_Delta_max.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Height_mid:" : sDB_Field(i, 1) = dCBC_BM_Height_mid.ToString : i += 1
        sDB_Field(i, 0) = "iCBC_Design_Style:" : sDB_Field(i, 1) = iCBC_Design_Style.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_Alpha_max:" : sDB_Field(i, 1) = dCBC_Design_Alpha_max.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_BBeff:" : sDB_Field(i, 1) = dCBC_Design_BBeff.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_Epsilon:" : sDB_Field(i, 1) = dCBC_Design_Epsilon.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_TBC_Gamma:" : sDB_Field(i, 1) = dCBC_Design_TBC_Gamma.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_TBC_Ground:" : sDB_Field(i, 1) = dCBC_Design_TBC_Ground.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_Design_TBC_BeltRadius:" : sDB_Field(i, 1) = dCBC_Design_TBC_BeltRadius.ToString : i += 1

        sDB_Field(i, 0) = "dCBC_BM_f:" : sDB_Field(i, 1) = dCBC_BM_f.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_b_used:" : sDB_Field(i, 1) = dCBC_BM_b_used.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_bmin:" : sDB_Field(i, 1) = dCBC_BM_bmin.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_hs_min:" : sDB_Field(i, 1) = dCBC_BM_hs_min.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_b_SideWalls:" : sDB_Field(i, 1) = dCBC_BM_b_SideWalls.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_h_total:" : sDB_Field(i, 1) = dCBC_BM_h_total.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Aq_mm2:" : sDB_Field(i, 1) = dCBC_BM_Aq_mm2.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_Aq_Faktor:" : sDB_Field(i, 1) = dCBC_BM_Aq_Faktor.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_v_ms:" : sDB_Field(i, 1) = dCBC_BM_v_ms.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_mL:" : sDB_Field(i, 1) = dCBC_BM_mL.ToString : i += 1
        sDB_Field(i, 0) = "dCBC_BM_VL:" : sDB_Field(i, 1) = dCBC_BM_VL.ToString : i += 1

        ' This value is assigned without ToString and is converted to text implicitly by the
        ' assignment.
        sDB_Field(i, 0) = "dCBC_Cargo_BM_CargoDim_max:" : sDB_Field(i, 1) = dCBC_Cargo_BM_CargoDim_max : i += 1

        ' The integer literal 0 is likewise converted implicitly and lands as the text 0.
        sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = 0 : i += 1
        sDB_Field(i, 0) = "free2:" : sDB_Field(i, 1) = 0 : i += 1
        sDB_Field(i, 0) = "free3:" : sDB_Field(i, 1) = 0 : i += 1
        sDB_Field(i, 0) = "free4:" : sDB_Field(i, 1) = 0 : i += 1
        sDB_Field(i, 0) = "free5:" : sDB_Field(i, 1) = 0 : i += 1
        sDB_Field(i, 0) = "dCBC_Cargo_Bmin:" : sDB_Field(i, 1) = dCBC_Cargo_Bmin.ToString : i += 1
        ' This is the one line that does not advance i afterwards. From here on every line
        ' advances i first and then writes, so after each line i names the last filled row; the
        ' default loop and DB_Save rely on that.
        sDB_Field(i, 0) = "dCBC_Cargo_v_ms:" : sDB_Field(i, 1) = dCBC_Cargo_v_ms.ToString

        ' 56 belt data entries follow, with keys sCBC_BeltData_0: to sCBC_BeltData_55:, each
        ' written to the row after the previous one.
        For iLoop As Integer = 0 To 55
            i += 1 : sDB_Field(i, 0) = "sCBC_BeltData_" & iLoop.ToString & ":" : sDB_Field(i, 1) = sCBC_BeltData(iLoop)
        Next

        i += 1 : sDB_Field(i, 0) = "dCBC_BeltWidth:" : sDB_Field(i, 1) = dCBC_BeltWidth.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_BeltLength:" : sDB_Field(i, 1) = dCBC_BeltLength.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_LTol:" : sDB_Field(i, 1) = dCBC_Belt_LTol.ToString
        ' Keys such as free1: repeat across sections, so a key alone does not identify a row; its
        ' position in the file does.
        i += 1 : sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = "0"
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_myT:" : sDB_Field(i, 1) = dCBC_Belt_myT.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_myR:" : sDB_Field(i, 1) = dCBC_Belt_myR.ToString

        i += 1 : sDB_Field(i, 0) = "bCBC_Belt_Peeled:" : sDB_Field(i, 1) = bCBC_Belt_Peeled.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_bF:" : sDB_Field(i, 1) = dCBC_Belt_bF.ToString

        i += 1 : sDB_Field(i, 0) = "bCBC_Belt_Holes:" : sDB_Field(i, 1) = bCBC_Belt_Holes.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Holes_nR:" : sDB_Field(i, 1) = dCBC_Belt_Holes_nR.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Holes_nH:" : sDB_Field(i, 1) = dCBC_Belt_Holes_nH.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Holes_dH:" : sDB_Field(i, 1) = dCBC_Belt_Holes_dH.ToString

        i += 1 : sDB_Field(i, 0) = "bCBC_Belt_Fasteners:" : sDB_Field(i, 1) = bCBC_Belt_Fasteners.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Ao:" : sDB_Field(i, 1) = dCBC_Belt_Ao.ToString

        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_m:" : sDB_Field(i, 1) = dCBC_Belt_m.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_mG:" : sDB_Field(i, 1) = dCBC_Belt_mG.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_LTol_zul:" : sDB_Field(i, 1) = dCBC_Belt_LTol_zul.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Holes_Aq_reduction:" : sDB_Field(i, 1) = dCBC_Belt_Holes_Aq_reduction.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_Holes_iR:" : sDB_Field(i, 1) = dCBC_Belt_Holes_iR.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_mTP:" : sDB_Field(i, 1) = dCBC_Belt_mTP.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Belt_mLP:" : sDB_Field(i, 1) = dCBC_Belt_mLP.ToString

        ' At this point i is the row of dCBC_Belt_mLP, so the loop covers rows 1 through that row.
        ' It does not touch row 0 or anything written later: the counted blocks and the drive,
        ' rollers and design rows keep whatever text their source variables held.
        For j As Integer = 1 To i
            'initiale Belegung mit 0 für noch nicht aufgezeichnete Parameter
            If sDB_Field(j, 1) = "" Then
                ' Rows 1 to 6 (project descriptions) and row 22, which holds sCBC_Cargo_Bez in the
                ' layout above, get "-" when empty; any other empty row gets "0". For example, an
                ' empty sPDescr(2) sits in row 3 and is written as "-", while an empty
                ' sCBC_Cargo_Bem in row 23 becomes "0".
                Select Case j
                    Case 1 To 6, 22
                        sDB_Field(j, 1) = "-"
                    Case Else
                        sDB_Field(j, 1) = "0"
                End Select
            End If
        Next


        'Temp-Profile---------------------------------------------
        i += 1 : sDB_Field(i, 0) = "iCBC_Belt_TP_Anz:" : sDB_Field(i, 1) = iCBC_Belt_TP_Anz.ToString

        ' Each transverse profile j, from 1 to the count, adds 46 rows (k = 0 to 45) keyed
        ' sCBC_Belt_TP_j-k:. The count row written just before tells how many blocks follow. A
        ' count of 2 adds 92 rows; with 0 the body never runs and only the count row appears.
        ' Index 0 of the first dimension is never written.
        For j As Integer = 1 To iCBC_Belt_TP_Anz
            For k As Integer = 0 To 45
                i += 1
                sDB_Field(i, 0) = "sCBC_Belt_TP_" & j.ToString & "-" & k.ToString & ":"
                sDB_Field(i, 1) = sCBC_Belt_TransProf(j, k)
            Next
        Next

        'Längsprofile---------------------------------------------       ----------------------
        i += 1 : sDB_Field(i, 0) = "iCBC_Belt_LP_Anz:" : sDB_Field(i, 1) = iCBC_Belt_LP_Anz.ToString

        ' Longitudinal profiles follow the same scheme: one count row, then 46 rows per profile
        ' keyed sCBC_Belt_LP_j-k:, so 3 profiles add 138 rows.
        For j As Integer = 1 To iCBC_Belt_LP_Anz
            For k As Integer = 0 To 45
                i += 1
                sDB_Field(i, 0) = "sCBC_Belt_LP_" & j.ToString & "-" & k.ToString & ":"
                sDB_Field(i, 1) = sCBC_Belt_LongProf(j, k)
            Next
        Next

        '4. Drive------------------------------------           ------------
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_dAT:" : sDB_Field(i, 1) = dCBC_Drive_dAT.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_BetaAT:" : sDB_Field(i, 1) = dCBC_Drive_BetaAT.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Drive_Contact:" : sDB_Field(i, 1) = iCBC_Drive_Contact.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Drive_DryWet:" : sDB_Field(i, 1) = iCBC_Drive_DryWet.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_MyAT_CBC:" : sDB_Field(i, 1) = dCBC_Drive_MyAT_CBC.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_pzul_CBC:" : sDB_Field(i, 1) = dCBC_Drive_pzul_CBC.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_Eta:" : sDB_Field(i, 1) = dCBC_Drive_Eta.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nAT_erf:" : sDB_Field(i, 1) = dCBC_Drive_nAT_erf.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nAT:" : sDB_Field(i, 1) = dCBC_Drive_nAT.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nAT_min:" : sDB_Field(i, 1) = dCBC_Drive_nAT_min.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nAT_max:" : sDB_Field(i, 1) = dCBC_Drive_nAT_max.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nMot_erf:" : sDB_Field(i, 1) = dCBC_Drive_nMot_erf.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nMot:" : sDB_Field(i, 1) = dCBC_Drive_nMot.ToString

        i += 1 : sDB_Field(i, 0) = "bCBC_Drive_SpeedRange:" : sDB_Field(i, 1) = bCBC_Drive_SpeedRange.ToString
        ' The key dCBC_Drive_nMot_n: is filled from dCBC_Drive_nMot_Nenn.
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nMot_n:" : sDB_Field(i, 1) = dCBC_Drive_nMot_Nenn.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nMot_min:" : sDB_Field(i, 1) = dCBC_Drive_nMot_min.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_nMot_max:" : sDB_Field(i, 1) = dCBC_Drive_nMot_max.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Drive_FU:" : sDB_Field(i, 1) = bCBC_Drive_FU.ToString
        '---------------------------

        i += 1 : sDB_Field(i, 0) = "bCBC_Drive_GearRatio:" : sDB_Field(i, 1) = bCBC_Drive_GearRatio.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_z1:" : sDB_Field(i, 1) = dCBC_Drive_z1.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_z2:" : sDB_Field(i, 1) = dCBC_Drive_z2.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_i:" : sDB_Field(i, 1) = dCBC_Drive_i.ToString

        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_v:" : sDB_Field(i, 1) = dCBC_Drive_v.ToString 'parallel dimensioniert zu v_f_cbc
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_v_min:" : sDB_Field(i, 1) = dCBC_Drive_v_min.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_v_max:" : sDB_Field(i, 1) = dCBC_Drive_v_max.ToString
        '------------------------------
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_Frequency:" : sDB_Field(i, 1) = dCBC_Drive_Frequency.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Drive_Percentage:" : sDB_Field(i, 1) = dCBC_Drive_Percentage.ToString

        '5. Rollers-----------          --------------
        i += 1 : sDB_Field(i, 0) = "bCBC_Rollers_AT_ST:" : sDB_Field(i, 1) = bCBC_Rollers_AT_ST.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_dST:" : sDB_Field(i, 1) = dCBC_Rollers_dST.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_BetaST:" : sDB_Field(i, 1) = dCBC_Rollers_BetaST.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_mST:" : sDB_Field(i, 1) = dCBC_Rollers_mST.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_z:" : sDB_Field(i, 1) = dCBC_Rollers_z.ToString

        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_ST_RPM:" : sDB_Field(i, 1) = dCBC_Rollers_ST_RPM.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_ST_RPM_max:" : sDB_Field(i, 1) = dCBC_Rollers_ST_RPM_max.ToString

        i += 1 : sDB_Field(i, 0) = "bCBC_Rollers_Contact_ST_LS:" : sDB_Field(i, 1) = bCBC_Rollers_Contact_ST_LS.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Rollers_Contact_ST_TS:" : sDB_Field(i, 1) = bCBC_Rollers_Contact_ST_TS.ToString

        i += 1 : sDB_Field(i, 0) = "iCBC_Rollers_Roller_Anz:" : sDB_Field(i, 1) = iCBC_Rollers_Roller_Anz.ToString

        ' Each roller adds 15 rows (k = 0 to 14) from sCBC_Rollers_RollerField(j, k); with
        ' iCBC_Rollers_Roller_Anz = 4 that is 60 rows after the count row written just above.
        For j As Integer = 1 To iCBC_Rollers_Roller_Anz
            For k As Integer = 0 To 14
                i += 1
                sDB_Field(i, 0) = "sCBC_RollerField_" & j.ToString & "-" & k.ToString & ":"
                sDB_Field(i, 1) = sCBC_Rollers_RollerField(j, k)
            Next
        Next

        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_mR:" : sDB_Field(i, 1) = dCBC_Rollers_mR.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Rollers_mGR:" : sDB_Field(i, 1) = dCBC_Rollers_mGR.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Rollers_RollerCount:" : sDB_Field(i, 1) = iCBC_Rollers_RollerCount.ToString

        '6. Design-----------           ------------------
        i += 1 : sDB_Field(i, 0) = "free1:" : sDB_Field(i, 1) = "0"
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_LT:" : sDB_Field(i, 1) = dCBC_Design_LT.ToString
        ' The key dCBC_Design_C: takes its value from dCBC_Design_C4.
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_C:" : sDB_Field(i, 1) = dCBC_Design_C4.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Design_DrivePos:" : sDB_Field(i, 1) = iCBC_Design_DrivePos.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_Abst_Unterflur:" : sDB_Field(i, 1) = dCBC_Design_Abst_Unterflur.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_FDTS:" : sDB_Field(i, 1) = bCBC_Design_FDTS.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_Reversing:" : sDB_Field(i, 1) = bCBC_Design_Reversing.ToString

        i += 1 : sDB_Field(i, 0) = "iCBC_Design_BeltSupport:" : sDB_Field(i, 1) = iCBC_Design_BeltSupport.ToString

        'Stützbleche---------
        i += 1 : sDB_Field(i, 0) = "iCBC_Design_ST_Mode:" : sDB_Field(i, 1) = iCBC_Design_ST_Mode.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_ST:" : sDB_Field(i, 1) = dCBC_Design_ST.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_ST_proz:" : sDB_Field(i, 1) = dCBC_Design_ST_proz.ToString

        i += 1 : sDB_Field(i, 0) = "dCBC_Design_TR_Abstand_OT:" : sDB_Field(i, 1) = dCBC_Design_TR_Abstand_OT.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_f:" : sDB_Field(i, 1) = dCBC_Design_f.ToString
        ' ---------- Rückführmesser ---------------------------

        i += 1 : sDB_Field(i, 0) = "bCBC_Design_RMK1:" : sDB_Field(i, 1) = bCBC_Design_RMK1.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_RMK2:" : sDB_Field(i, 1) = bCBC_Design_RMK2.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_SMK1:" : sDB_Field(i, 1) = bCBC_Design_SMK1.ToString
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_SMK2:" : sDB_Field(i, 1) = bCBC_Design_SMK2.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_FS_MK:" : sDB_Field(i, 1) = dCBC_Design_FS_MK.ToString
        '-----------------------------------------------------------------------------------------------------------

        '----Stausperre------------------------------
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_JamBarrier:" : sDB_Field(i, 1) = bCBC_Design_JamBarrier.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_Anz_Stausperren:" : sDB_Field(i, 1) = dCBC_Design_Anz_Stausperren.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_Stck_pro_Stausperre:" : sDB_Field(i, 1) = dCBC_Design_Stck_pro_Stausperre.ToString

        '----Umlenker-------------------------------
        i += 1 : sDB_Field(i, 0) = "bCBC_Design_Deflector:" : sDB_Field(i, 1) = bCBC_Design_Deflector.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_Anz_Deflector:" : sDB_Field(i, 1) = dCBC_Design_Anz_Deflector.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_MyStau:" : sDB_Field(i, 1) = dCBC_Design_MyStau.ToString
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_FS_JB_Deflector:" : sDB_Field(i, 1) = dCBC_Design_FS_JB_Deflector.ToString

        'Schaber----------------------------------
        i += 1 : sDB_Field(i, 0) = "iCBC_Design_Scraper_Anz:" : sDB_Field(i, 1) = iCBC_Design_Scraper_Anz.ToString
        ' The scraper count is written one row before this force row, so the count row and its
        ' block are not adjacent; a reader has to skip this row to reach the block.
        i += 1 : sDB_Field(i, 0) = "dCBC_Design_FS_Scraper:" : sDB_Field(i, 1) = dCBC_Design_FS_Scraper.ToString

        ' Each scraper adds 13 rows (k = 0 to 12) keyed sCBC_Design_ScraperField_j-k:; two
        ' scrapers add 26 rows.
        For j As Integer = 1 To iCBC_Design_Scraper_Anz
            For k As Integer = 0 To 12
                i += 1
                sDB_Field(i, 0) = "sCBC_Design_ScraperField_" & j.ToString & "-" & k.ToString & ":"
                sDB_Field(i, 1) = sCBC_Design_ScraperField(j, k)
            Next
        Next

        'Decimals----------------------------------
        i += 1 : sDB_Field(i, 0) = "iCBC_Cargo_Dec:" : sDB_Field(i, 1) = iCBC_Cargo_Dec.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Design_Dec:" : sDB_Field(i, 1) = iCBC_Design_Dec.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Belt_Dec:" : sDB_Field(i, 1) = iCBC_Belt_Dec.ToString
        i += 1 : sDB_Field(i, 0) = "iCBC_Drive_Dec:" : sDB_Field(i, 1) = iCBC_Drive_Dec.ToString
        ' The decimal settings close the table, and i now holds the index of this last row.
        ' DB_Save then receives the file name, a tab character, i and the value 1; column 1 is the
        ' last column filled here.
        i += 1 : sDB_Field(i, 0) = "iCBC_Rollers_Dec:" : sDB_Field(i, 1) = iCBC_Rollers_Dec.ToString

        ' ============================================================================
        'CBC-Datei aufzeichnen
        ' ============================================================================

        DB_Save(sCBC_FName, vbTab, i, 1)

        ' Saving to data\default.cbc under the program folder is handled separately: the project
        ' file name, recent list entry and lock file are left alone, and the title shows only the
        ' caption. The check is plain string equality, so the same file reached through a
        ' differently written path takes the first branch.
        If sCBC_FName <> Application.StartupPath & "\data\default.cbc" Then
            ' The full path is kept so later saves and the lock file refer to the same file.
            sCBC_FileNameFull = sCBC_FName    'gespeicherter Dateiname mit Pfad
            ' Path.GetFileName keeps only the part after the last separator, for example
            ' D:\Work\line1.cbc gives line1.cbc.
            sCBC_FileNameShort = Path.GetFileName(sCBC_FileNameFull)            'nur Dateiname ohne Pfad
            ' The window title becomes the caption from sLX_General(1), a dash and the short file
            ' name, such as "caption - line1.cbc"; the top label gets the same text.
            Me.Text = sLX_General(1) & " - " & sCBC_FileNameShort               'Titel der Form mit Project
            Label_Top.Text = sLX_General(1) & " - " & sCBC_FileNameShort
            ' Recent4_SortAndShow runs here after the file-name variables are set, and again below
            ' for both branches; LockFile_Create receives the path just saved.
            Recent4_SortAndShow()
            LockFile_Create(sCBC_FName)
        Else
            ' For the default file, both title texts end in a dash with no project name after it.
            Me.Text = sLX_General(1) & " - "
            Label_Top.Text = sLX_General(1) & " - "
        End If

        Recent4_SortAndShow()
        ' The flag is cleared only after DB_Save has returned, so an exception during writing
        ' leaves the project marked as changed. TB_Manager then runs with the flag already false.
        bProjectChanged_Save = False
        TB_Manager()
        ' Centers the label: a client width of 801 and a label width of 300 give (801 - 300) / 2 =
        ' 250.5, which Int floors to 250.
        Label_Top.Left = Int((Me.ClientSize.Width - Label_Top.Width) / 2)  'Titel zentriert oben setzten

    End Sub

#End Region

End Class
