' Rebuilds the belt grid DGV_Belts from one of two in-memory belt tables: sC_Belts when
' iBelts_ViewMode is 2, otherwise sS_Belts. Each table row is read as fields 0 to 55.
' Fill_DGV_Belts first recreates 56 text and number columns whose position, name and caption index
' all match the field index. It then walks the table once, decides per row through the suitability
' filter, favourites filter, text search, disabled status and shareware ID list whether the row
' appears, and adds it positionally. Only after all rows exist does it insert 21 image columns,
' select the first row, derive iBelts_Index from its ID and set the editing buttons.
Partial Public Class frm_cbc_editor_belts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Can be called repeatedly, because it tears down all columns and rows before rebuilding. It
    ''' reads form-level state declared outside this method: the view mode, the filter switches, the
    ''' search text, the dCBC_/bCBC_/iCBC_ requirement values, sLanguage and bShareware.
    ''' </summary>
    Private Sub Fill_DGV_Belts()


        ' Stays True through the whole rebuild and the first-row selection, and is cleared near
        ' the end, so any code that reads it while the grid changes sees the fill in progress.
        bFillMode = True

        Dim iMaxRow As Integer

        ' iMaxRow is the number of used rows in the chosen table. The loop below starts at 1, so
        ' row 0 of the table is never shown. A count of 0 leaves the grid empty and sends control
        ' to the disabled-button branch.
        If iBelts_ViewMode = 2 Then
            iMaxRow = iC_Belts_Anz
        Else
            iMaxRow = iS_Belts_Anz
        End If


        With DGV_Belts
            ' Clearing both counts drops the old rows and columns. Without this, the Columns.Add
            ' calls below would append a second set of columns with the same names on every
            ' refill.
            .RowCount = 0
            .ColumnCount = 0
            .RowTemplate.Height = 20

            ' The columns are added in field order, so column index, field index in
            ' sC_Belts/sS_Belts and caption index in sLX_DGV_Belts stay equal up to 55
            ' (Annotations). Rows.Add below relies on this order. ID stays hidden but is still
            ' filled, because the selection code at the end reads it by name.
            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 60
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Status holds field 1. The filters read it: 1 means favourite and 9 hides the row.
            ' The column itself is hidden, and its place on screen is taken by the pic_Status
            ' image column inserted later.
            .Columns.Add("Status", sLX_DGV_Belts(1))
            .Columns("Status").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Status").Visible = False
            .Columns("Status").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Manufacturer", sLX_DGV_Belts(2))
            .Columns("Manufacturer").MinimumWidth = 40
            .Columns("Manufacturer").Width = 110
            .Columns("Manufacturer").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Manufacturer").Visible = True

            .Columns.Add("Type-de", sLX_DGV_Belts(3))
            .Columns("Type-de").MinimumWidth = 40
            .Columns("Type-de").Width = 210
            .Columns("Type-de").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-de").Visible = False


            .Columns.Add("Type-en", sLX_DGV_Belts(4))
            .Columns("Type-en").MinimumWidth = 40
            .Columns("Type-en").Width = 210
            .Columns("Type-en").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-en").Visible = False


            .Columns.Add("Type-t3", sLX_DGV_Belts(5))
            .Columns("Type-t3").MinimumWidth = 40
            .Columns("Type-t3").Width = 210
            .Columns("Type-t3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-t3").Visible = False

            .Columns.Add("Type-t4", sLX_DGV_Belts(6))
            .Columns("Type-t4").MinimumWidth = 40
            .Columns("Type-t4").Width = 210
            .Columns("Type-t4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-t4").Visible = False


            .Columns.Add("Color-Info", sLX_DGV_Belts(7))
            .Columns("Color-Info").MinimumWidth = 40
            .Columns("Color-Info").Width = 80
            .Columns("Color-Info").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Color-Info").Visible = False
            .Columns("Color-Info").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Color-ID", sLX_DGV_Belts(8))
            .Columns("Color-ID").MinimumWidth = 40
            .Columns("Color-ID").Width = 80
            .Columns("Color-ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Color-ID").Visible = False
            .Columns("Color-ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Numeric columns get a Decimal value type and receive Decimal values from
            ' ToCatalogueDecimal. Sorting then compares numbers rather than text, so 100 sorts
            ' after 20 instead of before it.
            .Columns.Add("Belt_width_max", sLX_DGV_Belts(9))
            .Columns("Belt_width_max").MinimumWidth = 40
            .Columns("Belt_width_max").Width = 80
            .Columns("Belt_width_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_width_max").Visible = True
            .Columns("Belt_width_max").ValueType = GetType(System.Decimal)

            .Columns.Add("Belt_thickness", sLX_DGV_Belts(10))
            .Columns("Belt_thickness").MinimumWidth = 40
            .Columns("Belt_thickness").Width = 80
            .Columns("Belt_thickness").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_thickness").Visible = True
            .Columns("Belt_thickness").ValueType = GetType(System.Decimal)

            .Columns.Add("Belt_area_rel_mass", sLX_DGV_Belts(11))
            .Columns("Belt_area_rel_mass").MinimumWidth = 40
            .Columns("Belt_area_rel_mass").Width = 65
            .Columns("Belt_area_rel_mass").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_area_rel_mass").Visible = True
            .Columns("Belt_area_rel_mass").ValueType = GetType(System.Decimal)

            .Columns.Add("Belt_dmin1", sLX_DGV_Belts(12))
            .Columns("Belt_dmin1").MinimumWidth = 40
            .Columns("Belt_dmin1").Width = 75
            .Columns("Belt_dmin1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_dmin1").Visible = True
            .Columns("Belt_dmin1").ValueType = GetType(System.Decimal)

            .Columns.Add("Belt_dmin2", sLX_DGV_Belts(13))
            .Columns("Belt_dmin2").MinimumWidth = 40
            .Columns("Belt_dmin2").Width = 75
            .Columns("Belt_dmin2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_dmin2").Visible = True
            .Columns("Belt_dmin2").ValueType = GetType(System.Decimal)


            .Columns.Add("Belt_Temp_min", sLX_DGV_Belts(14))
            .Columns("Belt_Temp_min").MinimumWidth = 40
            .Columns("Belt_Temp_min").Width = 70
            .Columns("Belt_Temp_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_Temp_min").Visible = True
            .Columns("Belt_Temp_min").ValueType = GetType(System.Decimal)

            .Columns.Add("Belt_Temp_max", sLX_DGV_Belts(15))
            .Columns("Belt_Temp_max").MinimumWidth = 40
            .Columns("Belt_Temp_max").Width = 70
            .Columns("Belt_Temp_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_Temp_max").Visible = True
            .Columns("Belt_Temp_max").ValueType = GetType(System.Decimal)


            .Columns.Add("Belt_hardness", sLX_DGV_Belts(16))
            .Columns("Belt_hardness").MinimumWidth = 40
            .Columns("Belt_hardness").Width = 65
            .Columns("Belt_hardness").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Belt_hardness").Visible = True
            .Columns("Belt_hardness").ValueType = GetType(System.Decimal)


            ' The remarks come in four language variants (fields 17 to 20), like the type names in
            ' fields 3 to 6. All start hidden, and the language switch below makes one of each
            ' visible.
            .Columns.Add("Remarks-de", sLX_DGV_Belts(17))
            .Columns("Remarks-de").MinimumWidth = 40
            .Columns("Remarks-de").Width = 210
            .Columns("Remarks-de").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Remarks-de").Visible = False


            .Columns.Add("Remarks-en", sLX_DGV_Belts(18))
            .Columns("Remarks-en").MinimumWidth = 40
            .Columns("Remarks-en").Width = 210
            .Columns("Remarks-en").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Remarks-en").Visible = False

            .Columns.Add("Remarks-t3", sLX_DGV_Belts(19))
            .Columns("Remarks-t3").MinimumWidth = 40
            .Columns("Remarks-t3").Width = 210
            .Columns("Remarks-t3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Remarks-t3").Visible = False


            .Columns.Add("Remarks-t4", sLX_DGV_Belts(20))
            .Columns("Remarks-t4").MinimumWidth = 40
            .Columns("Remarks-t4").Width = 210
            .Columns("Remarks-t4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Remarks-t4").Visible = False


            ' MK-rollend and MK-stehend (fields 21 and 22) stay hidden as text. The suitability
            ' filter tests them with Val, and the image columns pic_CB21 and pic_CB22 show them on
            ' screen.
            .Columns.Add("MK-rollend", sLX_DGV_Belts(21))
            .Columns("MK-rollend").MinimumWidth = 20
            .Columns("MK-rollend").Width = 40
            .Columns("MK-rollend").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("MK-rollend").Visible = False
            .Columns("MK-rollend").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("MK-stehend", sLX_DGV_Belts(22))
            .Columns("MK-stehend").MinimumWidth = 20
            .Columns("MK-stehend").Width = 40
            .Columns("MK-stehend").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("MK-stehend").Visible = False
            .Columns("MK-stehend").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("MK-Radius", sLX_DGV_Belts(23))
            .Columns("MK-Radius").MinimumWidth = 40
            .Columns("MK-Radius").Width = 60
            .Columns("MK-Radius").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("MK-Radius").Visible = True
            .Columns("MK-Radius").ValueType = GetType(System.Decimal)

            .Columns.Add("myT", sLX_DGV_Belts(24))
            .Columns("myT").MinimumWidth = 40
            .Columns("myT").Width = 60
            .Columns("myT").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myT").Visible = True
            .Columns("myT").ValueType = GetType(System.Decimal)

            .Columns.Add("myR", sLX_DGV_Belts(25))
            .Columns("myR").MinimumWidth = 40
            .Columns("myR").Width = 60
            .Columns("myR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myR").Visible = True
            .Columns("myR").ValueType = GetType(System.Decimal)

            .Columns.Add("myStau", sLX_DGV_Belts(26))
            .Columns("myStau").MinimumWidth = 40
            .Columns("myStau").Width = 60
            .Columns("myStau").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myStau").Visible = True
            .Columns("myStau").ValueType = GetType(System.Decimal)

            .Columns.Add("k1", sLX_DGV_Belts(27))
            .Columns("k1").MinimumWidth = 40
            .Columns("k1").Width = 65
            .Columns("k1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("k1").Visible = True
            .Columns("k1").ValueType = GetType(System.Decimal)

            .Columns.Add("kmax", sLX_DGV_Belts(28))
            .Columns("kmax").MinimumWidth = 40
            .Columns("kmax").Width = 65
            .Columns("kmax").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("kmax").Visible = True
            .Columns("kmax").ValueType = GetType(System.Decimal)

            .Columns.Add("myAT1", sLX_DGV_Belts(29))
            .Columns("myAT1").MinimumWidth = 40
            .Columns("myAT1").Width = 65
            .Columns("myAT1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myAT1").Visible = True
            .Columns("myAT1").ValueType = GetType(System.Decimal)
            .Columns.Add("myAT2", sLX_DGV_Belts(30))
            .Columns("myAT2").MinimumWidth = 40
            .Columns("myAT2").Width = 65
            .Columns("myAT2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myAT2").Visible = True
            .Columns("myAT2").ValueType = GetType(System.Decimal)
            .Columns.Add("myAT3", sLX_DGV_Belts(31))
            .Columns("myAT3").MinimumWidth = 40
            .Columns("myAT3").Width = 65
            .Columns("myAT3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myAT3").Visible = True
            .Columns("myAT3").ValueType = GetType(System.Decimal)
            .Columns.Add("myAT4", sLX_DGV_Belts(32))
            .Columns("myAT4").MinimumWidth = 40
            .Columns("myAT4").Width = 65
            .Columns("myAT4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("myAT4").Visible = True
            .Columns("myAT4").ValueType = GetType(System.Decimal)


            .Columns.Add("pzul1", sLX_DGV_Belts(33))
            .Columns("pzul1").MinimumWidth = 40
            .Columns("pzul1").Width = 65
            .Columns("pzul1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pzul1").Visible = True
            .Columns("pzul1").ValueType = GetType(System.Decimal)
            .Columns.Add("pzul2", sLX_DGV_Belts(34))
            .Columns("pzul2").MinimumWidth = 40
            .Columns("pzul2").Width = 65
            .Columns("pzul2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pzul2").Visible = True
            .Columns("pzul2").ValueType = GetType(System.Decimal)
            .Columns.Add("pzul3", sLX_DGV_Belts(35))
            .Columns("pzul3").MinimumWidth = 40
            .Columns("pzul3").Width = 65
            .Columns("pzul3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pzul3").Visible = True
            .Columns("pzul3").ValueType = GetType(System.Decimal)
            .Columns.Add("pzul4", sLX_DGV_Belts(36))
            .Columns("pzul4").MinimumWidth = 40
            .Columns("pzul4").Width = 65
            .Columns("pzul4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pzul4").Visible = True
            .Columns("pzul4").ValueType = GetType(System.Decimal)

            ' The flag fields 37 to 53 are all hidden text columns. Their values are still stored
            ' per row, and 17 image columns inserted after the row loop carry their captions on
            ' screen.
            .Columns.Add("EC", sLX_DGV_Belts(37))
            .Columns("EC").MinimumWidth = 40
            .Columns("EC").Width = 40
            .Columns("EC").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("EC").Visible = False
            .Columns("EC").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("FDA", sLX_DGV_Belts(38))
            .Columns("FDA").MinimumWidth = 40
            .Columns("FDA").Width = 40
            .Columns("FDA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("FDA").Visible = False
            .Columns("FDA").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Halal", sLX_DGV_Belts(39))
            .Columns("Halal").MinimumWidth = 40
            .Columns("Halal").Width = 40
            .Columns("Halal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Halal").Visible = False
            .Columns("Halal").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("quersteif", sLX_DGV_Belts(40))
            .Columns("quersteif").MinimumWidth = 40
            .Columns("quersteif").Width = 40
            .Columns("quersteif").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("quersteif").Visible = False
            .Columns("quersteif").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("muldung", sLX_DGV_Belts(41))
            .Columns("muldung").MinimumWidth = 40
            .Columns("muldung").Width = 40
            .Columns("muldung").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("muldung").Visible = False
            .Columns("muldung").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("schwer_entflammbar", sLX_DGV_Belts(42))
            .Columns("schwer_entflammbar").MinimumWidth = 40
            .Columns("schwer_entflammbar").Width = 40
            .Columns("schwer_entflammbar").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("schwer_entflammbar").Visible = False
            .Columns("schwer_entflammbar").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("oel_fett_bestaendig", sLX_DGV_Belts(43))
            .Columns("oel_fett_bestaendig").MinimumWidth = 40
            .Columns("oel_fett_bestaendig").Width = 40
            .Columns("oel_fett_bestaendig").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("oel_fett_bestaendig").Visible = False
            .Columns("oel_fett_bestaendig").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("antistatisch", sLX_DGV_Belts(44))
            .Columns("antistatisch").MinimumWidth = 40
            .Columns("antistatisch").Width = 40
            .Columns("antistatisch").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("antistatisch").Visible = False
            .Columns("antistatisch").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("kurve", sLX_DGV_Belts(45))
            .Columns("kurve").MinimumWidth = 40
            .Columns("kurve").Width = 40
            .Columns("kurve").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("kurve").Visible = False
            .Columns("kurve").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("profile_TS", sLX_DGV_Belts(46))
            .Columns("profile_TS").MinimumWidth = 40
            .Columns("profile_TS").Width = 40
            .Columns("profile_TS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("profile_TS").Visible = False
            .Columns("profile_TS").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("profile_LS", sLX_DGV_Belts(47))
            .Columns("profile_LS").MinimumWidth = 40
            .Columns("profile_LS").Width = 40
            .Columns("profile_LS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("profile_LS").Visible = False
            .Columns("profile_LS").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("Wellkante", sLX_DGV_Belts(48))
            .Columns("Wellkante").MinimumWidth = 40
            .Columns("Wellkante").Width = 40
            .Columns("Wellkante").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Wellkante").Visible = False
            .Columns("Wellkante").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("OStruktur", sLX_DGV_Belts(49))
            .Columns("OStruktur").MinimumWidth = 40
            .Columns("OStruktur").Width = 40
            .Columns("OStruktur").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("OStruktur").Visible = False
            .Columns("OStruktur").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("BS_GT", sLX_DGV_Belts(50))
            .Columns("BS_GT").MinimumWidth = 40
            .Columns("BS_GT").Width = 40
            .Columns("BS_GT").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("BS_GT").Visible = False
            .Columns("BS_GT").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("BS_R", sLX_DGV_Belts(51))
            .Columns("BS_R").MinimumWidth = 40
            .Columns("BS_R").Width = 40
            .Columns("BS_R").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("BS_R").Visible = False
            .Columns("BS_R").SortMode = DataGridViewColumnSortMode.NotSortable


            .Columns.Add("stau", sLX_DGV_Belts(52))
            .Columns("stau").MinimumWidth = 40
            .Columns("stau").Width = 40
            .Columns("stau").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("stau").Visible = False
            .Columns("stau").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("mechVerb", sLX_DGV_Belts(53))
            .Columns("mechVerb").MinimumWidth = 40
            .Columns("mechVerb").Width = 40
            .Columns("mechVerb").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("mechVerb").Visible = False
            .Columns("mechVerb").SortMode = DataGridViewColumnSortMode.NotSortable

            ' C54 gets only visibility and sort settings. It still has to be added so that field
            ' 54 keeps its position and Annotations stays at index 55.
            .Columns.Add("C54", sLX_DGV_Belts(54))
            .Columns("C54").Visible = False
            .Columns("C54").SortMode = DataGridViewColumnSortMode.NotSortable


            ' Annotations (field 55) is the last positional column and one of the fields the text
            ' search scans in both languages.
            .Columns.Add("Annotations", sLX_DGV_Belts(55))
            .Columns("Annotations").MinimumWidth = 40
            .Columns("Annotations").Width = 210
            .Columns("Annotations").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Annotations").Visible = True

        End With

        ' Only "en" selects the English type and remark columns; every other language value falls
        ' back to the German ones. The t3/t4 variants stay hidden in both cases. The search below
        ' scans the same two fields per language (4/18 or 3/17).
        Select Case sLanguage
            Case "en"
                DGV_Belts.Columns("Type-en").Visible = True
                DGV_Belts.Columns("Remarks-en").Visible = True
            Case Else
                DGV_Belts.Columns("Type-de").Visible = True
                DGV_Belts.Columns("Remarks-de").Visible = True
        End Select

        ' The image columns are only configured here and are inserted after the row loop. With
        ' DisplayedCells auto-sizing, the grid fits their width to the visible content, and
        ' MinimumWidth keeps them from shrinking below 20.
        Dim pic_Status As New DataGridViewImageColumn
        With pic_Status
            .Name = "pic_Status"
            .HeaderText = "□"
            .MinimumWidth = 20
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        ' Takes the Color-ID caption (index 8), because it is inserted next to the hidden Color-ID
        ' column and stands in for it on screen.
        Dim pic_Color As New DataGridViewImageColumn
        With pic_Color
            .Name = "pic_Color"
            .HeaderText = ""
            .HeaderText = sLX_DGV_Belts(8)
            .MinimumWidth = 20
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        ' The flag image columns reuse the caption of the text field whose number is in their
        ' name. For example, pic_CB21 shows sLX_DGV_Belts(21), the MK-rollend caption.
        Dim pic_CB21 As New DataGridViewImageColumn
        With pic_CB21
            .Name = "pic_CB21"
            .HeaderText = sLX_DGV_Belts(21)
            .MinimumWidth = 20
            .Width = 40
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB22 As New DataGridViewImageColumn
        With pic_CB22
            .Name = "pic_CB22"
            .HeaderText = sLX_DGV_Belts(22)
            .MinimumWidth = 20
            .Width = 40
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB37 As New DataGridViewImageColumn
        With pic_CB37
            .Name = "pic_CB37"
            .HeaderText = sLX_DGV_Belts(37)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB38 As New DataGridViewImageColumn
        With pic_CB38
            .Name = "pic_CB38"
            .HeaderText = sLX_DGV_Belts(38)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB39 As New DataGridViewImageColumn
        With pic_CB39
            .Name = "pic_CB39"
            .HeaderText = sLX_DGV_Belts(39)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB40 As New DataGridViewImageColumn
        With pic_CB40
            .Name = "pic_CB40"
            .HeaderText = sLX_DGV_Belts(40)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB41 As New DataGridViewImageColumn
        With pic_CB41
            .Name = "pic_CB41"
            .HeaderText = sLX_DGV_Belts(41)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB42 As New DataGridViewImageColumn
        With pic_CB42
            .Name = "pic_CB42"
            .HeaderText = sLX_DGV_Belts(42)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB43 As New DataGridViewImageColumn
        With pic_CB43
            .Name = "pic_CB43"
            .HeaderText = sLX_DGV_Belts(43)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB44 As New DataGridViewImageColumn
        With pic_CB44
            .Name = "pic_CB44"
            .HeaderText = sLX_DGV_Belts(44)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB45 As New DataGridViewImageColumn
        With pic_CB45
            .Name = "pic_CB45"
            .HeaderText = sLX_DGV_Belts(45)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB46 As New DataGridViewImageColumn
        With pic_CB46
            .Name = "pic_CB46"
            .HeaderText = sLX_DGV_Belts(46)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB47 As New DataGridViewImageColumn
        With pic_CB47
            .Name = "pic_CB47"
            .HeaderText = sLX_DGV_Belts(47)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB48 As New DataGridViewImageColumn
        With pic_CB48
            .Name = "pic_CB48"
            .HeaderText = sLX_DGV_Belts(48)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB49 As New DataGridViewImageColumn
        With pic_CB49
            .Name = "pic_CB49"
            .HeaderText = sLX_DGV_Belts(49)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB50 As New DataGridViewImageColumn
        With pic_CB50
            .Name = "pic_CB50"
            .HeaderText = sLX_DGV_Belts(50)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB51 As New DataGridViewImageColumn
        With pic_CB51
            .Name = "pic_CB51"
            .HeaderText = sLX_DGV_Belts(51)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB52 As New DataGridViewImageColumn
        With pic_CB52
            .Name = "pic_CB52"
            .HeaderText = sLX_DGV_Belts(52)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With

        Dim pic_CB53 As New DataGridViewImageColumn
        With pic_CB53
            .Name = "pic_CB53"
            .HeaderText = sLX_DGV_Belts(53)
            .MinimumWidth = 20
            .Width = 60
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
        End With


        Dim iC As Integer
        Dim bShowEntry As Boolean


        ' For each table row, bShowEntry starts True. Every check below can only turn it off, so a
        ' row appears only if it passes all active checks in sequence.
        For iC = 1 To iMaxRow
            bShowEntry = True

            ' The suitability filter runs only when bBelts_ShowSuitableOnly is set. Both branches
            ' apply the same tests, one to sC_Belts and one to sS_Belts.
            If bBelts_ShowSuitableOnly Then 'Filter
                If iBelts_ViewMode = 2 Then
                    ' Commas are turned into dots before Val, because Val reads only a dot as the
                    ' decimal separator: Val("12,5") gives 12 but Val("12.5") gives 12.5. The row
                    ' is hidden when the required minimum temperature lies below the belt's
                    ' minimum. For example, a requirement of -20 against a belt value of "-10"
                    ' hides the row.
                    If dCBC_Temp_min < CDbl(Val(Replace(sC_Belts(iC, 14), ",", "."))) Then bShowEntry = False
                    ' The row is hidden when the required maximum exceeds the belt's maximum. For
                    ' example, 80 against "60" hides it. An empty field gives Val 0, so it hides
                    ' the belt for any positive requirement.
                    If dCBC_Temp_max > CDbl(Val(Replace(sC_Belts(iC, 15), ",", "."))) Then bShowEntry = False
                    ' Each requirement flag (EC, FDA, Halal) demands the matching belt field (37,
                    ' 38, 39) to be nonzero. An empty field or "0" gives Val 0 and hides the row;
                    ' "1" keeps it.
                    If bCBC_EC Then
                        If Val(sC_Belts(iC, 37)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_FDA Then
                        If Val(sC_Belts(iC, 38)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_Halal Then
                        If Val(sC_Belts(iC, 39)) = 0 Then bShowEntry = False
                    End If
                    ' Design styles 3 and 4 require field 41 (muldung) to be nonzero. Any other
                    ' style skips this check.
                    If iCBC_Design_Style = 3 Or iCBC_Design_Style = 4 Then
                        If Val(sC_Belts(iC, 41)) = 0 Then bShowEntry = False
                    End If
                    ' The belt's kmax (field 28) must reach the required value. For example, a
                    ' requirement of 1.2 against "1,0" (read as 1.0) hides the row, while "1,5"
                    ' keeps it.
                    If dCBC_Main_Belt_Kmax_erf > CDbl(Val(Replace(sC_Belts(iC, 28), ",", "."))) Then bShowEntry = False
                    ' Either RMK design flag requires field 21 (MK-rollend) to be nonzero. Either
                    ' SMK flag below requires field 22 (MK-stehend).
                    If bCBC_Design_RMK1 Or bCBC_Design_RMK2 Then
                        If Val(sC_Belts(iC, 21)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_Design_SMK1 Or bCBC_Design_SMK2 Then
                        If Val(sC_Belts(iC, 22)) = 0 Then bShowEntry = False
                    End If
                Else
                    ' Same tests as the branch above, applied to the sS_Belts table.
                    If dCBC_Temp_min < CDbl(Val(Replace(sS_Belts(iC, 14), ",", "."))) Then bShowEntry = False
                    If dCBC_Temp_max > CDbl(Val(Replace(sS_Belts(iC, 15), ",", "."))) Then bShowEntry = False
                    If bCBC_EC Then
                        If Val(sS_Belts(iC, 37)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_FDA Then
                        If Val(sS_Belts(iC, 38)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_Halal Then
                        If Val(sS_Belts(iC, 39)) = 0 Then bShowEntry = False
                    End If
                    If iCBC_Design_Style = 3 Or iCBC_Design_Style = 4 Then
                        If Val(sS_Belts(iC, 41)) = 0 Then bShowEntry = False
                    End If

                    If dCBC_Main_Belt_Kmax_erf > CDbl(Val(Replace(sS_Belts(iC, 28), ",", "."))) Then bShowEntry = False

                    If bCBC_Design_RMK1 Or bCBC_Design_RMK2 Then
                        If Val(sS_Belts(iC, 21)) = 0 Then bShowEntry = False
                    End If
                    If bCBC_Design_SMK1 Or bCBC_Design_SMK2 Then
                        If Val(sS_Belts(iC, 22)) = 0 Then bShowEntry = False
                    End If
                End If
            End If

            ' The favourites filter keeps only rows whose status field 1 reads exactly 1 through
            ' Val. It combines with the suitability filter, so both must pass.
            If bBelts_ShowFavsOnly Then
                If iBelts_ViewMode = 2 Then
                    If Val(sC_Belts(iC, 1)) <> 1 Then bShowEntry = False
                Else
                    If Val(sS_Belts(iC, 1)) <> 1 Then bShowEntry = False
                End If
            End If

            If bBelts_Search Then
                ' The found flag is reset per table row. If no scanned field contains the search
                ' text, the row is hidden after the field loop.
                bBelts_BeltFound = False
                sBelts_DBSearchText = ""

                'search loop in DB
                For i = 2 To 55

                    ' Only five fields per language are scanned: 2, 4, 7, 18 and 55 for "en", and
                    ' 2, 3, 7, 17 and 55 otherwise. Field 2 is in both lists, so the text is set
                    ' on the first pass. For indices outside the list, the previous field's text
                    ' is tested again, which leaves the result unchanged.
                    Select Case sLanguage
                        Case "en"
                            Select Case i
                                Case 2, 4, 7, 18, 55
                                    If iBelts_ViewMode = 2 Then
                                        sBelts_DBSearchText = Trim(sC_Belts(iC, i))
                                    Else
                                        sBelts_DBSearchText = Trim(sS_Belts(iC, i))
                                    End If

                                    ' The field text is lowercased, stripped of spaces, and has
                                    ' its umlauts and ß spelled out. For example, "Müller Band"
                                    ' becomes "muellerband", so a search for "muellerb" finds it.
                                    sBelts_DBSearchText = LCase(sBelts_DBSearchText)
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, " ", "")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ä", "ae")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ö", "oe")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ü", "ue")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ß", "ss")
                            End Select
                        Case Else
                            Select Case i
                                Case 2, 3, 7, 17, 55
                                    If iBelts_ViewMode = 2 Then
                                        sBelts_DBSearchText = Trim(sC_Belts(iC, i))
                                    Else
                                        sBelts_DBSearchText = Trim(sS_Belts(iC, i))
                                    End If

                                    ' Same normalisation as the English branch, applied to the
                                    ' German field list.
                                    sBelts_DBSearchText = LCase(sBelts_DBSearchText)
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, " ", "")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ä", "ae")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ö", "oe")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ü", "ue")
                                    sBelts_DBSearchText = Replace(sBelts_DBSearchText, "ß", "ss")
                            End Select
                    End Select

                    ' CompareMethod.Text makes the containment test case-insensitive. One matching
                    ' field in the list is enough to mark the row as found.
                    If InStr(sBelts_DBSearchText, sBelts_SearchText, CompareMethod.Text) > 0 Then bBelts_BeltFound = True

                Next

                If Not bBelts_BeltFound Then
                    bShowEntry = False
                End If


            End If

            ' Status 9 hides a row regardless of every filter and search setting, even when all
            ' filter switches are off.
            If iBelts_ViewMode = 2 Then
                If Val(sC_Belts(iC, 1)) = 9 Then bShowEntry = False
            Else
                If Val(sS_Belts(iC, 1)) = 9 Then bShowEntry = False
            End If

            ' In view mode 1 with bShareware set, only the four IDs listed in field 0 are shown.
            ' The empty Case branches leave bShowEntry as it is, and every other ID is hidden.
            ' View mode 2 is not restricted here.
            If iBelts_ViewMode = 1 And bShareware Then

                Select Case sS_Belts(iC, 0) 'ID
                    Case "S_00001"
                    Case "S_00121"
                    Case "S_00341"
                    Case "S_00436"

                    Case Else
                        bShowEntry = False
                End Select
            End If

            ' Values are passed positionally, so their order must match the 56 columns added
            ' above. Fields 9 to 16 and 23 to 36 go through ToCatalogueDecimal to fit the Decimal
            ' columns, and all other fields are stored as the table strings.
            If bShowEntry Then
                If iBelts_ViewMode = 2 Then

                    ' Fields 9..16 and 23..36 must hold numbers that ToCatalogueDecimal can parse,
                    ' with a comma or a dot as decimal separator. An empty or non-numeric value
                    ' throws here and stops the fill with bFillMode still True.
                    DGV_Belts.Rows.Add(sC_Belts(iC, 0), sC_Belts(iC, 1), sC_Belts(iC, 2), sC_Belts(iC, 3),
                                sC_Belts(iC, 4), sC_Belts(iC, 5), sC_Belts(iC, 6),
                                sC_Belts(iC, 7), sC_Belts(iC, 8), ToCatalogueDecimal(sC_Belts(iC, 9)), ToCatalogueDecimal(sC_Belts(iC, 10)),
                                ToCatalogueDecimal(sC_Belts(iC, 11)), ToCatalogueDecimal(sC_Belts(iC, 12)), ToCatalogueDecimal(sC_Belts(iC, 13)),
                                ToCatalogueDecimal(sC_Belts(iC, 14)), ToCatalogueDecimal(sC_Belts(iC, 15)), ToCatalogueDecimal(sC_Belts(iC, 16)),
                                sC_Belts(iC, 17), sC_Belts(iC, 18), sC_Belts(iC, 19), sC_Belts(iC, 20),
                                sC_Belts(iC, 21), sC_Belts(iC, 22), ToCatalogueDecimal(sC_Belts(iC, 23)), ToCatalogueDecimal(sC_Belts(iC, 24)),
                                ToCatalogueDecimal(sC_Belts(iC, 25)), ToCatalogueDecimal(sC_Belts(iC, 26)), ToCatalogueDecimal(sC_Belts(iC, 27)), ToCatalogueDecimal(sC_Belts(iC, 28)),
                                ToCatalogueDecimal(sC_Belts(iC, 29)), ToCatalogueDecimal(sC_Belts(iC, 30)), ToCatalogueDecimal(sC_Belts(iC, 31)), ToCatalogueDecimal(sC_Belts(iC, 32)),
                                ToCatalogueDecimal(sC_Belts(iC, 33)), ToCatalogueDecimal(sC_Belts(iC, 34)), ToCatalogueDecimal(sC_Belts(iC, 35)), ToCatalogueDecimal(sC_Belts(iC, 36)),
                                sC_Belts(iC, 37), sC_Belts(iC, 38), sC_Belts(iC, 39), sC_Belts(iC, 40), sC_Belts(iC, 41), sC_Belts(iC, 42), sC_Belts(iC, 43), sC_Belts(iC, 44), sC_Belts(iC, 45), sC_Belts(iC, 46),
                                sC_Belts(iC, 47), sC_Belts(iC, 48), sC_Belts(iC, 49), sC_Belts(iC, 50), sC_Belts(iC, 51), sC_Belts(iC, 52), sC_Belts(iC, 53), sC_Belts(iC, 54), sC_Belts(iC, 55))
                Else
                    ' Same positional row layout, read from sS_Belts.
                    DGV_Belts.Rows.Add(sS_Belts(iC, 0), sS_Belts(iC, 1), sS_Belts(iC, 2), sS_Belts(iC, 3),
                                sS_Belts(iC, 4), sS_Belts(iC, 5), sS_Belts(iC, 6),
                                sS_Belts(iC, 7), sS_Belts(iC, 8), ToCatalogueDecimal(sS_Belts(iC, 9)), ToCatalogueDecimal(sS_Belts(iC, 10)),
                                ToCatalogueDecimal(sS_Belts(iC, 11)), ToCatalogueDecimal(sS_Belts(iC, 12)), ToCatalogueDecimal(sS_Belts(iC, 13)),
                                ToCatalogueDecimal(sS_Belts(iC, 14)), ToCatalogueDecimal(sS_Belts(iC, 15)), ToCatalogueDecimal(sS_Belts(iC, 16)),
                                sS_Belts(iC, 17), sS_Belts(iC, 18), sS_Belts(iC, 19), sS_Belts(iC, 20),
                                sS_Belts(iC, 21), sS_Belts(iC, 22), ToCatalogueDecimal(sS_Belts(iC, 23)), ToCatalogueDecimal(sS_Belts(iC, 24)),
                                ToCatalogueDecimal(sS_Belts(iC, 25)), ToCatalogueDecimal(sS_Belts(iC, 26)), ToCatalogueDecimal(sS_Belts(iC, 27)), ToCatalogueDecimal(sS_Belts(iC, 28)),
                                ToCatalogueDecimal(sS_Belts(iC, 29)), ToCatalogueDecimal(sS_Belts(iC, 30)), ToCatalogueDecimal(sS_Belts(iC, 31)), ToCatalogueDecimal(sS_Belts(iC, 32)),
                                ToCatalogueDecimal(sS_Belts(iC, 33)), ToCatalogueDecimal(sS_Belts(iC, 34)), ToCatalogueDecimal(sS_Belts(iC, 35)), ToCatalogueDecimal(sS_Belts(iC, 36)),
                                sS_Belts(iC, 37), sS_Belts(iC, 38), sS_Belts(iC, 39), sS_Belts(iC, 40), sS_Belts(iC, 41), sS_Belts(iC, 42), sS_Belts(iC, 43), sS_Belts(iC, 44), sS_Belts(iC, 45), sS_Belts(iC, 46),
                                sS_Belts(iC, 47), sS_Belts(iC, 48), sS_Belts(iC, 49), sS_Belts(iC, 50), sS_Belts(iC, 51), sS_Belts(iC, 52), sS_Belts(iC, 53), sS_Belts(iC, 54), sS_Belts(iC, 55))
                End If
            End If
        Next

        ' The image columns are inserted only after all rows exist, because Rows.Add maps values
        ' by column position. Inserting them earlier would shift every following value into the
        ' wrong column. Each insert moves later columns one place right, so every target index
        ' counts the grid as it is at that moment.
        DGV_Belts.Columns.Insert(1, pic_Status)
        ' After pic_Status went in at 1, Color-Info moved from 7 to 8 and Color-ID from 8 to 9.
        ' Inserting at 9 therefore places pic_Color between them, just before the hidden Color-ID
        ' column.
        DGV_Belts.Columns.Insert(9, pic_Color)

        ' After two inserts, Remarks-en sits at 20 and Remarks-t3 at 21. The two MK image columns
        ' land after Remarks-en, and the hidden MK text columns move to 25 and 26.
        DGV_Belts.Columns.Insert(21, pic_CB21)
        DGV_Belts.Columns.Insert(22, pic_CB22)

        ' After four inserts, pzul4 sits at 40 and EC at 41. The following 17 inserts at 41 to 57
        ' form one block before the hidden flag text columns, in this order: 37, 38, 39, 50, 51,
        ' 40, 41, 52, 42 to 49, then 53.
        DGV_Belts.Columns.Insert(41, pic_CB37)
        DGV_Belts.Columns.Insert(42, pic_CB38)
        DGV_Belts.Columns.Insert(43, pic_CB39)
        DGV_Belts.Columns.Insert(44, pic_CB50)
        DGV_Belts.Columns.Insert(45, pic_CB51)

        ' Continues the flag block: quersteif (40) and muldung (41) follow the two BS images.
        DGV_Belts.Columns.Insert(46, pic_CB40)
        DGV_Belts.Columns.Insert(47, pic_CB41)

        ' stau (52) comes before the other flags, and mechVerb (53) closes the block at position
        ' 57.
        DGV_Belts.Columns.Insert(48, pic_CB52)
        DGV_Belts.Columns.Insert(49, pic_CB42)
        DGV_Belts.Columns.Insert(50, pic_CB43)
        DGV_Belts.Columns.Insert(51, pic_CB44)
        DGV_Belts.Columns.Insert(52, pic_CB45)
        DGV_Belts.Columns.Insert(53, pic_CB46)
        DGV_Belts.Columns.Insert(54, pic_CB47)
        DGV_Belts.Columns.Insert(55, pic_CB48)
        DGV_Belts.Columns.Insert(56, pic_CB49)
        DGV_Belts.Columns.Insert(57, pic_CB53)

        ' With at least one row, the first row is selected and its ID is turned into iBelts_Index.
        ' iBelts_Index is set to 0 first, so it stays 0 if reading the ID fails.
        If DGV_Belts.Rows.Count > 0 Then
            DGV_Belts.Rows(0).Selected = True
            Dim s As String = ""
            iBelts_Index = 0
            Try
                ' Drops the first three characters of the ID and lets Val read the rest. For
                ' example, "S_00121" gives "0121", which gives 121. A missing value or an ID
                ' shorter than three characters throws, and the empty Catch leaves iBelts_Index at
                ' 0.
                s = DGV_Belts.Rows(0).Cells("ID").Value.ToString.Substring(3)
                iBelts_Index = Val(s)

            Catch ex As Exception

            End Try
            ' Row-level actions are enabled only when a row is selected.
            btn_SetFav.Enabled = True
            btn_SetDisabled.Enabled = True
            btn_RemoveFlag.Enabled = True
            btn_Belt_Edit.Enabled = True
            btn_Belt_Remove.Enabled = True
            ' Adding or copying is limited by the size of sC_Belts, even when standard belts are
            ' displayed. Once iC_Belts_Anz reaches iC_Belts_AnzMax, the button stays off.
            If iC_Belts_Anz >= iC_Belts_AnzMax Then
                btn_Belt_AddCopy.Enabled = False
            Else
                btn_Belt_AddCopy.Enabled = True
            End If
        Else
            ' With an empty grid, whether from an empty table or from filters that hid every row,
            ' all row actions including add/copy are disabled.
            btn_SetFav.Enabled = False
            btn_SetDisabled.Enabled = False
            btn_RemoveFlag.Enabled = False
            btn_Belt_Edit.Enabled = False
            btn_Belt_Remove.Enabled = False
            btn_Belt_AddCopy.Enabled = False
        End If

        ' Cleared only after the selection and button updates, so those steps still count as part
        ' of the fill.
        bFillMode = False

        ' Both labels show the full table counts, not the number of rows left after filtering.
        Label_Info_Standard.Text = sLX_Editor_Belts(2) & ": " & iS_Belts_Anz.ToString
        Label_Info_User.Text = sLX_Editor_Belts(3) & ": " & iC_Belts_Anz.ToString

        ' Returns keyboard focus to the grid, so the selected first row can be navigated at once.
        DGV_Belts.Focus()

    End Sub

End Class
