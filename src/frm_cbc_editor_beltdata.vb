Option Strict Off
Option Explicit On

Partial Public Class frm_cbc_editor_beltdata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the dialog on opening: optional scaling mode, layout, translated texts and current
    ''' belt data. The steps run in this order because each layout line reads a value set by the one
    ''' before.
    ''' </summary>
    Private Sub frm_cbc_editor_beltdata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Translation and Setting
        If iASM_Other(1) = 1 Then 'sollen wir die Schriftgröße anpassen?
            ' The mode is taken from iASM_Other(0) only when iASM_Other(1) is 1. Otherwise the
            ' form keeps the AutoScaleMode it was designed with.
            Me.AutoScaleMode = CType(iASM_Other(0), AutoScaleMode)
        End If

        ' The button bar sits 1 pixel below Panel_Misc. This must run before the client size is
        ' set, because the height is taken from this Top.
        Panel_Buttonbar.Top = Panel_Misc.Top + Panel_Misc.Height + 1
        ' The width leaves 4 pixels beyond Panel_General, and the height leaves 43 pixels below
        ' the top of the button bar. For example, with Panel_Misc at Top 400 and Height 120, the
        ' bar's Top is 521 and the client height is 564.
        Me.ClientSize = New System.Drawing.Size(Panel_General.Width + 4, Panel_Buttonbar.Top + 43)
        ' Both buttons are placed from the new client width, so they stay right-aligned. A width
        ' of 604 gives Accept a Left of 355 and Cancel a Left of 477.
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        ' Layout is already fixed at this point, so translated texts do not change the form's
        ' size.
        Call Language_Set()
        'Show Beltdata
        Call BeltData_Show()
        ' This must follow BeltData_Show. Any change flag set while the controls are filled is
        ' cleared, so freshly loaded data counts as unchanged.
        bBeltData_Changed = False 'Grade in dem Moment geholt. Also nicht verändert 

        'Tabstops neu Sortieren
        Dim oTabStopSorter As New TabStopSorter(Me, Nothing) 'Hier wird dann der Konstruktor aufgerufen.
    End Sub
End Class
