' Reads a tab-separated CBC project file into the form's shared project fields, then prepares the
' window for it. CBC_Load calls DB_Load to fill sDB_Field and walks it with one running row index,
' so each value's meaning comes only from its position. Every read or skipped slot moves the index
' by one. Each counted block (transverse and longitudinal belt profiles, rollers, scrapers) moves
' it by its stored count times a fixed width. After reading, a lock file decides whether this
' instance may write the file, unless it is the default file under the startup path. Finally the
' save and view state are reset and View_Manager redraws the window.
Imports System.Math
Imports System.IO

Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one CBC file by position: the order of the reads below is the file layout, so
    ''' inserting, removing or reordering any line shifts every later value into the wrong field.
    ''' </summary>
    Public Sub CBC_Load(ByVal sCBC_FName As String)

        '---------------
        '--- Loading ===
        '---------------

        sDB_Field(0, 1) = ""
        ' Running row index into sDB_Field; every statement that consumes or skips a slot adds
        ' one, so its value at any point equals the number of rows handled so far plus one.
        Dim iFLDC As Integer = 1
        ' Fills sDB_Field from the file using tab as separator; all values below are taken from
        ' column 1 of consecutive rows.
        DB_Load(sCBC_FName, vbTab)             ' CBC-Datei Laden

        ' The six description entries are copied as plain text without any numeric conversion.
        sPDescr(0) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 0
        sPDescr(1) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 1
        sPDescr(2) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 2
        sPDescr(3) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 3
        sPDescr(4) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 4
        sPDescr(5) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' PDescr 5
        ' Boolean fields are assigned straight from the text through implicit conversion, so the
        ' stored text must be convertible to Boolean; otherwise the assignment throws and the
        ' method exits before any lock file is read or created.
        bCBC_Cargo_Visited = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Cargo_Visited
        bCBC_Design_Visited = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_Visited
        bCBC_Belt_Visited = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Belt_Visited
        bCBC_Drive_Visited = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Drive_Visited
        bCBC_Rollers_Visited = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Rollers_Visited

        ' Blind slots are counted but not read, which keeps the positions of all later fields
        ' aligned with the file layout.
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind

        ' These integer settings are parsed with Val directly, without the comma-to-dot
        ' replacement used for decimal values.
        iCBC_CargoTyp = Val(sDB_Field(iFLDC, 1)) : iFLDC = iFLDC + 1 ' CBC_CargoTyp
        iCBC_CargoViewMode = Val(sDB_Field(iFLDC, 1)) : iFLDC = iFLDC + 1 ' CBC_CargoViewMode
        ' Val only recognises a dot as decimal separator, so commas are turned into dots first:
        ' "12,5" becomes "12.5" and gives 12.5, while without the replacement Val would stop at
        ' the comma and return 12. Text without a leading number yields 0.
        dCBC_Cargo_LW = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_LW
        iCBC_Cargo_Unit_LW = Val(sDB_Field(iFLDC, 1)) : iFLDC = iFLDC + 1 ' CBC_Cargo_Unit_LW
        dCBC_Cargo_LW_Stck = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_LW_Stck
        iCBC_Cargo_Unit_LW_Stck = Val(sDB_Field(iFLDC, 1)) : iFLDC = iFLDC + 1 ' CBC_Cargo_Unit_LW_Stck
        sCBC_Cargo_Bez = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Cargo_Bez
        sCBC_Cargo_Bem = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Cargo_Bem
        dCBC_Cargo_mL = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_mL
        sCBC_Cargo_LW_String = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Cargo_LW_String
        dCBC_Temp_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Temp_min
        dCBC_Temp_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Temp_max
        bCBC_EC = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_EC
        bCBC_FDA = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_FDA
        bCBC_Halal = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Halal
        ' This slot is skipped here; the cargo decimal flag is read instead from its own row near
        ' the end of the file.
        iFLDC = iFLDC + 1 ' Blind => Cargo_Dec
        dCBC_GC_me_kg = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_me_kg
        dCBC_GC_l = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_l
        dCBC_GC_w = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_w
        dCBC_GC_gx = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_gx
        dCBC_GC_dx = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_dx
        ' Int rounds the parsed number down to a whole value, e.g. "2.9" gives 2 and "-0.5" gives
        ' -1, so any fractional part in the file is dropped.
        iCBC_GC_Mode_gxdx = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' CBC_GC_Mode_gxdx
        dCBC_GC_n = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_n
        dCBC_GC_n_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_n_max
        dCBC_GC_mL = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_mL
        dCBC_GC_mL_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_mL_max
        dCBC_GC_v_ms = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_v_ms
        bCBC_GC_MultiLane = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_GC_MultiLane
        dCBC_GC_ny = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_ny
        dCBC_GC_dy = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_dy
        dCBC_GC_bu = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_bu
        dCBC_GC_bmin = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_GC_bmin

        ' Three more unused slots keep the material block that follows at its fixed position.
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind

        sCBC_BM_ID = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_BM_ID
        dCBC_BM_Rho_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Rho_min
        dCBC_BM_Rho_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Rho_max
        dCBC_BM_Rho = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Rho
        dCBC_BM_Beta = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Beta
        dCBC_BM_Delta_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Delta_max
        dCBC_BM_Height_mid = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Height_mid

        ' The design style is parsed with the comma replacement before Int, so a stored "1,0"
        ' becomes 1 rather than failing on the comma.
        iCBC_Design_Style = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Design_Style
        dCBC_Design_Alpha_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Alpha_max
        dCBC_Design_BBeff = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_BBeff
        dCBC_Design_Epsilon = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Epsilon

        dCBC_Design_TBC_Gamma = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_TBC_Gamma
        dCBC_Design_TBC_Ground = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_TBC_Ground
        dCBC_Design_TBC_BeltRadius = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_TBC_BeltRadius
        dCBC_BM_f = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_f

        dCBC_BM_b_used = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_b_used
        dCBC_BM_bmin = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_bmin
        dCBC_BM_hs_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_hs_min
        dCBC_BM_b_SideWalls = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_b_SideWalls
        dCBC_BM_h_total = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_h_total
        dCBC_BM_Aq_mm2 = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Aq_mm2
        dCBC_BM_Aq_Faktor = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_Aq_Faktor
        dCBC_BM_v_ms = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_v_ms
        dCBC_BM_mL = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_mL
        dCBC_BM_VL = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BM_VL
        ' After this value five blind rows are skipped before the cargo minimum width and speed.
        dCBC_Cargo_BM_CargoDim_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_BM_CargoDim_max
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        iFLDC = iFLDC + 1 ' Blind
        dCBC_Cargo_Bmin = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_Bmin
        dCBC_Cargo_v_ms = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Cargo_v_ms

        ' The belt block always has exactly 56 rows, kept as raw text in indices 0 to 55 of
        ' sCBC_BeltData; they are not converted here.
        For iFLD As Integer = 0 To 55 ' CBC_Belt
            sCBC_BeltData(iFLD) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_BeltData
        Next iFLD

        dCBC_BeltWidth = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BeltWidth
        dCBC_BeltLength = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_BeltLength
        dCBC_Belt_LTol = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_LTol
        ' One unused slot between the belt length tolerance and the first friction value.
        iFLDC = iFLDC + 1 ' Blind
        dCBC_Belt_myT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_myT
        dCBC_Belt_myR = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_myR
        bCBC_Belt_Peeled = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Belt_Peeled
        dCBC_Belt_bF = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_bF
        bCBC_Belt_Holes = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes
        dCBC_Belt_Holes_nR = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes_nR
        dCBC_Belt_Holes_nH = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes_nH
        dCBC_Belt_Holes_dH = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes_dH
        bCBC_Belt_Fasteners = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Belt_Fasteners
        dCBC_Belt_Ao = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Ao
        dCBC_Belt_m = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_m
        dCBC_Belt_mG = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_mG
        dCBC_Belt_LTol_zul = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_LTol_zul
        dCBC_Belt_Holes_Aq_reduction = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes_Aq_reduction
        dCBC_Belt_Holes_iR = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_Holes_iR
        dCBC_Belt_mTP = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_mTP
        dCBC_Belt_mLP = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Belt_mLP
        ' The profile count comes from the file and decides how many rows the next loop consumes:
        ' count times 46. With a count of 2, profiles 1 and 2 each take indices 0 to 45, 92 rows
        ' in all; with 0 or less the loop does not run and only the count row is used.
        iCBC_Belt_TP_Anz = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' CBC_Belt_TP_Anz
        ' Profiles are stored from index 1 upward; slot 0 of the first dimension is never filled
        ' by this loop. A count larger than the array's declared bound raises an exception.
        For iFLD As Integer = 1 To iCBC_Belt_TP_Anz
            For iFLY As Integer = 0 To 45
                sCBC_Belt_TransProf(iFLD, iFLY) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1  ' CBC_Belt_TP_1
            Next
        Next iFLD
        ' The longitudinal profiles follow directly after the last transverse profile and use the
        ' same layout of 46 text rows per profile.
        iCBC_Belt_LP_Anz = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' CBC_Belt_LP_Anz
        For iFLD As Integer = 1 To iCBC_Belt_LP_Anz
            For iFLY As Integer = 0 To 45
                sCBC_Belt_LongProf(iFLD, iFLY) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Belt_LP_1
            Next
        Next iFLD

        ' Drive values start right after the longitudinal profiles, so their rows shift with both
        ' profile counts read above.
        dCBC_Drive_dAT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_dAT
        dCBC_Drive_BetaAT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_BetaAT
        iCBC_Drive_Contact = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Drive_Contact
        iCBC_Drive_DryWet = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Drive_DryWet
        dCBC_Drive_MyAT_CBC = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_MyAT_CBC
        dCBC_Drive_pzul_CBC = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_pzul_CBC
        dCBC_Drive_Eta = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_Eta
        dCBC_Drive_nAT_erf = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nAT_erf
        dCBC_Drive_nAT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nAT
        dCBC_Drive_nAT_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nAT_min
        dCBC_Drive_nAT_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nAT_max
        dCBC_Drive_nMot_erf = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nMot_erf
        dCBC_Drive_nMot = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nMot
        ' Like the other Boolean fields, the speed range flag depends on implicit conversion of
        ' its stored text.
        bCBC_Drive_SpeedRange = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Drive_SpeedRange

        dCBC_Drive_nMot_Nenn = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nMot_Nenn
        dCBC_Drive_nMot_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nMot_min
        dCBC_Drive_nMot_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_nMot_max
        bCBC_Drive_FU = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Drive_FU
        bCBC_Drive_GearRatio = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Drive_GearRatio
        dCBC_Drive_z1 = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_z1
        dCBC_Drive_z2 = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_z2
        dCBC_Drive_i = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_i
        dCBC_Drive_v = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_v
        dCBC_Drive_v_min = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_v_min
        dCBC_Drive_v_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_v_max
        dCBC_Drive_Frequency = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_Frequency
        dCBC_Drive_Percentage = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Drive_Percentage

        ' The roller section begins with its Boolean and numeric settings before the counted
        ' roller block.
        bCBC_Rollers_AT_ST = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Rollers_AT_ST
        dCBC_Rollers_dST = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_dST
        dCBC_Rollers_BetaST = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_BetaST
        dCBC_Rollers_mST = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_mST
        dCBC_Rollers_z = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_z
        dCBC_Rollers_ST_RPM = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_ST_RPM
        dCBC_Rollers_ST_RPM_max = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_ST_RPM_max
        bCBC_Rollers_Contact_ST_LS = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Rollers_Contact_ST_LS
        bCBC_Rollers_Contact_ST_TS = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Rollers_Contact_ST_TS
        ' Roller count read with comma replacement and Int; each roller then takes 15 text rows,
        ' indices 0 to 14, so 3 rollers consume 45 rows.
        iCBC_Rollers_Roller_Anz = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Rollers_Roller_Anz
        For iFLD As Integer = 1 To iCBC_Rollers_Roller_Anz
            For iFLY As Integer = 0 To 14
                sCBC_Rollers_RollerField(iFLD, iFLY) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Rollers_RollerField(iFLD, 1)
            Next
        Next iFLD
        dCBC_Rollers_mR = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_mR
        dCBC_Rollers_mGR = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Rollers_mGR
        ' This second roller count is read after the roller block and is independent of the count
        ' that drove the loop above.
        iCBC_Rollers_RollerCount = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' iCBC_Rollers_RollerCount

        ' One unused slot separates the roller data from the later design values.
        iFLDC = iFLDC + 1 ' Last Data Blind
        ' These design values sit after all counted blocks, so their rows depend on the profile
        ' and roller counts above being read correctly.
        dCBC_Design_LT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_LT
        dCBC_Design_C4 = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_C4
        iCBC_Design_DrivePos = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Design_DrivePos
        dCBC_Design_Abst_Unterflur = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Abst_Unterflur
        bCBC_Design_FDTS = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_FDTS
        bCBC_Design_Reversing = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_Reversing
        iCBC_Design_BeltSupport = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Design_BeltSupport
        iCBC_Design_ST_Mode = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Design_ST_Mode
        dCBC_Design_ST = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_ST
        dCBC_Design_ST_proz = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_ST_proz
        dCBC_Design_TR_Abstand_OT = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_TR_Abstand_OT
        dCBC_Design_f = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_f
        bCBC_Design_RMK1 = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_RMK1
        bCBC_Design_RMK2 = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_RMK2
        bCBC_Design_SMK1 = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_SMK1
        bCBC_Design_SMK2 = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_SMK2
        dCBC_Design_FS_MK = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_FS_MK
        bCBC_Design_JamBarrier = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_JamBarrier
        dCBC_Design_Anz_Stausperren = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Anz_Stausperren
        dCBC_Design_Stck_pro_Stausperre = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Stck_pro_Stausperre
        bCBC_Design_Deflector = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_Deflector
        dCBC_Design_Anz_Deflector = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_Anz_Deflector
        dCBC_Design_MyStau = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_MyStau
        dCBC_Design_FS_JB_Deflector = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_FS_JB_Deflector
        ' The scraper count is read here, but its block of rows starts only after the next field,
        ' so the scraper force value sits between the count and the scraper data.
        iCBC_Design_Scraper_Anz = Int(Val(Replace(sDB_Field(iFLDC, 1), ",", "."))) : iFLDC = iFLDC + 1 ' CBC_Design_Scraper_Anz
        dCBC_Design_FS_Scraper = Val(Replace(sDB_Field(iFLDC, 1), ",", ".")) : iFLDC = iFLDC + 1 ' CBC_Design_FS_Scraper
        ' Each scraper takes 13 text rows, indices 0 to 12, stored from index 1 upward; 2 scrapers
        ' use 26 rows.
        For iFLD As Integer = 1 To iCBC_Design_Scraper_Anz
            For iFOY As Integer = 0 To 12
                sCBC_Design_ScraperField(iFLD, iFOY) = sDB_Field(iFLDC, 1) : iFLDC = iFLDC + 1 ' CBC_Design_ScraperField
            Next iFOY
        Next iFLD

        ' The five decimal flags are read last; all decimal values above were already parsed with
        ' the comma replacement, whatever these flags hold.
        iCBC_Cargo_Dec = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 'Is the decimal point of Cargo Data a dot or a comma?
        iCBC_Design_Dec = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' Is the decimal point of Design Data a dot or a comma?
        iCBC_Belt_Dec = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' Is the decimal point of Belt Data a dot or a comma?
        iCBC_Drive_Dec = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' Is the decimal point of Drive Data a dot or a comma?
        iCBC_Rollers_Dec = Int(Val(sDB_Field(iFLDC, 1))) : iFLDC = iFLDC + 1 ' Is the decimal point of Rollers Data a dot or a comma?

        ' Write protection - ensure only a single time access to one CBC file by using a .LOCK file for the CBC file
        If sCBC_FName <> Application.StartupPath & "\data\default.cbc" Then

            ' The file path is compared as a string with the default file path, so only that exact
            ' spelling skips locking. When a lock already exists, the message combines texts from
            ' sLX_MSG row 140 with the four sLockFile_Data entries.
            If LockFile_Read(sCBC_FName) = True Then ' Es gibt eine LOCK File
                ' Display Warning MessageBox because LockFile already exists
                MsgBox(sLX_MSG(140, 2) & vbCrLf _
                    & sLX_MSG(140, 3) & sLockFile_Data(0) & vbCrLf _
                    & sLX_MSG(140, 4) & sLockFile_Data(1) & vbCrLf _
                    & sLX_MSG(140, 5) & sLockFile_Data(2) & " / " & sLockFile_Data(3) & vbCrLf _
                    & sLX_MSG(140, 6), MsgBoxStyle.Exclamation, sLX_MSG(140, 1))
                ' The file stays loaded but is marked write-protected, which also adds the
                ' sLX_General(36) suffix to the titles below.
                bCBC_Write_Protected = True
            Else
                ' With no lock present, this instance creates one and so claims the file; write
                ' protection stays off.
                LockFile_Create(sCBC_FName) ' Create a new LOCK File
                bCBC_Write_Protected = False ' It is not write protected, the LOCK File is new and belongs to this instance
            End If

            ' The full and short file names are set only for non-default files; loading the
            ' default leaves the previous values unchanged.
            sCBC_FileNameFull = sCBC_FName
            sCBC_FileNameShort = Path.GetFileName(sCBC_FileNameFull)

            If bCBC_Write_Protected = False Then
                ' The window caption and the top label always get the same text, so both show the
                ' file name and the same protection state.
                Me.Text = sLX_General(1) & " - " & sCBC_FileNameShort
                Label_Top.Text = sLX_General(1) & " - " & sCBC_FileNameShort
            Else ' If bCBC_Write_Protected = True Then
                Me.Text = sLX_General(1) & " - " & sCBC_FileNameShort & sLX_General(36) ' Write protected
                Label_Top.Text = sLX_General(1) & " - " & sCBC_FileNameShort & sLX_General(36) ' Write protected
            End If
            ' The recent-files list is refreshed only when a real file was opened, never for the
            ' default settings.
            Recent4_SortAndShow()
        Else ' Load default settings
            ' For the default file no lock is read or created, the titles show no file name and
            ' write protection is always off.
            Me.Text = sLX_General(1) & " - "
            Label_Top.Text = sLX_General(1) & " - "
            bCBC_Write_Protected = False
        End If

        ' Freshly loaded data counts as unchanged, so the Save button stays disabled until a later
        ' change sets the flag again.
        bProjectChanged_Save = False
        Button_SaveFile.Enabled = False

        ' View mode 0 is set before View_Manager so the window opens on that view after every
        ' load.
        iMain_ViewMode = 0
        Show_ShortInfos()
        ' Marking the calculation as changed before View_Manager lets the results be rebuilt from
        ' the values just loaded.
        bProjectChanged_Calc = True
        View_Manager()
        ' Centres the top label horizontally after its text is set: a client width of 801 and a
        ' label width of 300 give Int(501 / 2) = 250.
        Label_Top.Left = Int((ClientSize.Width - Label_Top.Width) / 2)

    End Sub

End Class
