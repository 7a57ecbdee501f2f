' Computes the load cross-section, the minimum belt width and the conveying speed of a belt
' conveyor. It reads the form's text boxes into shared fields and converts the throughput to a
' per-second value. It then validates the inputs and chooses one of several cross-section
' geometries from iCargoCalc_Design_Style. From the resulting area it derives the load volume, the
' mass and the speed, and hands them to Show_Results. Any failed check jumps to one label, which
' uses the error code in chk_BM_plus to focus the offending box and show a message.
Option Strict Off
Option Explicit On

Partial Public Class frm_cbc_cargo
	Inherits System.Windows.Forms.Form
	
	'##############################################################################################################################
	
	Private Sub Berechnung_BM_plus()
		
		' Error code that picks the box to focus and the message in the SPRUNG_CALC_ERROR block;
		' it is set only just before a GoTo to that label.
		Dim chk_BM_plus As Integer
		Dim dZE_Betrag As Decimal
		Dim dZE_HS_Kegel As Decimal
		Dim dIH As Decimal
		Dim dzeSD_HalberBogenwinkel As Decimal
		Dim dzeSD_L_Boeschung As Decimal
		Dim dzeSD_B_Boeschung As Decimal
		Dim dzeSD_H_Boeschung As Decimal
		Dim dZE_A_Kreisunten As Decimal
		Dim dZE_A_Kreisoben As Decimal
		Dim dzeSD_A_unten As Decimal
		' The four partial areas below are used only in case 4, in the regime where the pile
		' reaches the curved trough corners.
		Dim dCargoCalc_BM_A1 As Decimal
		Dim dCargoCalc_BM_A2 As Decimal
		Dim dCargoCalc_BM_A3 As Decimal
		Dim dCargoCalc_BM_A4 As Decimal
		
		' While bCargo_Start is True the method returns before reading any box, so every shared
		' result keeps its previous value.
		If bCargo_Start Then Exit Sub
		
		' Val stops at the first character it cannot parse and accepts only a point as decimal
		' separator, so commas are replaced first: "12,5" would give 12 but "12.5" gives 12.5.
		' Empty or non-numeric text gives 0.
		dCargoCalc_Cargo_LW = Val(Replace(TextBox_LW.Text, ",", "."))
		
		
		' Scales the throughput to the per-second value used for the speed at the end. Codes 1-3,
		' 4-6 and 7-9 form three groups with factors 1/1000, 1 and 1000, and within each group the
		' divisors are 1, 60 and 3600. For example, code 9 with 36 gives 36*1000/3600 = 10. Any
		' other code leaves dCargoCalc_BM_LW_kgs at its previous value.
		Select Case iCargoCalc_Cargo_Unit_LW
			Case 1
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 1000
			Case 2
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60000
			Case 3
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600000
			Case 4
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW
			Case 5
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 60
			Case 6
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW / 3600
			Case 7
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000
			Case 8
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 60
			Case 9
				dCargoCalc_BM_LW_kgs = dCargoCalc_Cargo_LW * 1000 / 3600
		End Select
		
		' All geometry inputs are angles in degrees or lengths, read the same comma-tolerant way;
		' an unreadable box becomes 0 and is caught by the checks below.
		dCargoCalc_Alpha_max = Val(Replace(TextBox_Alpha_max.Text, ",", "."))
		
		dCargoCalc_BM_BBeff = Val(Replace(TextBox_BBeff.Text, ",", "."))
		dCargoCalc_BM_Epsilon = Val(Replace(TextBox_BM_Epsilon.Text, ",", "."))
		dCargoCalc_TBC_Gamma = Val(Replace(TextBox_TBC_Gamma.Text, ",", "."))
		dCargoCalc_TBC_Ground = Val(Replace(TextBox_TBC_Ground.Text, ",", "."))
		dCargoCalc_BM_BeltRadius = Val(Replace(TextBox_BM_BeltRadius.Text, ",", "."))
		
		dCargoCalc_BM_Rho_min = Val(Replace(TextBox_BM_Rho_min.Text, ",", "."))
		dCargoCalc_BM_Rho_max = Val(Replace(TextBox_BM_Rho_max.Text, ",", "."))
		dCargoCalc_BM_Rho = Val(Replace(TextBox_BM_Rho.Text, ",", "."))
		dCargoCalc_BM_Height_mid = Val(Replace(TextBox_BM_Height_mid.Text, ",", "."))
		dCargoCalc_BM_Beta = Val(Replace(TextBox_BM_Beta.Text, ",", "."))
		dCargoCalc_BM_CargoDim_max = Val(Replace(TextBox_BM_CargoDim_max.Text, ",", "."))
		
		
		
		' Checks run in order and the first failure wins, so only one box is reported per call.
		' Style-specific checks come first, then the density, height and angle checks that apply
		' to every style.
		If iCargoCalc_Design_Style = 2 And dCargoCalc_BM_BBeff = 0 Then chk_BM_plus = 11 : GoTo SPRUNG_CALC_ERROR
		If iCargoCalc_Design_Style = 2 And dCargoCalc_BM_Epsilon >= 90 Then chk_BM_plus = 20 : GoTo SPRUNG_CALC_ERROR
		' In VB And binds tighter than Or, so this reads as (style 3 and gamma 0) or (style 4 and
		' gamma 0). Both trough styles therefore share error code 12.
		If iCargoCalc_Design_Style = 3 And dCargoCalc_TBC_Gamma = 0 Or iCargoCalc_Design_Style = 4 And dCargoCalc_TBC_Gamma = 0 Then chk_BM_plus = 12 : GoTo SPRUNG_CALC_ERROR
		If iCargoCalc_Design_Style = 3 And dCargoCalc_TBC_Gamma >= 90 Or iCargoCalc_Design_Style = 4 And dCargoCalc_TBC_Gamma >= 90 Then chk_BM_plus = 12 : GoTo SPRUNG_CALC_ERROR
		If iCargoCalc_Design_Style = 4 And dCargoCalc_TBC_Ground = 0 Then chk_BM_plus = 13 : GoTo SPRUNG_CALC_ERROR
		' Only the ordering of the two limits is checked, and the error focuses the maximum box.
		If dCargoCalc_BM_Rho_min > dCargoCalc_BM_Rho_max Then chk_BM_plus = 14 : GoTo SPRUNG_CALC_ERROR
		If dCargoCalc_BM_Rho = 0 Then chk_BM_plus = 15 : GoTo SPRUNG_CALC_ERROR
		If dCargoCalc_BM_Height_mid = 0 Then chk_BM_plus = 16 : GoTo SPRUNG_CALC_ERROR
		' Beta divides through Math.Tan in several formulas below, so 0 must be excluded. At 90
		' the tangent grows without bound and the geometry collapses.
		If dCargoCalc_BM_Beta = 0 Or dCargoCalc_BM_Beta >= 90 Then chk_BM_plus = 17 : GoTo SPRUNG_CALC_ERROR
		
		' Limiting alpha to -90..90 keeps the cosine non-negative, so the fractional power 2.5 in
		' the slope factor gives a real number.
		If dCargoCalc_Alpha_max > 90 Or dCargoCalc_Alpha_max < -90 Then chk_BM_plus = 21 : GoTo SPRUNG_CALC_ERROR
		
		' Picks the cross-section model. A style value with no assignments here leaves area,
		' widths and graphic bounds at their previous values, although the factor, volume and
		' speed below are still recomputed.
		Select Case iCargoCalc_Design_Style
			Case 1 'Flach-Beladung
				dCargoCalc_BM_h_total = dCargoCalc_BM_Height_mid ' Gesamt-Höhe des Förderbandes (Ober- und Untergurt) in mm
				' A free triangular pile with slopes at beta has a base of 2*H/tan(beta). For
				' example, H=100 and beta=45 give f=200 and an area of 100*200/2 = 10000.
				dCargoCalc_BM_f = 2 * dCargoCalc_BM_Height_mid / Math.Tan(dCargoCalc_BM_Beta * Math.PI / 180) ' Fließbreite Aufgabegut
				dCargoCalc_BM_b_used = dCargoCalc_BM_f
				' The minimum belt width comes from OptimizedBeltWidth applied to the flow width.
				' The graphic bounds take that width and the pile height.
				dCargoCalc_BM_bmin = OptimizedBeltWidth(dCargoCalc_BM_f)
				dCargoCalc_BM_Aq_mm2 = dCargoCalc_BM_Height_mid * dCargoCalc_BM_f / 2
				dCargoCalc_GFX_Bmax = dCargoCalc_BM_bmin
				dCargoCalc_GFX_Hmax = dCargoCalc_BM_h_total
			Case 2 'V-Beladung
				dCargoCalc_BM_h_total = dCargoCalc_BM_Height_mid ' Gesamt-Höhe des Förderbandes (Ober- und Untergurt) in mm
				dCargoCalc_BM_b_used = dCargoCalc_BM_BBeff 'Verwendete Fließbreite entspricht effektiven Breite (siehe oben)
				' Auxiliary angle for the law of sines used for the side wall. It turns zero or
				' negative once beta+epsilon reaches 90.
				dZE_Hilfswinkel = 90 - dCargoCalc_BM_Beta - dCargoCalc_BM_Epsilon
				dZE_Betrag = 2 * dCargoCalc_BM_Height_mid / Math.Tan(dCargoCalc_BM_Beta * Math.PI / 180)
				' If the free pile is narrower than the effective width BBeff, the walls are not
				' touched and the plain triangle area is used.
				If dZE_Betrag < dCargoCalc_BM_BBeff Then
					dCargoCalc_BM_f = dZE_Betrag
					dCargoCalc_BM_hs_min = 0
					dCargoCalc_BM_Aq_mm2 = dCargoCalc_BM_Height_mid * dCargoCalc_BM_f / 2
				Else
					' Otherwise the base is clamped to BBeff. dZE_HS_Kegel is the height of the
					' cone over that base, and dZE_HS0 is the height still to be carried by the
					' walls.
					dZE_HS_Kegel = dCargoCalc_BM_BBeff * Math.Tan(dCargoCalc_BM_Beta * Math.PI / 180) / 2
					dCargoCalc_BM_f = dCargoCalc_BM_BBeff
					dZE_HS0 = dCargoCalc_BM_Height_mid - dZE_HS_Kegel
					' Guard against a zero or negative sine denominator: the wall length falls to
					' 0, so hs_min and the narrowing both become 0.
					If dZE_Hilfswinkel > 0 Then
						dZE_L_Seitenwand = dZE_HS0 * Math.Sin((90 + dCargoCalc_BM_Beta) * Math.PI / 180) / Math.Sin(dZE_Hilfswinkel * Math.PI / 180)
					Else
						dZE_L_Seitenwand = 0
					End If
					' The inclined wall length splits into a vertical part (hs_min) and a
					' horizontal inset per side. The width at the top of the walls is f minus two
					' insets.
					dCargoCalc_BM_hs_min = dZE_L_Seitenwand * Math.Cos(dCargoCalc_BM_Epsilon * Math.PI / 180)
					dZE_Einengung = dZE_L_Seitenwand * Math.Sin(dCargoCalc_BM_Epsilon * Math.PI / 180)
					dCargoCalc_BM_b_SideWalls = dCargoCalc_BM_f - dZE_Einengung - dZE_Einengung
					dIH = dCargoCalc_BM_Height_mid - dCargoCalc_BM_hs_min
					' Area = triangle of height dIH over the top width + trapezoid between widths
					' f and b_SideWalls with height hs_min.
					dCargoCalc_BM_Aq_mm2 = (dIH * dCargoCalc_BM_b_SideWalls / 2) + (dCargoCalc_BM_hs_min * (dCargoCalc_BM_f + dCargoCalc_BM_b_SideWalls) / 2)
				End If
				dCargoCalc_BM_Aq_Faktor = (Math.Cos(dCargoCalc_Alpha_max * Math.PI / 180)) ^ 2.5 'Correction Factor for slope of material, DUBBEL P E24 (24E)
				dCargoCalc_BM_bmin = OptimizedBeltWidth(dCargoCalc_BM_f)
				dCargoCalc_GFX_Bmax = dCargoCalc_BM_bmin
				dCargoCalc_GFX_Hmax = dCargoCalc_BM_h_total
			Case 3 'Flach-Beladung mit 3-Rollen-Gurt
				dzeSD_L_Boeschung = 0
				dzeSD_B_Boeschung = 0
				dzeSD_H_Boeschung = 0
				dzeSD_HalberBogenwinkel = 0
				' Case 3 models a curved trough bottom of radius BeltRadius flanked by rollers
				' inclined at gamma. L is the tangent length R*tan(gamma), B is the chord
				' 2*R*sin(gamma), and H_MR0 is how far the tangent point rises above the circle.
				dZE_L_MuldeRadius = Math.Tan(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * TelraTo.dCargoCalc_BM_BeltRadius
				dZE_B_MuldeRadius = 2 * TelraTo.dCargoCalc_BM_BeltRadius * Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180)
				' Total height adds this rise to the centre height. The fields here are reached
				' through TelraTo, unlike cases 1 and 2.
				dZE_H_MR0 = Math.Sqrt(TelraTo.dCargoCalc_BM_BeltRadius * TelraTo.dCargoCalc_BM_BeltRadius + dZE_L_MuldeRadius * dZE_L_MuldeRadius) - TelraTo.dCargoCalc_BM_BeltRadius
				TelraTo.dCargoCalc_BM_h_total = TelraTo.dCargoCalc_BM_Height_mid + dZE_H_MR0
				dZE_Bogenlaenge = Math.PI * TelraTo.dCargoCalc_BM_BeltRadius * 2 * TelraTo.dCargoCalc_TBC_Gamma / 180
				dZE_GammaBeta = TelraTo.dCargoCalc_BM_Beta + TelraTo.dCargoCalc_TBC_Gamma
				' When the centre height is below the radius, the law of sines gives the half arc
				' angle the pile actually covers. Otherwise the pile spans the whole curve and the
				' half angle is gamma.
				If TelraTo.dCargoCalc_BM_Height_mid < TelraTo.dCargoCalc_BM_BeltRadius Then
					dZE_Hilfswinkel = Math.Asin((TelraTo.dCargoCalc_BM_BeltRadius - TelraTo.dCargoCalc_BM_Height_mid) * Math.Sin((90 + TelraTo.dCargoCalc_BM_Beta) * Math.PI / 180) / TelraTo.dCargoCalc_BM_BeltRadius) * 180 / Math.PI
					dzeSD_HalberBogenwinkel = 180 - (90 + TelraTo.dCargoCalc_BM_Beta) - dZE_Hilfswinkel
				Else
					dzeSD_HalberBogenwinkel = TelraTo.dCargoCalc_TBC_Gamma
				End If
				' Because tan >= sin for angles 0..90, L^2 - (B/2)^2 stays non-negative here.
				dZE_H_MuldeRadius = Math.Sqrt((dZE_L_MuldeRadius * dZE_L_MuldeRadius) - ((dZE_B_MuldeRadius / 2) * (dZE_B_MuldeRadius / 2)))
				' Avoids dividing by a zero radius.
				If TelraTo.dCargoCalc_BM_BeltRadius > 0 Then
					dZE_Bogenwinkel = dZE_Bogenlaenge * 180 / Math.PI / TelraTo.dCargoCalc_BM_BeltRadius
				Else
					dZE_Bogenwinkel = 0
				End If
				' A half angle below gamma means the material stays on the curved part. Otherwise
				' it reaches the straight flanks and the else branch uses the flank geometry.
				If dzeSD_HalberBogenwinkel < TelraTo.dCargoCalc_TBC_Gamma Then
					dZE_HalberBogenwinkel_BM = dzeSD_HalberBogenwinkel
					TelraTo.dCargoCalc_BM_f = 2 * TelraTo.dCargoCalc_BM_BeltRadius * Math.Sin(dzeSD_HalberBogenwinkel * Math.PI / 180)
					dZE_halbe_Fliesbreite = TelraTo.dCargoCalc_BM_f / 2
					TelraTo.dCargoCalc_BM_b_used = Math.PI * TelraTo.dCargoCalc_BM_BeltRadius * 2 * dZE_HalberBogenwinkel_BM / 180
					' The belt width is sized from the full arc. Whatever is left over is split as
					' straight slope length on each side, then projected to width and height for
					' the drawing.
					TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((dZE_Bogenlaenge))
					dzeSD_L_Boeschung = (TelraTo.dCargoCalc_BM_bmin - dZE_Bogenlaenge) / 2 'L_Boeschung
					dzeSD_B_Boeschung = Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dzeSD_L_Boeschung 'B_Boeschung
					dzeSD_H_Boeschung = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dzeSD_L_Boeschung 'H_Boeschung
					dZE_H_V2 = Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) * dZE_halbe_Fliesbreite
					dZE_L_Boeschung = Math.Sqrt(dZE_halbe_Fliesbreite * dZE_halbe_Fliesbreite + dZE_H_V2 * dZE_H_V2) 'L_Boeschung
					dZE_H_Boeschung = dZE_H_V2 'Höhe Boeschung am Buegel (untere Unstetigkeit)
					dZE_H_V2u = TelraTo.dCargoCalc_BM_Height_mid - dZE_H_V2 'Hoehe Boeschung am Aussenrand (otere Unstetigkeit)
					dZE_H_Mulde = Math.Tan(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_B_MuldeRadius / 2 'Höhe 3-Rollen-Gurt
					dZE_A_Kreissegment = ((TelraTo.dCargoCalc_BM_b_used * TelraTo.dCargoCalc_BM_BeltRadius) - (TelraTo.dCargoCalc_BM_f * (TelraTo.dCargoCalc_BM_BeltRadius - dZE_H_V2u))) / 2
					TelraTo.dCargoCalc_BM_Aq_mm2 = dZE_A_Kreissegment + (dZE_H_V2 * dZE_halbe_Fliesbreite)
					TelraTo.dCargoCalc_GFX_Bmax = dZE_B_MuldeRadius + (2 * dzeSD_B_Boeschung)
					' The drawing height is the larger of trough-plus-slope height and the pile
					' height.
					If dZE_H_Mulde + dzeSD_H_Boeschung > TelraTo.dCargoCalc_BM_h_total Then TelraTo.dCargoCalc_GFX_Hmax = dZE_H_Mulde + dzeSD_H_Boeschung Else TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
				Else
					' Law of sines in the triangle formed by the flank at gamma and the pile
					' surface at beta gives the wetted flank length.
					dZE_L_Mulde = TelraTo.dCargoCalc_BM_h_total * Math.Sin((90 - TelraTo.dCargoCalc_BM_Beta) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) 'Länge der Mulde
					' Used width = both flanks less their tangent parts, plus the arc.
					TelraTo.dCargoCalc_BM_b_used = 2 * (dZE_L_Mulde - dZE_L_MuldeRadius) + dZE_Bogenlaenge 'Verwendete Fließbreite
					TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((TelraTo.dCargoCalc_BM_b_used))
					dZE_L_Boeschung = TelraTo.dCargoCalc_BM_h_total * Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) 'L_Boeschung
					dZE_halbe_Fliesbreite = Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) * dZE_L_Mulde
					TelraTo.dCargoCalc_BM_f = dZE_halbe_Fliesbreite * 2 'Fließbreite Aufgabegut
					dzeSD_L_Boeschung = (TelraTo.dCargoCalc_BM_bmin - TelraTo.dCargoCalc_BM_b_used) / 2 'L_Boeschung
					dzeSD_B_Boeschung = Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dzeSD_L_Boeschung 'B_Boeschung
					dzeSD_H_Boeschung = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dzeSD_L_Boeschung 'H_Boeschung
					dZE_H_Mulde = Math.Sqrt((dZE_L_Mulde * dZE_L_Mulde) - (dZE_halbe_Fliesbreite * dZE_halbe_Fliesbreite)) 'Höhe Three-Roll-Troughing
					dZE_H_Boeschung = TelraTo.dCargoCalc_BM_h_total - dZE_H_Mulde 'Höhe Boeschung am Buegel (untere Unstetigkeit)
					' Each side adds the region between the tangent lines and the arc: right
					' triangle R*L/2 minus sector pi*R^2*gamma/360. Twice that is removed from the
					' rectangle h_total*halfwidth.
					dZE_A_Kreissektor = Math.PI * TelraTo.dCargoCalc_BM_BeltRadius * TelraTo.dCargoCalc_BM_BeltRadius * TelraTo.dCargoCalc_TBC_Gamma / 360
					dZE_A_Kreisdreieck = TelraTo.dCargoCalc_BM_BeltRadius * dZE_L_MuldeRadius / 2
					dZE_A_BogenMuldengrund = 2 * (dZE_A_Kreisdreieck - dZE_A_Kreissektor)
					TelraTo.dCargoCalc_BM_Aq_mm2 = TelraTo.dCargoCalc_BM_h_total * dZE_halbe_Fliesbreite - dZE_A_BogenMuldengrund
					TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_BM_f + (2 * dzeSD_B_Boeschung)
					If dZE_H_Mulde + dzeSD_H_Boeschung > TelraTo.dCargoCalc_BM_h_total Then TelraTo.dCargoCalc_GFX_Hmax = dZE_H_Mulde + dzeSD_H_Boeschung Else TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
				End If
			Case 4 'Three-Roll-Trouging mit seitl. Schurze
				'Untere Breite B0
				TelraTo.dCargoCalc_BM_h_total = TelraTo.dCargoCalc_BM_Height_mid ' Gesamt-Höhe des Förderbandes (Ober- und Untergurt) in mm
				' Case 4 has a flat trough base of width TBC_Ground with flanks at gamma. H_oben
				' is the height of a beta-sloped triangle spanning that base.
				dZE_GammaBeta = TelraTo.dCargoCalc_BM_Beta + TelraTo.dCargoCalc_TBC_Gamma
				dZE_H_oben = Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) * TelraTo.dCargoCalc_TBC_Ground / 2  '% H_oben  = TAN ( BETA * PI ( ) / 180 ) * ( B0 / 2 )
				' A zero radius means sharp corners between base and flanks. A positive radius
				' uses the rounded-corner model in the else branch.
				If TelraTo.dCargoCalc_BM_BeltRadius = 0 Then
					' If the triangle over the base already reaches the centre height, the pile
					' sits on the flat base alone and its area is a plain triangle.
					If dZE_H_oben >= TelraTo.dCargoCalc_BM_Height_mid Then
						TelraTo.dCargoCalc_BM_f = 2 * TelraTo.dCargoCalc_BM_Height_mid / Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) ' Fließbreite Aufgabegut
						TelraTo.dCargoCalc_BM_b_used = TelraTo.dCargoCalc_BM_f
						TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth(TelraTo.dCargoCalc_BM_b_used)
						If TelraTo.dCargoCalc_BM_bmin <= TelraTo.dCargoCalc_TBC_Ground Then TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((TelraTo.dCargoCalc_BM_bmin + 1))
						dZE_L_Mulde = (TelraTo.dCargoCalc_BM_bmin - TelraTo.dCargoCalc_TBC_Ground) / 2
						dZE_B_Mulde = dZE_L_Mulde * Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180)
						TelraTo.dCargoCalc_BM_Aq_mm2 = TelraTo.dCargoCalc_BM_Height_mid * TelraTo.dCargoCalc_BM_f / 2
						TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_TBC_Ground * 1.4 + dZE_B_Mulde + dZE_B_Mulde
						TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
					Else
						' Otherwise the section is a rectangle H_unten*B0, a triangle H_oben*B0/2
						' and two flank triangles, whose combined area is
						' Fliesbreite_aussen*H_unten.
						dZE_H_unten = TelraTo.dCargoCalc_BM_Height_mid - dZE_H_oben    ' % H_unten = BHM - H_oben
						dZE_A_Kreisunten = dZE_H_unten * TelraTo.dCargoCalc_TBC_Ground   '% A_Kreis        = H_unten * B0
						dZE_A_Kreisoben = dZE_H_oben * TelraTo.dCargoCalc_TBC_Ground / 2  '% A_Kreis        = H_oben  * B0 / 2
						dZE_L_Mulde = dZE_H_unten * Math.Sin((90 - TelraTo.dCargoCalc_BM_Beta) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) '% L_Mulde      = H_unten * SIN ( ( 90 - BETA ) * PI ( ) / 180 ) / SIN ( GAMMABETA * PI ( ) / 180 )
						TelraTo.dCargoCalc_BM_b_used = 2 * dZE_L_Mulde + TelraTo.dCargoCalc_TBC_Ground '% B_used      = 2 * L_Mulde + B0
						TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((TelraTo.dCargoCalc_BM_b_used))   '% B_min       = Berechnung_zukuenftig ( B_used )
						' Belt left over after the base and both wetted flanks, split per side. It
						' is added to the flank length so the drawing shows the full belt flank.
						dZE_GurtSeitenReserve = (((TelraTo.dCargoCalc_BM_bmin - TelraTo.dCargoCalc_TBC_Ground) - dZE_L_Mulde) - dZE_L_Mulde) / 2 '% Gurt_Reserve = ( ( B_min - B0 ) - L_Mulde - L_Mulde ) / 2
						dZE_L_Mulde_Gurt = dZE_L_Mulde + dZE_GurtSeitenReserve   '% L_Mulde_Gurt  = L_Mulde + Gurt_Reserve
						dZE_B_Mulde_Gurt = dZE_L_Mulde_Gurt * Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) '% B_Mulde_Gurt = L_Mulde_Gurt * COS ( GAMMA * PI ( ) / 180 )
						dZE_H_Mulde_Gurt = dZE_L_Mulde_Gurt * Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) '% H_Mulde_Gurt = L_Mulde_Gurt * SIN ( GAMMA * PI ( ) / 180 )
						dZE_B_Mulde = dZE_L_Mulde * Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) '% B_Mulde      = L_Mulde * COS ( GAMMA * PI ( ) / 180 )
						dZE_H_Mulde = dZE_L_Mulde * Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) '% H_Mulde      = L_Mulde * SIN ( GAMMA * PI ( ) / 180 )
						dZE_L_Boeschung = dZE_H_oben * Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) '% L_Boeschung = H_oben  * SIN ( ( 90 - GAMMA       ) * PI ( ) / 180 ) / SIN ( GAMMABETA * PI ( ) / 180 )
						dZE_Fliesbreite_aussen = Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) * dZE_L_Mulde '% Fliesb_aus  = SIN ( ( 90 - GAMMA       ) * PI ( ) / 180 ) * L_Mulde
						TelraTo.dCargoCalc_BM_f = 2 * dZE_Fliesbreite_aussen + TelraTo.dCargoCalc_TBC_Ground
						dZE_H_Boeschung = dZE_H_unten - dZE_H_Mulde '% H_Boeschung = H_unten - H_Mulde
						dzeSD_A_unten = dZE_Fliesbreite_aussen * dZE_H_unten '% A_unten    = Fliesb_aus * H_unten
						TelraTo.dCargoCalc_BM_Aq_mm2 = dZE_A_Kreisunten + dZE_A_Kreisoben + dzeSD_A_unten
						TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_TBC_Ground + dZE_B_Mulde_Gurt + dZE_B_Mulde_Gurt
						TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
					End If
				Else
					' Rounded corners: each corner is an arc of angle gamma. The free pile width
					' at the top edge is compared with the flat base and with Mulde_OKG to choose
					' one of three regimes.
					dZE_Fliesbreite_OKG = 2 * TelraTo.dCargoCalc_BM_Height_mid / Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) '% Fliesb_OKG    = 2 * HhBand / TAN ( BETA * PI ( ) / 180 )
					dZE_Bogenlaenge = Math.PI * TelraTo.dCargoCalc_BM_BeltRadius * TelraTo.dCargoCalc_TBC_Gamma / 180 '% ZE_Bogenlaeng = PI ( ) * BG * GAMMA / 180
					dZE_B_MuldeRadius = TelraTo.dCargoCalc_BM_BeltRadius * Math.Tan((TelraTo.dCargoCalc_TBC_Gamma / 2) * Math.PI / 180) '% ZE_B_MuldeRad = BG * TAN ( ( GAMMA / 2 ) * PI ( ) / 180 )
					dZE_B_MGrund_ohne_R = TelraTo.dCargoCalc_TBC_Ground - dZE_B_MuldeRadius - dZE_B_MuldeRadius '% ZE_B_MGr_oR    = B0 - ZE_B_MuldeRad - ZE_B_MuldeRad
					' A negative straight base means the two corner arcs do not fit on B0. The
					' method stops with code 19 and focuses the radius box.
					If dZE_B_MGrund_ohne_R < 0 Then
						chk_BM_plus = 19
						GoTo SPRUNG_CALC_ERROR
					Else
						dZE_B_MuldeRadiusX = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * TelraTo.dCargoCalc_BM_BeltRadius '% ZE_B_MuldeRadX = SIN( GAMMA * PI( ) / 180 ) * BG                         'nicht normengerecht
						dZE_H_MuldeRadius = TelraTo.dCargoCalc_BM_BeltRadius - (Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * TelraTo.dCargoCalc_BM_BeltRadius) '% ZE_H_MuldeRad  = BG - ( COS( GAMMA * PI( ) / 180 ) * BG )
						dZE_Mulde_OKG = (2 * dZE_B_MuldeRadiusX) + dZE_B_MGrund_ohne_R + (2 * dZE_H_MuldeRadius) / Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) '% Mulde_OKG    = ( 2 * ZE_B_MuldeRadX) + ZE_B_MGr_oR + (2 * ZE_H_MuldeRad ) / TAN ( BETA * PI( ) / 180 )
						' First regime: the pile is no wider than the straight base, so its area
						' is a simple triangle. The belt width is still sized from the base plus
						' both arcs.
						If dZE_Fliesbreite_OKG <= dZE_B_MGrund_ohne_R Then
							'Reine Muldengurtung wird nicht mehr verwendet
							TelraTo.dCargoCalc_BM_f = dZE_Fliesbreite_OKG
							TelraTo.dCargoCalc_BM_b_used = TelraTo.dCargoCalc_BM_f
							TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((dZE_B_MGrund_ohne_R + dZE_Bogenlaenge + dZE_Bogenlaenge))
							'ZE_L_Gurtschraege kann auch negativ sein oder < 0
							dZE_L_Gurtschraege = (TelraTo.dCargoCalc_BM_bmin - dZE_B_MGrund_ohne_R - dZE_Bogenlaenge - dZE_Bogenlaenge) / 2 '% ZE_L_Gurtschraeg = ( B_min - ZE_B_MGr_oR - ZE_Bogenlaeng - ZE_Bogenlaeng ) / 2
							' Belt flank length = corner tangent length + leftover slope length,
							' which may be negative. It is projected with cos/sin of gamma for the
							' drawing.
							dZE_L_Mulde_Gurt = dZE_B_MuldeRadius + dZE_L_Gurtschraege '% L_Mulde_Gurt  = ZE_B_MuldeRad + ZE_L_Gurtschraeg
							dZE_B_Mulde_Gurt = Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% B_Mulde_Gurt = COS ( GAMMA * PI( ) / 180 ) * L_Mulde_Gurt
							dZE_H_Mulde_Gurt = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% H_Mulde_Gurt = SIN ( GAMMA * PI( ) / 180 ) * L_Mulde_Gurt
							TelraTo.dCargoCalc_BM_Aq_mm2 = TelraTo.dCargoCalc_BM_Height_mid * TelraTo.dCargoCalc_BM_f / 2
							TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_TBC_Ground + dZE_B_Mulde_Gurt + dZE_B_Mulde_Gurt
							TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
						ElseIf (dZE_Fliesbreite_OKG < dZE_Mulde_OKG) And (dZE_Fliesbreite_OKG > dZE_B_MGrund_ohne_R) Then
							TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((dZE_B_MGrund_ohne_R + dZE_Bogenlaenge + dZE_Bogenlaenge))
							'ZE_L_Gurtschraege kann auch negativ sein oder < 0
							dZE_L_Gurtschraege = (((TelraTo.dCargoCalc_BM_bmin - dZE_B_MGrund_ohne_R) - dZE_Bogenlaenge) - dZE_Bogenlaenge) / 2 '% ZE_L_Gurtschraeg = ( B_min - ZE_B_MGr_oR - ZE_Bogenlaeng - ZE_Bogenlaeng ) / 2
							dZE_L_Mulde_Gurt = dZE_B_MuldeRadius + dZE_L_Gurtschraege '% L_Mulde_Gurt  = ZE_B_MuldeRad + ZE_L_Gurtschraeg
							dZE_B_Mulde_Gurt = Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% B_Mulde_Gurt = COS ( GAMMA * PI( ) / 180 ) * L_Mulde_Gurt
							dZE_H_Mulde_Gurt = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% H_Mulde_Gurt = SIN ( GAMMA * PI( ) / 180 ) * L_Mulde_Gurt
							' Second regime: the pile overhangs the straight base but stays within
							' the corner arcs. H_oben is recomputed for the straight base only.
							dZE_H_oben = Math.Tan(TelraTo.dCargoCalc_BM_Beta * Math.PI / 180) * dZE_B_MGrund_ohne_R / 2 '% H_oben  = TAN ( BETA * PI( ) / 180 ) * ZE_B_MGr_oR / 2
							dZE_H_unten = TelraTo.dCargoCalc_BM_Height_mid - dZE_H_oben '% H_unten = BHM - H_oben
							dZE_R_H_unten = TelraTo.dCargoCalc_BM_BeltRadius - dZE_H_unten '% ZE_R_H_unten                        = BG - H_unten
							' Law of sines in the corner circle finds where the pile surface meets
							' the arc. The remaining angle is the wetted arc angle, and its length
							' adds twice to b_used.
							dZE_MB3_Hilfswinkel_Beta = Math.Asin((dZE_R_H_unten * Math.Sin((90 + TelraTo.dCargoCalc_BM_Beta) * Math.PI / 180)) / TelraTo.dCargoCalc_BM_BeltRadius) * 180 / Math.PI '% ZE_MB3_Hilfswinkel_Beta     = ASIN ( ZE_R_H_unten          * SIN ( ( 90 + BETA ) * PI( ) / 180 ) / BG ) * 180 / PI ( )                                   'nicht normengerecht
							dZE_MB3_Bogenwinkel = 90 - TelraTo.dCargoCalc_BM_Beta - dZE_MB3_Hilfswinkel_Beta '% ZE_MB3_Bogenwinkel        = 90 - BETA         - ZE_MB3_Hilfswinkel_Beta
							dZE_MB3_Bogenlaenge = (Math.PI * TelraTo.dCargoCalc_BM_BeltRadius * dZE_MB3_Bogenwinkel) / 180 '% ZE_MB3_Bogenlaeng     = ( ( PI ( ) * BG * ZE_MB3_Bogenwinkel ) / 180 )                                 'nicht normengerecht
							TelraTo.dCargoCalc_BM_b_used = dZE_B_MGrund_ohne_R + dZE_MB3_Bogenlaenge + dZE_MB3_Bogenlaenge '% B_used                            = ZE_B_MGr_oR  + ZE_MB3_Bogenlaeng   + ZE_MB3_Bogenlaeng
							dZE_Fliesbreite_aussen = (Math.Sin(dZE_MB3_Bogenwinkel * Math.PI / 180) * TelraTo.dCargoCalc_BM_BeltRadius) '% ZE_Fliesb_aus              = ( SIN ( ZE_MB3_Bogenwinkel * PI( ) / 180) * BG )
							dZE_Flieshoehe_aussen = TelraTo.dCargoCalc_BM_BeltRadius - (Math.Cos(dZE_MB3_Bogenwinkel * Math.PI / 180) * TelraTo.dCargoCalc_BM_BeltRadius) '% ZE_Flieshoe_aus               = BG  - ( COS ( ZE_MB3_Bogenwinkel * PI( ) / 180 ) * BG )
							TelraTo.dCargoCalc_BM_f = (2 * dZE_Fliesbreite_aussen) + dZE_B_MGrund_ohne_R  '% Fliesbreite_Auf_Gut = ( 2 * ZE_Fliesb_aus   + ZE_B_MGr_oR )
							dCargoCalc_BM_A1 = dZE_H_unten * dZE_B_MGrund_ohne_R '% ZE_A1                        = H_unten  * ZE_B_MGr_oR
							dCargoCalc_BM_A2 = dZE_H_oben * dZE_B_MGrund_ohne_R / 2 '% ZE_A2                        = H_oben   * ZE_B_MGr_oR / 2
							dCargoCalc_BM_A3 = dZE_Fliesbreite_aussen * (dZE_H_unten - dZE_Flieshoehe_aussen) '% ZE_A3                        = ZE_Fliesb_aus * ( H_unten - ZE_Flieshoe_aus )
							dCargoCalc_BM_A4 = dZE_Fliesbreite_aussen * dZE_Flieshoehe_aussen '% ZE_A4                        = ZE_Fliesb_aus * ZE_Flieshoe_aus
							dZE_L_Sehne = Math.Sqrt(dZE_Fliesbreite_aussen * dZE_Fliesbreite_aussen + dZE_Flieshoehe_aussen * dZE_Flieshoehe_aussen) '% ZE_L_Sehne                     = ( ZE_Fliesb_aus^2 + ZE_Flieshoe_aus^2 )^0,5
							dZE_H_Sehne = TelraTo.dCargoCalc_BM_BeltRadius * (1 - Math.Cos((dZE_MB3_Bogenwinkel / 2) * Math.PI / 180)) '% ZE_H_Sehne                     = BG * ( 1 - COS ( ( ZE_MB3_Bogenwinkel / 2 ) * PI( ) / 180 ) )            	'nicht normengerecht
							' Circular segment from arc length, chord length and segment height,
							' written without the usual factor 1/2.
							dZE_A_Kreissegment = (dZE_MB3_Bogenlaenge * TelraTo.dCargoCalc_BM_BeltRadius) - (dZE_L_Sehne * (TelraTo.dCargoCalc_BM_BeltRadius - dZE_H_Sehne)) '% ZE_A_Kreissegment                = ZE_MB3_Bogenlaeng * BG - ZE_L_Sehne  * ( BG - ZE_H_Sehne )               'nicht normengerecht
							TelraTo.dCargoCalc_BM_Aq_mm2 = dCargoCalc_BM_A1 + dCargoCalc_BM_A2 + dCargoCalc_BM_A3 + dCargoCalc_BM_A4 + dZE_A_Kreissegment '% A1 + A2 + A3 + A4 + A5
							TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_TBC_Ground + dZE_B_Mulde_Gurt + dZE_B_Mulde_Gurt
							TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
						Else
							' Third regime: the pile reaches the straight flanks. The sharp-corner
							' area is computed first and then corrected for the rounded corners.
							dZE_H_unten = TelraTo.dCargoCalc_BM_Height_mid - dZE_H_oben '% H_unten = BHM - H_oben
							dZE_A_Kreisunten = dZE_H_unten * TelraTo.dCargoCalc_TBC_Ground '% A_Kreis        = H_unten * B0
							dZE_A_Kreisoben = dZE_H_oben * TelraTo.dCargoCalc_TBC_Ground / 2 '% A_Kreis        = H_oben  * B0 / 2
							dZE_L_Mulde = dZE_H_unten * Math.Sin((90 - TelraTo.dCargoCalc_BM_Beta) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) '% L_Mulde      = H_unten * SIN ( ( 90 - BETA ) * PI ( ) / 180 ) / SIN ( GAMMABETA * PI ( ) / 180 )
							TelraTo.dCargoCalc_BM_b_used = (2 * dZE_L_Mulde) + TelraTo.dCargoCalc_TBC_Ground '% B_used      = 2 * L_Mulde + B0
							TelraTo.dCargoCalc_BM_bmin = OptimizedBeltWidth_DIN((TelraTo.dCargoCalc_BM_b_used)) '% B_min       = Berechnung_zukuenftig ( B_used )
							dZE_L_Gurtschraege = (((TelraTo.dCargoCalc_BM_bmin - dZE_B_MGrund_ohne_R) - dZE_Bogenlaenge) - dZE_Bogenlaenge) / 2 '% ZE_L_Gurtschraeg = ( B_min - ZE_B_MGr_oR - ZE_Bogenlaeng - ZE_Bogenlaeng ) / 2
							dZE_L_Mulde_Gurt = dZE_B_MuldeRadius + dZE_L_Gurtschraege '% L_Mulde_Gurt  = ZE_B_MuldeRad + ZE_L_Gurtschraeg
							dZE_B_Mulde_Gurt = Math.Cos(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% B_Mulde_Gurt = L_Mulde_Gurt * COS ( GAMMA * PI ( ) / 180 )
							dZE_H_Mulde_Gurt = Math.Sin(TelraTo.dCargoCalc_TBC_Gamma * Math.PI / 180) * dZE_L_Mulde_Gurt '% H_Mulde_Gurt = L_Mulde_Gurt * SIN ( GAMMA * PI ( ) / 180 )
							dZE_L_Boeschung = dZE_H_oben * Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) / Math.Sin(dZE_GammaBeta * Math.PI / 180) '% L_Boeschung = H_oben  * SIN ( ( 90 - GAMMA       ) * PI ( ) / 180 ) / SIN ( GAMMABETA * PI ( ) / 180 )
							dZE_Fliesbreite_aussen = Math.Sin((90 - TelraTo.dCargoCalc_TBC_Gamma) * Math.PI / 180) * dZE_L_Mulde '% Fliesb_aus  = SIN ( ( 90 - GAMMA       ) * PI ( ) / 180 ) * L_Mulde
							TelraTo.dCargoCalc_BM_f = (2 * dZE_Fliesbreite_aussen) + TelraTo.dCargoCalc_TBC_Ground
							dZE_H_Mulde = Math.Sqrt((dZE_L_Mulde * dZE_L_Mulde) - (dZE_Fliesbreite_aussen * dZE_Fliesbreite_aussen))
							dZE_H_Boeschung = dZE_H_unten - dZE_H_Mulde ' % H_Boeschung = H_unten - H_Mulde
							dzeSD_A_unten = dZE_Fliesbreite_aussen * dZE_H_unten '% A_unten    = Fliesb_aus * H_unten
							TelraTo.dCargoCalc_BM_Aq_mm2 = dZE_A_Kreisunten + dZE_A_Kreisoben + dzeSD_A_unten
							' Correction: subtract the triangle under the chord and add the
							' circular segment, so the sharp corner is replaced by its rounded
							' shape.
							dZE_L_Sehne = (2 * TelraTo.dCargoCalc_BM_BeltRadius) * Math.Sin((TelraTo.dCargoCalc_TBC_Gamma / 2) * Math.PI / 180)
							dZE_H_DreieckSehne = Math.Sqrt((dZE_B_MuldeRadius * dZE_B_MuldeRadius) - ((dZE_L_Sehne * dZE_L_Sehne) / 4))
							dZE_A_Kreisdreieck = dZE_L_Sehne * dZE_H_DreieckSehne '% ZE_A_Kreisdreieck                    = ZE_L_Sehne * ZE_H_DreieckSehne
							dZE_H_Sehne = TelraTo.dCargoCalc_BM_BeltRadius * (1 - Math.Cos((TelraTo.dCargoCalc_TBC_Gamma / 2) * Math.PI / 180)) ' % ZE_H_Sehne                     = BG * ( 1 - COS ( ( GAMMA / 2 ) * PI( ) / 180 ) )       'nicht normengerecht
							dZE_A_Kreissegment = (dZE_Bogenlaenge * TelraTo.dCargoCalc_BM_BeltRadius) - (dZE_L_Sehne * (TelraTo.dCargoCalc_BM_BeltRadius - dZE_H_Sehne)) ' % ZE_A_Kreissegment                = ZE_Bogenlaeng * BG - ZE_L_Sehne  * ( BG - ZE_H_Sehne )					'nicht normengerecht
							TelraTo.dCargoCalc_BM_Aq_mm2 = TelraTo.dCargoCalc_BM_Aq_mm2 - dZE_A_Kreisdreieck + dZE_A_Kreissegment
							TelraTo.dCargoCalc_GFX_Bmax = TelraTo.dCargoCalc_TBC_Ground + dZE_B_Mulde_Gurt + dZE_B_Mulde_Gurt
							TelraTo.dCargoCalc_GFX_Hmax = TelraTo.dCargoCalc_BM_h_total
						End If
					End If
				End If
			Case 5 ' Muldengurtung nach DIN 22 107 Teil 2
			Case 6 ' Muldengurtung nach DIN 22 107 Teil 3
		End Select
		
		' Applied to every style, so it overrides the value from case 2. Alpha=0 gives factor 1,
		' and alpha=60 gives 0.5^2.5 ≈ 0.177.
		dCargoCalc_BM_Aq_Faktor = (Math.Cos(dCargoCalc_Alpha_max * Math.PI / 180)) ^ 2.5 'Correction Factor for slope of material
		
		' Volume = corrected area / 1,000,000 and mass = density * volume. With the case 1 example
		' (area 10000, alpha 0) and Rho=1000, this gives 0.01 and 10.
		dCargoCalc_BM_VL = (dCargoCalc_BM_Aq_Faktor * dCargoCalc_BM_Aq_mm2) / 1000000
		dCargoCalc_BM_mL = dCargoCalc_BM_Rho * dCargoCalc_BM_VL
		
		' Speed = throughput / mass, for example 10/10 = 1. It is 0 whenever either value is not
		' positive, which also avoids dividing by zero.
		If dCargoCalc_BM_LW_kgs > 0 And dCargoCalc_BM_mL > 0 Then
			dCargoCalc_BM_v_ms = dCargoCalc_BM_LW_kgs / dCargoCalc_BM_mL
		Else
			dCargoCalc_BM_v_ms = 0
		End If
		
		' Results are shown only on success. Exit Sub keeps control from falling into the error
		' block below.
		Show_Results()
		
		Exit Sub
		
