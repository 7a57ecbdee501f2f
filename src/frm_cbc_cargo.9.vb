' Draws a scaled cross-section of the cargo on a belt into an off-screen bitmap and then puts that
' bitmap into PictureBox2. Show_GFX_BM reads dimension fields kept on the form (dCargoCalc_* and
' dZE_*) and derives one ZoomFactor that fits either the width or the height. It then uses
' iCargoCalc_Design_Style to choose one of four drawing styles. Each style fills a polygon for the
' cargo with an orange vertical gradient, outlines it, and draws thick belt strokes, a
' steel-coloured base bar and a dash-dot centre line on top. Curved belt sections are drawn as
' short straight pieces between points found at equal angle steps.
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Runtime.CompilerServices

Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

#Region "Private Sub Show_GFX_BM()"
    ''' <summary>
    ''' Show_GFX_BM builds the whole picture again on every call, and it keeps no drawing state
    ''' between calls except the image it gives to PictureBox2. A caller can therefore run it again
    ''' right after changing any dimension field. Every coordinate is the centre plus or minus a
    ''' half-width times ZoomFactor across, and the baseline minus a height times ZoomFactor upward.
    ''' Screen Y grows downward, so a point that is higher in the drawing has a smaller Y.
    ''' </summary>
    Private Sub Show_GFX_BM()
        ' While bCargo_Start is True the method returns before it creates any bitmap, pen or
        ' brush, so PictureBox2 keeps the image it already shows.
        If bCargo_Start Then Exit Sub

        ' The picture is drawn off-screen at PictureBox2's full Width and Height and is assigned
        ' to the control only at the end, so the control never shows a partly drawn frame. Bitmap
        ' rejects a zero width or height, so the control needs a non-zero size whenever this runs.
        Dim bmp As New Bitmap(PictureBox2.Width, PictureBox2.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)

        Dim g As Graphics = Graphics.FromImage(bmp)
        ' Clearing to one fixed cream colour gives every style the same background. Any area that
        ' no branch paints keeps this colour, and so does the whole bitmap when
        ' iCargoCalc_Design_Style matches none of the four cases.
        g.Clear(Color.FromArgb(254, 249, 241))

        Dim Pen_Line As Pen
        Dim Pen_Volume As Pen
        Dim Pen_Volume_perpendicular As Pen
        Dim Pen_Volume_perpendicular_blue As Pen
        Dim Pen_Construction_lines As Pen
        Dim Pen_Construction_lines_2 As Pen
        Dim Pen_Red As Pen
        Dim Color_1, Color_2 As Color

        Dim k_x, k_y, iNext_y As Integer
        Dim ZoomFactor As Decimal

        Dim Rect_Size_Dark As Rectangle

        ' Pen widths show each line's role: 1 px for thin outlines, 2 px for the belt arms in the
        ' straight variant of style 3, and 3 px for the belt strokes. The 3 px steel blue pen is
        ' for the side walls in style 2.
        Pen_Line = New Pen(Color.Black, 1)
        Pen_Volume = New Pen(Color.Black, 2)
        Pen_Volume_perpendicular = New Pen(Color.Black, 3)
        Pen_Volume_perpendicular_blue = New Pen(Color.SteelBlue, 3)
        Pen_Construction_lines = New Pen(Color.Gray, 1)
        Pen_Red = New Pen(Color.Red, 2)
        Pen_Construction_lines_2 = New Pen(Color.LightGray, 1)
        ' The light grey dash-dot pen draws construction geometry: the V guide lines in style 3
        ' and the vertical centre line that every style draws last.
        Pen_Construction_lines_2.DashStyle = Drawing2D.DashStyle.DashDot

        ' Every cargo fill uses a vertical gradient. It runs from this light colour at the top
        ' edge of its brush rectangle to dark orange at the bottom edge.
        Color_1 = Color.NavajoWhite
        Color_2 = Color.DarkOrange

        'START DEFINE CENTER POINT...
        k_y = PictureBox2.Height / 2
        ' The integer assignment rounds the halved size to the nearest even integer, as Visual
        ' Basic conversion does. An odd width of 661 gives 330.5, so k_x = 330. Every shape is
        ' mirrored about this x.
        k_x = PictureBox2.Width / 2
        ' The baseline sits 50 px above the bottom edge. The base bar is drawn up to 8 px below it
        ' and the centre line reaches 15 px below it, so this margin keeps both inside the bitmap.
        iNext_y = PictureBox2.Height - 50

        ' ZoomFactor turns model units into pixels. It stays 1 when dCargoCalc_BM_Height_mid is
        ' zero or negative, and when the maximum picked for the chosen direction is not positive.
        ZoomFactor = 1
        If dCargoCalc_BM_Height_mid > 0 Then
            ' The usable area leaves 30 px on each side and 82 px in height. That is the 50 px
            ' under the baseline plus 32 px kept above the top. The smaller of the two
            ' pixel-per-unit ratios sets the scale. Example: Width 660, Height 282, Bmax 1.2 and
            ' Height_mid 0.25 give 600 / 1.2 = 500 against 200 / 0.25 = 800. The width ratio of
            ' 500 wins, so a profile 1.2 wide spans 600 px.
            If (PictureBox2.Width - 60) / dCargoCalc_GFX_Bmax < (PictureBox2.Height - 82) / dCargoCalc_BM_Height_mid Then
                If dCargoCalc_GFX_Bmax > 0 Then
                    ' The width-bound scale comes from dCargoCalc_GFX_Bmax. Its positivity check
                    ' comes after the comparison, so a Bmax that is not positive leaves ZoomFactor
                    ' at 1.
                    ZoomFactor = (PictureBox2.Width - 60) / dCargoCalc_GFX_Bmax
                End If
            Else
                If dCargoCalc_GFX_Hmax > 0 Then
                    ' In the height-bound case the scale is 200 / dCargoCalc_GFX_Hmax for a 282 px
                    ' high box. For example, Hmax 0.4 gives ZoomFactor 500.
                    ZoomFactor = (PictureBox2.Height - 82) / dCargoCalc_GFX_Hmax
                End If
            End If
        End If

        ' Every case follows the same order: build a closed polygon, fill it, outline it, then
        ' draw the thick belt strokes, the base bar and the centre line. Later strokes therefore
        ' lie over the fill and the outline.
        Select Case iCargoCalc_Design_Style
            Case 1
                'START Nur Mulde, z.B. bei Halbrunden Mulden

                Dim bm_min_middle As Point = New Point(Int(k_x - Int(dCargoCalc_BM_bmin / 2 * ZoomFactor)), iNext_y)
                ' bm_min_middle and bm_min_right are the two ends of the width dCargoCalc_BM_bmin
                ' on the baseline. The inner Int rounds the scaled half-width down before it is
                ' added or subtracted, so both sides move by the same whole number of pixels and
                ' the figure stays symmetric.
                Dim bm_min_right As Point = New Point(Int(k_x + Int(dCargoCalc_BM_bmin / 2 * ZoomFactor)), iNext_y)

                ' The apex sits on the centre line, dCargoCalc_BM_Height_mid times ZoomFactor
                ' above the baseline. For example, 0.25 times 500 puts it 125 px up.
                Dim height_mid As Point = New Point(k_x, iNext_y - Int(dCargoCalc_BM_Height_mid * ZoomFactor))

                ' The base corners are at plus and minus dCargoCalc_BM_f / 2 around the centre.
                ' With f = 0.8, ZoomFactor 500 and k_x 330 the half-width is 200 px, so the
                ' corners are at x = 130 and x = 530.
                Dim lb_mid As Point = New Point(Int(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor)), iNext_y)
                Dim rb_mid As Point = New Point(Int(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor)), iNext_y)

                ' The triangle runs apex, left base, right base. FillPolygon and DrawPolygon close
                ' it back to the apex by themselves.
                Dim Moldepolygon(2) As Point

                Moldepolygon(0) = height_mid
                Moldepolygon(1) = lb_mid
                Moldepolygon(2) = rb_mid

                'START Nur Mulde vorhanden....
                Rect_Size_Dark = New Rectangle(lb_mid.X, lb_mid.Y, rb_mid.X - lb_mid.X, iNext_y - height_mid.Y)
                ' The gradient rectangle takes the base width and the heap height in pixels.
                ' LinearGradientBrush rejects a rectangle with zero width or height, which happens
                ' when f or Height_mid scales to less than one pixel, so each is forced up to at
                ' least 1.
                If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                    g.FillPolygon(Brush_Dark, Moldepolygon)
                End Using
                g.DrawPolygon(Pen_Line, Moldepolygon)
                ' The thick bmin line is drawn after the outline so that it covers the thin base
                ' edge over that width.
                g.DrawLine(Pen_Volume_perpendicular, bm_min_middle.X, iNext_y, bm_min_right.X, iNext_y)
                'ENDE Nur Mulde vorhanden....

                Dim Rect_Punkt As New Rectangle(bm_min_middle.X - 10, bm_min_middle.Y + 2, bm_min_right.X - bm_min_middle.X + 20, 6)
                ' The base bar starts 2 px under the baseline and is 6 px tall. It reaches 10 px
                ' past each end of the bmin line, so it is 20 px wider than that line, and it has
                ' its own top-to-bottom steel gradient.
                Using brush2 As New LinearGradientBrush(Rect_Punkt, Color.LightSteelBlue, Color.SlateGray, LinearGradientMode.Vertical)
                    g.FillRectangle(brush2, Rect_Punkt)
                End Using
                ' The centre line runs from 10 px above the apex to 15 px below the baseline. It
                ' is drawn last so it stays visible over the fill.
                g.DrawLine(Pen_Construction_lines_2, k_x, height_mid.Y - 10, k_x, iNext_y + 15)
                'ENDE Nur Mulde, z.B. bei Halbrunden Mulden

            Case 2
                'START Nur Mulde mit Standwinkel des Förderguts

                Dim bm_min_middle As Point = New Point(Int(k_x - Int(dCargoCalc_BM_bmin / 2 * ZoomFactor)), iNext_y)
                ' These are the same bmin end points as in style 1. Style 2 adds wall tops to the
                ' same triangle base.
                Dim bm_min_right As Point = New Point(Int(k_x + Int(dCargoCalc_BM_bmin / 2 * ZoomFactor)), iNext_y)

                Dim height_mid As Point = New Point(k_x, iNext_y - Int(dCargoCalc_BM_Height_mid * ZoomFactor))

                Dim lb_mid As Point = New Point(Int(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor)), iNext_y)
                Dim rb_mid As Point = New Point(Int(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor)), iNext_y)

                Dim lb_min As Point = New Point(Int(k_x - Int(dCargoCalc_BM_b_SideWalls / 2 * ZoomFactor)), iNext_y - Int(dCargoCalc_BM_hs_min * ZoomFactor))
                ' lb_min and rb_min are the tops of the side walls. They sit at plus and minus
                ' dCargoCalc_BM_b_SideWalls / 2 and at dCargoCalc_BM_hs_min times ZoomFactor above
                ' the baseline.
                Dim rb_min As Point = New Point(Int(k_x + Int(dCargoCalc_BM_b_SideWalls / 2 * ZoomFactor)), iNext_y - Int(dCargoCalc_BM_hs_min * ZoomFactor))

                ' The five points go around the outline in order: apex, left wall top, left base
                ' corner, right base corner, right wall top. This lets one polygon hold both the
                ' sloped top and the walls.
                Dim Moldepolygon(4) As Point

                Moldepolygon(0) = height_mid
                Moldepolygon(1) = lb_min
                Moldepolygon(2) = lb_mid
                Moldepolygon(3) = rb_mid
                Moldepolygon(4) = rb_min


                'START Nur Mulde vorhanden....
                Rect_Size_Dark = New Rectangle(lb_mid.X, lb_mid.Y, rb_mid.X - lb_mid.X, iNext_y - height_mid.Y)
                ' The gradient rectangle uses only the base width and the apex height, as in style
                ' 1, and gets the same zero-size guard.
                If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                    g.FillPolygon(Brush_Dark, Moldepolygon)
                End Using

                g.DrawPolygon(Pen_Line, Moldepolygon)

                ' When hs_min is 0 the wall tops lie on the baseline, so the wall strokes are
                ' skipped. Otherwise each 3 px blue stroke is moved 1 px outward and starts 1 px
                ' above the baseline, so it sits just outside the thin outline. The right stroke
                ' reuses the Y values of the left points, which are the same because both sides
                ' are built with the same heights.
                If dCargoCalc_BM_hs_min > 0 Then
                    g.DrawLine(Pen_Volume_perpendicular_blue, lb_mid.X - 1, lb_mid.Y - 1, lb_min.X - 1, lb_min.Y)
                    g.DrawLine(Pen_Volume_perpendicular_blue, rb_mid.X + 1, lb_mid.Y - 1, rb_min.X + 1, lb_min.Y)
                End If

                ' The thick bmin line goes over the base edge, as in style 1.
                g.DrawLine(Pen_Volume_perpendicular, bm_min_middle.X, iNext_y, bm_min_right.X, iNext_y)
                'ENDE Nur Mulde vorhanden....

                Dim Rect_Punkt As New Rectangle(bm_min_middle.X - 10, bm_min_middle.Y + 2, bm_min_right.X - bm_min_middle.X + 20, 6)
                ' This is the same base bar as style 1: 10 px past each end of the bmin line and 6
                ' px tall.
                Using brush2 As New LinearGradientBrush(Rect_Punkt, Color.LightSteelBlue, Color.SlateGray, LinearGradientMode.Vertical)
                    g.FillRectangle(brush2, Rect_Punkt)
                End Using
                ' The centre line spans from 10 px above the apex to 15 px below the baseline.
                g.DrawLine(Pen_Construction_lines_2, k_x, height_mid.Y - 10, k_x, iNext_y + 15)
                'ENDE Nur Mulde, mit Standwinkel des Förderguts

            Case 3
                'START TBC Winkelentwurf mit Mulde

                'Winkellinien des Förderbandes...
                Dim l_Winkelspitze As New Point(k_x, iNext_y)
                ' The arms of the V guide reach to 20 px from each bitmap edge, whatever the
                ' ZoomFactor. For example, k_x = 330 gives arms 310 px wide.
                Dim l_breite_m As Integer = k_x - 20
                ' The V rises at angle dCargoCalc_TBC_Gamma, which is turned from degrees to
                ' radians. With 310 px and 20°, tan is about 0.364, so the rise is 112.8 px. Int
                ' rounds this down to 112, putting the tips 112 px above the baseline.
                Dim l_hoehe_m As Integer = iNext_y - Int(Tan(dCargoCalc_TBC_Gamma * PI / 180) * l_breite_m)
                Dim l_Winkelspitze_l As New Point(k_x - l_breite_m, l_hoehe_m)
                Dim l_Winkelspitze_r As New Point(k_x + l_breite_m, l_hoehe_m)
                ' The guide lines are drawn before any fill, so the cargo polygon covers the part
                ' of the V that lies inside it.
                g.DrawLine(Pen_Construction_lines_2, l_Winkelspitze, l_Winkelspitze_l)
                g.DrawLine(Pen_Construction_lines_2, l_Winkelspitze, l_Winkelspitze_r)

                ' bm_radius_r is the apex of the cargo, dCargoCalc_BM_h_total above the baseline
                ' on the centre line. It is the top point in all three variants below.
                Dim bm_radius_r As Point = New Point(k_x, iNext_y - Int(dCargoCalc_BM_h_total * ZoomFactor))

                Dim lb_mid As Point = New Point(k_x - Int(dZE_halbe_Fliesbreite * ZoomFactor), iNext_y - Int(dZE_H_Mulde * ZoomFactor))
                ' lb_mid and rb_mid are the outer top corners of the cargo. They sit at plus and
                ' minus dZE_halbe_Fliesbreite and at dZE_H_Mulde above the baseline.
                Dim rb_mid As Point = New Point(k_x + Int(dZE_halbe_Fliesbreite * ZoomFactor), iNext_y - Int(dZE_H_Mulde * ZoomFactor))

                Dim Winkel_punkt As Decimal

                Dim lb_mid2 As Point
                Dim rb_mid2 As Point

                Dim lb_mid3 As Point
                Dim rb_mid3 As Point

                Dim lb_mid4 As Point
                Dim rb_mid4 As Point

                Dim lb_mid5 As Point
                Dim rb_mid5 As Point

                Dim lb_mid6 As Point
                Dim rb_mid6 As Point

                Dim lb_mid7 As Point
                Dim rb_mid7 As Point

                ' In every arc below, a step angle θ in degrees gives a point R·sin θ out from a
                ' start point and R − R·cos θ above it, where R is dCargoCalc_BM_BeltRadius. The
                ' angle θ is always a whole multiple of Winkel_punkt.
                Dim l_padding, l_last_Point As Decimal
                Dim l_increment As Decimal

                ' The belt radius picks the variant. A zero radius gives straight flanks.
                ' Otherwise the code compares dZE_B_MuldeRadius with dCargoCalc_BM_f: a value at
                ' least f selects the single-phase rounding, and a smaller value selects the
                ' two-phase rounding.
                If dCargoCalc_BM_BeltRadius = 0 Then
                    'START Nur geradlinige Flankenbereiche vorhanden

                    Dim Moldepolygon(3) As Point

                    ' The four points run from the V tip at the centre of the baseline, to the
                    ' left top corner, to the apex, to the right top corner. The lower edges of
                    ' the cargo therefore run straight from the baseline centre out to the
                    ' corners.
                    Moldepolygon(0) = l_Winkelspitze
                    Moldepolygon(1) = lb_mid
                    Moldepolygon(2) = bm_radius_r
                    Moldepolygon(3) = rb_mid

                    ' The gradient rectangle starts at the left V tip's X on the baseline. It is
                    ' as wide as the span between the corners and as tall as the apex.
                    Rect_Size_Dark = New Rectangle(l_Winkelspitze_l.X, l_Winkelspitze.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                    If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                    If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                    Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                        g.FillPolygon(Brush_Dark, Moldepolygon)
                    End Using
                    g.DrawPolygon(Pen_Line, Moldepolygon)

                    ' The 2 px belt arms are drawn over the full V guide after the fill, so they
                    ' cover the lower edges of the polygon and carry on out to the guide tips.
                    g.DrawLine(Pen_Volume, l_Winkelspitze.X, l_Winkelspitze.Y, l_Winkelspitze_l.X, l_Winkelspitze_l.Y)
                    g.DrawLine(Pen_Volume, l_Winkelspitze.X, l_Winkelspitze.Y, l_Winkelspitze_r.X, l_Winkelspitze_r.Y)

                    'ENDE Nur geradlinige Flankenbereiche vorhanden
                ElseIf dZE_B_MuldeRadius >= dCargoCalc_BM_f Then
                    'START Einphasig gerundete Moldentransitionen

                    Dim bm_radius_l As Point = New Point(k_x, iNext_y - Int(dZE_H_MR0 * ZoomFactor))

                    ' rb_mid_R is half of dZE_B_MuldeRadius and rb_mid_R_H is dZE_H_MuldeRadius,
                    ' both in pixels. Together they set the fixed point where the thick belt curve
                    ' ends, further down.
                    Dim rb_mid_R As Integer = Int(dZE_B_MuldeRadius / 2 * ZoomFactor)
                    Dim rb_mid_R_H As Integer = Int(dZE_H_MuldeRadius * ZoomFactor)

                    'Eine Mulde (Hälfe):
                    Winkel_punkt = (dZE_HalberBogenwinkel_BM / 6)

                    ' The arc for the fill uses six equal steps of dZE_HalberBogenwinkel_BM / 6.
                    ' Example: R 0.3 and a half angle of 30° give 5° steps. At 30° the point is
                    ' 0.15 out and 0.3 − 0.2598 ≈ 0.0402 up, which at ZoomFactor 500 is 75 px out
                    ' and 20 px up after Int.
                    l_increment = Winkel_punkt
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    ' Each step gives a mirrored pair with the same rise and plus or minus padding
                    ' about the centre. Both are measured from bm_radius_l, which lies dZE_H_MR0
                    ' above the baseline.
                    lb_mid2 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid2 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 2
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    lb_mid3 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid3 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 3
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    lb_mid4 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid4 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 4
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    lb_mid5 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid5 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 5
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    lb_mid6 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid6 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    ' The sixth step reaches the full half angle. lb_mid7 and rb_mid7 are the
                    ' outermost arc points, and the polygon joins them straight to the apex.
                    l_increment = Winkel_punkt * 6
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    lb_mid7 = New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    rb_mid7 = New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    ' The 14 points run from the lowest arc point out along the left arc, over the
                    ' apex, and back in along the right arc. Closing the polygon joins rb_mid2
                    ' back to bm_radius_l.
                    Dim Moldepolygon(13) As Point

                    Moldepolygon(0) = bm_radius_l
                    Moldepolygon(1) = lb_mid2
                    Moldepolygon(2) = lb_mid3
                    Moldepolygon(3) = lb_mid4
                    Moldepolygon(4) = lb_mid5
                    Moldepolygon(5) = lb_mid6
                    Moldepolygon(6) = lb_mid7
                    Moldepolygon(7) = bm_radius_r
                    Moldepolygon(8) = rb_mid7
                    Moldepolygon(9) = rb_mid6
                    Moldepolygon(10) = rb_mid5
                    Moldepolygon(11) = rb_mid4
                    Moldepolygon(12) = rb_mid3
                    Moldepolygon(13) = rb_mid2

                    ' The gradient rectangle uses the same origin and size as the straight
                    ' variant, even though this polygon starts above the baseline.
                    Rect_Size_Dark = New Rectangle(l_Winkelspitze_l.X, l_Winkelspitze.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                    If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                    If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                    Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                        g.FillPolygon(Brush_Dark, Moldepolygon)
                    End Using
                    g.DrawPolygon(Pen_Line, Moldepolygon)

                    ' lq_radius_l and lq_radius_r are the fixed end points of the thick belt
                    ' curve. They are set from the rb_mid_R values, not from the arc formula.
                    Dim lq_radius_l As New Point(k_x - rb_mid_R, iNext_y - rb_mid_R_H)
                    Dim lq_radius_r As New Point(k_x + rb_mid_R, iNext_y - rb_mid_R_H)

                    'Eine Mulde (Hälfe):
                    Winkel_punkt = (dZE_Bogenwinkel / 12)


                    ' The belt stroke steps by dZE_Bogenwinkel / 12 but uses only five steps. It
                    ' then jumps to the fixed end points. For example, 60° gives 5° steps, so the
                    ' computed points stop at 25°.
                    l_increment = Winkel_punkt
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l2 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r2 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 2
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l3 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r3 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 3
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l4 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r4 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 4
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l5 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r5 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 5
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l6 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r6 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    ' The belt is drawn as a polyline that starts at bm_radius_l and runs outward
                    ' on both sides, one segment per step.
                    g.DrawLine(Pen_Volume_perpendicular, bm_radius_l.X, bm_radius_l.Y, lq_radius_l2.X, lq_radius_l2.Y)
                    g.DrawLine(Pen_Volume_perpendicular, bm_radius_l.X, bm_radius_l.Y, lq_radius_r2.X, lq_radius_r2.Y)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l2.X, lq_radius_l2.Y, lq_radius_l3.X, lq_radius_l3.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r2.X, lq_radius_r2.Y, lq_radius_r3.X, lq_radius_r3.Y)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l3.X, lq_radius_l3.Y, lq_radius_l4.X, lq_radius_l4.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r3.X, lq_radius_r3.Y, lq_radius_r4.X, lq_radius_r4.Y)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l4.X, lq_radius_l4.Y, lq_radius_l5.X, lq_radius_l5.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r4.X, lq_radius_r4.Y, lq_radius_r5.X, lq_radius_r5.Y)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l5.X, lq_radius_l5.Y, lq_radius_l6.X, lq_radius_l6.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r5.X, lq_radius_r5.Y, lq_radius_r6.X, lq_radius_r6.Y)

                    ' The last segment on each side joins the fifth arc point to the fixed radius
                    ' end point, whether or not that point lies on the computed arc.
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l6.X, lq_radius_l6.Y, lq_radius_l.X, lq_radius_l.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r6.X, lq_radius_r6.Y, lq_radius_r.X, lq_radius_r.Y)

                    'ENDE Einphasig gerundete Moldentransitionen
                Else
                    'START Zweiphasig gerundete Moldentransitionen

                    Dim bm_radius_l As New Point(k_x, iNext_y - Int(dZE_H_MR0 * ZoomFactor))

                    ' These are the same radius end values as in the single-phase variant. Here
                    ' they also become polygon points.
                    Dim rb_mid_R As Integer = Int(dZE_B_MuldeRadius / 2 * ZoomFactor)
                    Dim rb_mid_R_H As Integer = Int(dZE_H_MuldeRadius * ZoomFactor)

                    Dim lq_radius_l_mid As New Point(k_x - rb_mid_R, iNext_y - rb_mid_R_H)
                    ' lq_radius_l_mid and lq_radius_r_mid are where the rounded zone ends. The
                    ' two-phase polygon follows the arc to these points and then turns out to the
                    ' top corners.
                    Dim lq_radius_r_mid As New Point(k_x + rb_mid_R, iNext_y - rb_mid_R_H)

                    'Eine Mulde (Hälfe
                    Winkel_punkt = (dZE_Bogenwinkel / 12)


                    ' The arc for both the fill and the stroke uses dZE_Bogenwinkel / 12 steps,
                    ' five of them. It is measured from bm_radius_l at dZE_H_MR0 above the
                    ' baseline.
                    l_increment = Winkel_punkt
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l2 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r2 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 2
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l3 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r3 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 3
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l4 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r4 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 4
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l5 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r5 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    l_increment = Winkel_punkt * 5
                    l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                    l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                    Dim lq_radius_l6 As New Point(k_x - Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))
                    Dim lq_radius_r6 As New Point(k_x + Int(l_padding * ZoomFactor), bm_radius_l.Y - Int(l_last_Point * ZoomFactor))

                    ' The 16 points run along the left arc to the end of the rounded zone, then to
                    ' the left top corner, the apex, and the right top corner. The path then goes
                    ' back along the right arc.
                    Dim Moldepolygon(15) As Point

                    Moldepolygon(0) = bm_radius_l
                    Moldepolygon(1) = lq_radius_l2
                    Moldepolygon(2) = lq_radius_l3
                    Moldepolygon(3) = lq_radius_l4
                    Moldepolygon(4) = lq_radius_l5
                    Moldepolygon(5) = lq_radius_l6
                    Moldepolygon(6) = lq_radius_l_mid
                    Moldepolygon(7) = lb_mid
                    Moldepolygon(8) = bm_radius_r
                    Moldepolygon(9) = rb_mid
                    Moldepolygon(10) = lq_radius_r_mid
                    Moldepolygon(11) = lq_radius_r6
                    Moldepolygon(12) = lq_radius_r5
                    Moldepolygon(13) = lq_radius_r4
                    Moldepolygon(14) = lq_radius_r3
                    Moldepolygon(15) = lq_radius_r2

                    ' The same gradient rectangle and zero-size guard are used as in the other two
                    ' variants.
                    Rect_Size_Dark = New Rectangle(l_Winkelspitze_l.X, l_Winkelspitze.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                    If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                    If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                    Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                        g.FillPolygon(Brush_Dark, Moldepolygon)
                    End Using
                    g.DrawPolygon(Pen_Line, Moldepolygon)

                    ' Every belt segment here is drawn 1 px higher than the polygon edge it
                    ' follows, so the 3 px stroke sits along the upper side of the outline.
                    g.DrawLine(Pen_Volume_perpendicular, bm_radius_l.X, bm_radius_l.Y - 1, lq_radius_l2.X, lq_radius_l2.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, bm_radius_l.X, bm_radius_l.Y - 1, lq_radius_r2.X, lq_radius_r2.Y - 1)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l2.X, lq_radius_l2.Y - 1, lq_radius_l3.X, lq_radius_l3.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r2.X, lq_radius_r2.Y - 1, lq_radius_r3.X, lq_radius_r3.Y - 1)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l3.X, lq_radius_l3.Y - 1, lq_radius_l4.X, lq_radius_l4.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r3.X, lq_radius_r3.Y - 1, lq_radius_r4.X, lq_radius_r4.Y - 1)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l4.X, lq_radius_l4.Y - 1, lq_radius_l5.X, lq_radius_l5.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r4.X, lq_radius_r4.Y - 1, lq_radius_r5.X, lq_radius_r5.Y - 1)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l5.X, lq_radius_l5.Y - 1, lq_radius_l6.X, lq_radius_l6.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r5.X, lq_radius_r5.Y - 1, lq_radius_r6.X, lq_radius_r6.Y - 1)

                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l6.X, lq_radius_l6.Y - 1, lq_radius_l_mid.X, lq_radius_l_mid.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r6.X, lq_radius_r6.Y - 1, lq_radius_r_mid.X, lq_radius_r_mid.Y - 1)

                    ' The stroke carries on straight from the end of the rounded zone to the V
                    ' guide tips. In this variant the belt therefore spans the full width of the
                    ' construction V.
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_l_mid.X, lq_radius_l_mid.Y - 1, l_Winkelspitze_l.X, l_Winkelspitze_l.Y - 1)
                    g.DrawLine(Pen_Volume_perpendicular, lq_radius_r_mid.X, lq_radius_r_mid.Y - 1, l_Winkelspitze_r.X, l_Winkelspitze_r.Y - 1)

                    'ENDE Zweiphasig gerundete Moldentransitionen
                End If
                ' After any variant, a thin line runs along the baseline from the left V tip's X
                ' to the right tip's X.
                g.DrawLine(Pen_Line, l_Winkelspitze_l.X, l_Winkelspitze.Y, l_Winkelspitze_r.X, l_Winkelspitze.Y)

                ' The base bar starts 1 px below the baseline, reaches from tip to tip plus 1 px,
                ' and is 6 px tall.
                Dim Rect_Punkt As New Rectangle(l_Winkelspitze_l.X, l_Winkelspitze.Y + 1, l_Winkelspitze_r.X - l_Winkelspitze_l.X + 1, 6)
                Using brush2 As New LinearGradientBrush(Rect_Punkt, Color.LightSteelBlue, Color.SlateGray, LinearGradientMode.Vertical)
                    g.FillRectangle(brush2, Rect_Punkt)
                End Using
                ' The centre line runs from 10 px above the apex to 15 px below the baseline.
                g.DrawLine(Pen_Construction_lines_2, k_x, bm_radius_r.Y - 10, k_x, iNext_y + 15)
                'ENDE TBC Winkelentwurf mit Mulde

            Case 4
                'START Beidseitig Winkelentwurf BC4, BC5

                Dim lb_min_gurt As New Point()
                ' lb_min_gurt and rb_min_gurt are the bottom corners of the belt on the baseline.
                Dim rb_min_gurt As New Point()

                ' Without a belt radius the bottom spans the full dCargoCalc_TBC_Ground. With a
                ' radius it spans dZE_B_MGrund_ohne_R, and the rounded zone starts at these
                ' corners.
                If dCargoCalc_BM_BeltRadius = 0 Then
                    lb_min_gurt.X = k_x - Int(dCargoCalc_TBC_Ground / 2 * ZoomFactor)
                    lb_min_gurt.Y = iNext_y

                    rb_min_gurt.X = k_x + Int(dCargoCalc_TBC_Ground / 2 * ZoomFactor)
                    rb_min_gurt.Y = iNext_y
                Else
                    lb_min_gurt.X = k_x - Int(dZE_B_MGrund_ohne_R / 2 * ZoomFactor)
                    lb_min_gurt.Y = iNext_y

                    rb_min_gurt.X = k_x + Int(dZE_B_MGrund_ohne_R / 2 * ZoomFactor)
                    rb_min_gurt.Y = iNext_y
                End If

                ' The horizontal run of one wing is half of what Bmax exceeds the ground width by.
                ' The rise is that run times tan(gamma). Example: Bmax 1.2 and Ground 0.4 give a
                ' run of 0.4, and 30° then gives a rise of about 0.231.
                Dim lb_Max_mid_Height As Decimal = (dCargoCalc_GFX_Bmax - dCargoCalc_TBC_Ground) / 2
                Dim lb_Max_mid_Height_max As Decimal = Tan(dCargoCalc_TBC_Gamma * PI / 180) * lb_Max_mid_Height

                ' A rise above dCargoCalc_BM_Height_mid is capped to it, and the run is worked out
                ' again from the capped rise. With Height_mid 0.2 in the example above, the rise
                ' becomes 0.2 and the run 0.2 / 0.577 ≈ 0.346.
                If lb_Max_mid_Height_max > dCargoCalc_BM_Height_mid Then
                    lb_Max_mid_Height_max = dCargoCalc_BM_Height_mid
                    lb_Max_mid_Height = lb_Max_mid_Height_max / Tan(dCargoCalc_TBC_Gamma * PI / 180)
                End If

                Dim lb_max As New Point(k_x - Int((dZE_B_Mulde_Gurt + (dCargoCalc_TBC_Ground / 2)) * ZoomFactor), iNext_y - Int(dZE_H_Mulde_Gurt * ZoomFactor))
                ' lb_max and rb_max are the outer wing tips. They sit at plus and minus
                ' (dZE_B_Mulde_Gurt + TBC_Ground / 2) and at dZE_H_Mulde_Gurt above the baseline.
                ' Every variant ends its straight belt wing there.
                Dim rb_max As New Point(k_x + Int((dZE_B_Mulde_Gurt + (dCargoCalc_TBC_Ground / 2)) * ZoomFactor), iNext_y - Int(dZE_H_Mulde_Gurt * ZoomFactor))

                ' The apex of the cargo is dCargoCalc_BM_Height_mid above the baseline on the
                ' centre line.
                Dim bm_radius_r As New Point(k_x, iNext_y - Int(dCargoCalc_BM_Height_mid * ZoomFactor))

                If dCargoCalc_BM_BeltRadius = 0 Then
                    'START Nur geradlinige Flankenbereiche vorhanden
                    If dZE_H_oben >= dCargoCalc_BM_Height_mid Then
                        'START nur Bandbreite über der Mulde sichtbar
                        Dim lb_mid As Point = New Point(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1)
                        ' When dZE_H_oben is at least Height_mid, the cargo is only a triangle.
                        ' Its base is 1 px above the baseline and spans f, so the thick bottom
                        ' stroke drawn later does not cover it completely.
                        Dim rb_mid As Point = New Point(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1)

                        Dim Moldepolygon(2) As Point
                        Moldepolygon(0) = bm_radius_r
                        Moldepolygon(1) = lb_mid
                        Moldepolygon(2) = rb_mid

                        ' The gradient spans the triangle's width and height, raised to 1 px where
                        ' a size is zero.
                        Rect_Size_Dark = New Rectangle(lb_mid.X, lb_mid.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                        If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                        If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                        Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                            g.FillPolygon(Brush_Dark, Moldepolygon)
                        End Using
                        g.DrawPolygon(Pen_Line, Moldepolygon)
                        'ENDE nur Bandbreite über der Mulde sichtbar
                    Else
                        'START nur Bandbreite und Mulde sichtbar
                        Dim lb_mid As Point = New Point(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1 - Int(dZE_H_Mulde * ZoomFactor))
                        ' Otherwise the top corners are raised by dZE_H_Mulde plus 1 px, and the
                        ' polygon comes down to the belt bottom corners.
                        Dim rb_mid As Point = New Point(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1 - Int(dZE_H_Mulde * ZoomFactor))

                        ' The five points run apex, left top corner, left bottom corner, right
                        ' bottom corner, right top corner.
                        Dim Moldepolygon(4) As Point
                        Moldepolygon(0) = bm_radius_r
                        Moldepolygon(1) = lb_mid
                        Moldepolygon(2) = lb_min_gurt
                        Moldepolygon(3) = rb_min_gurt
                        Moldepolygon(4) = rb_mid

                        ' This gradient rectangle starts on the baseline rather than at the
                        ' corners.
                        Rect_Size_Dark = New Rectangle(lb_mid.X, iNext_y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                        If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                        If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                        Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                            g.FillPolygon(Brush_Dark, Moldepolygon)
                        End Using
                        g.DrawPolygon(Pen_Line, Moldepolygon)
                        'ENDE nur Bandbreite und Mulde sichtbar
                    End If
                    ' The belt is drawn as three thick strokes: the bottom between the corners,
                    ' and each straight wing out to its tip.
                    g.DrawLine(Pen_Volume_perpendicular, lb_min_gurt.X, lb_min_gurt.Y, rb_min_gurt.X, rb_min_gurt.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lb_min_gurt.X, lb_min_gurt.Y, lb_max.X, lb_max.Y)
                    g.DrawLine(Pen_Volume_perpendicular, rb_min_gurt.X, rb_min_gurt.Y, rb_max.X, rb_max.Y)
                    'ENDE Nur geradlinige Flankenbereiche vorhanden
                Else
                    'START Flankenbereiche mit Rollenradius definiert

                    Dim lq_min_gurt_l_oben As Point = New Point(k_x - Int((dZE_B_MGrund_ohne_R / 2 + dZE_B_MuldeRadiusX) * ZoomFactor), iNext_y - Int(dZE_H_MuldeRadius * ZoomFactor))
                    ' lq_min_gurt_l_oben and lq_min_gurt_r_oben are where the roller radius ends.
                    ' They lie dZE_B_MuldeRadiusX beyond the half base, at dZE_H_MuldeRadius
                    ' height. Both the fill and the straight wing stroke start here.
                    Dim lq_min_gurt_r_oben As Point = New Point(k_x + Int((dZE_B_MGrund_ohne_R / 2 + dZE_B_MuldeRadiusX) * ZoomFactor), iNext_y - Int(dZE_H_MuldeRadius * ZoomFactor))

                    ' dZE_Fliesbreite_OKG picks the fill. If it is no wider than the base, the
                    ' fill is a triangle. If it lies strictly between the base and dZE_Mulde_OKG,
                    ' the cargo follows part of the radius. In all other cases it reaches above
                    ' the end of the radius.
                    If dZE_Fliesbreite_OKG <= dZE_B_MGrund_ohne_R Then
                        'START nur Bandbreite mit Mulde vorhanden
                        Dim lb_mid As Point = New Point(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1)
                        ' The triangle base is 1 px above the baseline and spans f, as in the
                        ' straight-flank case.
                        Dim rb_mid As Point = New Point(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - 1)

                        Dim Moldepolygon(2) As Point
                        Moldepolygon(0) = bm_radius_r
                        Moldepolygon(1) = lb_mid
                        Moldepolygon(2) = rb_mid

                        Rect_Size_Dark = New Rectangle(lb_mid.X, lb_mid.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                        If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                        If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                        Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                            g.FillPolygon(Brush_Dark, Moldepolygon)
                        End Using
                        g.DrawPolygon(Pen_Line, Moldepolygon)
                        'ENDE nur Bandbreite mit Mulde vorhanden
                    ElseIf dZE_Fliesbreite_OKG < dZE_Mulde_OKG And dZE_Fliesbreite_OKG > dZE_B_MGrund_ohne_R Then
                        'START nur Bandbreite und Mulde vorhanden

                        Dim Winkel_punkt As Decimal

                        ' The arc points are measured outward and upward from each bottom corner,
                        ' so the curve bends away from the flat base.
                        Dim lb_mid2 As Point
                        Dim rb_mid2 As Point

                        Dim lb_mid3 As Point
                        Dim rb_mid3 As Point

                        Dim lb_mid5 As Point
                        Dim rb_mid5 As Point

                        Dim l_padding, l_last_Point As Decimal
                        Dim l_increment As Decimal

                        'Eine Mulde (Hälfe):
                        Winkel_punkt = (dZE_MB3_Bogenwinkel / 4)

                        ' The step is a quarter of dZE_MB3_Bogenwinkel, but only three steps are
                        ' computed. The last fill point therefore lies at three quarters of that
                        ' angle. Example: R 0.1 and 40° give 10° steps. The first point is 0.0174
                        ' out and 0.0015 up, which at ZoomFactor 500 is 8 px out and 0 px up, so
                        ' it stays on the baseline.
                        l_increment = Winkel_punkt
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_mid2 = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        rb_mid2 = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        l_increment = Winkel_punkt * 2
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_mid3 = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        rb_mid3 = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        l_increment = Winkel_punkt * 3
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_mid5 = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        ' The third step is stored in lb_mid5 and rb_mid5. These become the
                        ' highest side points, and the polygon joins them straight to the apex.
                        rb_mid5 = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        ' The nine points run apex, down the left arc to the left corner, across
                        ' the base, and up the right arc.
                        Dim Moldepolygon(8) As Point
                        Moldepolygon(0) = bm_radius_r
                        Moldepolygon(1) = lb_mid5
                        Moldepolygon(2) = lb_mid3
                        Moldepolygon(3) = lb_mid2
                        Moldepolygon(4) = lb_min_gurt
                        Moldepolygon(5) = rb_min_gurt
                        Moldepolygon(6) = rb_mid2
                        Moldepolygon(7) = rb_mid3
                        Moldepolygon(8) = rb_mid5

                        ' The gradient rectangle starts at the outermost arc point's X on the
                        ' baseline.
                        Rect_Size_Dark = New Rectangle(lb_mid5.X, lb_min_gurt.Y, rb_mid5.X - lb_mid5.X, iNext_y - bm_radius_r.Y)
                        If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                        If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                        Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                            g.FillPolygon(Brush_Dark, Moldepolygon)
                        End Using
                        g.DrawPolygon(Pen_Line, Moldepolygon)
                        'ENDE nur Bandbreite und Mulde vorhanden
                    Else
                        'START Winkellinien für Standwinkel des Förderguts
                        Dim Winkel_punkt As Decimal

                        ' This fill runs from the apex to the top corner, down to the end of the
                        ' radius, then back down the arc to the corner. The arc points are set by
                        ' gamma, not by an arc angle.
                        Dim lb_min_sw_r As Point
                        Dim rb_min_sw_l As Point

                        Dim lb_mid2 As Point
                        Dim rb_mid2 As Point

                        Dim lb_mid3 As Point
                        Dim rb_mid3 As Point

                        Dim l_padding, l_last_Point As Decimal
                        Dim l_increment As Decimal

                        'Eine Winkelfläche (Hälfe):
                        Winkel_punkt = (dCargoCalc_TBC_Gamma / 4)

                        ' Each step is dCargoCalc_TBC_Gamma / 4. Three points are computed, and
                        ' the fourth position is taken by the radius end point.
                        l_increment = Winkel_punkt
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_min_sw_r = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        rb_min_sw_l = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        l_increment = Winkel_punkt * 2
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_mid2 = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        rb_mid2 = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        l_increment = Winkel_punkt * 3
                        l_padding = dCargoCalc_BM_BeltRadius * Sin(l_increment * PI / 180)
                        l_last_Point = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment * PI / 180)
                        lb_mid3 = New Point(lb_min_gurt.X - Int(l_padding * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point * ZoomFactor))
                        rb_mid3 = New Point(rb_min_gurt.X + Int(l_padding * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point * ZoomFactor))

                        Dim lb_mid As Point = New Point(k_x - Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - Int(dZE_H_Mulde * ZoomFactor))
                        ' The top corners are at plus and minus f / 2 and at dZE_H_Mulde above the
                        ' baseline.
                        Dim rb_mid As Point = New Point(k_x + Int(dCargoCalc_BM_f / 2 * ZoomFactor), iNext_y - Int(dZE_H_Mulde * ZoomFactor))

                        ' The 13 points run apex, left top corner, left radius end, left arc
                        ' points from top to bottom, left corner, right corner, right arc points
                        ' from bottom to top, right radius end, right top corner.
                        Dim Moldepolygon(12) As Point
                        Moldepolygon(0) = bm_radius_r
                        Moldepolygon(1) = lb_mid
                        Moldepolygon(2) = lq_min_gurt_l_oben
                        Moldepolygon(3) = lb_mid3
                        Moldepolygon(4) = lb_mid2
                        Moldepolygon(5) = lb_min_sw_r
                        Moldepolygon(6) = lb_min_gurt
                        Moldepolygon(7) = rb_min_gurt
                        Moldepolygon(8) = rb_min_sw_l
                        Moldepolygon(9) = rb_mid2
                        Moldepolygon(10) = rb_mid3
                        Moldepolygon(11) = lq_min_gurt_r_oben
                        Moldepolygon(12) = rb_mid

                        ' The gradient rectangle spans the top corners horizontally and starts on
                        ' the baseline.
                        Rect_Size_Dark = New Rectangle(lb_mid.X, lb_min_gurt.Y, rb_mid.X - lb_mid.X, iNext_y - bm_radius_r.Y)
                        If Rect_Size_Dark.Width = 0 Then Rect_Size_Dark.Width = 1
                        If Rect_Size_Dark.Height = 0 Then Rect_Size_Dark.Height = 1
                        Using Brush_Dark As New LinearGradientBrush(Rect_Size_Dark, Color_1, Color_2, LinearGradientMode.Vertical)
                            g.FillPolygon(Brush_Dark, Moldepolygon)
                        End Using
                        g.DrawPolygon(Pen_Line, Moldepolygon)
                        'ENDE Winkellinien für Standwinkel des Förderguts
                    End If

                    'START Winkellinien für Standwinkel des Förderguts
                    Dim Winkel_punkt_winkel As Decimal

                    ' The belt stroke's arc points are computed again here, in gamma / 4 steps,
                    ' whichever fill branch ran. So the stroke is the same in all three sub-cases.
                    Dim lb_min_sw_r_w As Point
                    Dim rb_min_sw_l_w As Point

                    Dim lb_mid2_w As Point
                    Dim rb_mid2_w As Point

                    Dim lb_mid3_w As Point
                    Dim rb_mid3_w As Point

                    Dim l_padding_w, l_last_Point_w As Decimal
                    Dim l_increment_w As Decimal

                    'Eine Winkelfläche (Hälfe):
                    Winkel_punkt_winkel = (dCargoCalc_TBC_Gamma / 4)

                    l_increment_w = Winkel_punkt_winkel
                    ' These use the same R·sin θ and R − R·cos θ offsets from the bottom corners
                    ' as the fill arc.
                    l_padding_w = dCargoCalc_BM_BeltRadius * Sin(l_increment_w * PI / 180)
                    l_last_Point_w = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment_w * PI / 180)
                    lb_min_sw_r_w = New Point(lb_min_gurt.X - Int(l_padding_w * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))
                    rb_min_sw_l_w = New Point(rb_min_gurt.X + Int(l_padding_w * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))

                    l_increment_w = Winkel_punkt_winkel * 2
                    l_padding_w = dCargoCalc_BM_BeltRadius * Sin(l_increment_w * PI / 180)
                    l_last_Point_w = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment_w * PI / 180)
                    lb_mid2_w = New Point(lb_min_gurt.X - Int(l_padding_w * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))
                    rb_mid2_w = New Point(rb_min_gurt.X + Int(l_padding_w * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))

                    l_increment_w = Winkel_punkt_winkel * 3
                    l_padding_w = dCargoCalc_BM_BeltRadius * Sin(l_increment_w * PI / 180)
                    l_last_Point_w = dCargoCalc_BM_BeltRadius - dCargoCalc_BM_BeltRadius * Cos(l_increment_w * PI / 180)
                    lb_mid3_w = New Point(lb_min_gurt.X - Int(l_padding_w * ZoomFactor), lb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))
                    rb_mid3_w = New Point(rb_min_gurt.X + Int(l_padding_w * ZoomFactor), rb_min_gurt.Y - Int(l_last_Point_w * ZoomFactor))

                    'ENDE Winkellinien für Standwinkel des Förderguts
                    'ENDE Flankenbereiche mit Rollenradius definiert

                    g.DrawLine(Pen_Volume_perpendicular, lb_min_gurt.X, lb_min_gurt.Y, rb_min_gurt.X, rb_min_gurt.Y)

                    ' The straight wings run from the end of each radius to the wing tips lb_max
                    ' and rb_max.
                    g.DrawLine(Pen_Volume_perpendicular, lq_min_gurt_l_oben.X, lq_min_gurt_l_oben.Y, lb_max.X, lb_max.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lq_min_gurt_r_oben.X, lq_min_gurt_r_oben.Y, rb_max.X, rb_max.Y)

                    'Standwinkel des Förderguts:
                    g.DrawLine(Pen_Volume_perpendicular, lb_min_gurt.X, lb_min_gurt.Y, lb_min_sw_r_w.X, lb_min_sw_r_w.Y)
                    ' The arc is drawn as a polyline from the corner through the three computed
                    ' points. Its fourth segment ends at the radius end point, which joins it to
                    ' the straight wing.
                    g.DrawLine(Pen_Volume_perpendicular, lb_min_sw_r_w.X, lb_min_sw_r_w.Y, lb_mid2_w.X, lb_mid2_w.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lb_mid2_w.X, lb_mid2_w.Y, lb_mid3_w.X, lb_mid3_w.Y)
                    g.DrawLine(Pen_Volume_perpendicular, lb_mid3_w.X, lb_mid3_w.Y, lq_min_gurt_l_oben.X, lq_min_gurt_l_oben.Y)

                    ' This draws the mirror of the left arc on the right side, from rb_min_gurt to
                    ' lq_min_gurt_r_oben.
                    g.DrawLine(Pen_Volume_perpendicular, rb_min_gurt.X, rb_min_gurt.Y, rb_min_sw_l_w.X, rb_min_sw_l_w.Y)
                    g.DrawLine(Pen_Volume_perpendicular, rb_min_sw_l_w.X, rb_min_sw_l_w.Y, rb_mid2_w.X, rb_mid2_w.Y)
                    g.DrawLine(Pen_Volume_perpendicular, rb_mid2_w.X, rb_mid2_w.Y, rb_mid3_w.X, rb_mid3_w.Y)
                    g.DrawLine(Pen_Volume_perpendicular, rb_mid3_w.X, rb_mid3_w.Y, lq_min_gurt_r_oben.X, lq_min_gurt_r_oben.Y)
                End If

                ' The base bar reaches 10 px beyond each wing tip and starts 2 px below the
                ' baseline.
                Dim Rect_Punkt As New Rectangle(lb_max.X - 10, iNext_y + 2, rb_max.X - lb_max.X + 20, 6)
                ' This is the same zero-size guard as for the fill rectangles, so the bar's
                ' gradient brush can be created.
                If Rect_Punkt.Width = 0 Then Rect_Punkt.Width = 1
                If Rect_Punkt.Height = 0 Then Rect_Punkt.Height = 1

                Using brush2 As New LinearGradientBrush(Rect_Punkt, Color.LightSteelBlue, Color.SlateGray, LinearGradientMode.Vertical)
                    g.FillRectangle(brush2, Rect_Punkt)
                End Using

                ' The centre line runs from 10 px above the apex to 15 px below the baseline.
                g.DrawLine(Pen_Construction_lines_2, k_x, bm_radius_r.Y - 10, k_x, iNext_y + 15)
                'ENDE Beidseitig Winkelentwurf BC4, BC5
        End Select

        ' The brushes were already released by their Using blocks. The pens and the Graphics are
        ' released here. The Graphics is released before the bitmap is handed over, so drawing on
        ' it has finished.
        Pen_Line.Dispose()
        Pen_Volume.Dispose()
        Pen_Volume_perpendicular.Dispose()
        Pen_Volume_perpendicular_blue.Dispose()
        Pen_Construction_lines.Dispose()
        Pen_Construction_lines_2.Dispose()
        Pen_Red.Dispose()
        g.Dispose()

        ' The new bitmap is assigned before the old image is disposed, so PictureBox2 never refers
        ' to a disposed image. On the first call the old image is Nothing and nothing is disposed.
        Dim oldImage As Image = PictureBox2.Image
        PictureBox2.Image = bmp
        If oldImage IsNot Nothing Then oldImage.Dispose()

    End Sub
#End Region


End Class
