''' <summary>
''' A dialog lets the user pick one of two belt lengths, dBP_Manager_L1 or dBP_Manager_L2, and
''' reports the choice through shared variables. On load it sizes itself around Panel_General,
''' places the button bar and buttons, and then sets all captions from the language arrays. Accept
''' writes the shared flag and selection before closing. Cancel only closes, so the caller has to
''' check bBP_Manager_CBL_changed afterwards.
''' </summary>
Public Class frm_cbc_change_beltlength

    '**************************************************************************************************
    ' Methode(n): - frm_cbc_change_beltlength_Load
    '
    ' Beschreibung: Laden des Formular
    '
    '
    ' Rückgabewert -/-
    ' Parameter    -/-
    '
    ' Historie: 22.11.2010: erstellt
    '           31.03.2013: Sprachmodul, Language_Set() hinzugefügt
    '**************************************************************************************************
    Private Sub frm_cbc_change_beltlength_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Skalierungsfaktor wiederherstellen / einstellen
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0) 'Einstellung mit gespeichertem Faktor
        '--------------------------------------------------------------------
        'Abstand zwischen Oberkante Buttonbar und unterer Panel_General-Kante
        '--------------------------------------------------------------------
        Panel_Buttonbar.Top = Panel_General.Top + Panel_General.Height + 1
        '----------------------------------------------
        'Buttonposition innerhalb der Buttonbar setzen
        '----------------------------------------------
        Me.ClientSize = New Size(Panel_General.Width + 4, Panel_Buttonbar.Top + 43)
        ' Both buttons sit at the right edge with a 3-pixel margin. Accept's left edge is 249 px
        ' in from the right and Cancel's is 127 px, so a client width of 500 puts Accept at 251
        ' and Cancel at 373.
        Button_Accept.Left = ClientSize.Width - 246 - 3
        Button_Cancel.Left = ClientSize.Width - 3 - 124
        '--------------------
        'Sprache einstellen
        '--------------------
        Language_Set()
    End Sub

    '**************************************************************************************************
    ' Methode(n): - Language_Set
    '
    ' Beschreibung: Sprache einstellen
    '
    '
    ' Rückgabewert -/-
    ' Parameter    -/-
    '
    ' Historie: 31.03.2013
    '**************************************************************************************************
    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        Label_Head.Text = sLX_Beltprofil_CBL(1)
        Label_Select.Text = sLX_Beltprofil_CBL(2)
        ' Both captions share one prefix text and show the length values as they were when the
        ' form loaded.
        RadioButton_L1.Text = sLX_Beltprofil_CBL(3) & dBP_Manager_L1.ToString & " mm"
        RadioButton_L2.Text = sLX_Beltprofil_CBL(3) & dBP_Manager_L2.ToString & " mm"
        Button_Cancel.Text = sLX_General(11)
        Button_Accept.Text = sLX_General(12)
    End Sub

    '**************************************************************************************************
    ' Methode(n): - Button_Cancel_Click
    '
    ' Beschreibung: Abbrechen Dialog 
    '
    '
    ' Rückgabewert -/-
    ' Parameter    -/-
    '**************************************************************************************************
    Private Sub Button_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        Close()
    End Sub

    '**************************************************************************************************
    ' Methode(n): - Button_Accept_Click
    '
    ' Beschreibung: Auswahl übernehmen und Dialog schließen
    '
    '
    ' Rückgabewert -/-
    ' Parameter    -/-
    '**************************************************************************************************
    Private Sub Button_Accept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        ' The flag is set whichever option is picked, even when it matches the earlier selection.
        bBP_Manager_CBL_changed = True
        ' Any state other than L1 being checked is stored as selection 2, including when neither
        ' button is checked.
        If RadioButton_L1.Checked = True Then
            iBP_Manager_CBL_selected = 1
        Else
            iBP_Manager_CBL_selected = 2
        End If

        ' Cancel closes without writing either shared value, so after a cancel both keep their
        ' previous contents.
        Close()
    End Sub
End Class
