' Rebuilds the transport-profile grid DGV_TransProf from scratch. It clears the grid and adds 38
' text columns, whose visible headers come from sLX_Belt and whose visibility is read one
' character at a time from sBeltProf_TP_DGV. It then adds one row per entry of sBelt_TransProf,
' from 1 to iBelt_TP_Anz. Seven image columns are inserted only after the rows exist, each placed
' next to the hidden text column or group that carries the matching field. Finally the icon of
' Panel_GFX_TransPro is switched between a coloured and a grey image, depending on whether any row
' was added. The form-level values sBeltProf_TP_DGV, sBelt_TransProf and iBelt_TP_Anz must be
' filled before this runs.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

#Region "GDI_Ausgabe"

#Region "Fill_DGV untergeordnet"

    ''' <summary>
    ''' Column order is load-bearing here. Rows.Add below matches its values to columns purely by
    ''' position, and the Insert indices for the image columns are counted against the order in
    ''' which the text columns are added.
    ''' </summary>
    Private Sub Fill_DGV_TransProf()

        With Me.DGV_TransProf

            ' Rows are cleared before columns, and setting ColumnCount to 0 removes every column.
            ' A repeated call therefore starts from an empty grid, and the name lookups such as
            ' Columns("ID") find only the columns added in this call.
            .RowCount = 0
            .ColumnCount = 0

            ' Set before any row is added, because the row template only affects rows created
            ' afterwards.
            .RowTemplate.Height = 20

            ''erzeugen aller Columns
            .Columns.Add("ID", "ID")
            ' Hidden key column. Each row gets its 1-based loop counter here rather than a value
            ' from sBelt_TransProf.
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 40
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Visible columns take their header text from sLX_Belt at the given index.
            ' Always-hidden helper columns such as ID, Type or EC simply use their own name as
            ' header.
            .Columns.Add("Pos", sLX_Belt(50))
            .Columns("Pos").MinimumWidth = 40
            .Columns("Pos").Width = 40
            .Columns("Pos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Pos").SortMode = DataGridViewColumnSortMode.NotSortable
            ' The one-character string is converted implicitly from String to Boolean, so "0"
            ' hides the column and any other digit shows it, while a non-numeric character raises
            ' an InvalidCastException. The character index equals the sBelt_TransProf field shown
            ' in the column, here 1 for Pos.
            .Columns("Pos").Visible = sBeltProf_TP_DGV.Substring(1, 1)

            ' Stck and Bez get no Visible setting, so they stay visible whatever sBeltProf_TP_DGV
            ' holds.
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
            .Columns("Herst").Visible = sBeltProf_TP_DGV.Substring(3, 1)

            .Columns.Add("Bez", sLX_Belt(53))
            .Columns("Bez").MinimumWidth = 40
            .Columns("Bez").Width = 140
            .Columns("Bez").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bez").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Type and Color are always hidden and hold fields 5 and 6. Their visible counterparts
            ' are the image columns pic_Type and pic_Color inserted at the end, which read
            ' visibility characters 5 and 6.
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

            ' From here the field indices skip 7, which is shown later in ProfPos. W to P take
            ' fields 8 to 12, and Abm takes field 14, so field 13 is not shown at all.
            .Columns.Add("W", sLX_Belt(54))
            .Columns("W").MinimumWidth = 40
            .Columns("W").Width = 70
            .Columns("W").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("W").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("W").Visible = sBeltProf_TP_DGV.Substring(8, 1)

            .Columns.Add("H", sLX_Belt(55))
            .Columns("H").MinimumWidth = 40
            .Columns("H").Width = 70
            .Columns("H").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("H").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("H").Visible = sBeltProf_TP_DGV.Substring(9, 1)

            .Columns.Add("S", sLX_Belt(74))
            .Columns("S").MinimumWidth = 40
            .Columns("S").Width = 70
            .Columns("S").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("S").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("S").Visible = sBeltProf_TP_DGV.Substring(10, 1)

            .Columns.Add("T", sLX_Belt(75))
            .Columns("T").MinimumWidth = 40
            .Columns("T").Width = 70
            .Columns("T").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("T").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("T").Visible = sBeltProf_TP_DGV.Substring(11, 1)

            .Columns.Add("P", sLX_Belt(76))
            .Columns("P").MinimumWidth = 40
            .Columns("P").Width = 70
            .Columns("P").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("P").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("P").Visible = sBeltProf_TP_DGV.Substring(12, 1)

            .Columns.Add("Abm", sLX_Belt(56))
            .Columns("Abm").MinimumWidth = 40
            .Columns("Abm").Width = 140
            .Columns("Abm").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Abm").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Abm").Visible = sBeltProf_TP_DGV.Substring(14, 1)

            .Columns.Add("e_min", sLX_Belt(57))
            .Columns("e_min").MinimumWidth = 40
            .Columns("e_min").Width = 70
            .Columns("e_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("e_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("e_min").Visible = sBeltProf_TP_DGV.Substring(15, 1)

            .Columns.Add("a_min", sLX_Belt(65))
            .Columns("a_min").MinimumWidth = 40
            .Columns("a_min").Width = 70
            .Columns("a_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("a_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("a_min").Visible = sBeltProf_TP_DGV.Substring(16, 1)

            .Columns.Add("dT_min", sLX_Belt(62))
            .Columns("dT_min").MinimumWidth = 40
            .Columns("dT_min").Width = 70
            .Columns("dT_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("dT_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("dT_min").Visible = sBeltProf_TP_DGV.Substring(17, 1)

            .Columns.Add("dL_min", sLX_Belt(63))
            .Columns("dL_min").MinimumWidth = 40
            .Columns("dL_min").Width = 70
            .Columns("dL_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("dL_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("dL_min").Visible = sBeltProf_TP_DGV.Substring(18, 1)

            .Columns.Add("d2_min", sLX_Belt(77))
            .Columns("d2_min").MinimumWidth = 40
            .Columns("d2_min").Width = 70
            .Columns("d2_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("d2_min").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("d2_min").Visible = sBeltProf_TP_DGV.Substring(19, 1)

            ' Tmin and Tmax jump to fields 24 and 25. Fields 20 to 23 appear further down in kgm,
            ' pl, equate and mE, so grid order and field order differ from this point.
            .Columns.Add("Tmin", sLX_Belt(66))
            .Columns("Tmin").MinimumWidth = 40
            .Columns("Tmin").Width = 70
            .Columns("Tmin").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Tmin").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Tmin").Visible = sBeltProf_TP_DGV.Substring(24, 1)

            .Columns.Add("Tmax", sLX_Belt(67))
            .Columns("Tmax").MinimumWidth = 40
            .Columns("Tmax").Width = 70
            .Columns("Tmax").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Tmax").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Tmax").Visible = sBeltProf_TP_DGV.Substring(25, 1)

            ' EC, FDA and Halal are always hidden and hold fields 26 to 28. The image columns
            ' pic_EC, pic_FDA and pic_Halal are inserted just ahead of them and read visibility
            ' characters 26 to 28.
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

            .Columns.Add("Bem", sLX_Belt(71))
            .Columns("Bem").MinimumWidth = 40
            .Columns("Bem").Width = 140
            .Columns("Bem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bem").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("Bem").Visible = sBeltProf_TP_DGV.Substring(29, 1)

            ' kgm and pl hold fields 20 and 21, although they sit after Bem (field 29) in the
            ' grid.
            .Columns.Add("kgm", sLX_Belt(58))
            .Columns("kgm").MinimumWidth = 40
            .Columns("kgm").Width = 70
            .Columns("kgm").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("kgm").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("kgm").Visible = sBeltProf_TP_DGV.Substring(20, 1)

            .Columns.Add("pl", sLX_Belt(59))
            .Columns("pl").MinimumWidth = 40
            .Columns("pl").Width = 70
            .Columns("pl").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pl").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("pl").Visible = sBeltProf_TP_DGV.Substring(21, 1)

            ' Always hidden and holds field 22. Character 22 of sBeltProf_TP_DGV is not read
            ' anywhere in this method.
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
            .Columns("mE").Visible = sBeltProf_TP_DGV.Substring(23, 1)


            ' mP holds field 40 and reads character 40, the highest index used. sBeltProf_TP_DGV
            ' therefore needs at least 41 characters, or Substring throws an
            ' ArgumentOutOfRangeException.
            .Columns.Add("mP", sLX_Belt(61))
            .Columns("mP").MinimumWidth = 40
            .Columns("mP").Width = 70
            .Columns("mP").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mP").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("mP").Visible = sBeltProf_TP_DGV.Substring(40, 1)

            ' Always hidden and holds field 7. The image column pic_Side is inserted directly in
            ' front of it and reads visibility character 7.
            .Columns.Add("ProfPos", "ProfPos")
            .Columns("ProfPos").MinimumWidth = 10
            .Columns("ProfPos").Width = 40
            .Columns("ProfPos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ProfPos").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ProfPos").Visible = False


            ' ny, ay and wy hold fields 31 to 33 and read the same characters for visibility.
            .Columns.Add("ny", sLX_Belt(78))
            .Columns("ny").MinimumWidth = 40
            .Columns("ny").Width = 70
            .Columns("ny").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ny").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ny").Visible = sBeltProf_TP_DGV.Substring(31, 1)

            .Columns.Add("ay", sLX_Belt(79))
            .Columns("ay").MinimumWidth = 40
            .Columns("ay").Width = 70
            .Columns("ay").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ay").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ay").Visible = sBeltProf_TP_DGV.Substring(32, 1)

            .Columns.Add("wy", sLX_Belt(80))
            .Columns("wy").MinimumWidth = 40
            .Columns("wy").Width = 70
            .Columns("wy").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("wy").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("wy").Visible = sBeltProf_TP_DGV.Substring(33, 1)

            ' Always hidden and holds field 34. The image column pic_X_Pos is inserted directly in
            ' front of it and reads visibility character 34.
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
            .Columns("nx").Visible = sBeltProf_TP_DGV.Substring(35, 1)

            .Columns.Add("ax", sLX_Belt(82))
            .Columns("ax").MinimumWidth = 40
            .Columns("ax").Width = 70
            .Columns("ax").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ax").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("ax").Visible = sBeltProf_TP_DGV.Substring(36, 1)

            .Columns.Add("wx", sLX_Belt(83))
            .Columns("wx").MinimumWidth = 40
            .Columns("wx").Width = 70
            .Columns("wx").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("wx").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("wx").Visible = sBeltProf_TP_DGV.Substring(37, 1)

            ' Last text column, at index 37 before any inserts. Rows.Add below must therefore
            ' supply exactly 38 values.
            .Columns.Add("e", sLX_Belt(64))
            .Columns("e").MinimumWidth = 40
            .Columns("e").Width = 70
            .Columns("e").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("e").SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns("e").Visible = sBeltProf_TP_DGV.Substring(38, 1)


            ' The image columns are only built here. They are added after the rows so that the
            ' positional values in Rows.Add land in the 38 text columns. DisplayedCells
            ' auto-sizing lets their width follow the displayed cells instead of staying at 60.
            Dim Pic_Type As New DataGridViewImageColumn
            With Pic_Type
                .Name = "pic_Type"
                .HeaderText = sLX_Belt(85)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim Pic_Color As New DataGridViewImageColumn
            With Pic_Color
                .Name = "pic_Color"
                .HeaderText = sLX_Belt(86)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim Pic_Side As New DataGridViewImageColumn
            With Pic_Side
                .Name = "pic_Side"
                .HeaderText = sLX_Belt(88)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim Pic_X_Pos As New DataGridViewImageColumn
            With Pic_X_Pos
                .Name = "pic_X_Pos"
                .HeaderText = sLX_Belt(87)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim Pic_EC As New DataGridViewImageColumn
            With Pic_EC
                .Name = "pic_EC"
                .HeaderText = sLX_Belt(68)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim Pic_FDA As New DataGridViewImageColumn
            With Pic_FDA
                .Name = "pic_FDA"
                .HeaderText = sLX_Belt(69)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim Pic_Halal As New DataGridViewImageColumn
            With Pic_Halal
                .Name = "pic_Halal"
                .HeaderText = sLX_Belt(70)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With
            Dim Pic_Equate As New DataGridViewImageColumn
            With Pic_Equate
                .Name = "pic_Equate"
                .HeaderText = sLX_Belt(84)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With


            ' i runs from 1 to iBelt_TP_Anz, so the first dimension of sBelt_TransProf is read
            ' 1-based. If iBelt_TP_Anz is 0 or less, no row is added and the grey icon is shown at
            ' the end.
            For i = 1 To iBelt_TP_Anz
                Dim Reihe = .Rows
                ' Values go to columns strictly by position. The first is the row counter for ID,
                ' then fields 1–6, 8–12, 14–19, 24–29, 20–23, 40, 7 and 31–38, which is 38 values
                ' in all. Adding or moving a text column needs the same change in this list and in
                ' the Insert indices below.
                Reihe.Add(i.ToString, sBelt_TransProf(i, 1), sBelt_TransProf(i, 2), sBelt_TransProf(i, 3), sBelt_TransProf(i, 4), sBelt_TransProf(i, 5), sBelt_TransProf(i, 6), sBelt_TransProf(i, 8), sBelt_TransProf(i, 9), sBelt_TransProf(i, 10), sBelt_TransProf(i, 11), sBelt_TransProf(i, 12), sBelt_TransProf(i, 14), sBelt_TransProf(i, 15), sBelt_TransProf(i, 16), sBelt_TransProf(i, 17), sBelt_TransProf(i, 18), sBelt_TransProf(i, 19), sBelt_TransProf(i, 24), sBelt_TransProf(i, 25), sBelt_TransProf(i, 26), sBelt_TransProf(i, 27), sBelt_TransProf(i, 28), sBelt_TransProf(i, 29), sBelt_TransProf(i, 20), sBelt_TransProf(i, 21), sBelt_TransProf(i, 22), sBelt_TransProf(i, 23), sBelt_TransProf(i, 40), sBelt_TransProf(i, 7), sBelt_TransProf(i, 31), sBelt_TransProf(i, 32), sBelt_TransProf(i, 33), sBelt_TransProf(i, 34), sBelt_TransProf(i, 35), sBelt_TransProf(i, 36), sBelt_TransProf(i, 37), sBelt_TransProf(i, 38))

            Next


            ' Each insert shifts every later column one to the right, so each index counts the
            ' inserts made before it. Inserting at 5 puts pic_Type right after Bez, and inserting
            ' at 6 then puts pic_Color after it, pushing Type and Color to 7 and 8. The existing
            ' rows gain a cell in each inserted column, but this method sets no images in them.
            .Columns.Insert(5, Pic_Type)
            .Columns("pic_Type").Visible = sBeltProf_TP_DGV.Substring(5, 1)
            .Columns.Insert(6, Pic_Color)
            .Columns("pic_Color").Visible = sBeltProf_TP_DGV.Substring(6, 1)
            ' EC started at 20 and sits at 22 after the two earlier inserts. pic_EC, pic_FDA and
            ' pic_Halal therefore land at 22, 23 and 24, and EC, FDA and Halal move to 25 to 27.
            .Columns.Insert(22, Pic_EC)
            .Columns("pic_EC").Visible = sBeltProf_TP_DGV.Substring(26, 1)
            .Columns.Insert(23, Pic_FDA)
            .Columns("pic_FDA").Visible = sBeltProf_TP_DGV.Substring(27, 1)
            .Columns.Insert(24, Pic_Halal)
            .Columns("pic_Halal").Visible = sBeltProf_TP_DGV.Substring(28, 1)
            ' ProfPos started at 29 and sits at 34 after five inserts, so pic_Side lands directly
            ' before it. Prof_quer started at 33 and sits at 39 after this sixth insert, which is
            ' why pic_X_Pos goes in at 39.
            .Columns.Insert(34, Pic_Side)
            .Columns("pic_Side").Visible = sBeltProf_TP_DGV.Substring(7, 1)
            .Columns.Insert(39, Pic_X_Pos)
            .Columns("pic_X_Pos").Visible = sBeltProf_TP_DGV.Substring(34, 1)

        End With

        ' The panel icon shows whether any transport profile is listed: coloured with at least one
        ' row, grey when the grid is empty.
        If DGV_TransProf.RowCount > 0 Then
            Panel_GFX_TransPro.BackgroundImage = My.Resources.belt_transprof_32
        Else
            Panel_GFX_TransPro.BackgroundImage = My.Resources.belt_transprof_grey_32
        End If
    End Sub

#End Region

#End Region


End Class
