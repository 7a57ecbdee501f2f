' Fills the belt page of this form from the current belt record in sBelt_BeltData and hands off to
' dialogs for choosing or editing belts and belt profiles. Fill_DGV_Belt sets the labels, colour
' swatch and friction text boxes, calls Show_Peeling, rebuilds DGV_Belt row by row, then calls
' Show_BeltSurface. The latter two read the same element 49 to pick their images. After the select
' dialog reports a changed belt, the grid is refilled and Berechnung runs; the cancel button
' clears bCBC_BeltChanged before closing.
Partial Public Class frm_cbc_belt
    Inherits System.Windows.Forms.Form

    Private Sub Fill_DGV_Belt()
        ' bFillMode is True only while this method refills the labels, text boxes and grid, and is
        ' reset before Show_BeltSurface runs.
        bFillMode = True
        Label_Belt_Manufacturer.Text = sBelt_BeltData(2)
        ' die Bezeichnung des Riemens als Label eintragen
        If sLanguage = "en" Then
            ' English uses element 4 for the belt name and every other language uses element 3;
            ' the material row further down switches between elements 18 and 17 the same way.
            Label_Belt_Type.Text = sBelt_BeltData(4)
        Else
            Label_Belt_Type.Text = sBelt_BeltData(3)
        End If

        ' Val turns the stored colour code into a number, so an empty or non-numeric entry gives 0
        ' and, like any code above 20, falls to Case Else and the empty swatch.
        Select Case Val(sBelt_BeltData(8)) ' Deckplatte
            Case 1
                PictureBox_BeltColor.Image = My.Resources.color_transparent_16
            Case 2
                PictureBox_BeltColor.Image = My.Resources.color_white_16
            Case 3
                PictureBox_BeltColor.Image = My.Resources.color_grey_16
            Case 4
                PictureBox_BeltColor.Image = My.Resources.color_anthracite_16
            Case 5
                PictureBox_BeltColor.Image = My.Resources.color_black_16
            Case 6
                PictureBox_BeltColor.Image = My.Resources.color_beige_16
            Case 7
                PictureBox_BeltColor.Image = My.Resources.color_green_light_16
            Case 8
                PictureBox_BeltColor.Image = My.Resources.color_green_16
            Case 9
                PictureBox_BeltColor.Image = My.Resources.color_green_dark_16
            Case 10
                PictureBox_BeltColor.Image = My.Resources.color_blue_light_16
            Case 11
                PictureBox_BeltColor.Image = My.Resources.color_blue_16
            Case 12
                PictureBox_BeltColor.Image = My.Resources.color_blue_dark_16
            Case 13
                PictureBox_BeltColor.Image = My.Resources.color_yellow_16
            Case 14
                PictureBox_BeltColor.Image = My.Resources.color_orange_16
            Case 15
                PictureBox_BeltColor.Image = My.Resources.color_red_16
            Case 16
                PictureBox_BeltColor.Image = My.Resources.color_caramel_16
            Case 17
                PictureBox_BeltColor.Image = My.Resources.color_amber_16
            Case 18
                PictureBox_BeltColor.Image = My.Resources.color_brown_16
            Case 19
                PictureBox_BeltColor.Image = My.Resources.color_petrol_16
            Case 20
                PictureBox_BeltColor.Image = My.Resources.color_blue_yellow_16
            Case Else
                PictureBox_BeltColor.Image = My.Resources.empty_16
        End Select

        ' The comma is swapped for a dot so the box shows a dot decimal separator, e.g. "0,25"
        ' becomes "0.25"; the grid rows for elements 24 and 25 keep the raw text.
        TextBox_Belt_myT.Text = Replace(sBelt_BeltData(24), ",", ".")
        TextBox_Belt_myR.Text = Replace(sBelt_BeltData(25), ",", ".")

        ' Runs before the grid is built, so the peeling panels and warning are set from element 49
        ' and the current check box state.
        Show_Peeling()

        With DGV_Belt
            ' alle noch vorhandenen Eintrage löschen
            .RowCount = 0
            .ColumnCount = 0
            .Refresh()

            ' Zeilenhöhe
            .RowTemplate.Height = 20

            ' Spalten
            .Columns.Add("C0", sLX_Belt(7)) ' Parameter
            .Columns("C0").MinimumWidth = 80
            .Columns("C0").Width = 450
            .Columns("C0").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("C0").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("C1", sLX_Belt(8)) ' Wert
            .Columns("C1").MinimumWidth = 80
            .Columns("C1").Width = 230
            .Columns("C1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("C1").SortMode = DataGridViewColumnSortMode.NotSortable

            .Columns.Add("C2", sLX_Belt(9)) ' Einheit
            .Columns("C2").MinimumWidth = 30
            .Columns("C2").Width = 120
            .Columns("C2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("C2").SortMode = DataGridViewColumnSortMode.NotSortable

            ' The same numeric colour code used for the swatch indexes sLX_Belt_Colors, so code 5
            ' shows the text at position 5; this row is added whatever the code.
            .Rows.Add(sLX_Editor_BeltData(5), sLX_Belt_Colors(Val(sBelt_BeltData(8))), "") ' Deckplatte
            .Rows.Add(sLX_Editor_BeltData(6), sBelt_BeltData(9), "mm")
            .Rows.Add(sLX_Editor_BeltData(7), sBelt_BeltData(10), "mm")
            .Rows.Add(sLX_Editor_BeltData(8), sBelt_BeltData(11), "kg/m²")
            .Rows.Add(sLX_Editor_BeltData(9), sBelt_BeltData(12), "mm")
            .Rows.Add(sLX_Editor_BeltData(10), sBelt_BeltData(13), "mm")
            .Rows.Add(sLX_Editor_BeltData(11), sBelt_BeltData(14), "°C")
            .Rows.Add(sLX_Editor_BeltData(12), sBelt_BeltData(15), "°C")

            ' The comma is replaced before Val because Val stops at a comma: "0,5" would read as 0
            ' and drop the row, while "0.5" reads as 0.5 and the hardness row is shown.
            If Val(Replace(sBelt_BeltData(16), ",", ".")) > 0 Then .Rows.Add(sLX_Editor_BeltData(13), sBelt_BeltData(16), "Shore A")

            If sLanguage = "en" Then
                .Rows.Add(sLX_Editor_BeltData(46), sBelt_BeltData(18), "")
            Else
                .Rows.Add(sLX_Editor_BeltData(46), sBelt_BeltData(17), "")
            End If

            ' Elements 21 and 22 are tested separately, so both rows can appear; element 22 also
            ' adds a row showing the value in element 23 in mm.
            If Val(sBelt_BeltData(21)) > 0 Then
                .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(30), "")
            End If

            If Val(sBelt_BeltData(22)) > 0 Then
                .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(31), "")
                .Rows.Add(sLX_Editor_BeltData(32), sBelt_BeltData(23), "mm")
            End If

            .Rows.Add(sLX_Editor_BeltData(14), sBelt_BeltData(24), "")
            .Rows.Add(sLX_Editor_BeltData(15), sBelt_BeltData(25), "")
            .Rows.Add(sLX_Editor_BeltData(16), sBelt_BeltData(26), "")
            .Rows.Add(sLX_Editor_BeltData(17), sBelt_BeltData(27), "N/mm")
            .Rows.Add(sLX_Editor_BeltData(18), sBelt_BeltData(28), "N/mm")

            ' AUFGELEGT
            .Rows.Add(sLX_Belt(11) & sLX_Editor_BeltData(20), sBelt_BeltData(29), "") ' new
            .Rows.Add(sLX_Belt(11) & sLX_Editor_BeltData(21), sBelt_BeltData(30), "") ' cover
            .Rows.Add(sLX_Belt(11) & sLX_Editor_BeltData(22), sBelt_BeltData(31), "") ' finger
            .Rows.Add(sLX_Belt(11) & sLX_Editor_BeltData(23), sBelt_BeltData(32), "") ' tension

            ' ABGELEGT
            .Rows.Add(sLX_Belt(12) & sLX_Editor_BeltData(25), sBelt_BeltData(33), "") ' new
            .Rows.Add(sLX_Belt(12) & sLX_Editor_BeltData(26), sBelt_BeltData(34), "") ' cover
            .Rows.Add(sLX_Belt(12) & sLX_Editor_BeltData(27), sBelt_BeltData(35), "") ' finger
            .Rows.Add(sLX_Belt(12) & sLX_Editor_BeltData(28), sBelt_BeltData(36), "") ' tension

            ' Each flag above 0 adds one row labelled with sLX_Belt(10) and a fixed descriptive
            ' text; a value of 0 or an empty entry adds nothing.
            If Val(sBelt_BeltData(37)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(33), "") ' Besondere Konstruktionen; aufgelegt
            If Val(sBelt_BeltData(38)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(34), "") ' Besondere Konstruktionen; abgelegt
            If Val(sBelt_BeltData(39)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(35), "") ' Besondere Konstruktionen; Carcass
            If Val(sBelt_BeltData(50)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(49), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(51)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(50), "") ' Besondere Konstruktionen

            ' Carcass hat einseitig oder beidseitig der Carcass eine andere Oberfläche. Wie immer auch diese Oberfläche ist.
            If Val(sBelt_BeltData(40)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(36), "") ' Besondere Konstruktionen; 36 = Carcass double surfaced

            ' spezifische Support-Konstruktionen
            If Val(sBelt_BeltData(41)) = 1 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(39), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(41)) = 2 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(51), "") ' Besondere Konstruktionen

            If Val(sBelt_BeltData(52)) = 1 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(53), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(52)) = 2 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(54), "") ' Besondere Konstruktionen

            ' spezifische Carcass-Konstruktionen
            If Val(sBelt_BeltData(42)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(37), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(43)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(40), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(44)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(38), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(45)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(41), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(46)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(42), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(47)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(43), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(48)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(44), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(49)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(45), "") ' Besondere Konstruktionen
            If Val(sBelt_BeltData(53)) > 0 Then .Rows.Add(sLX_Belt(10), sLX_Editor_BeltData(56), "") ' Besondere Konstruktionen

            ' Kommentare
            If sBelt_BeltData(55).Length > 0 And sBelt_BeltData(55) <> "-" Then .Rows.Add(sLX_Editor_BeltData(47), sBelt_BeltData(55), "") ' Kommentare

        End With
        bFillMode = False

        ' Runs after bFillMode is cleared.
        Show_BeltSurface()
    End Sub

    Private Sub Show_BeltSurface()
        ' Oberfläche des Bandes zeichnen
        If sBelt_BeltData(0).Length > 1 Then
            ' Element 49 also controls peeling in Show_Peeling, so a belt with the patterned
            ' surface image is the same belt that offers the peeled option.
            If Val(sBelt_BeltData(49)) > 0 Then
                Panel_GFX_BeltSurface.BackgroundImage = My.Resources.belt_pattern_32
            Else
                Panel_GFX_BeltSurface.BackgroundImage = My.Resources.belt_plain_32
            End If
        Else
            ' es ist kein Band ausgewählt
            Panel_GFX_BeltSurface.BackgroundImage = My.Resources.belt_plain_grey_32
        End If
    End Sub

    Private Sub Show_Peeling()
        ' When element 49 is above 0, only the peeled panel is enabled here; the other branch
        ' disables it together with the two width panels.
        If Val(sBelt_BeltData(49)) > 0 Then ' 49 = latices
            Panel_Belt_Peeled.Enabled = True
            If CheckBox_Belt_Peeled.Checked Then
                ' peeled
                Panel_GFX_Pattern.BackgroundImage = My.Resources.belt_peeled_32
                ' The warning shows only for a peeled belt whose dBelt_bF is below
                ' dCBC_Belt_bF_erf, e.g. 8 against 10 shows it, while 10 against 10 hides it.
                If dBelt_bF < dCBC_Belt_bF_erf Then
                    PictureBox_Warning_bF.Visible = True
                Else
                    PictureBox_Warning_bF.Visible = False
                End If
            Else
                Panel_GFX_Pattern.BackgroundImage = My.Resources.belt_peeled_grey_32
                PictureBox_Warning_bF.Visible = False
            End If
        Else
            ' Unchecking comes first so that a belt without element 49 never keeps the peeled
            ' state from the previously shown belt.
            CheckBox_Belt_Peeled.Checked = False
            Panel_Belt_Peeled.Enabled = False
            Panel_Belt_bF_erf.Enabled = False
            Panel_Belt_bF.Enabled = False
            PictureBox_Warning_bF.Visible = False
            Panel_GFX_Pattern.BackgroundImage = My.Resources.belt_peeled_grey_32
        End If
    End Sub

    Private Sub Button_BeltSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_BeltSelect.Click
        ' Focus is moved to Button_Focus before the dialog opens; the other editor buttons do the
        ' same.
        Button_Focus.Focus()
        ' Mode 2 is set before ShowDialog so the belt editor opens for selection; mode 1 in the
        ' editor button below opens it for editing.
        iBelts_Mode = 2
        frm_cbc_editor_belts.ShowDialog()
        ' ShowDialog is modal, so this check runs only after the dialog has closed, and only a
        ' changed belt refills the grid and recalculates.
        If bBelt_BeltChanged Then
            Fill_DGV_Belt()
            ' The flag is cleared before Berechnung runs, so the recalculation does not count as a
            ' press of the calculate button.
            bBelt_CalcButton_waspressed = False
            Berechnung()
        End If
    End Sub

    Private Sub Button_Editor_Belts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editor_Belts.Click
        Button_Focus.Focus()
        iBelts_Mode = 1
        frm_cbc_editor_belts.ShowDialog()
        ' Check_Belt_DB runs after every close of the editor, whether or not anything was changed
        ' there.
        Check_Belt_DB()
    End Sub

    Private Sub Button_Editor_TransPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editor_TransPro.Click
        Button_Focus.Focus()
        ' View mode 11 opens the profile dialog as the editor for one profile and mode 21 below
        ' for the other; the mode must be set before ShowDialog.
        iBeltProfil_ViewMode = 11 ' editor
        frm_cbc_beltprofil.ShowDialog()
    End Sub

    Private Sub Button_Editor_LongPro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Editor_LongPro.Click
        Button_Focus.Focus()
        iBeltProfil_ViewMode = 21 ' editor
        frm_cbc_beltprofil.ShowDialog()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' bCBC_BeltChanged is cleared before Close, so the form is left with that flag False;
        ' bBelt_BeltChanged is not touched here.
        bCBC_BeltChanged = False
        Me.Close()
    End Sub

End Class
