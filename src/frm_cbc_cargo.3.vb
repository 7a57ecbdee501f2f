' Lays out the toolbar panels, switches the form between the four view modes "GC", "GC+", "BM" and
' "BM+", loads stored cargo values into working variables and controls, and drives the two unit
' combo boxes. A mode button sets iCargo_ViewMode and calls TB_Manager, which shows, hides and
' stacks the panels, resizes the form and calls Alpha_GFX_Manager; DimDrawing_Manager then
' redraws. ShowData_Cargo copies the iCBC_/dCBC_/sCBC_/bCBC_ values into the CargoCalc working
' variables before it touches any control, then fills the controls and finishes with Show_Results.
' Changing a unit combo reruns a calculation; the stacked-unit combo stays idle while bCargo_Start
' is True.
Option Explicit On
Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form


#Region "TB --------------------------------------------------------------------------------------------------------------------------------------- TB"

#Region "TB Init"
    ''' <summary>
    ''' Panels are chained left to right, and each Left is read from the Right of the panel before
    ''' it, so each width must be set before the next Left is computed. Example: with
    ''' Button_BM_plus.Right = 200, Panel_TB_Sub1 (Left 0) gets Width 206, so Panel_TB_Sub2 starts
    ''' at 209.
    ''' </summary>
    Private Sub TB_Init()
        'TB Panel
        Panel_TB.BackColor = Color.DimGray
        Panel_TB.Left = 2
        ' Leaves a 2 px margin on both sides of the client area.
        Panel_TB.Width = Me.ClientSize.Width - 4

        '------------Sub1: Rechenkonfiguration
        Panel_TB_Sub1.Left = 0
        Panel_TB_Sub1.Width = (Button_BM_plus.Right + 6)
        ' The group label runs from 2 px left of the first button to 2 px past the last one.
        ' Example: Button_GC.Left = 4 and Button_BM_plus.Right = 200 give Left 2 and Width 200 - 2
        ' + 2 = 200.
        Label_TB_Sub1.Left = Button_GC.Left - 2
        Label_TB_Sub1.Width = Button_BM_plus.Right - Label_TB_Sub1.Left + 2
        '------------Sub2: Extras
        'Berechnungstyp: GC
        Panel_TB_Sub2.Left = Panel_TB_Sub1.Right + 3
        ' Width comes from a button position inside the panel, so the panel ends 6 px after its
        ' last button, as in Sub1.
        Panel_TB_Sub2.Width = Button_DB_Disconnect.Right + 6
        Label_TB_Sub2.Left = Button_BulkMaterial.Left - 2
        Label_TB_Sub2.Width = Button_DB_Disconnect.Right - Label_TB_Sub2.Left + 2
        Label_TB_Sub2_Separator.Left = 0
        'Berechnungstyp: Rest
        Panel_TB_Extras_Sub2.Left = Panel_TB_Sub2.Right + 3
        Panel_TB_Extras_Sub2.Width = (Button_Extras_AlphaCalc.Right + 6)
        Label_TB_Extras_Sub2.Left = Button_Extras_AlphaCalc.Left - 2
        Label_TB_Extras_Sub2.Width = Button_Extras_AlphaCalc.Right - Label_TB_Extras_Sub2.Left + 2
        Label_TB_Extras_Sub2_Separator.Left = 0

        '------------SubEnd --------------------------------------------------------------------------------------------
        Panel_TB_SubEnd.Left = Panel_TB_Extras_Sub2.Right + 3
        Label_TB_SubEnd_Separator.Left = 0

        'Stack-Layer
        Panel_LW_Stck.Left = Panel_LW.Left
        Panel_LW_Stck.Top = Panel_LW.Top
    End Sub
#End Region

