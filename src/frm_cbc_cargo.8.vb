' Writes the computed cargo results into the form's labels and draws a scaled sketch of the load
' layout. Show_Results reads calculation fields shared across the class and picks a block of
' labels by iCargo_ViewMode. It sets warning icons from those values and, in two of the modes,
' hands off to a drawing routine. In one case it also resets several shared fields to zero before
' showing them. Show_GFX_GC fits three load lengths plus two gaps lengthwise, and the minimum
' width crosswise, into PictureBox1 with one common scale factor. It draws into an off-screen
' bitmap and then swaps that bitmap into the control.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each value is rounded to iCargo_Dec places and formatted with the invariant culture, so the
    ''' decimal separator is always a period whatever the user's locale. For example, 2.34567 with
    ''' iCargo_Dec = 2 shows as "2.35".
    ''' </summary>
    Private Sub Show_Results()
        ' These two warnings are reset on every call, so they only reappear when the Case Else
        ' checks below raise them again. The gx and dy warnings are set only inside Case 2.
        PictureBox_Warning_Alpha_max.Visible = False
        PictureBox_Warning_Epsilon.Visible = False

        ' Modes 1 and 3 share a single velocity label. Mode 2 is the GC layout with its drawing,
        ' and every other mode falls through to the BM block.
        Select Case iCargo_ViewMode
            Case 1, 3
                Label_Result_v.Text = Math.Round(dCargoCalc_v_ms, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

            Case 2
                Label_GC_Result_n.Text = Math.Round(dCargoCalc_GC_n, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_GC_Result_n_max.Text = Math.Round(dCargoCalc_GC_n_max, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_GC_Result_mL.Text = Math.Round(dCargoCalc_GC_mL, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_GC_Result_mL_max.Text = Math.Round(dCargoCalc_GC_mL_max, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                ' The rounded load mass is also written back into the input box, so the user sees
                ' the calculated value there.
                TextBox_mL.Text = Math.Round(dCargoCalc_GC_mL, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_GC_Result_v.Text = Math.Round(dCargoCalc_GC_v_ms, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

                ' A gap of zero or less means the loads touch or overlap along the length, so the
                ' icon is shown for those values.
                If dCargoCalc_GC_gx <= 0 Then PictureBox_Warning_gx.Visible = True Else PictureBox_Warning_gx.Visible = False
                ' The lane-spacing check only makes sense with more than one lane in multi-lane
                ' mode. In every other case the icon is explicitly hidden.
                If bCargoCalc_GC_MultiLane And dCargoCalc_GC_ny > 1 Then
                    ' A lane pitch no larger than the load width means neighbouring lanes touch or
                    ' overlap. For example, dy = 800 with w = 800 raises the warning.
                    If dCargoCalc_GC_dy <= dCargoCalc_GC_w Then
                        PictureBox_Warning_dy.Visible = True
                    Else
                        PictureBox_Warning_dy.Visible = False
                    End If
                Else
                    PictureBox_Warning_dy.Visible = False
                End If


                Label_GC_Result_b_used.Text = Math.Round(dCargoCalc_GC_b_used, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_GC_Result_bmin.Text = Math.Round(dCargoCalc_GC_bmin, iCargo_Dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                ' Drawing comes last, after all labels are filled, and it reads the same shared GC
                ' fields.
                Show_GFX_GC()

            Case Else
                ' This is only ever switched on, never off, here; it relies on the reset at the
                ' top of the method.
                If dCargoCalc_Alpha_max > dCargoCalc_BM_Delta_max Then PictureBox_Warning_Alpha_max.Visible = True
                If iCargoCalc_Design_Style = 2 Then
                    ' In design style 2, a negative side-wall width or a zero minimum height makes
                    ' the result unusable. Once the icon is shown, the dependent widths, area,
                    ' mass and volume are forced to zero.
                    If dCargoCalc_BM_b_SideWalls < 0 Or dCargoCalc_BM_hs_min = 0 Then
                        PictureBox_Warning_Epsilon.Visible = True
                        ' These assignments change the shared fields themselves, not just the
                        ' display, so any code reading them after this call sees zeros.
                        dCargoCalc_BM_b_SideWalls = 0
                        dCargoCalc_BM_hs_min = 0
                        dCargoCalc_BM_b_used = 0
                        dCargoCalc_BM_Aq_mm2 = 0
                        dCargoCalc_BM_mL = 0
                        dCargoCalc_BM_VL = 0
                    End If
                End If

                Label_BM_Result_hs_min.Text = Math.Round(dCargoCalc_BM_hs_min, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

                Label_BM_Result_b_SideWalls.Text = Math.Round(dCargoCalc_BM_b_SideWalls, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

                Label_BM_Result_b_used.Text = Math.Round(dCargoCalc_BM_b_used, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_BM_Result_bmin.Text = Math.Round(dCargoCalc_BM_bmin, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_BM_Result_f.Text = Math.Round(dCargoCalc_BM_f, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_BM_Result_h_total.Text = Math.Round(dCargoCalc_BM_h_total, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                ' Show_Aq runs between the other labels, after the zeroing above has taken effect.
                Show_Aq()
                Label_BM_Result_Aq_Faktor.Text = Math.Round(dCargoCalc_BM_Aq_Faktor, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)

                Label_BM_Result_mL.Text = Math.Round(dCargoCalc_BM_mL, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_BM_Result_VL.Text = Math.Round(dCargoCalc_BM_VL, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Label_BM_Result_v.Text = Math.Round(dCargoCalc_BM_v_ms, iCargo_dec).ToString("G", System.Globalization.CultureInfo.InvariantCulture)
                Show_GFX_BM()
        End Select
    End Sub

    ''' <summary>
    ''' The drawing is built entirely from the shared GC fields and the current size of PictureBox1,
    ''' so it must be redrawn whenever either changes.
    ''' </summary>
    Private Sub Show_GFX_GC()
        ' No drawing is done while the form is still starting up.
        If bCargo_Start Then Exit Sub

        Dim lng_gx_page As Decimal
        ' The page length is three load lengths plus the two gaps between them, all in model
        ' units. For example, l = 1200 and gx = 100 give 3800. It is the divisor for the
        ' horizontal scale, hence the zero check.
        lng_gx_page = ((3 * dCargoCalc_GC_l) + (2 * dCargoCalc_GC_gx))
        If lng_gx_page = 0 Then
            Exit Sub
        End If

        ' Everything is drawn into a fresh bitmap and shown only at the end, so the control never
        ' displays a half-finished picture.
        Dim myBitmap As New System.Drawing.Bitmap(PictureBox1.Width, PictureBox1.Height, PixelFormat.Format32bppArgb)
        Dim Bearbeitungsflaeche As Graphics = Graphics.FromImage(myBitmap)
        Bearbeitungsflaeche.Clear(Color.FromArgb(254, 249, 241))
        Dim myPen As New Pen(Color.Black, 1.0F)
        Dim myBoldPen As New Pen(Color.Black, 2.0F)
        Dim myArrowPen As New Pen(Color.Gray, 1.0F)
        Dim myAlphaPen As New Pen(Color.LightGray, 1.0F)
        Dim ladder_height As Integer
        Dim ladder_step As Integer
        Dim lines_height As Integer
        Dim lines_width As Integer
        Dim lines_color_outer_left As Integer
        Dim lines_color_outer_right As Integer
        Dim lines_color_inner_left As Integer
        Dim lines_color_inner_right As Integer
        Dim lines_y_max As Integer
        Dim lines_x_center As Integer
        Dim lng_dx, lng_dy, lng_l, lng_w As Integer
        Dim rec_y_start As Integer
        Dim rec_y As Integer
        myAlphaPen.DashStyle = Drawing.Drawing2D.DashStyle.DashDot


        'ICON
        Dim arrow_right As New Icon(System.Windows.Forms.Application.StartupPath & "\gfx\arrow_r_37x65.ico")

        ' Despite their names, lines_y_max is the vertical centre and lines_x_center the
        ' horizontal centre of the picture. Assigning a division result to an Integer applies VB's
        ' rounding.
        lines_y_max = PictureBox1.Height / 2

        lines_x_center = PictureBox1.Width / 2

        ' Horizontal margins of 85 px leave room for the arrow icon on the right.
        lines_color_outer_left = 85
        lines_color_outer_right = PictureBox1.Width - 85


        ' These two "inner" values are y positions of the top and bottom track edges, 40 px from
        ' the picture's edges. They are reused further down as x positions.
        lines_color_inner_left = 40
        lines_color_inner_right = PictureBox1.Height - 40

        'Ladder
        ladder_height = (lines_color_inner_right - lines_color_inner_left)
        ' Both pairs hold the same spans: usable height is Height - 80 and usable width is Width -
        ' 170.
        ladder_step = (lines_color_outer_right - lines_color_outer_left)
        lines_height = lines_color_inner_right - lines_color_inner_left
        lines_width = lines_color_outer_right - lines_color_outer_left

        Dim multifaktor As Decimal = 1

        ' Picks the smaller of the two scales so the layout fits both ways. With a 600x300 box,
        ' 430/3800 ≈ 0.113 is below 220/1000 = 0.22 for bmin = 1000, so the horizontal scale wins.
        If (ladder_step / lng_gx_page) < (ladder_height / dCargoCalc_GC_bmin) Then
            multifaktor = (ladder_step / lng_gx_page)
            ' When the length dictates the scale, the track shrinks to bmin at that scale and is
            ' re-centred. In the example, Int(1000 * 0.113) = 113, giving edges at 150 - 56 = 94
            ' and 150 + 56 = 206.
            lines_height = Int(dCargoCalc_GC_bmin * multifaktor)
            lines_color_inner_left = lines_y_max - Int(lines_height / 2)
            lines_color_inner_right = lines_y_max + Int(lines_height / 2)
        Else
            ' Here the width dictates the scale, so the track keeps its full height between the 40
            ' px margins.
            multifaktor = (ladder_height / dCargoCalc_GC_bmin)
        End If

        ' The two bold lines are the track edges. They extend 5 px past the horizontal margins on
        ' each side.
        Bearbeitungsflaeche.DrawLine(myBoldPen, lines_color_outer_left - 5, lines_color_inner_left, lines_color_outer_right + 5, lines_color_inner_left)
        Bearbeitungsflaeche.DrawLine(myBoldPen, lines_color_outer_left - 5, lines_color_inner_right, lines_color_outer_right + 5, lines_color_inner_right)

        'FILLFLOOR
        Dim rec As Rectangle = New Rectangle(lines_color_outer_left - 5, lines_color_inner_left + 1, ladder_step + 10, lines_height - 2)
        ' Start and end colours are the same, so this fills a solid floor one pixel inside each
        ' edge line.
        Using brush As LinearGradientBrush = New LinearGradientBrush(rec, Color.DimGray, Color.DimGray, LinearGradientMode.Horizontal)
            Bearbeitungsflaeche.FillRectangle(brush, rec)
        End Using

        'PALLETENFOERMAT
        lng_l = dCargoCalc_GC_l * multifaktor
        ' Length and width convert to Integer with VB rounding, while the offsets below use Int,
        ' which floors. Scaled sizes and offsets can therefore differ from exact values by up to a
        ' pixel.
        lng_w = dCargoCalc_GC_w * multifaktor
        lng_dx = Int(dCargoCalc_GC_dx * multifaktor)
        lng_dy = Int(dCargoCalc_GC_dy * multifaktor)


        If bCargoCalc_GC_MultiLane Then
            ' This centres the stack of lanes on the centre line. For ny = 3 the first lane starts
            ' one pitch above the single-lane position; for ny = 2 it starts half a pitch above.
            rec_y_start = lines_y_max - Int(lng_w / 2) - ((dCargoCalc_GC_ny / 2) - 0.5) * lng_dy
            ' A fractional lane count is cut down by Int, so 2.7 lanes draws 2 rows.
            For i As Integer = 1 To Int(dCargoCalc_GC_ny)

                ' Each row is one lane pitch below the previous one.
                rec_y = rec_y_start + ((i - 1) * lng_dy)

                'RECHTS
                lines_color_inner_left = lines_x_center - Int(lng_l / 2) + lng_dx
                ' The variable now holds an x position. The track edges were already drawn, so
                ' overwriting its y value no longer matters. This load is shifted right by one
                ' pitch dx from the centre load.
                Dim rec_right As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
                Using brush_right As LinearGradientBrush = New LinearGradientBrush(rec_right, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                    Bearbeitungsflaeche.FillRectangle(brush_right, rec_right)
                End Using
                Bearbeitungsflaeche.DrawRectangle(myPen, rec_right)
                ' These two diagonals, inset by one pixel, draw a cross over the load.
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)
                'MITTE
                lines_color_inner_left = lines_x_center - Int(lng_l / 2)
                Dim rec_center As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
                Using brush_center As LinearGradientBrush = New LinearGradientBrush(rec_center, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                    Bearbeitungsflaeche.FillRectangle(brush_center, rec_center)
                End Using
                Bearbeitungsflaeche.DrawRectangle(myPen, rec_center)
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)
                'LINKS
                lines_color_inner_left = lines_x_center - Int(lng_l / 2) - lng_dx
                Dim rec_left As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
                Using brush_left As LinearGradientBrush = New LinearGradientBrush(rec_left, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                    Bearbeitungsflaeche.FillRectangle(brush_left, rec_left)
                End Using
                Bearbeitungsflaeche.DrawRectangle(myPen, rec_left)
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
                Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)


            Next
        Else
            ' With a single lane, one row of three loads is centred vertically on the centre line.
            rec_y = lines_y_max - Int(lng_w / 2)
            'RECHTS
            lines_color_inner_left = lines_x_center - Int(lng_l / 2) + lng_dx
            Dim rec_right As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
            Using brush_right As LinearGradientBrush = New LinearGradientBrush(rec_right, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                Bearbeitungsflaeche.FillRectangle(brush_right, rec_right)
            End Using
            Bearbeitungsflaeche.DrawRectangle(myPen, rec_right)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)
            'MITTE
            lines_color_inner_left = lines_x_center - Int(lng_l / 2)
            Dim rec_center As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
            Using brush_center As LinearGradientBrush = New LinearGradientBrush(rec_center, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                Bearbeitungsflaeche.FillRectangle(brush_center, rec_center)
            End Using
            Bearbeitungsflaeche.DrawRectangle(myPen, rec_center)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)
            'LINKS
            lines_color_inner_left = lines_x_center - Int(lng_l / 2) - lng_dx
            Dim rec_left As Rectangle = New Rectangle(lines_color_inner_left, rec_y, lng_l, lng_w)
            Using brush_left As LinearGradientBrush = New LinearGradientBrush(rec_left, Color.DarkOrange, Color.NavajoWhite, LinearGradientMode.Horizontal)
                Bearbeitungsflaeche.FillRectangle(brush_left, rec_left)
            End Using
            Bearbeitungsflaeche.DrawRectangle(myPen, rec_left)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + 1, lines_color_inner_left + lng_l - 1, rec_y + lng_w - 1)
            Bearbeitungsflaeche.DrawLine(myArrowPen, lines_color_inner_left + 1, rec_y + lng_w - 1, lines_color_inner_left + lng_l - 1, rec_y + 1)
        End If

        'CENTERLINE
        Bearbeitungsflaeche.DrawLine(myAlphaPen, lines_color_outer_left - 15, lines_y_max, lines_color_outer_right + 15, lines_y_max)

        'PALLETENMAUS
        Bearbeitungsflaeche.DrawIcon(arrow_right, lines_color_outer_right + 20, lines_y_max - 32)
        ' The pens, icon and Graphics are released here. The bitmap itself is not disposed,
        ' because it becomes the PictureBox image.
        arrow_right.Dispose()
        myAlphaPen.Dispose()
        myArrowPen.Dispose()
        myBoldPen.Dispose()
        myPen.Dispose()
        Bearbeitungsflaeche.Dispose()

        ' The previous image is disposed only after the new one is assigned, so the control never
        ' references a disposed bitmap. Without this step each redraw would leave an old bitmap
        ' undisposed.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = myBitmap
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

End Class