' Reached only through GoTo with chk_BM_plus already set. No result field is reset here and
' Show_Results is not called.
SPRUNG_CALC_ERROR: 
		
		' Each case moves focus to one box and selects its text so the user can retype it. A code
		' with no matching case shows nothing.
		Select Case chk_BM_plus
			Case 1 'Bezeichnung
				TextBox_Bez.Focus()
				TextBox_Bez.SelectAll()
				' sLX_MSG(n, 2) supplies the message text and sLX_MSG(n, 1) the window title.
				MsgBox(sLX_MSG(72, 2), MsgBoxStyle.Critical, sLX_MSG(72, 1))
			Case 2 'Liefermenge PRO STUNDE
				TextBox_LW.Focus()
				TextBox_LW.SelectAll()
				MsgBox(sLX_MSG(73, 2), MsgBoxStyle.Critical, sLX_MSG(73, 1))
			Case 3 'Liefermenge PRO STUECK
				TextBox_LW_Stck.Focus()
				TextBox_LW_Stck.SelectAll()
				MsgBox(sLX_MSG(73, 2), MsgBoxStyle.Critical, sLX_MSG(73, 1))
			Case 4 'Schüttdichte
				TextBox_mL.Focus()
				TextBox_mL.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 5 'Temperatur MIN
				TextBox_Tmin.Focus()
				TextBox_Tmin.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 6 'Temperatur MAX
				TextBox_Tmax.Focus()
				TextBox_Tmax.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 11 'Briden, BB Breite
				TextBox_BBeff.Focus()
				TextBox_BBeff.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 12 'Briden, ALPHA
				TextBox_TBC_Gamma.Focus()
				TextBox_TBC_Gamma.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 13 'Briden, B0
				TextBox_TBC_Ground.Focus()
				TextBox_TBC_Ground.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 14 'Schuettdichte MAX
				TextBox_BM_Rho_max.Focus()
				TextBox_BM_Rho_max.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 15 'Schuettdichte
				TextBox_BM_Rho.Focus()
				TextBox_BM_Rho.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 16 'Hoehe-Mitte
				TextBox_BM_Height_mid.Focus()
				TextBox_BM_Height_mid.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 17 'Beta-Winkel (Fliesswinkel)
				TextBox_BM_Beta.Focus()
				TextBox_BM_Beta.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 18 'Radius des Foerderbandes
				TextBox_BM_BeltRadius.Focus()
				TextBox_BM_BeltRadius.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 19 'Radius des Foerderbandes zu klein
				TextBox_BM_BeltRadius.Focus()
				TextBox_BM_BeltRadius.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 20 'Winkel der Selbstneigung
				TextBox_BM_Epsilon.Focus()
				TextBox_BM_Epsilon.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
			Case 21 'ALPHA_MAX (Steigungswinkel des Aufgabegutes)
				TextBox_Alpha_max.Focus()
				TextBox_Alpha_max.SelectAll()
				MsgBox(sLX_MSG(70, 2), MsgBoxStyle.Critical, sLX_MSG(70, 1))
		End Select
	End Sub
	
End Class
