''' <summary>
''' Settings dialog that edits the global update-check, load-last and PD flags and the language
''' code, and writes them to cbc.ini on Accept. On load it sizes the form around the general panel,
''' copies the globals into the controls, selects the combo entry for the current language and
''' labels the controls. Choosing a language entry changes the global language at once, reloads the
''' language file and relabels the form, so the choice is previewed. The language in effect at load
''' is kept so Cancel can restore it and reload the file.
''' </summary>
Public Class frm_cbc_settings

    Private Sub frm_cbc_settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The AutoScaleMode stored in iASM_Other(0) is applied only when iASM_Other(1) equals 1.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = iASM_Other(0)


        Panel_Buttonbar.Top = Panel_General.Top + Panel_General.Height + 1
        Me.ClientSize = New Size(Panel_General.Width + 4, Panel_Buttonbar.Top + 43)
        ' The buttons are placed from the right edge: with a client width of 404, Accept lands at
        ' 155 and Cancel at 277.
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        CheckBox_VCheck.Checked = bSetAutoUpdateCheck
        CheckBox_LoadLast.Checked = bLoadLast
        CheckBox_PD.Checked = bPD_OpenFirst

        Fill_ComboLanguage()

        ' The old language is saved before SelectedItem is set, because that assignment raises
        ' SelectedIndexChanged, which overwrites sLanguage and reloads the language file. Any code
        ' other than "en" selects "deutsch".
        sLangOld = sLanguage
        With ComboBox_Language
            Select Case sLanguage
                Case "en"
                    .SelectedItem = "english"
                Case Else
                    .SelectedItem = "deutsch"
            End Select
        End With
        Language_Set()

        Dim oTabStopSorter As New TabStopSorter(Me, Nothing)

    End Sub

    Private Sub Language_Set()

        Me.Text = sLX_General(1)
        lbl_Head.Text = sLX_General_Settings(1)
        CheckBox_VCheck.Text = sLX_General_Settings(2)
        Label_Language.Text = sLX_General_Settings(3)
        CheckBox_LoadLast.Text = sLX_General_Settings(4)
        CheckBox_PD.Text = sLX_General_Settings(5)

        btn_Cancel.Text = sLX_General(11)
        btn_Accept.Text = sLX_General(12)

    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        ' Only the language needs undoing here; the checkbox states reach the globals only in
        ' Accept.
        If Not sLangOld = sLanguage Then
            sLanguage = sLangOld
            LanguageFile_Load()
        End If

        Me.Close()

    End Sub

    Private Sub btn_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Accept.Click

        bSetAutoUpdateCheck = CheckBox_VCheck.Checked
        bLoadLast = CheckBox_LoadLast.Checked
        bPD_OpenFirst = CheckBox_PD.Checked

        ' sLanguage was already set by SelectedIndexChanged, so this repeats it; an unmatched item
        ' leaves it unchanged.
        Select Case ComboBox_Language.SelectedItem
            Case "deutsch"
                sLanguage = "de"
            Case "english"
                sLanguage = "en"
        End Select

        Ini_Save(sAppDataFolder & "\TelraTo4\cbc.ini")

        Me.Close()

    End Sub


    Private Sub Fill_ComboLanguage()

        With ComboBox_Language
            .Items.Clear()
            .Items.Add("deutsch")
            .Items.Add("english")
            ' Sorting keeps the order "deutsch", "english", because the entries were added
            ' alphabetically.
            .Sorted = True
        End With

    End Sub

    Private Sub ComboBox_Language_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Language.KeyPress
        ' Mit diesem Event wird veranlasst, dass die Combobox nicht auf eine vom Anwender gedrückte Taste der Tastatur in irgendeiner
        ' Weise reagiert

        Dim keyCode = Asc(e.KeyChar)
        ' Marking every key as handled stops typing from changing the selection.
        e.Handled = True

    End Sub

    Private Sub ComboBox_Language_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox_Language.DrawItem
        ' Mit dem Event wird festgelegt, wie die einzelnen Items in der aufgezogenen Liste des Combos farblich dargestellt werden

        If e.Index < 0 Then Exit Sub
        Dim itemText As String = CStr(ComboBox_Language.Items(e.Index))
        ' And binds tighter than Or, so this tests (State And HotLight) Or (State And Selected),
        ' and any nonzero result counts as True.
        If (e.State And DrawItemState.HotLight Or e.State And DrawItemState.Selected) Then
            e.DrawBackground()
        Else
            ' Rows that are not highlighted alternate in color: even indexes get the blue-grey, so
            ' "deutsch" at index 0 is grey and "english" is WhiteSmoke.
            Using _brushBackground As New SolidBrush(CType(IIf(e.Index Mod 2 = 0, Color.FromArgb(&HE1, &HE4, &HE8), Color.WhiteSmoke), Drawing.Color))
                e.Graphics.FillRectangle(_brushBackground, e.Bounds)
            End Using
        End If
        Using _brushText As New SolidBrush(e.ForeColor)
            e.Graphics.DrawString(itemText, e.Font, _brushText, e.Bounds.X, e.Bounds.Y)
        End Using

    End Sub


    Private Sub ComboBox_Language_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Language.SelectedIndexChanged
        ' Mit diesem Event stellt der Entwickler fest, welchen Text der gerade gewählte Eintrag der Combobox im Label darstellen soll

        ' Globale Variable anpassen
        With ComboBox_Language
            Select Case .SelectedItem
                Case "deutsch"
                    sLanguage = "de"
                Case "english"
                    sLanguage = "en"
            End Select

            ' The label mirrors the chosen entry's text behind a leading space.
            Label_Combo_Language.Text = " " & .Items.Item(.SelectedIndex)
        End With

        ' The file is reloaded before Language_Set so the captions come from the newly chosen
        ' language.
        LanguageFile_Load()
        Language_Set()

    End Sub

    Private Sub Button_Combo_Language_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Combo_Language.Click
        ' Der Klick auf den Button löst die Aufklappung der Combobox aus.

        With ComboBox_Language
            If Not .DroppedDown Then
                .DroppedDown = True
            End If
        End With

        ' Focus moves to Button_Focus once the list is opened.
        Button_Focus.Focus()

    End Sub
End Class
