' Info dialog for the cargo calculation. On load it restores the saved scaling mode, places the
' button bar under the info graphic, sizes the window around both, sets the texts from the
' language tables and shows the one graphic that matches the current design style. Closing it
' clears the shown flag and resets the drawing button colour on the cargo form.
Imports System.Windows.Forms

Public Class frm_cbc_cargo_info

    Private Sub frm_cbc_cargo_info_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        '
        ' Skalierungsinformationen wieder setzen
        '
        If iASM_Other(1) = 1 Then
            ' The saved scaling mode is applied only when the flag iASM_Other(1) is 1; otherwise
            ' the designer's setting stays.
            Me.AutoScaleMode = iASM_Other(0)
        End If

        '
        ' Buttonbar
        '
        Panel_Buttonbar.Top = Panel_Info_GFX.Top + Panel_Info_GFX.Height + 1

        '
        ' Buttons
        '
        Me.ClientSize = New Size( _
            Panel_Info_GFX.Left + Panel_Info_GFX.Width + 2, _
            Panel_Buttonbar.Top + 43)

        ' Keeps the exit button right-aligned 3 pixels from the edge; a client width of 500 puts
        ' its left edge at 373.
        Button_Exit.Left = Me.ClientSize.Width - 124 - 3

        '
        ' Sprache setzen
        '
        Language_Set()

        '
        ' Grafik positionieren
        '
        Panel_GFX_FB.Top = 30
        ' All four graphic panels share one top so whichever is shown appears in the same place.
        Panel_GFX_FBS.Top = Panel_GFX_FB.Top
        Panel_GFX_MB2.Top = Panel_GFX_FB.Top
        Panel_GFX_MB3.Top = Panel_GFX_FB.Top

        '
        ' Grafik entsprechend der Kastungsbemessung ein und ausblenden
        '
        Select Case iCargoCalc_Design_Style
            ' Styles 1 to 4 each show exactly one panel; any other value leaves visibility as set
            ' in the designer.
            Case 1
                '
                ' Flachboden
                '
                Panel_GFX_FB.Visible = True
                Panel_GFX_FBS.Visible = False
                Panel_GFX_MB2.Visible = False
                Panel_GFX_MB3.Visible = False

            Case 2
                '
                ' Flachboden mit Sattel
                '
                Panel_GFX_FB.Visible = False
                Panel_GFX_FBS.Visible = True
                Panel_GFX_MB2.Visible = False
                Panel_GFX_MB3.Visible = False

            Case 3
                '
                ' Mulde 2
                '
                Panel_GFX_FB.Visible = False
                Panel_GFX_FBS.Visible = False
                Panel_GFX_MB2.Visible = True
                Panel_GFX_MB3.Visible = False

            Case 4
                '
                ' Mulde 3
                '
                Panel_GFX_FB.Visible = False
                Panel_GFX_FBS.Visible = False
                Panel_GFX_MB2.Visible = False
                Panel_GFX_MB3.Visible = True

        End Select
    End Sub

    Private Sub Language_Set()

        Me.Text = sLX_Cargo(80)

        ' B O X   H E A D E R 
        Label_Head.Text = sLX_Cargo(81)

        ' 1.I N F O - G R A F I K 
        Label_Info_GFX.Text = sLX_Cargo(82)

        ' System-Buttons 
        Button_Exit.Text = sLX_General(42)

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs however the form is closed, so the reset also happens when the window is closed without
    ''' the exit button.
    ''' </summary>
    Private Sub frm_cbc_cargo_info_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        '
        ' Merker zuruecksetzen
        '
        bCargoInfo_Show = False

        '
        ' Button Format zuruecksetzen
        '
        frm_cbc_cargo.Button_DimDrawing.BackColor = Color.FromArgb(158, 158, 158)

    End Sub

End Class
