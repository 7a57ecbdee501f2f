' Rounds a raw belt width up by range and computes a conveyor speed from form inputs. Widths from
' 220 to 1750 get a margin and are matched against a shared width table. The speed routine stores
' its inputs in shared fields, then calls Show_Results.
Partial Public Class frm_cbc_cargo
    Inherits System.Windows.Forms.Form

#Region "Belt Scraper - Cantilver"
    Public Function OptimizedBeltWidth_DIN(ByVal dBW As Decimal)
        Dim LRet As Decimal = 0
        'DIN 22101
        If dBW < 100 Then
            dBW = (dBW / 10) + 1
            ' Always moves up a step, even from an exact multiple: 85 gives 9.5, so 90, and 80
            ' gives 90.
            LRet = Int(dBW) * 10
        ElseIf dBW >= 100 And dBW < 220 Then
            dBW = (dBW / 50) + 1
            LRet = Int(dBW) * 50
        ElseIf dBW >= 220 And dBW <= 1750 Then
            ' For example, 400 becomes 500, and the first table entry at or above 500 is returned;
            ' if no entry is large enough, the result stays 0.
            dBW = (dBW + 50) / 0.9
            For i = 1 To iCargoCalc_Beltwidth_Anz
                If dBW <= dCargoCalc_Beltwidth_Field(i) Then
                    LRet = dCargoCalc_Beltwidth_Field(i)
                    Exit For
                End If
            Next
        ElseIf dBW > 1750 And dBW <= 1750 Then
            dBW = dBW + 250
            For i = 1 To iCargoCalc_Beltwidth_Anz
                If dBW <= dCargoCalc_Beltwidth_Field(i) Then
                    LRet = dCargoCalc_Beltwidth_Field(i)
                    Exit For
                End If
            Next
        Else
            dBW = dBW + 250
            ' For example, 1800 plus 250 is 2050, rounded up to 2200.
            LRet = Math.Ceiling(dBW / 200) * 200
        End If
        dBW = LRet
        Return dBW
    End Function
#End Region

#Region "Vertikalförderer"

    Private Sub Berechnung_GC_vmin()
        dCargoCalc_Cargo_LW_Stck = Val(TextBox_LW_Stck.Text)
        dCargoCalc_GC_dx = Val(TextBox_GC_dx.Text)
        ' Keeps the later division from failing on zero lanes.
        If dTemp_Lanes = 0 Then dTemp_Lanes = 1
        Select Case iCargoCalc_Cargo_Unit_LW_Stck
            Case 1
                ' Unit code 1 takes the rate as per second; code 2 divides by 60, any other code
                ' by 3600, so 3600 and 500 under code 3 give 0.5.
                dCargoCalc_GC_v_ms = (dCargoCalc_Cargo_LW_Stck * dCargoCalc_GC_dx) / 1000
            Case 2
                dCargoCalc_GC_v_ms = ((dCargoCalc_Cargo_LW_Stck * dCargoCalc_GC_dx) / 1000) / 60
            Case Else
                dCargoCalc_GC_v_ms = ((dCargoCalc_Cargo_LW_Stck * dCargoCalc_GC_dx) / 1000) / 3600
        End Select
        dCargoCalc_GC_v_ms = dCargoCalc_GC_v_ms / dTemp_Lanes
        Call Show_Results()
    End Sub

#End Region


End Class
