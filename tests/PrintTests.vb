Imports System.Drawing
Imports System.Drawing.Printing

''' <summary>Print of a project: the print form's pages, drawn by its own PrintPage code.</summary>
Public Class PrintTests
    Implements IDisposable

    ''' <summary>
    ''' Disposes the default main window that Start made, so the next test starts with a new window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.telrato.My.MyProject.Forms.frm_cbc_main.Dispose()
    End Sub

    <Fact>
    Public Sub Print_draws_every_page_and_row_of_the_project_with_its_values()
        NewProfile()
        Dim frm As frm_cbc_main = Start()
        sCBC_Cargo_Bez = "Kisten Halle 3" : sPDescr(0) = "Projekt 42"
        ' CreateExportField fills the sPrint rows and iPrintCount, which the print code reads.
        Invoke(frm, "CreateExportField")
        Dim frmPrint As New frm_cbc_print
        Invoke(frmPrint, "frm_cbc_print_Load", Nothing, EventArgs.Empty)
        ' as Button_PrintPreview_Click, without its modal dialog; one Graphics for every page, as Mono prints
        Invoke(frmPrint, "Init_ZH")
        ' Page number and row counter start at 1 and 0, so the asserts can compare them with the
        ' pages drawn.
        iSeite = 1 : iPrintResultCounter = 0
        Dim iPages As Integer = 0
        Dim oPage As PrintPageEventArgs
        Using oBitmap As New Bitmap(827, 1169), g As Graphics = Graphics.FromImage(oBitmap)
            ' PrintPage is called again and again on one Graphics until HasMorePages is False,
            ' counting the pages drawn.
            Do
                oPage = New PrintPageEventArgs(g, New Rectangle(100, 100, 627, 969), New Rectangle(0, 0, 827, 1169), Nothing)
                Invoke(frmPrint, "PrintDocument1_PrintPage", frmPrint.PrintDocument1, oPage)
                iPages += 1
            Loop While oPage.HasMorePages
        End Using
        ' At 60 rows a page, 130 rows would need 3 pages. The last page number must equal the page
        ' count, and each row must have been printed once.
        Assert.Equal(CInt(Math.Ceiling(iPrintCount / 60)), iPages)
        Assert.True(iPages > 1 And iSeite = iPages)
        Assert.Equal(iPrintCount, iPrintResultCounter)
        Dim lRows = Enumerable.Range(1, iPrintCount).Select(Function(i) sPrint(i, 1)).ToList
        Assert.Contains("Kisten Halle 3", lRows)
        Assert.Contains("Projekt 42", lRows)
        frmPrint.Dispose()
    End Sub

End Class