#Region "TB Manager"
    ''' <summary>
    ''' Rebuilds the layout for iCargo_ViewMode. Each case sets every panel's visibility explicitly,
    ''' so the result does not depend on the mode shown before.
    ''' </summary>
    Private Sub TB_Manager()
        ' Zero is treated as unset and becomes mode 1. Any value other than 1, 2 or 3 falls to
        ' Case Else and is shown as BM+.
        If (iCargo_ViewMode = 0) Then iCargo_ViewMode = 1

        ' All four mode buttons are reset to gray first, so only the one made Gainsboro in the
        ' case below stands out.
        Button_GC.BackColor = Color.FromArgb(158, 158, 158)
        Button_GC_plus.BackColor = Color.FromArgb(158, 158, 158)
        Button_BM.BackColor = Color.FromArgb(158, 158, 158)
        Button_BM_plus.BackColor = Color.FromArgb(158, 158, 158)

        Select Case iCargo_ViewMode
            'GC -------------------------------------------------------------------------------
            Case 1
                Button_GC.BackColor = Color.Gainsboro
                Button_BulkMaterial.Enabled = False
                Button_DB_Disconnect.Enabled = False

                ' The environment panel shrinks so that it, a 2 px gap and the results panel fill
                ' 276 px. Example: Results height 80 gives Environment 194, and Results.Top =
                ' Environment.Top + 196.
                Panel_Environment.Height = 276 - Panel_Results.Height - 2
                Panel_Results.Left = Panel_Environment.Left
                Panel_Results.Top = Panel_Environment.Top + Panel_Environment.Height + 2

                Panel_Results.Visible = True
                Panel_Cargo_2.Visible = True
                Panel_LW.Visible = True
                Panel_LW_Stck.Visible = False
                Panel_GC_plus.Visible = False
                Panel_GC_plus_Results.Visible = False
                Panel_GC_plus_Info.Visible = False

                Panel_BM_plus.Visible = False
                Panel_BM_plus_BulkMat.Visible = False
                Panel_BM_plus_Info.Visible = False
                Panel_BM_plus_Results.Visible = False

                ' In modes 1 and 3 the button bar sits 2 px under Panel_PreDesign. The client size
                ' that follows is always Panel_GC_plus_Info.Width + 4 wide and Buttonbar.Top + 43
                ' high, even when that info panel is hidden.
                Panel_Buttonbar.Top = Panel_PreDesign.Top + Panel_PreDesign.Height + 2

                'Adaption FormSize
                Me.ClientSize = New Size(Panel_GC_plus_Info.Width + 4, Panel_Buttonbar.Top + 43)

                'Bulk Mat
                Button_D3.Enabled = False
                Button_D4.Enabled = False
                ' Design styles 3 and 4 belong to the D3/D4 buttons disabled just above. A style
                ' of 3 or 4 left over from a BM mode is therefore reset to 1, and
                ' BM_Design_Style_Manager reapplies it.
                If iCargoCalc_Design_Style = 3 Or iCargoCalc_Design_Style = 4 Then
                    iCargoCalc_Design_Style = 1
                    BM_Design_Style_Manager()
                End If
                Panel_Bem.Visible = False

                'GC+ --------------------------------------------------------------------------------
            Case 2
                Button_GC_plus.BackColor = Color.Gainsboro
                Button_BulkMaterial.Enabled = False
                Button_DB_Disconnect.Enabled = False

                ' Results is hidden in GC+, so the environment panel takes the full 276 px.
                Panel_Environment.Height = 276
                Panel_Results.Visible = False
                Panel_Cargo_2.Visible = False
                Panel_LW.Visible = False
                Panel_LW_Stck.Visible = True
                Panel_GC_plus.Visible = True
                Panel_GC_plus_Results.Visible = True
                Panel_GC_plus_Info.Visible = True

                ' Panel_GC_plus goes 2 px under the environment panel, aligned with Panel_Cargo.
                ' Mode 4 later reuses this Top/Left as its anchor.
                Panel_GC_plus.Top = Panel_Environment.Top + Panel_Environment.Height + 2
                Panel_GC_plus.Left = Panel_Cargo.Left

                Panel_BM_plus.Visible = False
                Panel_BM_plus_BulkMat.Visible = False
                Panel_BM_plus_Info.Visible = False
                Panel_BM_plus_Results.Visible = False

                Panel_Buttonbar.Top = Panel_GC_plus_Info.Top + Panel_GC_plus_Info.Height + 2

                'Adaption FormSize
                Me.ClientSize = New Size(Panel_GC_plus_Info.Width + 4, Panel_Buttonbar.Top + 43)

                'Bulk Mat
                Button_D3.Enabled = False
                Button_D4.Enabled = False
                If iCargoCalc_Design_Style = 3 Or iCargoCalc_Design_Style = 4 Then
                    iCargoCalc_Design_Style = 1
                    BM_Design_Style_Manager()
                End If
                Panel_Bem.Visible = True

                'BM ----------------------------------------------------------------------------------------------------------
            Case 3
                Button_BM.BackColor = Color.Gainsboro
                Button_BulkMaterial.Enabled = True
                Button_DB_Disconnect.Enabled = False

                Panel_Environment.Height = 276 - Panel_Results.Height - 2
                Panel_Results.Left = Panel_Environment.Left
                Panel_Results.Top = Panel_Environment.Top + Panel_Environment.Height + 2

                Panel_Results.Visible = True
                Panel_Cargo_2.Visible = True
                Panel_LW.Visible = True
                Panel_LW_Stck.Visible = False
                Panel_GC_plus.Visible = False
                Panel_GC_plus_Results.Visible = False
                Panel_GC_plus_Info.Visible = False

                Panel_BM_plus.Visible = False
                Panel_BM_plus_BulkMat.Visible = False
                Panel_BM_plus_Info.Visible = False
                Panel_BM_plus_Results.Visible = False

                Panel_Buttonbar.Top = Panel_PreDesign.Top + Panel_PreDesign.Height + 2

                'Adaption FormSize
                Me.ClientSize = New Size(Panel_GC_plus_Info.Width + 4, Panel_Buttonbar.Top + 43)

                'Bulk Mat
                Button_D3.Enabled = True
                Button_D4.Enabled = True
                Panel_Bem.Visible = False

                'BM+ -----------------------------------------------------------------------------------------
            Case Else
                Button_BM_plus.BackColor = Color.Gainsboro
                Button_BulkMaterial.Enabled = True
                Button_DB_Disconnect.Enabled = False

                ' BM+ uses a fixed 200 px environment panel, with Panel_BM_plus_Info placed under
                ' it.
                Panel_Environment.Height = 200
                Panel_Results.Visible = False
                Panel_Cargo_2.Visible = False
                Panel_LW.Visible = True
                Panel_LW_Stck.Visible = False
                Panel_GC_plus.Visible = False
                Panel_GC_plus_Results.Visible = False
                Panel_GC_plus_Info.Visible = False

                Panel_BM_plus.Visible = True
                Panel_BM_plus_BulkMat.Visible = True
                Panel_BM_plus_Info.Visible = True
                Panel_BM_plus_Results.Visible = True

                ' The BM+ panels are stacked from the position Panel_GC_plus last held. That panel
                ' is hidden here, but its Top and Left still serve as the origin: BulkMat, then
                ' BM_plus, then Results, each 2 px below the previous one.
                Panel_BM_plus_BulkMat.Top = Panel_GC_plus.Top
                Panel_BM_plus_BulkMat.Left = Panel_GC_plus.Left
                Panel_BM_plus.Top = Panel_BM_plus_BulkMat.Top + Panel_BM_plus_BulkMat.Height + 2
                Panel_BM_plus.Left = Panel_BM_plus_BulkMat.Left
                Panel_BM_plus_Info.Top = Panel_Environment.Top + Panel_Environment.Height + 2
                Panel_BM_plus_Info.Left = Panel_Environment.Left
                Panel_BM_plus_Results.Top = Panel_BM_plus.Top + Panel_BM_plus.Height + 2
                Panel_BM_plus_Results.Left = Panel_BM_plus_BulkMat.Left


                ' The button bar is placed from Panel_GC_plus_Info's bounds even though that panel
                ' is hidden in this mode.
                Panel_Buttonbar.Top = Panel_GC_plus_Info.Top + Panel_GC_plus_Info.Height + 2

                'Adaption FormSize
                Me.ClientSize = New Size(Panel_GC_plus_Info.Width + 4, Panel_Buttonbar.Top + 43)

                'Bulk Mat
                Button_D3.Enabled = True
                Button_D4.Enabled = True
                Panel_Bem.Visible = True
        End Select

        ' Runs after every mode switch, once the layout for the new mode is in place.
        Alpha_GFX_Manager()
    End Sub
