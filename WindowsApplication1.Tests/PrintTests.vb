Imports System.Threading

''' <summary>
''' Printing goes to the CUPS queue PDF (cups-pdf), the default printer, which writes each page
''' as a PDF under ~/PDF.
''' </summary>
Public Class PrintTests
    Inherits Started

    ''' <summary>
    ''' The folder the PDF queue writes into, under the user's home folder.
    ''' </summary>
    Private Shared ReadOnly Printed As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF")

    Private Shared Function PdfCount() As Integer
        ' Counting gives 0 until the folder exists, so a first run counts from zero.
        Return If(Directory.Exists(Printed), Directory.GetFiles(Printed, "*.pdf").Length, 0)
    End Function

    ''' <summary>
    ''' Waits for the queue to write the PDFs expected, then a little longer for any more.
    ''' </summary>
    Private Shared Function PdfsAfter(ByVal expected As Integer) As Integer
        Dim waited As Integer = 0
        ' Polls every 250 ms for up to 30 seconds. If too few files arrive, the count returned
        ' makes the equality check fail.
        While PdfCount() < expected AndAlso waited < 30000
            Thread.Sleep(250)
            waited += 250
        End While
        ' The extra 1.5 seconds lets any surplus file appear, so printing too many pages fails as
        ' well.
        Thread.Sleep(1500)
        Return PdfCount()
    End Function

    <Fact>
    Public Sub DefaultPrinterButtonsEachPrintAPage()
        Dim before As Integer = PdfCount()
        Form.cmdDefaultPrinter.PerformClick()
        Form.cmdDefaultPrinterBySize.PerformClick()
        Assert.Equal(before + 2, PdfsAfter(before + 2))
    End Sub

    <Fact>
    Public Sub DialogPrintsOnPrintAndNothingOnCancel()
        Dim before As Integer = PdfCount()
        ' The cancelled dialog prints nothing and each OK prints one page, so two pages are
        ' expected.
        AnswerDialog(DialogResult.Cancel)
        Form.cmdPrint.PerformClick()
        AnswerDialog(DialogResult.OK)
        Form.cmdPrint.PerformClick()
        AnswerDialog(DialogResult.OK)
        Form.cmdPrintBySize.PerformClick()
        Assert.Equal(before + 2, PdfsAfter(before + 2))
    End Sub

    <Fact>
    Public Sub SelectedPrinterPrintsByNameAndNothingWithoutOne()
        Dim before As Integer = PdfCount()
        ' An empty printer name sends nothing. NoSuchPrinter and an unknown host return False and
        ' add no PDF.
        Form.cmdSelectPrinter.PerformClick()
        Form.txtPrinterName.Text = "NoSuchPrinter"
        Form.cmdSelectPrinter.PerformClick()
        Assert.False(Form.PictureViewerPro1.PrintToPrintServer("", "NoSuchPrinter"))
        Assert.False(Form.PictureViewerPro1.PrintToPrintServer("nohost", "PDF"))
        Form.txtPrinterName.Text = "PDF"
        Form.cmdSelectPrinter.PerformClick()
        Form.txtServerName.Text = "localhost"
        ' Only the earlier PDF print and this by-size print reach the queue.
        Form.cmdSelectPrinterBySize.PerformClick()
        Assert.Equal(before + 2, PdfsAfter(before + 2))
    End Sub
End Class
