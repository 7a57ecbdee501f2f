' Builds a paginated report from the shared sExport table and sends it to print preview or a
' printer. On load the form lays itself out, sets its captions and copies sExport into the shared
' sPrint table, adding a title row and blank spacer rows (CreatePrintField). Both buttons call
' Init_ZH to compute the page count and reset iSeite and iPrintResultCounter, which
' PrintDocument1_PrintPage then advances from page to page, so these resets must run before every
' preview or print. Each page gets a footer, up to 60 rows styled by the code in column 3, an
' optional watermark, and another page while iSeite < iSeitenAnz.
#Region " Import "
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports telrato.Module1
Imports telrato.mdl_cbc_dim
#End Region


Public Partial Class frm_cbc_print
    Public Sub New()
        ' The Me.InitializeComponent call is required for Windows Forms designer support.
        Me.InitializeComponent()

    End Sub
    Sub frm_cbc_print_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When flag iASM_Other(1) is 1, the form's scaling mode is taken from iASM_Other(0).
        If iASM_Other(1) = 1 Then
            Me.AutoScaleMode = iASM_Other(0)
        End If
        ' Button_Focus is parked outside the visible area so the print buttons can move focus to
        ' it without it showing.
        Me.Button_Focus.Top = -100
        Me.Button_Focus.Left = -200
        ' The button bar sits 1 px below Panel1, and the client area is sized from that: panel
        ' width plus 4, bar top plus 43.
        Me.Panel_Buttonbar.Top = Me.Panel1.Top + Me.Panel1.Height + 1
        Me.ClientSize = New System.Drawing.Size(Me.Panel1.Width + 4, Me.Panel_Buttonbar.Top + 43)
        Me.Label_Sub1.Left = Me.Button_PrintPreview.Left - 2
        Me.Label_Sub1.Width = Me.Button_Print.Right - Me.Label_Sub1.Left + 2
        ' Puts Cancel's left edge 127 px in from the right edge of the client area.
        Me.Button_Cancel.Left = Me.ClientSize.Width - 124 - 3
        Language_Set()
        CreatePrintField()
        Dim MyOwnTabStopSorter As New TabStopSorter(Me, Nothing)
    End Sub

    Private Sub Language_Set()
        Me.Text = sLX_General(1)
        Me.Label_Head.Text = sLX_Print_Menu(1)
        Me.Button_PrintPreview.Text = sLX_Print_Menu(3)
        Me.Button_Print.Text = sLX_Print_Menu(4)
        Me.Label_Sub1.Text = sLX_Print_Menu(5)
        Me.Button_Cancel.Text = sLX_General(11)
    End Sub
    ''' <summary>
    ''' Fills sPrint from index 1, each row holding three text columns and a style code: row 1 is
    ''' the B0 title, rows 2 to 5 are "S" spacers, then the sExport rows follow. For example,
    ''' sExport rows B1, plain, B2 give B0, S, S, S, S, S, B1, S, plain, B2, so iPrintCount ends at
    ''' 10.
    ''' </summary>
    Private Sub CreatePrintField()
        iPrintCount = 1
        sPrint(iPrintCount, 0) = sLX_Print_Project(1)
        sPrint(iPrintCount, 1) = ""
        sPrint(iPrintCount, 2) = ""
        sPrint(iPrintCount, 3) = "B0"
        iPrintCount = iPrintCount + 1

        sPrint(iPrintCount, 0) = ""
        sPrint(iPrintCount, 1) = ""
        sPrint(iPrintCount, 2) = ""
        sPrint(iPrintCount, 3) = "S"
        iPrintCount = iPrintCount + 1

        sPrint(iPrintCount, 0) = ""
        sPrint(iPrintCount, 1) = ""
        sPrint(iPrintCount, 2) = ""
        sPrint(iPrintCount, 3) = "S"
        iPrintCount = iPrintCount + 1

        sPrint(iPrintCount, 0) = ""
        sPrint(iPrintCount, 1) = ""
        sPrint(iPrintCount, 2) = ""
        sPrint(iPrintCount, 3) = "S"
        iPrintCount = iPrintCount + 1

        sPrint(iPrintCount, 0) = ""
        sPrint(iPrintCount, 1) = ""
        sPrint(iPrintCount, 2) = ""
        sPrint(iPrintCount, 3) = "S"
        iPrintCount = iPrintCount + 1

        ' Runs over sExport rows 0 through iExportCount inclusive.
        For i = 0 To iExportCount
            Select Case sExport(i, 3)
                ' A B1 heading is framed by a blank spacer row before and after it.
                Case "B1"
                    sPrint(iPrintCount, 0) = ""
                    sPrint(iPrintCount, 1) = ""
                    sPrint(iPrintCount, 2) = ""
                    sPrint(iPrintCount, 3) = "S"
                    iPrintCount = iPrintCount + 1

                    sPrint(iPrintCount, 0) = sExport(i, 0)
                    sPrint(iPrintCount, 1) = sExport(i, 1)
                    sPrint(iPrintCount, 2) = sExport(i, 2)
                    sPrint(iPrintCount, 3) = sExport(i, 3)
                    iPrintCount = iPrintCount + 1

                    sPrint(iPrintCount, 0) = ""
                    sPrint(iPrintCount, 1) = ""
                    sPrint(iPrintCount, 2) = ""
                    sPrint(iPrintCount, 3) = "S"
                    iPrintCount = iPrintCount + 1
                Case "B2"
                    sPrint(iPrintCount, 0) = sExport(i, 0)
                    sPrint(iPrintCount, 1) = sExport(i, 1)
                    sPrint(iPrintCount, 2) = sExport(i, 2)
                    sPrint(iPrintCount, 3) = sExport(i, 3)
                    iPrintCount = iPrintCount + 1
                Case Else
                    ' First-column text with a line break spans two printed lines, so a spacer
                    ' follows it to leave free the row slot its second line spills into.
                    If sExport(i, 0).Contains(vbCrLf) Then
                        sPrint(iPrintCount, 0) = sExport(i, 0)
                        sPrint(iPrintCount, 1) = sExport(i, 1)
                        sPrint(iPrintCount, 2) = sExport(i, 2)
                        sPrint(iPrintCount, 3) = sExport(i, 3)
                        iPrintCount = iPrintCount + 1

                        sPrint(iPrintCount, 0) = ""
                        sPrint(iPrintCount, 1) = ""
                        sPrint(iPrintCount, 2) = ""
                        sPrint(iPrintCount, 3) = "S"
                        iPrintCount = iPrintCount + 1
                    Else
                        sPrint(iPrintCount, 0) = sExport(i, 0)
                        sPrint(iPrintCount, 1) = sExport(i, 1)
                        sPrint(iPrintCount, 2) = sExport(i, 2)
                        sPrint(iPrintCount, 3) = sExport(i, 3)
                        iPrintCount = iPrintCount + 1
                    End If
            End Select
        Next
        ' iPrintCount always points one past the last filled row here, so this leaves it as the
        ' index of the last row.
        iPrintCount = iPrintCount - 1
    End Sub

    Private Sub Button_Cancel_Click(sender As Object, e As System.EventArgs) Handles Button_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Button_PrintPreview_Click(sender As Object, e As EventArgs) Handles Button_PrintPreview.Click
        Me.Button_Focus.Focus()
        ' Page count and the page and row counters must be reset on each run, because PrintPage
        ' advances them across calls.
        Init_ZH()
        iSeite = 1
        iPrintResultCounter = 0
        With PrintPreviewDialog1
            .ShowIcon = False
            .AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            .Width = 800
            .Height = 800

            ' The preview always renders portrait.
            PrintDocument1.DefaultPageSettings.Landscape = False
            Dim ts As ToolStrip = TryCast(.Controls(1), ToolStrip)
            ' Hides the first item of the preview toolbar: a ToolStrip at Controls(1) when
            ' present, else the first button of a ToolBar at Controls(0).
            If ts IsNot Nothing Then ts.Items(0).Visible = False Else CType(.Controls(0), ToolBar).Buttons(0).Visible = False
            ts = Nothing
            .Document = PrintDocument1
            ' The modal preview renders every page through PrintPage, which consumes iSeite and
            ' iPrintResultCounter.
            If .ShowDialog = DialogResult.OK Then
                Debug.WriteLine("Print_Preview o.k.")
            End If
        End With
    End Sub

    Private Sub Button_Print_Click(sender As Object, e As EventArgs) Handles Button_Print.Click
        Me.Button_Focus.Focus()
        Init_ZH()
        iSeite = 1
        iPrintResultCounter = 0
        ' Mono's preview leaves its PreviewPrintController on the document, which prints nothing.
        PrintDocument1.PrintController = New StandardPrintController
        With PrintDialog1
            ' Only whole-document printing is offered, so PrintPage never has to handle page
            ' ranges or selections.
            .AllowSomePages = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowCurrentPage = False
            .Document = PrintDocument1
            If .ShowDialog = DialogResult.OK Then
                ' Portrait is set after the dialog returns, so it is applied regardless of the
                ' settings left by the dialog.
                PrintDocument1.DefaultPageSettings.Landscape = False
                PrintDocument1.Print()
            End If
        End With
        ' The form closes whether printing ran or the dialog was cancelled.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets row font size and row height, and computes iSeitenAnz as iPrintCount divided by 60,
    ''' rounded up.
    ''' </summary>
    Private Sub Init_ZH()
        iFontSize = 8      'Default 8
        iZH = 16            'Default 16
        Dim i As Decimal = 0
        Dim j As Decimal = 0
        iResultsPerPage = 60 'siehe Bereich bei PrintDocument1_PrintPage
        ' i keeps the fraction and j is truncated. For example, 125 rows give 2.083 against 2, so
        ' 3 pages, while 120 rows give exactly 2. Zero rows give 0 pages.
        i = iPrintCount / iResultsPerPage
        j = Int(iPrintCount / iResultsPerPage)
        If i <> j Then
            iSeitenAnz = j + 1
        Else
            iSeitenAnz = j
        End If
    End Sub
    ''' <summary>
    ''' Draws one page per call. The footer comes first, then up to iResultsPerPage rows starting
    ''' after iPrintResultCounter, and e.HasMorePages tells the framework whether to call again.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Debug.WriteLine("Drucken " & Format$(iSeite) & "  " & Format$(Now, "HH:mm:ss"))
        Dim Ausgabetext As String
        Dim xRight As Integer = 50 'Right margin of outfit in 1/100 inch
        Dim xLeft As Integer = 50  ' Left margin of outfit in 1/100 inch
        Dim iZ As Integer           'Index Zeile
        Dim iBoden As Integer = 43 'Aufstand außen Unten
        Ausgabetext = ""
        Dim iY0 As Integer = 0
        Dim YL, Y1, Y6, [iS], xV1 As Integer 'Y-Variablen für die Zeilen und für Seitenende
        Dim iTab() As Integer
        YL = 0
        Y1 = 0
        iZ = 0
        [iS] = 0
        Y6 = e.MarginBounds.Top + e.MarginBounds.Height - 41 + iBoden

        ' Index 0 is unused. The others are x offsets from the left margin in 1/100 inch: the
        ' value column's right edge at 585 (less 5), the unit column's start at 580, and 200 for
        ' the second column of rows 9 to 14.
        iTab = New Integer(4) {}
        iTab(1) = 0              'Start-Tabulator
        iTab(2) = 585            'Bezeichnung
        iTab(3) = 580            'Wert
        iTab(4) = 200            'Einheit oder Bezeichnung_Bild

        'Position im Hpos
        xV1 = 0

        ' Stores the full printable width, margins included, in the shared iPrint_MaxBreite.
        iPrint_MaxBreite = e.MarginBounds.Width + xLeft + xRight

        ' Every row's text is nudged 3 units down from its row position.
        iZ = 3

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.TextRenderingHint = TextRenderingHint.AntiAlias
        ' Mono prints every page on one Graphics, so the text scale set below is undone first.
        e.Graphics.ResetTransform()

        Dim mdf As Graphics = e.Graphics
            ' Shifts the row block up, so the first row's text lands at top margin minus 60 plus
            ' 16 plus 3, which is 41 units above the top margin.
            iY0 = -60           'Linien vertikal nach unten schieben
            ' The footer rule lies 3 units below the bottom margin and runs to 50 units past the
            ' right margin. It is drawn before the Mono scale below is applied, so it stays in
            ' 1/100 inch.
            mdf.DrawLine(Pens.Black, e.MarginBounds.Left + iTab(1), e.MarginBounds.Top + e.MarginBounds.Height - 40 + iBoden, e.MarginBounds.Width + e.MarginBounds.Left + xRight, e.MarginBounds.Top + e.MarginBounds.Height - 40 + iBoden)
            ' Mono's printer Graphics draws text in 1/72 inch, lines (and the preview) in 1/100 inch.
            If Type.GetType("Mono.Runtime") IsNot Nothing And Not PrintDocument1.PrintController.IsPreview Then mdf.Transform = New Matrix(0.72, 0, 0, 0.72, 0, 0)
            Using FntA As New Font("Arial", 6, FontStyle.Regular) 'Print Format mit Überschriften
                ' Three small footer lines are drawn at bottom margin plus 7, 19 and 31.
                Ausgabetext = sLX_Print_Project(3) & Application.ProductVersion
                mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 5, e.MarginBounds.Top + e.MarginBounds.Height - 36 + iBoden)
                Ausgabetext = sLX_Print_Project(4) & Now.ToLongDateString & "   " & Now.ToLongTimeString
                mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 5, e.MarginBounds.Top + e.MarginBounds.Height - 24 + iBoden)
                Ausgabetext = sLX_Print_Project(2) & sCBC_FileNameFull
                mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 5, e.MarginBounds.Top + e.MarginBounds.Height - 12 + iBoden)
                ' Where the page counter goes depends on Val(sLicNr) and bShareware. In the last
                ' two branches a label from sLX_General is drawn one line above it.
                If (Val(sLicNr) < 71) And (Not bShareware) Then
                    Ausgabetext = sLX_Print_Project(5) & iSeite & sLX_Print_Project(6) & iSeitenAnz
                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 510 + xRight, e.MarginBounds.Top + e.MarginBounds.Height - 24 + iBoden)
                ElseIf bShareware = True Then
                    Ausgabetext = sLX_General(20)
                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 450 + xRight - Int(xLeft / 2), e.MarginBounds.Top + e.MarginBounds.Height - 36 + iBoden)
                    Ausgabetext = sLX_Print_Project(5) & iSeite & sLX_Print_Project(6) & iSeitenAnz
                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 450 + xRight - Int(xLeft / 2), e.MarginBounds.Top + e.MarginBounds.Height - 24 + iBoden)
                Else
                    Ausgabetext = sLX_General(16)
                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 480 + xRight - Int(xLeft / 2), e.MarginBounds.Top + e.MarginBounds.Height - 36 + iBoden)
                    Ausgabetext = sLX_Print_Project(5) & iSeite & sLX_Print_Project(6) & iSeitenAnz
                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 480 + xRight - Int(xLeft / 2), e.MarginBounds.Top + e.MarginBounds.Height - 24 + iBoden)
                End If
            End Using
            ' Row n on the page (n from 1) sits at YL + (n - 1) * 16, so 60 rows take 960 units.
            YL = e.MarginBounds.Top + iY0 + iZH
            For ok As Integer = 1 To iResultsPerPage
                ' The shared counter carries on from the previous page, so each page starts at the
                ' row after the last one printed.
                If iPrintResultCounter < iPrintCount Then iPrintResultCounter = iPrintResultCounter + 1
                Y1 = YL + (ok - 1) * iZH
                Select Case iPrintResultCounter
                    ' These are absolute sPrint indices, not style codes. Any change to the number
                    ' of rows CreatePrintField puts before them changes which entries get this
                    ' two-column layout.
                    Case 9, 10, 11, 12, 13, 14
                        Using FntA As New Font("Arial", iFontSize, FontStyle.Regular) 'Print Format mit Überschriften
                            Ausgabetext = sPrint(iPrintResultCounter, 0)
                            mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(1), Y1 + iZ)
                            Ausgabetext = sPrint(iPrintResultCounter, 1)
                            mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(4), Y1 + iZ)
                        End Using
                    Case Else
                        Select Case sPrint(iPrintResultCounter, 3)
                            Case "B0"
                                Using FntA As New Font("Arial", 20, FontStyle.Bold)
                                    Ausgabetext = sPrint(iPrintResultCounter, 0)
                                    ' The B0 title is drawn at the left margin plus half its own
                                    ' measured width, minus 1.
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(1) + CInt(mdf.MeasureString(Ausgabetext, FntA).Width / 2) - 1, Y1 + iZ)
                                End Using
                            Case "B1"
                                Using FntA As New Font("Arial", 10, FontStyle.Bold)
                                    Ausgabetext = sPrint(iPrintResultCounter, 0)
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(1), Y1 + iZ)
                                End Using
                            Case "B2"
                                Using FntA As New Font("Arial", iFontSize, FontStyle.Underline)
                                    Ausgabetext = sPrint(iPrintResultCounter, 0)
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(1), Y1 + iZ)
                                End Using
                            Case Else
                                Using FntA As New Font("Arial", iFontSize, FontStyle.Regular)
                                    Ausgabetext = sPrint(iPrintResultCounter, 0)
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(1) + 5, Y1 + iZ)
                                    Ausgabetext = sPrint(iPrintResultCounter, 1)
                                    ' The second column is right-aligned. For a text 40 wide, x =
                                    ' left + 585 - 40 - 5 = left + 540, so it ends at left + 580,
                                    ' where the third column starts.
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(2) - CInt(mdf.MeasureString(Ausgabetext, FntA).Width) - 5, Y1 + iZ)
                                    Ausgabetext = sPrint(iPrintResultCounter, 2)
                                    mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + iTab(3), Y1 + iZ)
                                End Using
                        End Select
                End Select
                ' Stops once the last sPrint row has been drawn, which leaves the rest of the
                ' final page empty.
                If iPrintResultCounter = iPrintCount Then Exit For
            Next
            If bShareware Then
                ' Draws the label four times, 180 units apart, starting 80 below the top margin.
                Using FntA As New Font("Arial", 26, FontStyle.Bold) 'Print Schriftzug "Shareware" 4x quer über die Seite
                    Ausgabetext = sLX_General(20)
                    For i As Integer = 0 To 3
                        mdf.DrawString(Ausgabetext, FntA, Brushes.Black, e.MarginBounds.Left + 10, e.MarginBounds.Top + 80 + i * 180)
                    Next
                End Using
            End If
            ' Continues while pages remain. For the last page iSeite is left unchanged, and the
            ' buttons reset it before the next run.
            If iSeite < iSeitenAnz Then
                iSeite += 1
                e.HasMorePages = True
            Else
                e.HasMorePages = False
            End If
    End Sub
    ''' <summary>
    ''' Shortens AusgabeText to fit iMaxStringLength by dropping one character at a time until the
    ''' measured width is below the limit, then appends "...". The ellipsis is added after
    ''' measuring, so the result can be wider than the limit. At least 3 characters are kept, and
    ''' text shorter than 3 characters gets "..." without trimming. iFontSize is only read.
    ''' </summary>
    Public Sub ModString(ByVal e As System.Drawing.Printing.PrintPageEventArgs, _
                      ByVal g As System.Drawing.Graphics, _
                      ByRef iFontSize As Integer, _
                      ByRef AusgabeText As String, _
                      ByVal iMaxStringLength As Integer)
        Using font As New System.Drawing.Font("Arial", iFontSize, System.Drawing.FontStyle.Regular)
            Dim iStringLength As Integer
            ' MeasureString returns a Single, which is rounded into the Integer width.
            iStringLength = g.MeasureString(AusgabeText, font).Width
            If iStringLength > iMaxStringLength Then                 'Falls AnzahlText zu breit ist, dann Text kürzen
                For index As Integer = AusgabeText.Length To 3 Step -1
                    AusgabeText = AusgabeText.Substring(0, index)
                    iStringLength = g.MeasureString(AusgabeText, font).Width
                    If iStringLength < iMaxStringLength Then Exit For
                Next
                AusgabeText = AusgabeText & "..."
            End If
        End Using
    End Sub

End Class
