' On load, applies a configured autoscale mode if enabled, sizes the window around the belt
' profile panel and button bar, stacks the graphics panels on one spot, then calls Language_Set
' and ShowData_BP and clears the change flag.
Imports System.Windows.Forms.Control
Imports telrato.Form_Functions
Partial Public Class frm_cbc_beltprofil_editor
    Inherits System.Windows.Forms.Form

    Private Sub frm_cbc_beltprofil_editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Element 1 acts as the switch; element 0 supplies the mode.
        If iASM_Other(1) = 1 Then Me.AutoScaleMode = CType(iASM_Other(0), Windows.Forms.AutoScaleMode)

        Panel_Buttonbar.Top = Panel_BP.Top + Panel_BP.Height + 1
        ' Client height leaves 43 pixels below the button bar's top.
        Me.ClientSize = New System.Drawing.Size(Panel_BP.Width + 4, Panel_Buttonbar.Top + 43)
        btn_Accept.Left = Me.ClientSize.Width - 246 - 3
        btn_Cancel.Left = Me.ClientSize.Width - 124 - 3

        ' Panels 00 to 05 take panel 06's position, so all seven overlap.
        Panel_GFX_00.Left = Panel_GFX_06.Left
        Panel_GFX_00.Top = Panel_GFX_06.Top

        Panel_GFX_01.Left = Panel_GFX_06.Left
        Panel_GFX_01.Top = Panel_GFX_06.Top
        Panel_GFX_02.Left = Panel_GFX_06.Left
        Panel_GFX_02.Top = Panel_GFX_06.Top
        Panel_GFX_03.Left = Panel_GFX_06.Left
        Panel_GFX_03.Top = Panel_GFX_06.Top
        Panel_GFX_04.Left = Panel_GFX_06.Left
        Panel_GFX_04.Top = Panel_GFX_06.Top
        Panel_GFX_05.Left = Panel_GFX_06.Left
        Panel_GFX_05.Top = Panel_GFX_06.Top

        Language_Set()

        ShowData_BP()

        ' Reset after ShowData_BP, so the form opens marked unchanged.
        bBP_Editor_Data_Changed = False

        Dim oTSSorter As New TabStopSorter(Me, Nothing)

    End Sub

End Class
