' Rebuilds the belt-profile grid from one of two in-memory catalogues: the sC_ tables when
' iBeltProfilData_ViewMode is 2, and the sS_ tables otherwise. Fill_DGV_BeltProfiles first
' recreates 32 text columns. It then walks the catalogue rows through a chain of filters, each of
' which can only exclude a row, and adds each survivor with its numeric fields converted by
' ToCatalogueDecimal. Only after that does it insert six image columns, so the positional row
' values are not shifted. Afterwards it selects the first row, derives iBeltProfiles_Index from
' its ID, switches the edit buttons and shows the row count, with bFillMode True for the whole
' rebuild.
Partial Class frm_cbc_beltprofil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments. Its inputs are form-level state: the two view modes, the language, the
    ''' filter switches, the search text and the catalogue tables. Table rows are read from index 1
    ''' up to the catalogue count, and fields are read up to index 41. Its outputs are the grid
    ''' contents, the selected first row, iBeltProfiles_Index, the enabled state of six buttons and
    ''' the info label. Calling it again discards all columns and rows and builds them anew.
    ''' </summary>
    Private Sub Fill_DGV_BeltProfiles()

        '===================================================================================================
        bFillMode = True
        '===================================================================================================

        Dim iProfileNumb As Integer

        ' Only the row count is chosen here, and every later read repeats the same test. Data mode
        ' 2 reads sC_BeltProfiles up to iC_BeltProfiles_Anz, and any other mode reads
        ' sS_BeltProfiles up to iS_BeltProfiles_Anz. A count of 0 skips the loop and ends in the
        ' empty-grid branch at the bottom.
        Select Case iBeltProfilData_ViewMode
            Case = 2
                iProfileNumb = iC_BeltProfiles_Anz
            Case Else
                iProfileNumb = iS_BeltProfiles_Anz
        End Select

        With DGV_BeltProfiles
            ' Clearing rows and then columns drops the previous fill, along with any sort the user
            ' applied. Repeated calls therefore do not stack duplicate columns, and the
            ' Columns(name) lookups below reach the columns just added.
            .RowCount = 0
            .ColumnCount = 0

            ' Set before any row exists, so every row added by this fill takes its height of 20
            ' from the template.
            .RowTemplate.Height = 20

            ' The column order from here to Bem is the order in which Rows.Add fills cells by
            ' position. A column added, removed or moved here needs the same change in both
            ' Rows.Add calls. ID stays hidden and receives field 0, the text key that is read back
            ' after the fill to set iBeltProfiles_Index.
            .Columns.Add("ID", "ID")
            .Columns("ID").MinimumWidth = 10
            .Columns("ID").Width = 60
            .Columns("ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("ID").Visible = False
            .Columns("ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Each header text comes from sLX_DGV_BeltProfiles at the same index as the catalogue
            ' field the column receives; for example, Status uses entry 1 and gets field 1.
            ' Status, TP and LP stay hidden and unsortable. They carry fields 1, 2 and 3, the
            ' values that the status, favourite and belt-type filters below test.
            .Columns.Add("Status", sLX_DGV_BeltProfiles(1))
            .Columns("Status").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Status").Visible = False
            .Columns("Status").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("TP", sLX_DGV_BeltProfiles(2))
            .Columns("TP").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("TP").Visible = False
            .Columns("TP").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("LP", sLX_DGV_BeltProfiles(3))
            .Columns("LP").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("LP").Visible = False
            .Columns("LP").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Manufacturer shows field 4, which the search also scans in both languages. Visible
            ' columns with no SortMode line keep the grid's default automatic sorting on a header
            ' click.
            .Columns.Add("Manufacturer", sLX_DGV_BeltProfiles(4))
            .Columns("Manufacturer").MinimumWidth = 40
            .Columns("Manufacturer").Width = 110
            .Columns("Manufacturer").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Manufacturer").Visible = True

            ' The header set here is the non-English text. The language switch after the last
            ' column sets it again, to entry 6 for "en" or entry 5 otherwise, matching the field
            ' that the row fill puts in this column.
            .Columns.Add("Bez", sLX_DGV_BeltProfiles(5))
            .Columns("Bez").MinimumWidth = 40
            .Columns("Bez").Width = 230
            .Columns("Bez").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bez").Visible = True

            ' Dim_B, Dim_H, Dim_S, Dim_T and Dim_P take fields 9, 10, 36, 37 and 38. The row fill
            ' turns each into a Decimal, with a field of "-" shown as 0.
            .Columns.Add("Dim_B", sLX_DGV_BeltProfiles(9))
            .Columns("Dim_B").MinimumWidth = 40
            .Columns("Dim_B").Width = 55
            .Columns("Dim_B").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_B").Visible = True
            ' The cells receive Decimal values from ToCatalogueDecimal, so automatic sorting orders them
            ' numerically, 9 before 10, instead of as text.
            .Columns("Dim_B").ValueType = GetType(Decimal)

            .Columns.Add("Dim_H", sLX_DGV_BeltProfiles(10))
            .Columns("Dim_H").MinimumWidth = 40
            .Columns("Dim_H").Width = 55
            .Columns("Dim_H").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_H").Visible = True
            .Columns("Dim_H").ValueType = GetType(Decimal)

            .Columns.Add("Dim_S", sLX_DGV_BeltProfiles(36))
            .Columns("Dim_S").MinimumWidth = 40
            .Columns("Dim_S").Width = 55
            .Columns("Dim_S").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_S").Visible = True
            .Columns("Dim_S").ValueType = GetType(Decimal)

            .Columns.Add("Dim_T", sLX_DGV_BeltProfiles(37))
            .Columns("Dim_T").MinimumWidth = 40
            .Columns("Dim_T").Width = 55
            .Columns("Dim_T").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_T").Visible = True
            .Columns("Dim_T").ValueType = GetType(Decimal)

            .Columns.Add("Dim_P", sLX_DGV_BeltProfiles(38))
            .Columns("Dim_P").MinimumWidth = 40
            .Columns("Dim_P").Width = 55
            .Columns("Dim_P").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_P").Visible = True
            .Columns("Dim_P").ValueType = GetType(Decimal)

            ' Despite its header index 11, this column is filled with sProfileBezLXType, the text
            ' of field 11, or field 12 for "en". It has no Decimal ValueType, so clicking its
            ' header sorts it as text.
            .Columns.Add("Abm", sLX_DGV_BeltProfiles(11))
            .Columns("Abm").MinimumWidth = 40
            .Columns("Abm").Width = 80
            .Columns("Abm").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Abm").Visible = True

            ' RA_min receives sProfileAbm, which the row fill reads from field 15, matching header
            ' entry 15. As a Decimal column it sorts numerically.
            .Columns.Add("RA_min", sLX_DGV_BeltProfiles(15))
            .Columns("RA_min").MinimumWidth = 40
            .Columns("RA_min").Width = 80
            .Columns("RA_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("RA_min").Visible = True
            .Columns("RA_min").ValueType = GetType(Decimal)

            ' Color-Info and Color-ID hold fields 16 and 17 as plain text, hidden and unsortable.
            ' The visible pic_Color column inserted later takes the same header text as
            ' Color-Info.
            .Columns.Add("Color-Info", sLX_DGV_BeltProfiles(16))
            .Columns("Color-Info").MinimumWidth = 40
            .Columns("Color-Info").Width = 80
            .Columns("Color-Info").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Color-Info").Visible = False
            .Columns("Color-Info").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Color-ID", sLX_DGV_BeltProfiles(17))
            .Columns("Color-ID").MinimumWidth = 40
            .Columns("Color-ID").Width = 80
            .Columns("Color-ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Color-ID").Visible = False
            .Columns("Color-ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Dim_L holds field 41, even though it sits between the columns for fields 17 and 18.
            ' Its value is passed in this slot of Rows.Add, so the column's position, not its
            ' field number, decides where the value goes.
            .Columns.Add("Dim_L", sLX_DGV_BeltProfiles(41))
            .Columns("Dim_L").MinimumWidth = 40
            .Columns("Dim_L").Width = 70
            .Columns("Dim_L").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Dim_L").Visible = True
            .Columns("Dim_L").ValueType = GetType(Decimal)

            ' kg_m and mE receive fields 18 and 19 as Decimals.
            .Columns.Add("kg_m", sLX_DGV_BeltProfiles(18))
            .Columns("kg_m").MinimumWidth = 40
            .Columns("kg_m").Width = 70
            .Columns("kg_m").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("kg_m").Visible = True
            .Columns("kg_m").ValueType = GetType(Decimal)

            .Columns.Add("mE", sLX_DGV_BeltProfiles(19))
            .Columns("mE").MinimumWidth = 40
            .Columns("mE").Width = 70
            .Columns("mE").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("mE").Visible = True
            .Columns("mE").ValueType = GetType(Decimal)

            ' The five minimum-size columns for the two belt types start hidden. The switch on
            ' iBeltProfil_ViewMode below makes either the two TP columns or the three LP columns
            ' visible. These columns size to their displayed cells instead of a fixed width, so
            ' MinimumWidth is their only set bound.
            .Columns.Add("TP_a_min", sLX_DGV_BeltProfiles(20))
            .Columns("TP_a_min").MinimumWidth = 40
            .Columns("TP_a_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("TP_a_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("TP_a_min").Visible = False
            .Columns("TP_a_min").ValueType = GetType(Decimal)

            .Columns.Add("TP_d_min", sLX_DGV_BeltProfiles(21))
            .Columns("TP_d_min").MinimumWidth = 40
            .Columns("TP_d_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("TP_d_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("TP_d_min").Visible = False
            .Columns("TP_d_min").ValueType = GetType(Decimal)

            .Columns.Add("LP_a_min", sLX_DGV_BeltProfiles(22))
            .Columns("LP_a_min").MinimumWidth = 40
            .Columns("LP_a_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("LP_a_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("LP_a_min").Visible = False
            .Columns("LP_a_min").ValueType = GetType(Decimal)

            .Columns.Add("LP_dT_min", sLX_DGV_BeltProfiles(23))
            .Columns("LP_dT_min").MinimumWidth = 40
            .Columns("LP_dT_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("LP_dT_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("LP_dT_min").Visible = False
            .Columns("LP_dT_min").ValueType = GetType(Decimal)

            .Columns.Add("LP_dL_min", sLX_DGV_BeltProfiles(24))
            .Columns("LP_dL_min").MinimumWidth = 40
            .Columns("LP_dL_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("LP_dL_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("LP_dL_min").Visible = False
            .Columns("LP_dL_min").ValueType = GetType(Decimal)

            ' d2_min, field 39, is shown in every view mode, unlike the TP and LP groups before
            ' it.
            .Columns.Add("d2_min", sLX_DGV_BeltProfiles(39))
            .Columns("d2_min").MinimumWidth = 40
            .Columns("d2_min").AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            .Columns("d2_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("d2_min").Visible = True
            .Columns("d2_min").ValueType = GetType(Decimal)


            ' Temp_min and Temp_max show fields 25 and 26. The suitable-only filter compares these
            ' same fields against dCBC_Temp_min and dCBC_Temp_max.
            .Columns.Add("Temp_min", sLX_DGV_BeltProfiles(25))
            .Columns("Temp_min").MinimumWidth = 40
            .Columns("Temp_min").Width = 55
            .Columns("Temp_min").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Temp_min").Visible = True
            .Columns("Temp_min").ValueType = GetType(Decimal)

            .Columns.Add("Temp_max", sLX_DGV_BeltProfiles(26))
            .Columns("Temp_max").MinimumWidth = 40
            .Columns("Temp_max").Width = 55
            .Columns("Temp_max").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("Temp_max").Visible = True
            .Columns("Temp_max").ValueType = GetType(Decimal)

            ' hardness shows field 27, and like the other Decimal columns it shows 0 when the
            ' field is "-".
            .Columns.Add("hardness", sLX_DGV_BeltProfiles(27))
            .Columns("hardness").MinimumWidth = 40
            .Columns("hardness").Width = 65
            .Columns("hardness").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("hardness").Visible = True
            .Columns("hardness").ValueType = GetType(Decimal)

            ' EC, FDA and Halal keep fields 28 to 30 as hidden text. The visible markers are the
            ' pic_CB30 to pic_CB32 image columns, which are inserted right after them once the
            ' rows exist. The suitable-only filter treats a field whose Val is 0 as lacking the
            ' property.
            .Columns.Add("EC", sLX_DGV_BeltProfiles(28))
            .Columns("EC").MinimumWidth = 40
            .Columns("EC").Width = 40
            .Columns("EC").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("EC").Visible = False
            .Columns("EC").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("FDA", sLX_DGV_BeltProfiles(29))
            .Columns("FDA").MinimumWidth = 40
            .Columns("FDA").Width = 40
            .Columns("FDA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("FDA").Visible = False
            .Columns("FDA").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("Halal", sLX_DGV_BeltProfiles(30))
            .Columns("Halal").MinimumWidth = 40
            .Columns("Halal").Width = 40
            .Columns("Halal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Halal").Visible = False
            .Columns("Halal").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Type-ID gets field 31 and has an empty header, since it is never shown. pic_Type,
            ' inserted later, uses header entry 31.
            .Columns.Add("Type-ID", "")
            .Columns("Type-ID").MinimumWidth = 40
            .Columns("Type-ID").Width = 80
            .Columns("Type-ID").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type-ID").Visible = False
            .Columns("Type-ID").SortMode = DataGridViewColumnSortMode.NotSortable

            ' Bem is the 32nd and last text column, so the final Rows.Add value,
            ' sProfileBezLXTypeBem from field 32 or 33, lands here.
            .Columns.Add("Bem", sLX_DGV_BeltProfiles(32))
            .Columns("Bem").MinimumWidth = 40
            .Columns("Bem").Width = 210
            .Columns("Bem").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Bem").Visible = True

            ' Only "en" picks the English entries 6, 12 and 33; every other language value keeps
            ' 5, 11 and 32. The row fill makes the same choice of fields, so headers and content
            ' stay in one language.
            Select Case sLanguage
                Case "en"
                    .Columns("Bez").HeaderCell.Value = sLX_DGV_BeltProfiles(6)
                    .Columns("Abm").HeaderCell.Value = sLX_DGV_BeltProfiles(12)
                    .Columns("Bem").HeaderCell.Value = sLX_DGV_BeltProfiles(33)
                Case Else
                    .Columns("Bez").HeaderCell.Value = sLX_DGV_BeltProfiles(5)
                    .Columns("Abm").HeaderCell.Value = sLX_DGV_BeltProfiles(11)
                    .Columns("Bem").HeaderCell.Value = sLX_DGV_BeltProfiles(32)
            End Select

            ' View modes 11 and 12 reveal the TP minimum columns, and every other mode reveals the
            ' LP columns. The same 11/12 test decides below whether field 2 or field 3 must be
            ' non-zero.
            Select Case iBeltProfil_ViewMode
                Case 11, 12
                    .Columns("TP_a_min").Visible = True
                    .Columns("TP_d_min").Visible = True
                Case Else
                    .Columns("LP_a_min").Visible = True
                    .Columns("LP_dT_min").Visible = True
                    .Columns("LP_dL_min").Visible = True
            End Select

            'Datengridview Image Columns
            Dim col_pic_Status As New DataGridViewImageColumn
            ' The image columns are only built here and are inserted after all rows exist.
            ' Inserting them now would push each positional Rows.Add value that follows an
            ' insertion point into the wrong column.
            With col_pic_Status
                .Name = "pic_Status"
                .HeaderText = "□"
                .MinimumWidth = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim col_pic_Type As New DataGridViewImageColumn
            With col_pic_Type
                .Name = "pic_Type"
                .HeaderText = sLX_DGV_BeltProfiles(31)
                .MinimumWidth = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim col_pic_Color As New DataGridViewImageColumn
            With col_pic_Color
                .Name = "pic_Color"
                .HeaderText = ""
                ' The second HeaderText assignment replaces the empty one, so pic_Color shows the
                ' same text as the hidden Color-Info column.
                .HeaderText = sLX_DGV_BeltProfiles(16) 'Color-Info
                .MinimumWidth = 20
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim col_pic_CB30 As New DataGridViewImageColumn
            With col_pic_CB30
                .Name = "pic_CB30" 'EC
                ' Header entries 28, 29 and 30 are the same ones used by EC, FDA and Halal, so
                ' each image column carries the header of the hidden text column it is inserted
                ' after.
                .HeaderText = sLX_DGV_BeltProfiles(28)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim col_pic_CB31 As New DataGridViewImageColumn
            With col_pic_CB31
                .Name = "pic_CB31" 'FDA
                .HeaderText = sLX_DGV_BeltProfiles(29)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            Dim col_pic_CB32 As New DataGridViewImageColumn
            With col_pic_CB32
                .Name = "pic_CB32" 'Halal
                .HeaderText = sLX_DGV_BeltProfiles(30)
                .MinimumWidth = 20
                .Width = 60
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.DisplayedCells
            End With

            ' These buffers live outside the loop. For every row that passes the filters, both
            ' data-mode branches overwrite all of them before Rows.Add reads them, so no value
            ' carries over from one profile to the next.
            Dim iProfileIndex As Integer
            Dim sProfileBez As String = ""
            Dim sProfileBezLXType As String = ""
            Dim sProfileBezLXTypeBem As String = ""
            Dim sProfileAbm As String = ""
            Dim sProfileDim_B As String = ""
            Dim sProfileDim_H As String = ""
            Dim sProfileDim_S As String = ""
            Dim sProfileDim_T As String = ""
            Dim sProfileDim_P As String = ""
            Dim sProfileDim_L As String = ""
            Dim sProfilekg_m As String = ""
            Dim sProfilemE As String = ""
            Dim sProfileTP_a_min As String = ""
            Dim sProfileTP_d_min As String = ""
            Dim sProfileLP_a_min As String = ""
            Dim sProfileLP_dT_min As String = ""
            Dim sProfileLP_dL_min As String = ""
            Dim sProfiled2_min As String = ""
            Dim sProfileTemp_Min As String = ""
            Dim sProfileTemp_Max As String = ""
            Dim sProfilehardness As String = ""

            '=============================================================================================
            Select Case iBeltProfil_ViewMode
                Case 21, 22

                    ' Modes 21 and 22 take the LP pair of filter switches, and every other mode
                    ' takes the TP pair. The loop reads only the copies in
                    ' bBeltProfiles_ShowSuitableOnly and bBeltProfiles_ShowFavsOnly, which are
                    ' overwritten on each fill.
                    bBeltProfiles_ShowSuitableOnly = bBeltProfil_ShowSuitableOnly_LP
                    bBeltProfiles_ShowFavsOnly = bBeltProfil_ShowFavsOnly_LP

                Case Else

                    bBeltProfiles_ShowSuitableOnly = bBeltProfil_ShowSuitableOnly_TP
                    bBeltProfiles_ShowFavsOnly = bBeltProfil_ShowFavsOnly_TP

            End Select
            '=============================================================================================
            'Datengridview mit Inhalt füllen

            For iProfileIndex = 1 To iProfileNumb

                ' In Visual Basic, a Dim without an initializer inside a loop body keeps its value
                ' from the previous pass. The explicit reset to True is what lets each profile
                ' start out shown; every check after it can only set it to False.
                Dim bProfile As Boolean
                bProfile = True

                'Sort Crtiteria
                '=============================================================================================
                If bBeltProfiles_ShowSuitableOnly = True Then
                    ' A profile counts as suitable when its temperature range covers the required
                    ' one. It is dropped if its minimum, field 25, is above dCBC_Temp_min, or if
                    ' its maximum, field 26, is below dCBC_Temp_max. Example: with a required
                    ' range of -10 to 60, fields "-20" and "80" keep the row, while a field 26 of
                    ' "50" drops it because 60 > 50.
                    Select Case iBeltProfilData_ViewMode
                        Case = 2
                            ' The comma is replaced because Val accepts only a dot as the decimal
                            ' separator. "-20,5" becomes "-20.5" and reads as -20.5, whereas Val
                            ' of "-20,5" would stop at the comma and give -20. A field of "-" or
                            ' an empty field reads as 0.
                            If dCBC_Temp_min < Val(Replace(sC_BeltProfiles(iProfileIndex, 25), ",", ".")) Then
                                bProfile = False
                            End If
                            If dCBC_Temp_max > Val(Replace(sC_BeltProfiles(iProfileIndex, 26), ",", ".")) Then
                                bProfile = False
                            End If
                            ' Each required property drops profiles whose flag field reads as 0
                            ' with Val. A "-", an empty field, or any text that does not begin
                            ' with a number counts as 0. When the property is not required, the
                            ' field is not consulted.
                            If bCBC_EC = True And Val(sC_BeltProfiles(iProfileIndex, 28)) = 0 Then
                                bProfile = False
                            End If
                            If bCBC_FDA = True And Val(sC_BeltProfiles(iProfileIndex, 29)) = 0 Then
                                bProfile = False
                            End If
                            If bCBC_Halal = True And Val(sC_BeltProfiles(iProfileIndex, 30)) = 0 Then
                                bProfile = False
                            End If

                        Case Else
                            ' Same temperature and property checks as the sC_ branch, applied to
                            ' the sS_ table.
                            If dCBC_Temp_min < Val(Replace(sS_BeltProfiles(iProfileIndex, 25), ",", ".")) Then
                                bProfile = False
                            End If
                            If dCBC_Temp_max > Val(Replace(sS_BeltProfiles(iProfileIndex, 26), ",", ".")) Then
                                bProfile = False
                            End If
                            If bCBC_EC = True And Val(sS_BeltProfiles(iProfileIndex, 28)) = 0 Then
                                bProfile = False
                            End If
                            If bCBC_FDA = True And Val(sS_BeltProfiles(iProfileIndex, 29)) = 0 Then
                                bProfile = False
                            End If
                            If bCBC_Halal = True And Val(sS_BeltProfiles(iProfileIndex, 30)) = 0 Then
                                bProfile = False
                            End If
                    End Select
                End If

                'Favorites
                If bBeltProfiles_ShowFavsOnly = True Then
                    ' Favourites-only keeps just the profiles whose field 1 reads as exactly 1, so
                    ' a status of 0 or 9 drops the row here. Status 9 is also dropped below,
                    ' whether or not this switch is on.
                    Select Case iBeltProfilData_ViewMode
                        Case = 2
                            If Val(sC_BeltProfiles(iProfileIndex, 1)) <> 1 Then
                                bProfile = False
                            End If
                        Case Else
                            If Val(sS_BeltProfiles(iProfileIndex, 1)) <> 1 Then
                                bProfile = False
                            End If
                    End Select
                End If

                ' The search only clears bProfile, like the status-9, belt-type and shareware
                ' checks below it, so a text match never brings back a row another filter
                ' excluded.
                If bBeltProfiles_Search = True Then

                    'Searchtext from Cell
                    bBeltProfiles_ProfileFound = False
                    sBeltProfiles_DBSearchText = ""

                    ' Fields 2 to 45 are stepped through, but only the four listed per language
                    ' load text. For any other index, the text left from the last loaded field, or
                    ' the empty string before the first one, is tested again. The loop has no
                    ' early exit, so a match in an early field still runs all 44 passes.
                    For iTemp As Integer = 2 To 45
                        Select Case sLanguage
                            Case "en"
                                Select Case iTemp
                                    ' With "en", the fields searched are 4 (the manufacturer
                                    ' column), 6 (English name), 33 (English remark) and 37.
                                    Case 6, 4, 33, 37
                                        Select Case iBeltProfilData_ViewMode
                                            Case = 2
                                                sBeltProfiles_DBSearchText = Trim(sC_BeltProfiles(iProfileIndex, iTemp))
                                            Case Else
                                                sBeltProfiles_DBSearchText = Trim(sS_BeltProfiles(iProfileIndex, iTemp))
                                        End Select
                                        ' Normalizing lowercases the field, removes every space,
                                        ' and spells out the German umlauts and sharp s. A field
                                        ' "Grün Band" becomes "gruenband", so the search text
                                        ' "ruenb" matches it.
                                        sBeltProfiles_DBSearchText = LCase(sBeltProfiles_DBSearchText)
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, " ", "")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ä", "ae")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ö", "oe")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ü", "ue")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ß", "ss")
                                End Select
                            Case Else
                                Select Case iTemp
                                    ' Any other language searches fields 4, 5 (name), 32 (remark)
                                    ' and 36, normalized the same way.
                                    Case 4, 5, 32, 36
                                        Select Case iBeltProfilData_ViewMode
                                            Case = 2
                                                sBeltProfiles_DBSearchText = Trim(sC_BeltProfiles(iProfileIndex, iTemp))
                                            Case Else
                                                sBeltProfiles_DBSearchText = Trim(sS_BeltProfiles(iProfileIndex, iTemp))
                                        End Select
                                        sBeltProfiles_DBSearchText = LCase(sBeltProfiles_DBSearchText)
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, " ", "")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ä", "ae")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ö", "oe")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ü", "ue")
                                        sBeltProfiles_DBSearchText = Replace(sBeltProfiles_DBSearchText, "ß", "ss")
                                End Select
                        End Select
                        ' CompareMethod.Text makes the match ignore case, and InStr returns a
                        ' 1-based position, so any hit gives a value above 0.
                        ' sBeltProfiles_SearchText is used here exactly as stored. It matches only
                        ' text in the normalized form: a field "Green Band" becomes "greenband",
                        ' which the search text "green band" does not find because its space
                        ' remains.
                        If InStr(sBeltProfiles_DBSearchText, sBeltProfiles_SearchText, CompareMethod.Text) > 0 Then
                            bBeltProfiles_ProfileFound = True
                        End If
                    Next

                    If bBeltProfiles_ProfileFound = False Then
                        bProfile = False
                    End If

                End If

                ' Profiles with status 9 in field 1 are dropped in every data mode, regardless of
                ' the suitable, favourites and search switches.
                Select Case iBeltProfilData_ViewMode

                    Case = 2
                        If Val(sC_BeltProfiles(iProfileIndex, 1)) = 9 Then
                            bProfile = False
                        End If

                    Case Else
                        If Val(sS_BeltProfiles(iProfileIndex, 1)) = 9 Then
                            bProfile = False
                        End If
                End Select

                ' The belt-type check requires a non-zero field 2 in modes 11 and 12, and a
                ' non-zero field 3 in all other modes. This is the same split that chose which
                ' minimum-size columns are visible.
                Select Case iBeltProfilData_ViewMode
                    Case = 2

                        Select Case iBeltProfil_ViewMode
                            Case 11, 12
                                If Val(sC_BeltProfiles(iProfileIndex, 2)) = 0 Then
                                    bProfile = False
                                End If
                            Case Else
                                If Val(sC_BeltProfiles(iProfileIndex, 3)) = 0 Then
                                    bProfile = False
                                End If
                        End Select

                    Case Else

                        Select Case iBeltProfil_ViewMode
                            Case 11, 12
                                If Val(sS_BeltProfiles(iProfileIndex, 2)) = 0 Then
                                    bProfile = False
                                End If
                            Case Else
                                If Val(sS_BeltProfiles(iProfileIndex, 3)) = 0 Then
                                    bProfile = False
                                End If
                        End Select
                End Select

                ' In data mode 1 with bShareware set, only the eight listed IDs in field 0
                ' survive; the empty Case leaves bProfile unchanged for them. Any data mode other
                ' than 1 skips this restriction.
                If iBeltProfilData_ViewMode = 1 And bShareware = True Then
                    Select Case sS_BeltProfiles(iProfileIndex, 0)
                        Case "S_00001", "S_00025", "S_00038", "S_00086", "S_00121", "S_00132", "S_00170", "S_00266"
                        Case Else
                            bProfile = False
                    End Select
                End If
                '=============================================================================================

                If bProfile = True Then

                    ' The branch picks the same table the filters read, so the row shown is the
                    ' one that was tested.
                    Select Case iBeltProfilData_ViewMode
                        Case = 2
                            Select Case sLanguage
                                Case "en"
                                    ' Name, type text and remark come from fields 6, 12 and 33 for
                                    ' "en", and from 5, 11 and 32 otherwise, matching the headers
                                    ' set above.
                                    sProfileBez = sC_BeltProfiles(iProfileIndex, 6)
                                    sProfileBezLXType = sC_BeltProfiles(iProfileIndex, 12)
                                    sProfileBezLXTypeBem = sC_BeltProfiles(iProfileIndex, 33)
                                Case Else
                                    sProfileBez = sC_BeltProfiles(iProfileIndex, 5)
                                    sProfileBezLXType = sC_BeltProfiles(iProfileIndex, 11)
                                    sProfileBezLXTypeBem = sC_BeltProfiles(iProfileIndex, 32)
                            End Select

                            ' Numeric fields hold "-" for no value, which is shown as 0. Any other
                            ' text ToCatalogueDecimal cannot parse, including an empty field, raises
                            ' an exception here and leaves the fill unfinished. Like Val in the
                            ' filter above, ToCatalogueDecimal reads a comma or a dot as the decimal
                            ' separator, whatever the current culture.
                            If sC_BeltProfiles(iProfileIndex, 9) = "-" Then
                                sProfileDim_B = "0"
                            Else
                                sProfileDim_B = sC_BeltProfiles(iProfileIndex, 9)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 10) = "-" Then
                                sProfileDim_H = "0"
                            Else
                                sProfileDim_H = sC_BeltProfiles(iProfileIndex, 10)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 15) = "-" Then
                                sProfileAbm = "0"
                            Else
                                sProfileAbm = sC_BeltProfiles(iProfileIndex, 15)
                            End If
                            If sC_BeltProfiles(iProfileIndex, 18) = "-" Then
                                sProfilekg_m = "0"
                            Else
                                sProfilekg_m = sC_BeltProfiles(iProfileIndex, 18)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 19) = "-" Then
                                sProfilemE = "0"
                            Else
                                sProfilemE = sC_BeltProfiles(iProfileIndex, 19)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 20) = "-" Then
                                sProfileTP_a_min = "0"
                            Else
                                sProfileTP_a_min = sC_BeltProfiles(iProfileIndex, 20)
                            End If
                            If sC_BeltProfiles(iProfileIndex, 21) = "-" Then
                                sProfileTP_d_min = "0"
                            Else
                                sProfileTP_d_min = sC_BeltProfiles(iProfileIndex, 21)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 22) = "-" Then
                                sProfileLP_a_min = "0"
                            Else
                                sProfileLP_a_min = sC_BeltProfiles(iProfileIndex, 22)
                            End If
                            If sC_BeltProfiles(iProfileIndex, 23) = "-" Then
                                sProfileLP_dT_min = "0"
                            Else
                                sProfileLP_dT_min = sC_BeltProfiles(iProfileIndex, 23)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 24) = "-" Then
                                sProfileLP_dL_min = "0"
                            Else
                                sProfileLP_dL_min = sC_BeltProfiles(iProfileIndex, 24)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 25) = "-" Then
                                sProfileTemp_Min = "0"
                            Else
                                sProfileTemp_Min = sC_BeltProfiles(iProfileIndex, 25)
                            End If
                            If sC_BeltProfiles(iProfileIndex, 26) = "-" Then
                                sProfileTemp_Max = "0"
                            Else
                                sProfileTemp_Max = sC_BeltProfiles(iProfileIndex, 26)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 27) = "-" Then
                                sProfilehardness = "0"
                            Else
                                sProfilehardness = sC_BeltProfiles(iProfileIndex, 27)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 36) = "-" Then
                                sProfileDim_S = "0"
                            Else
                                sProfileDim_S = sC_BeltProfiles(iProfileIndex, 36)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 37) = "-" Then
                                sProfileDim_T = "0"
                            Else
                                sProfileDim_T = sC_BeltProfiles(iProfileIndex, 37)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 38) = "-" Then
                                sProfileDim_P = "0"
                            Else
                                sProfileDim_P = sC_BeltProfiles(iProfileIndex, 38)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 39) = "-" Then
                                sProfiled2_min = "0"
                            Else
                                sProfiled2_min = sC_BeltProfiles(iProfileIndex, 39)
                            End If

                            If sC_BeltProfiles(iProfileIndex, 41) = "-" Then
                                sProfileDim_L = "0"
                            Else
                                sProfileDim_L = sC_BeltProfiles(iProfileIndex, 41)
                            End If

                            ' Rows.Add fills cells strictly by position, so these 32 values must
                            ' follow the column order above. For example, value 12
                            ' (sProfileBezLXType) goes to Abm, value 13 (the converted field 15)
                            ' goes to RA_min, and the last value goes to Bem. Fields 0 to 4, 16,
                            ' 17 and 28 to 31 are stored as strings, and the remaining numeric
                            ' slots hold Decimals to match their column ValueType.
                            .Rows.Add(sC_BeltProfiles(iProfileIndex, 0), _
                                sC_BeltProfiles(iProfileIndex, 1), _
                                sC_BeltProfiles(iProfileIndex, 2), _
                                sC_BeltProfiles(iProfileIndex, 3), _
                                sC_BeltProfiles(iProfileIndex, 4), _
                                sProfileBez, _
                                ToCatalogueDecimal(sProfileDim_B), _
                                ToCatalogueDecimal(sProfileDim_H), _
                                ToCatalogueDecimal(sProfileDim_S), _
                                ToCatalogueDecimal(sProfileDim_T), _
                                ToCatalogueDecimal(sProfileDim_P), _
                                sProfileBezLXType, _
                                ToCatalogueDecimal(sProfileAbm), _
                                sC_BeltProfiles(iProfileIndex, 16), _
                                sC_BeltProfiles(iProfileIndex, 17), _
                                ToCatalogueDecimal(sProfileDim_L), _
                                ToCatalogueDecimal(sProfilekg_m), _
                                ToCatalogueDecimal(sProfilemE), _
                                ToCatalogueDecimal(sProfileTP_a_min), _
                                ToCatalogueDecimal(sProfileTP_d_min), _
                                ToCatalogueDecimal(sProfileLP_a_min), _
                                ToCatalogueDecimal(sProfileLP_dT_min), _
                                ToCatalogueDecimal(sProfileLP_dL_min), _
                                ToCatalogueDecimal(sProfiled2_min), _
                                ToCatalogueDecimal(sProfileTemp_Min), _
                                ToCatalogueDecimal(sProfileTemp_Max), _
                                ToCatalogueDecimal(sProfilehardness), _
                                sC_BeltProfiles(iProfileIndex, 28), _
                                sC_BeltProfiles(iProfileIndex, 29), _
                                sC_BeltProfiles(iProfileIndex, 30), _
                                sC_BeltProfiles(iProfileIndex, 31), _
                                sProfileBezLXTypeBem)

                        Case Else
                            Select Case sLanguage
                                Case "en"
                                    sProfileBez = sS_BeltProfiles(iProfileIndex, 6)
                                    sProfileBezLXType = sS_BeltProfiles(iProfileIndex, 12)
                                    sProfileBezLXTypeBem = sS_BeltProfiles(iProfileIndex, 33)
                                Case Else
                                    sProfileBez = sS_BeltProfiles(iProfileIndex, 5)
                                    sProfileBezLXType = sS_BeltProfiles(iProfileIndex, 11)
                                    sProfileBezLXTypeBem = sS_BeltProfiles(iProfileIndex, 32)
                            End Select

                            ' Same "-" to "0" substitution as the sC_ branch, field for field,
                            ' read from sS_BeltProfiles.
                            If sS_BeltProfiles(iProfileIndex, 9) = "-" Then
                                sProfileDim_B = "0"
                            Else
                                sProfileDim_B = sS_BeltProfiles(iProfileIndex, 9)
                            End If
                            If sS_BeltProfiles(iProfileIndex, 10) = "-" Then
                                sProfileDim_H = "0"
                            Else
                                sProfileDim_H = sS_BeltProfiles(iProfileIndex, 10)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 15) = "-" Then
                                sProfileAbm = "0"
                            Else
                                sProfileAbm = sS_BeltProfiles(iProfileIndex, 15)
                            End If
                            If sS_BeltProfiles(iProfileIndex, 18) = "-" Then
                                sProfilekg_m = "0"
                            Else
                                sProfilekg_m = sS_BeltProfiles(iProfileIndex, 18)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 19) = "-" Then
                                sProfilemE = "0"
                            Else
                                sProfilemE = sS_BeltProfiles(iProfileIndex, 19)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 20) = "-" Then
                                sProfileTP_a_min = "0"
                            Else
                                sProfileTP_a_min = sS_BeltProfiles(iProfileIndex, 20)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 21) = "-" Then
                                sProfileTP_d_min = "0"
                            Else
                                sProfileTP_d_min = sS_BeltProfiles(iProfileIndex, 21)
                            End If
                            If sS_BeltProfiles(iProfileIndex, 22) = "-" Then
                                sProfileLP_a_min = "0"
                            Else
                                sProfileLP_a_min = sS_BeltProfiles(iProfileIndex, 22)
                            End If
                            If sS_BeltProfiles(iProfileIndex, 23) = "-" Then
                                sProfileLP_dT_min = "0"
                            Else
                                sProfileLP_dT_min = sS_BeltProfiles(iProfileIndex, 23)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 24) = "-" Then
                                sProfileLP_dL_min = "0"
                            Else
                                sProfileLP_dL_min = sS_BeltProfiles(iProfileIndex, 24)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 25) = "-" Then
                                sProfileTemp_Min = "0"
                            Else
                                sProfileTemp_Min = sS_BeltProfiles(iProfileIndex, 25)
                            End If
                            If sS_BeltProfiles(iProfileIndex, 26) = "-" Then
                                sProfileTemp_Max = "0"
                            Else
                                sProfileTemp_Max = sS_BeltProfiles(iProfileIndex, 26)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 27) = "-" Then
                                sProfilehardness = "0"
                            Else
                                sProfilehardness = sS_BeltProfiles(iProfileIndex, 27)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 36) = "-" Then
                                sProfileDim_S = "0"
                            Else
                                sProfileDim_S = sS_BeltProfiles(iProfileIndex, 36)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 37) = "-" Then
                                sProfileDim_T = "0"
                            Else
                                sProfileDim_T = sS_BeltProfiles(iProfileIndex, 37)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 38) = "-" Then
                                sProfileDim_P = "0"
                            Else
                                sProfileDim_P = sS_BeltProfiles(iProfileIndex, 38)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 39) = "-" Then
                                sProfiled2_min = "0"
                            Else
                                sProfiled2_min = sS_BeltProfiles(iProfileIndex, 39)
                            End If

                            If sS_BeltProfiles(iProfileIndex, 41) = "-" Then
                                sProfileDim_L = "0"
                            Else
                                sProfileDim_L = sS_BeltProfiles(iProfileIndex, 41)
                            End If

                            ' Values come from sS_BeltProfiles in the identical 32-slot order, so
                            ' field 31, for instance, still lands in the hidden Type-ID column.
                            .Rows.Add(sS_BeltProfiles(iProfileIndex, 0), _
                                sS_BeltProfiles(iProfileIndex, 1), _
                                sS_BeltProfiles(iProfileIndex, 2), _
                                sS_BeltProfiles(iProfileIndex, 3), _
                                sS_BeltProfiles(iProfileIndex, 4), _
                                sProfileBez, _
                                ToCatalogueDecimal(sProfileDim_B), _
                                ToCatalogueDecimal(sProfileDim_H), _
                                ToCatalogueDecimal(sProfileDim_S), _
                                ToCatalogueDecimal(sProfileDim_T), _
                                ToCatalogueDecimal(sProfileDim_P), _
                                sProfileBezLXType, _
                                ToCatalogueDecimal(sProfileAbm), _
                                sS_BeltProfiles(iProfileIndex, 16), _
                                sS_BeltProfiles(iProfileIndex, 17), _
                                ToCatalogueDecimal(sProfileDim_L), _
                                ToCatalogueDecimal(sProfilekg_m), _
                                ToCatalogueDecimal(sProfilemE), _
                                ToCatalogueDecimal(sProfileTP_a_min), _
                                ToCatalogueDecimal(sProfileTP_d_min), _
                                ToCatalogueDecimal(sProfileLP_a_min), _
                                ToCatalogueDecimal(sProfileLP_dT_min), _
                                ToCatalogueDecimal(sProfileLP_dL_min), _
                                ToCatalogueDecimal(sProfiled2_min), _
                                ToCatalogueDecimal(sProfileTemp_Min), _
                                ToCatalogueDecimal(sProfileTemp_Max), _
                                ToCatalogueDecimal(sProfilehardness), _
                                sS_BeltProfiles(iProfileIndex, 28), _
                                sS_BeltProfiles(iProfileIndex, 29), _
                                sS_BeltProfiles(iProfileIndex, 30), _
                                sS_BeltProfiles(iProfileIndex, 31), _
                                sProfileBezLXTypeBem)

                    End Select

                End If

            Next

            ' Inserting by index shifts later columns to the right. After pic_Status goes in at 1,
            ' Status through Bez move to 2 to 6. Index 7 then puts pic_Type between Bez and Dim_B,
            ' and index 8 puts pic_Color right after pic_Type. Every original column from Dim_B
            ' onward is now 3 places further right. The cells these image columns create in the
            ' existing rows receive no value in this method.
            .Columns.Insert(1, col_pic_Status)
            .Columns.Insert(7, col_pic_Type)
            .Columns.Insert(8, col_pic_Color)

            ' After the three earlier inserts, EC, FDA and Halal sit at 30, 31 and 32, and Type-ID
            ' at 33. Inserting at 33, 34 and 35 places pic_CB30, pic_CB31 and pic_CB32 after Halal
            ' and before Type-ID. That leaves 38 columns, with Bem last at index 37.
            .Columns.Insert(33, col_pic_CB30)
            .Columns.Insert(34, col_pic_CB31)
            .Columns.Insert(35, col_pic_CB32)

            ' With at least one row, the first row is selected and the row-level buttons are
            ' enabled. With no rows, all six buttons are disabled, AddCopy included.
            If .Rows.Count > 0 Then

                ' The new columns carry no sort, so row 0 is the first profile, in table order,
                ' that passed every filter.
                .Rows(0).Selected = True

                Dim sIDStr As String = ""
                ' Reset to 0 before parsing, so a failed parse leaves 0 rather than the index from
                ' an earlier fill.
                iBeltProfiles_Index = 0

                Try
                    'ID-String=“S_00015“
                    'ID-Integer=15=iBeltProfiles_Index

                    sIDStr = DGV_BeltProfiles.Rows(0).Cells("ID").Value.ToString.Substring(3)
                    ' Substring(3) drops the first three characters of the ID, and Val reads the
                    ' remaining digits, so "S_00015" gives "0015" and then 15. An empty ID cell
                    ' leaves Value as Nothing, and an ID shorter than three characters makes
                    ' Substring throw; in either case the empty Catch leaves iBeltProfiles_Index
                    ' at 0.
                    iBeltProfiles_Index = CInt(Val(sIDStr))

                Catch ex As Exception

                End Try

                ' Flag, edit and remove actions are offered once any row is shown, since the first
                ' row has just been selected.
                btn_SetFav.Enabled = True
                btn_SetDisabled.Enabled = True
                btn_RemoveFlag.Enabled = True
                btn_Prof_Edit.Enabled = True
                btn_Prof_Remove.Enabled = True

                ' Adding a copy is blocked once the sC_ count has reached iC_BeltProfiles_AnzMax.
                ' This test uses the sC_ count in both data modes, so with 50 of 50 entries the
                ' button stays disabled even while the sS_ table is shown.
                If iC_BeltProfiles_Anz >= iC_BeltProfiles_AnzMax Then
                    btn_Prof_AddCopy.Enabled = False
                Else
                    btn_Prof_AddCopy.Enabled = True
                End If

            Else
                btn_SetFav.Enabled = False
                btn_SetDisabled.Enabled = False
                btn_RemoveFlag.Enabled = False
                btn_Prof_Edit.Enabled = False
                btn_Prof_Remove.Enabled = False
                btn_Prof_AddCopy.Enabled = False
            End If
        End With
        '=================================================================================================
        bFillMode = False
        '=================================================================================================

        Label_Info_Standard.Text = sLX_BeltProfil(18) & ": " & CStr(DGV_BeltProfiles.RowCount)
        ' The label set just above is built from sLX_BeltProfil entry 18 and RowCount, after
        ' bFillMode is lowered; for example, 12 shown profiles give that entry followed by ": 12".
        ' Focus then moves to the grid.
        DGV_BeltProfiles.Focus()

    End Sub

End Class
