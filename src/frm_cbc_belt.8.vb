' Rebuilds the DGV_LongProf grid from state held outside this class. iBelt_LP_Anz gives the row
' count, the two-dimensional sBelt_LongProf supplies the cell texts, sLX_Belt supplies the header
' texts, and each character of sBeltProf_LP_DGV switches one column on or off. Fill_DGV_LongProf
' first wipes the grid, then adds 38 named text columns, then fills the rows, and only after that
' inserts eight image columns among them, because row values are matched to columns by position.
' For every flagged column the flag character index equals the sBelt_LongProf column it shows, so
' one index ties a data field, its grid column and its switch together. Last, the panel beside the
' grid gets a coloured or a grey picture depending on whether the grid holds rows.
Imports system.math

Imports telrato.modulconstants
Imports telrato.modulroutines
Imports telrato.modGlobalDeclarations
Imports telrato.mdl_cbc_dim


Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Can be called again at any time, because it discards all existing columns and rows first.
    ''' sBeltProf_LP_DGV must hold at least 41 characters, since index 40 is read; otherwise
    ''' Substring throws ArgumentOutOfRangeException. sBelt_LongProf must allow indexes 1 to
    ''' iBelt_LP_Anz in its first dimension and up to 40 in its second. Columns are later looked up
    ''' by the names given at Add, so renaming a column means changing every .Columns("...")
    ''' reference to it.
    ''' </summary>
    Private Sub Fill_DGV_LongProf()

        'GENERAL LOOP VARIABLE
        Dim i As Integer


        With Me.DGV_LongProf

            ' Clearing rows and then columns leaves an empty grid, so the fixed insert indexes at
            ' the end hold on every call and columns from an earlier call do not pile up.
            .RowCount = 0
            .ColumnCount = 0
            ' Applies only to rows added afterwards, so it has to be set before the row loop.
            .RowTemplate.Height = 20


            ' Hidden column that receives the 1-based loop counter as text, that is, the row
            ' number in sBelt_LongProf that the grid row came from.
            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Visibility comes from one character of sBeltProf_LP_DGV, turned into a Boolean by
            ' Visual Basic's implicit String-to-Boolean conversion. "0" gives False and any other
            ' digit gives True, while a character that is not numeric throws InvalidCastException.
            ' Here both the flag index and the data index are 1.
            .Columns.Add("Pos", sLX_Belt(50))
            .Columns("Pos").MinimumWidth = 40
            .Columns("Pos").Width = 40
            .Columns("Pos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Pos").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Pos").Visible = sBeltProf_LP_DGV.Substring(1, 1)

            ' Stck and Bez read no flag, so they stay visible whatever sBeltProf_LP_DGV holds;
            ' flag characters 2 and 4 are never read by this method.
            .Columns.Add("Stck", sLX_Belt(51))
            .Columns("Stck").MinimumWidth = 40
            .Columns("Stck").Width = 40
            .Columns("Stck").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Stck").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Herst", sLX_Belt(52))
            .Columns("Herst").MinimumWidth = 40
            .Columns("Herst").Width = 100
            .Columns("Herst").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Herst").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Herst").Visible = sBeltProf_LP_DGV.Substring(3, 1)

            .Columns.Add("Bez", sLX_Belt(53))
            .Columns("Bez").MinimumWidth = 40
            .Columns("Bez").Width = 140
            .Columns("Bez").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bez").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Hidden text column holding sBelt_LongProf column 5; what the user sees for it is the
            ' pic_Type image column inserted later, which uses flag 5. Color, EC, FDA, Halal,
            ' equate, ProfPos and Prof_quer follow the same pattern, each with its own image
            ' column.
            .Columns.Add("Type", "Type")
            .Columns("Type").MinimumWidth = 10
            .Columns("Type").Width = 40
            .Columns("Type").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Type").Visible = False
            .Columns("Type").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Color", "Color")
            .Columns("Color").MinimumWidth = 10
            .Columns("Color").Width = 40
            .Columns("Color").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Color").Visible = False
            .Columns("Color").SortMode = DataGridViewColumnSortMode.NotSortable


            ' The flag index jumps here from 6 to 8. Data column 7 is shown later in the hidden
            ' ProfPos column, and flag 7 switches pic_Side.
            .Columns.Add("W", sLX_Belt(54))
            .Columns("W").MinimumWidth = 40
            .Columns("W").Width = 70
            .Columns("W").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("W").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("W").Visible = sBeltProf_LP_DGV.Substring(8, 1)

            .Columns.Add("H", sLX_Belt(55))
            .Columns("H").MinimumWidth = 40
            .Columns("H").Width = 70
            .Columns("H").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("H").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("H").Visible = sBeltProf_LP_DGV.Substring(9, 1)

            .Columns.Add("S", sLX_Belt(74))
            .Columns("S").MinimumWidth = 40
            .Columns("S").Width = 70
            .Columns("S").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("S").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("S").Visible = sBeltProf_LP_DGV.Substring(10, 1)

            .Columns.Add("T", sLX_Belt(75))
            .Columns("T").MinimumWidth = 40
            .Columns("T").Width = 70
            .Columns("T").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("T").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("T").Visible = sBeltProf_LP_DGV.Substring(11, 1)

            .Columns.Add("P", sLX_Belt(76))
            .Columns("P").MinimumWidth = 40
            .Columns("P").Width = 70
            .Columns("P").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("P").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("P").Visible = sBeltProf_LP_DGV.Substring(12, 1)

            ' Flag and data index 13 are skipped; nothing in this method reads either of them.
            .Columns.Add("Abm", sLX_Belt(56))
            .Columns("Abm").MinimumWidth = 40
            .Columns("Abm").Width = 140
            .Columns("Abm").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Abm").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Abm").Visible = sBeltProf_LP_DGV.Substring(14, 1)

            .Columns.Add("e_min", sLX_Belt(57))
            .Columns("e_min").MinimumWidth = 40
            .Columns("e_min").Width = 70
            .Columns("e_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("e_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("e_min").Visible = sBeltProf_LP_DGV.Substring(15, 1)

            .Columns.Add("a_min", sLX_Belt(65))
            .Columns("a_min").MinimumWidth = 40
            .Columns("a_min").Width = 70
            .Columns("a_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("a_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("a_min").Visible = sBeltProf_LP_DGV.Substring(16, 1)

            .Columns.Add("dT_min", sLX_Belt(62))
            .Columns("dT_min").MinimumWidth = 40
            .Columns("dT_min").Width = 70
            .Columns("dT_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("dT_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("dT_min").Visible = sBeltProf_LP_DGV.Substring(17, 1)

            .Columns.Add("dL_min", sLX_Belt(63))
            .Columns("dL_min").MinimumWidth = 40
            .Columns("dL_min").Width = 70
            .Columns("dL_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("dL_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("dL_min").Visible = sBeltProf_LP_DGV.Substring(18, 1)

            .Columns.Add("d2_min", sLX_Belt(77))
            .Columns("d2_min").MinimumWidth = 40
            .Columns("d2_min").Width = 70
            .Columns("d2_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("d2_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("d2_min").Visible = sBeltProf_LP_DGV.Substring(19, 1)

            ' Grid order departs from array order here. After d2_min (index 19) come Tmin and Tmax
            ' with indexes 24 and 25, while indexes 20 to 23 appear further right as kgm, pl,
            ' equate and mE. The Rows.Add argument list repeats this same order.
            .Columns.Add("Tmin", sLX_Belt(66))
            .Columns("Tmin").MinimumWidth = 40
            .Columns("Tmin").Width = 70
            .Columns("Tmin").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Tmin").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Tmin").Visible = sBeltProf_LP_DGV.Substring(24, 1)

            .Columns.Add("Tmax", sLX_Belt(67))
            .Columns("Tmax").MinimumWidth = 40
            .Columns("Tmax").Width = 70
            .Columns("Tmax").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Tmax").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Tmax").Visible = sBeltProf_LP_DGV.Substring(25, 1)


            ' EC, FDA and Halal hold data columns 26, 27 and 28 and stay hidden; the matching
            ' image columns pic_EC, pic_FDA and pic_Halal use flags 26, 27 and 28.
            .Columns.Add("EC", "EC")
            .Columns("EC").MinimumWidth = 40
            .Columns("EC").Width = 40
            .Columns("EC").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("EC").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("EC").Visible = False

            .Columns.Add("FDA", "FDA")
            .Columns("FDA").MinimumWidth = 40
            .Columns("FDA").Width = 40
            .Columns("FDA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("FDA").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("FDA").Visible = False

            .Columns.Add("Halal", "Halal")
            .Columns("Halal").MinimumWidth = 40
            .Columns("Halal").Width = 40
            .Columns("Halal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Halal").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Halal").Visible = False


            ' Bem shows data column 29 under flag 29, and it sits before the kgm group even though
            ' its index is higher.
            .Columns.Add("Bem", sLX_Belt(71))
            .Columns("Bem").MinimumWidth = 40
            .Columns("Bem").Width = 140
            .Columns("Bem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bem").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Bem").Visible = sBeltProf_LP_DGV.Substring(29, 1)


            .Columns.Add("kgm", sLX_Belt(58))
            .Columns("kgm").MinimumWidth = 40
            .Columns("kgm").Width = 70
            .Columns("kgm").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("kgm").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("kgm").Visible = sBeltProf_LP_DGV.Substring(20, 1)

            .Columns.Add("pl", sLX_Belt(59))
            .Columns("pl").MinimumWidth = 40
            .Columns("pl").Width = 70
            .Columns("pl").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pl").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("pl").Visible = sBeltProf_LP_DGV.Substring(21, 1)


            ' Hidden holder of data column 22, matched with pic_Equate, which is switched by flag
            ' 22.
            .Columns.Add("equate", "equate")
            .Columns("equate").MinimumWidth = 10
            .Columns("equate").Width = 40
            .Columns("equate").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("equate").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("equate").Visible = False


            .Columns.Add("mE", sLX_Belt(60))
            .Columns("mE").MinimumWidth = 40
            .Columns("mE").Width = 70
            .Columns("mE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mE").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("mE").Visible = sBeltProf_LP_DGV.Substring(23, 1)


            ' Flag 40 is the highest character position read, which is what sets the 41-character
            ' minimum length of sBeltProf_LP_DGV.
            .Columns.Add("mP", sLX_Belt(61))
            .Columns("mP").MinimumWidth = 40
            .Columns("mP").Width = 70
            .Columns("mP").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mP").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("mP").Visible = sBeltProf_LP_DGV.Substring(40, 1)


            ' Hidden holder of data column 7, paired with pic_Side under flag 7; index 30, between
            ' mP and ny, is neither read nor flagged.
            .Columns.Add("ProfPos", "ProfPos")
            .Columns("ProfPos").MinimumWidth = 10
            .Columns("ProfPos").Width = 40
            .Columns("ProfPos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ProfPos").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ProfPos").Visible = False


            .Columns.Add("ny", sLX_Belt(78))
            .Columns("ny").MinimumWidth = 40
            .Columns("ny").Width = 70
            .Columns("ny").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ny").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ny").Visible = sBeltProf_LP_DGV.Substring(31, 1)

            .Columns.Add("ay", sLX_Belt(79))
            .Columns("ay").MinimumWidth = 40
            .Columns("ay").Width = 70
            .Columns("ay").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ay").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ay").Visible = sBeltProf_LP_DGV.Substring(32, 1)

            .Columns.Add("wy", sLX_Belt(80))
            .Columns("wy").MinimumWidth = 40
            .Columns("wy").Width = 70
            .Columns("wy").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("wy").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("wy").Visible = sBeltProf_LP_DGV.Substring(33, 1)

            ' Hidden holder of data column 34, paired with pic_X_Pos under flag 34.
            .Columns.Add("Prof_quer", "Prof_quer")
            .Columns("Prof_quer").MinimumWidth = 10
            .Columns("Prof_quer").Width = 40
            .Columns("Prof_quer").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Prof_quer").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Prof_quer").Visible = False


            .Columns.Add("nx", sLX_Belt(81))
            .Columns("nx").MinimumWidth = 40
            .Columns("nx").Width = 70
            .Columns("nx").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("nx").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("nx").Visible = sBeltProf_LP_DGV.Substring(35, 1)

            .Columns.Add("ax", sLX_Belt(82))
            .Columns("ax").MinimumWidth = 40
            .Columns("ax").Width = 70
            .Columns("ax").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ax").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ax").Visible = sBeltProf_LP_DGV.Substring(36, 1)

            .Columns.Add("wx", sLX_Belt(83))
            .Columns("wx").MinimumWidth = 40
            .Columns("wx").Width = 70
            .Columns("wx").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("wx").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("wx").Visible = sBeltProf_LP_DGV.Substring(37, 1)

            ' Last text column. The grid now holds 38 columns, indexes 0 to 37, which must match
            ' the 38 values passed to Rows.Add one for one.
            .Columns.Add("e", sLX_Belt(64))
            .Columns("e").MinimumWidth = 40
            .Columns("e").Width = 70
            .Columns("e").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("e").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("e").Visible = sBeltProf_LP_DGV.Substring(38, 1)

            'ADD IMAGE COLLUMS FOR TYPE AND COLOR AND POS
            Dim clmn_IMG_Type As New DataGridViewImageColumn
            ' The eight image columns are only configured here and kept out of the grid until the
            ' rows are in, so the positional row values still line up with the text columns.
            ' DisplayedCells autosizing fits each of them to the shown cells and header, so Width
            ' is only a starting value while MinimumWidth stays a floor of 20.
            With clmn_IMG_Type
                .Name = "pic_Type"
                .HeaderText = sLX_Belt(85)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_Color As New DataGridViewImageColumn
            With clmn_IMG_Color
                .Name = "pic_Color"
                .HeaderText = sLX_Belt(86)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_Side As New DataGridViewImageColumn
            With clmn_IMG_Side
                .Name = "pic_Side"
                .HeaderText = sLX_Belt(88)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_x_Pos As New DataGridViewImageColumn
            With clmn_IMG_x_Pos
                .Name = "pic_X_Pos"
                .HeaderText = sLX_Belt(87)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_EC As New DataGridViewImageColumn
            With clmn_IMG_EC
                .Name = "pic_EC"
                .HeaderText = sLX_Belt(68)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_FDA As New DataGridViewImageColumn
            With clmn_IMG_FDA
                .Name = "pic_FDA"
                .HeaderText = sLX_Belt(69)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_Halal As New DataGridViewImageColumn
            With clmn_IMG_Halal
                .Name = "pic_Halal"
                .HeaderText = sLX_Belt(70)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim clmn_IMG_Equate As New DataGridViewImageColumn
            With clmn_IMG_Equate
                .Name = "pic_Equate"
                .HeaderText = sLX_Belt(84)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            'ADD ROWS
            For i = 1 To iBelt_LP_Anz

                ' Values go to columns by position, not by name. The first value goes to ID,
                ' sBelt_LongProf(i, 1) goes to Pos, and so on, ending with column 38 in e. For
                ' example, the 8th value, sBelt_LongProf(i, 8), lands in W at index 7, and
                ' sBelt_LongProf(i, 40) lands in mP at index 28. Adding, removing or reordering a
                ' text column above without changing this list shifts every later value into the
                ' wrong column. Array row 0 is never read, and an iBelt_LP_Anz below 1 adds no
                ' rows.
                .Rows.Add(i.ToString, _
                    sBelt_LongProf(i, 1), _
                    sBelt_LongProf(i, 2), _
                    sBelt_LongProf(i, 3), _
                    sBelt_LongProf(i, 4), _
                    sBelt_LongProf(i, 5), _
                    sBelt_LongProf(i, 6), _
                    sBelt_LongProf(i, 8), _
                    sBelt_LongProf(i, 9), _
                    sBelt_LongProf(i, 10), _
                    sBelt_LongProf(i, 11), _
                    sBelt_LongProf(i, 12), _
                    sBelt_LongProf(i, 14), _
                    sBelt_LongProf(i, 15), _
                    sBelt_LongProf(i, 16), _
                    sBelt_LongProf(i, 17), _
                    sBelt_LongProf(i, 18), _
                    sBelt_LongProf(i, 19), _
                    sBelt_LongProf(i, 24), _
                    sBelt_LongProf(i, 25), _
                    sBelt_LongProf(i, 26), _
                    sBelt_LongProf(i, 27), _
                    sBelt_LongProf(i, 28), _
                    sBelt_LongProf(i, 29), _
                    sBelt_LongProf(i, 20), _
                    sBelt_LongProf(i, 21), _
                    sBelt_LongProf(i, 22), _
                    sBelt_LongProf(i, 23), _
                    sBelt_LongProf(i, 40), _
                    sBelt_LongProf(i, 7), _
                    sBelt_LongProf(i, 31), _
                    sBelt_LongProf(i, 32), _
                    sBelt_LongProf(i, 33), _
                    sBelt_LongProf(i, 34), _
                    sBelt_LongProf(i, 35), _
                    sBelt_LongProf(i, 36), _
                    sBelt_LongProf(i, 37), _
                    sBelt_LongProf(i, 38))

            Next i

            'INSERT PICTURE COLLUMS INTO DGV
            .Columns.Insert(5, clmn_IMG_Type)
            ' Inserted at index 5, in front of the hidden Type column, and switched by flag 5.
            ' Rows already present gain an empty cell for it; nothing in this method sets the
            ' images. Each insert index counts the columns inserted before it, so the order of
            ' these calls matters.
            .Columns("pic_Type").Visible = sBeltProf_LP_DGV.Substring(5, 1)
            ' At index 6 it goes between pic_Type and Type, so Type moves to 7 and Color to 8.
            ' Every original text column from W onward now sits two places further right.
            .Columns.Insert(6, clmn_IMG_Color)
            .Columns("pic_Color").Visible = sBeltProf_LP_DGV.Substring(6, 1)
            ' EC was at 20 and is now at 22 after the two earlier inserts, so pic_EC goes directly
            ' in front of it.
            .Columns.Insert(22, clmn_IMG_EC)
            .Columns("pic_EC").Visible = sBeltProf_LP_DGV.Substring(26, 1)
            ' Index 23 lies between pic_EC and EC, which keeps the new image columns grouped ahead
            ' of the hidden EC column.
            .Columns.Insert(23, clmn_IMG_FDA)
            .Columns("pic_FDA").Visible = sBeltProf_LP_DGV.Substring(27, 1)
            ' The three image columns now sit side by side at 22 to 24, ahead of EC, FDA and Halal
            ' at 25 to 27. Original text columns from Bem onward are five places right: Bem 28,
            ' kgm 29, pl 30, equate 31.
            .Columns.Insert(24, clmn_IMG_Halal)
            .Columns("pic_Halal").Visible = sBeltProf_LP_DGV.Substring(28, 1)
            ' Index 30 is held at this point by pl, so pic_Equate shows between kgm and pl, with
            ' pl moving to 31 and equate to 32. It is switched by flag 22, the index of the equate
            ' data.
            .Columns.Insert(30, clmn_IMG_Equate)
            .Columns("pic_Equate").Visible = sBeltProf_LP_DGV.Substring(22, 1)
            ' After six inserts ProfPos sits at 35, so pic_Side lands directly in front of it and
            ' takes flag 7, the index of the ProfPos data.
            .Columns.Insert(35, clmn_IMG_Side)
            .Columns("pic_Side").Visible = sBeltProf_LP_DGV.Substring(7, 1)
            ' With pic_Side added, Prof_quer has moved to 40, so pic_X_Pos lands in front of it;
            ' the grid ends with 46 columns.
            .Columns.Insert(40, clmn_IMG_x_Pos)
            .Columns("pic_X_Pos").Visible = sBeltProf_LP_DGV.Substring(34, 1)


        End With

        ' RowCount is read after the loop, so the panel picture reflects the grid just built: the
        ' coloured picture for a grid with rows, the grey one for an empty grid.
        If DGV_LongProf.RowCount > 0 Then
            Panel_GFX_LongPro.BackgroundImage = My.Resources.belt_longprof_32
        Else
            Panel_GFX_LongPro.BackgroundImage = My.Resources.belt_longprof_grey_32
        End If

    End Sub

End Class
