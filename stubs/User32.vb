' STAND-IN (stubs/): replaces the two members of the Windows DLL user32 that the main window calls to
' move its borderless window from the title bar (frm_cbc_main.3.vb, Panel_Top and Label_Top). This
' system has no user32. Only what those calls need is here: ReleaseCapture, and SendMessage with
' WM_NCLBUTTONDOWN and HTCAPTION, which runs the move loop that Windows runs for a title bar press.
Module mdl_cbc_stub_user32

    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' Releases the mouse capture that the pressed control holds.
    ''' </summary>
    Public Function ReleaseCapture() As Integer
        For Each oForm As Form In Application.OpenForms
            Release_Capture(oForm)
        Next
        Return 1
    End Function

    Private Sub Release_Capture(ByVal oControl As Control)
        If oControl.Capture Then oControl.Capture = False
        For Each oChild As Control In oControl.Controls
            Release_Capture(oChild)
        Next
    End Sub

    ''' <summary>
    ''' WM_NCLBUTTONDOWN with HTCAPTION: while the left button is held, the window of hwnd follows the
    ''' mouse (start location plus the mouse's offset from where it was pressed). Returns 0.
    ''' </summary>
    Public Function SendMessage(ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Object) As Integer
        If wMsg <> WM_NCLBUTTONDOWN Or wParam <> HTCAPTION Then Return 0
        Dim oForm As Control = Control.FromHandle(New IntPtr(hwnd))
        Dim pForm As Point = oForm.Location
        Dim pMouse As Point = Control.MousePosition
        Do While (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left
            Application.DoEvents()
            oForm.Location = New Point(pForm.X + Control.MousePosition.X - pMouse.X, pForm.Y + Control.MousePosition.Y - pMouse.Y)
            Threading.Thread.Sleep(10)
        Loop
        Return 0
    End Function

End Module
