''' <summary>
''' Shows a splash form with localized product text and, depending on licence flags, either the
''' registered customer name or a shareware or expired-support notice. It then starts a timer, and
''' the form closes on the first tick or on any click.
''' </summary>
Public Class frm_cbc_intro

    Private Sub frm_cbc_intro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The auto-scale mode is applied only when element 1 of iASM_Other is 1; element 0 holds
        ' the mode to use.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = CType(iASM_Other(0), Windows.Forms.AutoScaleMode)

        ' Pixels of exactly this red are drawn see-through.
        Me.TransparencyKey = Color.FromArgb(237, 28, 36)

        '*** Spracheinstellungen
        Language_Set()

        If Not bShareware Then
            ' Language_Set must run first, because this branch overwrites the shareware text it
            ' set with the support notice and licence date.
            If bLic_STE_Expired Then
                Label_Shareware.Visible = True
                Label_Shareware.Text = sLX_General(19) & sLicenseDate2  '_Keine Supportdienste seit:
                Label_Kunde.Visible = False
                Label_RegInfo.Visible = False
            Else
                Label_Shareware.Visible = False
                Label_Kunde.Text = sKdName
                Label_Kunde.Visible = True
                Label_RegInfo.Visible = True
            End If
        Else
            Label_Shareware.Visible = True
            Label_Kunde.Visible = False
            Label_RegInfo.Visible = False
        End If

        '*** Timer starten
        Timer1.Start()
    End Sub

    Private Sub Language_Set()

        Label_Product.Text = sLX_General(1)    '_Calculator for Belt Conveyors
        Label_RegInfo.Text = sLX_General(5)    '_Dieses Produkt ist lizenziert für
        Label_Shareware.Text = sLX_General(20) '_unregistrierte Test-Version"
        Label_Copyright.Text = sLX_General(3)  '_Copyright © 1999-2021
        ' The version number is a fixed literal appended to the localized prefix.
        Label_Version.Text = sLX_General(2) & "4.0"

    End Sub

    Private Sub frm_cbc_intro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '*** Splashscreen ausblenden
        Me.Close()

    End Sub
End Class
