Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_cbc_main
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even when disposing the
        ' component container throws.
        Try
            ' Managed components are released only on an explicit Dispose. When disposing is False
            ' the call comes from the finalizer, and other managed objects may already be
            ' finalized and must not be touched. The null check covers a form whose designer
            ' created no container components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Must run last, after the form's own components, so that the base Form releases the
            ' window handle and child controls only once everything else is cleaned up.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DGV_Results As System.Windows.Forms.DataGridView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel_SB As System.Windows.Forms.Panel
    Friend WithEvents Label_SB_DateTime As System.Windows.Forms.Label
    Friend WithEvents Label_SB_Left As System.Windows.Forms.Label
    Friend WithEvents Panel_GFX_Alpha As System.Windows.Forms.Panel
    Friend WithEvents Label_Alpha As System.Windows.Forms.Label
    Friend WithEvents Panel_Dec As System.Windows.Forms.Panel
    Friend WithEvents lbl_Dec As System.Windows.Forms.Label
    Friend WithEvents btn_Dec_Minus As System.Windows.Forms.Button
    Friend WithEvents btn_Dec_Plus As System.Windows.Forms.Button
    Friend WithEvents Button_Advice As System.Windows.Forms.Button
    Friend WithEvents Panel_TB_Extras_Sub2 As System.Windows.Forms.Panel
    Friend WithEvents Label_TB_Extras_Sub2_Separator As System.Windows.Forms.Label
    Friend WithEvents Button_Extras_AlphaCalc As System.Windows.Forms.Button
    Friend WithEvents Label_TB_Extras_Sub2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Step4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_DriveSpeed As System.Windows.Forms.Label
    Friend WithEvents DGV_Advice As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_GFX_EndlessBelt As System.Windows.Forms.Panel
    Friend WithEvents picLink As System.Windows.Forms.PictureBox
    Friend WithEvents picEmpty As System.Windows.Forms.PictureBox
    Friend WithEvents picAttention As System.Windows.Forms.PictureBox
    Friend WithEvents picInformation As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Step1_Bem As System.Windows.Forms.Label

#Region "Declarations"

    'Part 1: Allgemeine Deklarationen und Konstanten zum Verschieben des Fensters
    'Deklaration für das Verschieben des Fensters an beliebige Eckpunkte
    Private iFormBorderWidth As Integer = 3 'Die Rahmenbreite in Pixel für die einzelnen Ränder
    ''' <summary>
    ''' The mouse does not have to hit the 3 pixel border exactly. Any point within 8 pixels of an
    ''' edge counts as that edge, which gives more than twice the visible border width as grab area.
    ''' </summary>
    Private iFormBorderTolerance As Integer = 8 'Der Bereich in Pixel in den die Koordinaten des Mauszeigers liegen können, in Sonderfällen auch noch darüber hinaus
    ''' <summary>
    ''' The corner zone is 24 pixels, three times the 8 pixel edge band, so a diagonal resize is
    ''' easier to hit than a single edge.
    ''' </summary>
    Private iFormCornerTolerance As Integer = 24 'Die Toleranz bei dem Klick in die Ecken, z.B. für das Scrollen
    Private iSelectedBorder As Integer = 0 'Die aktuelle Variable für den ausgewählten Rand, in den der Mauszeiger zeigt

    'Deklarationen für das Festlegen einer Mindestgröße
    Private iForm_Width_Min As Integer = 1084
    ''' <summary>
    ''' Together with the width this gives a minimum window size of 1084 by 690 pixels.
    ''' </summary>
    Private iForm_Height_Min As Integer = 690

    ' ReleaseCapture (stand-in for user32: stubs/User32.vb) releases the mouse capture that the
    ' clicked control took on mouse down. Without this, mouse input keeps going to that control
    ' and the following non-client button message does not start a window drag.
    ''' <summary>
    ''' Win32 message for a left button press in the non-client area, &amp;HA1 = 161 decimal.
    ''' Windows reacts to it as it would to a real press in that area.
    ''' </summary>
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    ''' <summary>
    ''' Hit-test code for the caption area. Paired with WM_NCLBUTTONDOWN it makes the press count as
    ''' a title bar press, which moves the window instead of resizing it.
    ''' </summary>
    Private Const HTCAPTION As Integer = 2
    ' SendMessage (stand-in for user32: stubs/User32.vb) with WM_NCLBUTTONDOWN and HTCAPTION
    ' treats the click as a press on a title bar, so a move loop drags the borderless window
    ' until the left button is released.

#End Region

    ''' <summary>
    ''' InitializeComponent creates and assigns every control declared above. Until it has run, all
    ''' these fields are Nothing, so any setup that touches controls has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