#End Region

#Region "Show Data Cargo"
    ''' <summary>
    ''' Loads the stored cargo record into the form. The working CargoCalc variables are set first,
    ''' then the controls, then BM_Cargo_DB_Link_Manager and Show_Results, so the results are drawn
    ''' from the freshly loaded values.
    ''' </summary>
    Private Sub ShowData_Cargo()
        'Show------------------------------------------------------------------------------------------------------------------------------
        '--- Control-Files
        iCargoCalc_CargoTyp = iCBC_CargoTyp
        iCargoCalc_CargoViewMode = iCBC_CargoViewMode

        dCargoCalc_Cargo_LW = dCBC_Cargo_LW
        iCargoCalc_Cargo_Unit_LW = iCBC_Cargo_Unit_LW

        dCargoCalc_Cargo_LW_Stck = dCBC_Cargo_LW_Stck
        iCargoCalc_Cargo_Unit_LW_Stck = iCBC_Cargo_Unit_LW_Stck

        sCargoCalc_Cargo_Bez = sCBC_Cargo_Bez
        sCargoCalc_Cargo_Bem = sCBC_Cargo_Bem
        sCargoCalc_Cargo_LW_String = sCBC_Cargo_LW_String

        ' The area unit is taken from the general iUnit_Area setting, not from a per-cargo stored
        ' value.
        iCargoCalc_Cargo_Unit_Aq = iUnit_Area

        dCargoCalc_mL = dCBC_Cargo_mL
        dCargoCalc_Temp_min = dCBC_Temp_min
        dCargoCalc_Temp_max = dCBC_Temp_max
        iCargo_Dec = iCBC_Cargo_Dec

        dCargoCalc_GC_me_kg = dCBC_GC_me_kg
        dCargoCalc_GC_l = dCBC_GC_l
        dCargoCalc_GC_w = dCBC_GC_w
        dCargoCalc_GC_gx = dCBC_GC_gx
        dCargoCalc_GC_dx = dCBC_GC_dx
        iCargoCalc_GC_Mode_gxdx = iCBC_GC_Mode_gxdx
        dCargoCalc_GC_n = dCBC_GC_n
        dCargoCalc_GC_n_max = dCBC_GC_n_max
        dCargoCalc_GC_mL = dCBC_GC_mL
        dCargoCalc_GC_mL_max = dCBC_GC_mL_max
        dCargoCalc_GC_v_ms = dCBC_GC_v_ms

        bCargoCalc_GC_MultiLane = bCBC_GC_MultiLane
        dCargoCalc_GC_ny = dCBC_GC_ny
        dCargoCalc_GC_dy = dCBC_GC_dy
        dCargoCalc_GC_bmin = dCBC_GC_bmin

        bCargoCalc_EC = bCBC_EC
        bCargoCalc_FDA = bCBC_FDA
        bCargoCalc_Halal = bCBC_Halal

        'Designstyle/Channel Geometry-Calculation-Parameters-------------------------------------------------------------------------------
        '(Vor Combo - und Checkbox)!!!!!
        iCargoCalc_Design_Style = iCBC_Design_Style
        ' These parameters are set before any combo or checkbox is assigned because those
        ' assignments can raise change events. Such events, for example
        ' ComboBox_Unit_LW_SelectedIndexChanged, run calculations that read these working
        ' variables.
        dCargoCalc_Alpha_max = dCBC_Design_Alpha_max
        dCargoCalc_BM_BBeff = dCBC_Design_BBeff
        dCargoCalc_BM_Epsilon = dCBC_Design_Epsilon
        dCargoCalc_TBC_Gamma = dCBC_Design_TBC_Gamma
        dCargoCalc_TBC_Ground = dCBC_Design_TBC_Ground
        dCargoCalc_BM_BeltRadius = dCBC_Design_TBC_BeltRadius

        'Bulk Material (Datenbank)----------------------------------------------------------------------------------------------------------
        'Bulk Material
        sCargoCalc_BM_ID = sCBC_BM_ID

        dCargoCalc_BM_Rho_min = dCBC_BM_Rho_min
        dCargoCalc_BM_Rho_max = dCBC_BM_Rho_max
        dCargoCalc_BM_Rho = dCBC_BM_Rho
        dCargoCalc_BM_Height_mid = dCBC_BM_Height_mid
        dCargoCalc_BM_Beta = dCBC_BM_Beta
        dCargoCalc_BM_Delta_max = dCBC_BM_Delta_max
        dCargoCalc_BM_CargoDim_max = dCBC_Cargo_BM_CargoDim_max

        dCargoCalc_v_ms = dCBC_Cargo_v_ms
        '-----------------------------------------------------------------------------------------------------------------------------------
        'TextBoxes / Labels / DropBoxes etc. -----------------------------------------------------------------------------------------------
        TextBox_Bez.Text = sCBC_Cargo_Bez
        TextBox_Bem.Text = sCBC_Cargo_Bem

        CheckBox_EC.Checked = bCBC_EC
        CheckBox_FDA.Checked = bCBC_FDA
        CheckBox_Halal.Checked = bCBC_Halal
        ' Food_GFX_Manager runs after all three checkboxes hold their stored values.
        Food_GFX_Manager()

        ' Stored units are 1-based and combo indexes are 0-based, so unit 1 selects item 0.
        ' Changing SelectedIndex fires the SelectedIndexChanged handler, which for the LW combo
        ' reruns the current mode's calculation.
        ComboBox_Unit_LW.SelectedIndex = iCBC_Cargo_Unit_LW - 1
        ComboBox_Unit_LW_Stck.SelectedIndex = iCBC_Cargo_Unit_LW_Stck - 1

        ' ToString follows the current culture, and replacing the comma shows a decimal point in
        ' every case. Example: 12.5 formatted as "12,5" is displayed as "12.5".
        TextBox_mL.Text = Replace(dCBC_Cargo_mL.ToString, ",", ".")
        TextBox_LW.Text = Replace(dCBC_Cargo_LW.ToString, ",", ".")
        TextBox_LW_Stck.Text = Replace(dCBC_Cargo_LW_Stck.ToString, ",", ".")

        TextBox_Tmin.Text = Replace(dCBC_Temp_min.ToString, ",", ".")
        TextBox_Tmax.Text = Replace(dCBC_Temp_max.ToString, ",", ".")
        Temp_GFX_Manager()

        TextBox_GC_me.Text = Replace(dCBC_GC_me_kg.ToString, ",", ".")
        TextBox_GC_l.Text = Replace(dCBC_GC_l.ToString, ",", ".")
        TextBox_GC_w.Text = Replace(dCBC_GC_w.ToString, ",", ".")

        TextBox_GC_gx.Text = Replace(dCBC_GC_gx.ToString, ",", ".")
        ' The gx warning icon is shown for zero or negative values.
        If dCBC_GC_gx <= 0 Then PictureBox_Warning_gx.Visible = True Else PictureBox_Warning_gx.Visible = False
        TextBox_GC_dx.Text = Replace(dCBC_GC_dx.ToString, ",", ".")

        CheckBox_MultiLane.Checked = bCBC_GC_MultiLane
        ' The lane-count and lane-spacing panels are enabled exactly when multi-lane is checked.
        Panel_GC_MultiLane_ny.Enabled = CheckBox_MultiLane.Checked
        Panel_GC_MultiLane_dy.Enabled = CheckBox_MultiLane.Checked
        TextBox_GC_ny.Text = Replace(dCBC_GC_ny.ToString, ",", ".")
        TextBox_GC_dy.Text = Replace(dCBC_GC_dy.ToString, ",", ".")

        ' The dy warning is cleared first and set again only for multi-lane cargo with more than
        ' one lane whose spacing is not larger than the width. Example: w = 100 and dy = 100 shows
        ' it; dy = 101 does not.
        PictureBox_Warning_dy.Visible = False
        If bCBC_GC_MultiLane = True And dCBC_GC_ny > 1 Then
            If dCBC_GC_dy <= dCBC_GC_w Then PictureBox_Warning_dy.Visible = True Else PictureBox_Warning_dy.Visible = False
        End If

        'Konfigurations-Box
        'Combos/Checks/Buttons
        iCargoCalc_Design_Style = iCBC_Design_Style
        ' The style is reassigned from the stored value right before the manager runs, so the
        ' manager works on the stored style whatever the control updates above changed.
        BM_Design_Style_Manager()

        ' From here on the text boxes read the CargoCalc copies made at the top rather than the
        ' dCBC_ source values.
        TextBox_Alpha_max.Text = Replace(dCargoCalc_Alpha_max.ToString, ",", ".")
        Alpha_GFX_Manager()

        TextBox_BBeff.Text = Replace(dCargoCalc_BM_BBeff.ToString, ",", ".")

        TextBox_BM_Epsilon.Text = Replace(dCargoCalc_BM_Epsilon.ToString, ",", ".")
        TextBox_TBC_Gamma.Text = Replace(dCargoCalc_TBC_Gamma.ToString, ",", ".")
        TextBox_TBC_Ground.Text = Replace(dCargoCalc_TBC_Ground.ToString, ",", ".")
        TextBox_BM_BeltRadius.Text = Replace(dCargoCalc_BM_BeltRadius.ToString, ",", ".")
        TextBox_BM_Rho_min.Text = Replace(dCargoCalc_BM_Rho_min.ToString, ",", ".")
        TextBox_BM_Rho_max.Text = Replace(dCargoCalc_BM_Rho_max.ToString, ",", ".")
        TextBox_BM_Rho.Text = Replace(dCargoCalc_BM_Rho.ToString, ",", ".")
        TextBox_BM_Height_mid.Text = Replace(dCargoCalc_BM_Height_mid.ToString, ",", ".")
        TextBox_BM_Beta.Text = Replace(dCargoCalc_BM_Beta.ToString, ",", ".")
        TextBox_BM_CargoDim_max.Text = Replace(dCargoCalc_BM_CargoDim_max.ToString, ",", ".")
        ' Delta_max is displayed in a result label, not an editable text box.
        Label_Result_Delta_max.Text = Replace(dCargoCalc_BM_Delta_max.ToString, ",", ".")

        '_______________________________________________________________________________________________________________________________
        'Show Button Bulk Material and deactivate Button Bulk Material------------------------
        BM_Cargo_DB_Link_Manager()

        '_______________________________________________________________________________________________________________________________
        'Show & Draw Results------------------------------------------------------------------
        Show_Results()
    End Sub

#End Region
#End Region

#Region "ComboBox & CheckBox --------------------------------------------------------------------------------------------- ComboBox & CheckBox"

#Region "ComboBox_Unit_LW"
    ''' <summary>
    ''' Loads units 1 to 9 in order, so item index i - 1 stands for unit i. The SelectedIndexChanged
    ''' handler relies on this mapping.
    ''' </summary>
    Private Sub Fill_Combo_Unit_LW()
        With ComboBox_Unit_LW
            .Items.Clear()
            For i = 1 To 9
                .Items.Add(sLX_Cargo_Unit_LW(i))
            Next
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' Draws each list entry itself. A hot or selected entry uses the system highlight background,
    ''' and other rows alternate between a gray-blue tint on even indexes and WhiteSmoke on odd
    ''' ones. The text is drawn at the top-left of the item bounds.
    ''' </summary>
    Private Sub ComboBox_Unit_LW_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Unit_LW.DrawItem
        'entspricht der Eigenschaft DrawItems = TRUE
        If e.Index < 0 Then Exit Sub
        Dim i As String = ComboBox_Unit_LW.Items(e.Index)
        Dim cbcolor As Color

        If CBool(e.State And DrawItemState.HotLight) Or CBool(e.State And DrawItemState.Selected) Then
            'entspricht der Eigenschaft DrawMode = OwnerDrawVariable
            e.DrawBackground()
        Else
            ' IIf returns Object, so the chosen color is converted back with CType.
            cbcolor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color)
            Using br As New SolidBrush(cbcolor)
                e.Graphics.FillRectangle(br, e.Bounds)
            End Using
        End If

        Using brText As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(i, e.Font, brText, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Maps the index back to the 1-based unit, updates the unit label, refreshes the alpha
    ''' graphics and reruns the calculation for the current mode. A mode outside 1 to 4 matches no
    ''' case, so no calculation runs. Unlike the stacked-unit handler, there is no bCargo_Start
    ''' check.
    ''' </summary>
    Private Sub ComboBox_Unit_LW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Unit_LW.SelectedIndexChanged
        With ComboBox_Unit_LW
            iCargoCalc_Cargo_Unit_LW = .SelectedIndex + 1
            Label_Unit_LW.Text = sLX_Cargo_Unit_LW(iCargoCalc_Cargo_Unit_LW)
        End With

        Alpha_GFX_Manager()
        Select Case iCargo_ViewMode
            Case 1
                'GC
                Berechnung_GC()
            Case 2
                'GC+
                Berechnung_GC_plus()
            Case 3
                'BM
                Berechnung_BM()
            Case 4
                'BM+
                Berechnung_BM_plus()
        End Select

    End Sub
    ''' <summary>
    ''' Opens the drop-down from the adjacent button, then moves focus to Button_Focus so the button
    ''' does not keep it.
    ''' </summary>
    Private Sub Button_Combo_Unit_LW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Combo_Unit_LW.Click
        With ComboBox_Unit_LW
            If Not .DroppedDown Then .DroppedDown = True
        End With
        Button_Focus.Focus()
    End Sub
#End Region

#Region "ComboBox_Unit_LW_Stck"
    ''' <summary>
    ''' Loads units 1 to 3, with index i - 1 standing for unit i, matching the handler below.
    ''' </summary>
    Private Sub Fill_Combo_Unit_LW_Stck()
        With ComboBox_Unit_LW_Stck
            .Items.Clear()
            For i = 1 To 3
                .Items.Add(sLX_Cargo_Unit_LW_Stck(i))
            Next
            .Refresh()
        End With
    End Sub

    'Reihen farblich markieren
    Private Sub ComboBox_Unit_LW_Stck_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Unit_LW_Stck.DrawItem
        'entspricht der Eigenschaft DrawItems = TRUE
        If e.Index < 0 Then Exit Sub
        Dim i As String = ComboBox_Unit_LW_Stck.Items(e.Index)
        Dim cbcolor As Color

        If CBool(e.State And DrawItemState.HotLight) Or CBool(e.State And DrawItemState.Selected) Then
            'entspricht der Eigenschaft DrawMode = OwnerDrawVariable
            e.DrawBackground()
        Else
            cbcolor = CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(225, 228, 232), Color.WhiteSmoke), Color)
            Using br As New SolidBrush(cbcolor)
                e.Graphics.FillRectangle(br, e.Bounds)
            End Using
        End If

        Using brText As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(i, e.Font, brText, e.Bounds.X, e.Bounds.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Stores the 1-based unit and updates its label.
    ''' </summary>
    Private Sub ComboBox_Unit_LW_Stck_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Unit_LW_Stck.SelectedIndexChanged
        With ComboBox_Unit_LW_Stck
            iCargoCalc_Cargo_Unit_LW_Stck = .SelectedIndex + 1
            Label_Unit_LW_Stck.Text = sLX_Cargo_Unit_LW_Stck(iCargoCalc_Cargo_Unit_LW_Stck)
        End With

        ' While bCargo_Start is True, the selection only updates the unit and label. This covers
        ' the ShowData_Cargo assignment when it runs with the flag set.
        If bCargo_Start = True Then Exit Sub

        ' The recalculation is always Berechnung_GC_plus, whatever iCargo_ViewMode is.
        Berechnung_GC_plus()
    End Sub
    Private Sub Button_Combo_Unit_LW_Stck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Combo_Unit_LW_Stck.Click
        With ComboBox_Unit_LW_Stck
            If Not .DroppedDown Then .DroppedDown = True
        End With
        Button_Focus.Focus()
    End Sub
#End Region

#End Region

#Region "Buttons ----------------------------------------------------------------------------------------------------------------------------- Buttons"
    ''' <summary>
    ''' Each mode button follows the same order: focus moves away, the mode is set, TB_Manager
    ''' rebuilds the layout, and DimDrawing_Manager runs last, after the panels have their new
    ''' visibility and positions.
    ''' </summary>
    Private Sub Button_GC_Click(sender As Object, e As EventArgs) Handles Button_GC.Click
        Button_Focus.Focus()
        iCargo_ViewMode = 1
        TB_Manager()

        'Info GUI Hide
        frm_cbc_cargo_info.Close()
        ' The flag is cleared together with closing the info window so that the stored state
        ' matches the closed window.
        bCargoInfo_Show = False

        'Drawing
        DimDrawing_Manager()
    End Sub
    Private Sub Button_GC_plus_Click(sender As Object, e As EventArgs) Handles Button_GC_plus.Click
        Button_Focus.Focus()
        iCargo_ViewMode = 2
        TB_Manager()

        'Info GUI Hide
        frm_cbc_cargo_info.Close()
        bCargoInfo_Show = False

        'Drawing
        DimDrawing_Manager()
    End Sub
    Private Sub Button_BM_Click(sender As Object, e As EventArgs) Handles Button_BM.Click
        Button_Focus.Focus()
        iCargo_ViewMode = 3
        TB_Manager()

        'Info GUI Hide
        frm_cbc_cargo_info.Close()
        bCargoInfo_Show = False

        'Drawing
        DimDrawing_Manager()
    End Sub
    ''' <summary>
    ''' Unlike the other three mode buttons, BM+ leaves the info window and bCargoInfo_Show
    ''' unchanged.
    ''' </summary>
    Private Sub Button_BM_plus_Click(sender As Object, e As EventArgs) Handles Button_BM_plus.Click
        Button_Focus.Focus()
        iCargo_ViewMode = 4
        TB_Manager()

        'Drawing
        DimDrawing_Manager()
    End Sub

#End Region

End Class
