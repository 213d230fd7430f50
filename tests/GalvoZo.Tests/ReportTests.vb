Imports System.IO
Imports System.Text
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Each test opens a report, either from the main menu or from a choice form, and asserts on the
''' text of its PDF rendering. The constructor seeds the companies, then the heading-to-account
''' links and the balance rows that these reports list.
''' </summary>
Public Class ReportTests
    Inherits TestBase

    ''' <summary>
    ''' Main menu opened on company Alpha. The tests set its year and document boxes before clicking
    ''' a report button.
    ''' </summary>
    Private ReadOnly menu As Global.GalvoZo.MainMenuUI
    ''' <summary>
    ''' Set by Report inside the modal handler, because the viewer's form is closed before the
    ''' test's assertions run.
    ''' </summary>
    Private zoom As ZoomMode

    Public Sub New()
        SeedCompanies()
        ' Rows go in out of order, so the sorted output of the links report can be told apart from
        ' insertion order.
        Sql("INSERT INTO TblRubCpt VALUES ('F2A','Capital','101','C'), ('F1B','Stocks','31','D'), ('F1A','Terrains','221','D')")
        ' Account 512 is inserted first, yet the balance test expects it last, which shows that
        ' the report sorts by account.
        Sql("INSERT INTO TblBalance VALUES ('512','Banque',100,0), ('101','Capital',0,500), ('221','Terrains',300,0)")
        menu = OpenMainMenu("Alpha")
    End Sub

    Private Shared Function Lines(ByVal viewer As ReportViewer) As String()
        ' Renders to PDF, decodes the bytes as UTF-8 and splits on the platform newline. The
        ' assertions rely on each report row coming out as one readable line with " | " between
        ' its fields.
        Return Encoding.UTF8.GetString(viewer.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)).Split({Environment.NewLine}, StringSplitOptions.None)
    End Function

    ''' <summary>
    ''' Runs the click that opens a report modally, and gives the report's lines; its zoom is kept.
    ''' </summary>
    Private Function Report(ByVal click As Action) As String()
        ' Filled only inside the handler, so it stays Nothing if no modal form appears.
        Dim result() As String = Nothing
        Modal.Run(click, handler:=Sub(f)
                                      ' Find with True searches nested controls too, and index 0
                                      ' throws if the form holds no ReportViewer1.
                                      Dim viewer As ReportViewer = CType(f.Controls.Find("ReportViewer1", True)(0), ReportViewer)
                                      result = Lines(viewer)
                                      ' Read before Close while the viewer still exists. Closing
                                      ' the modal form ends its dialog, so the click can return.
                                      zoom = viewer.ZoomMode
                                      f.Close()
                                  End Sub)
        Return result
    End Function

    <Fact>
    Public Sub BalanceListsTheAccountsSortedWithTheYearInItsHeader()
        ' Index 1 is the second year, which the header must show as 2026.
        menu.CmbEx.SelectedIndex = 1
        Dim text = Report(Sub() menu.BtnBalance.PerformClick())
        Assert.Contains("str_company : Alpha", text)
        Assert.Contains("str_com : Exercice : 2026", text)
        ' The last three lines are the balance rows, sorted by account number rather than by
        ' insertion order.
        Assert.Equal({"101 | Capital | 0 | 500", "221 | Terrains | 300 | 0", "512 | Banque | 100 | 0"}, text.Skip(text.Length - 3))
    End Sub

    <Fact>
    Public Sub FirstDocumentReportListsTheChosenRows()
        ' First year (2025) and first document (F1, Bilan actif).
        menu.CmbEx.SelectedIndex = 0
        menu.CmbDoc.SelectedIndex = 0
        Dim text = Report(Sub() menu.BtnReportData.PerformClick())
        Assert.Contains("str_com :  Exercice 2025, Bilan actif", text)
        ' F1A comes before F1B here, while the main menu grid lists F1B first, so this report
        ' applies its own order.
        Assert.Equal({"001 | 2025 | F1 | F1A | Immobilisations | 1000", "001 | 2025 | F1 | F1B | Stocks | 250"}, text.Skip(text.Length - 2))
        ' The viewer opens at the page width that its zoom box shows.
        Assert.Equal(ZoomMode.PageWidth, zoom)
    End Sub

    <Fact>
    Public Sub OtherDocumentsReportListsTheChosenRows()
        menu.CmbEx.SelectedIndex = 0
        ' The second document, F2, opens FrmReportDataDocs rather than the first document's report
        ' form.
        menu.CmbDoc.SelectedIndex = 1
        Dim text = Report(Sub() menu.BtnReportData.PerformClick())
        Assert.Contains("str_user : Alpha", text)
        Assert.Equal("001 | 2025 | F2 | F2A | Capital | 5000", text.Last())
    End Sub

    <Fact>
    Public Sub HeadingsReportShowsTheChosenDocumentOrAll()
        Dim choice As Global.GalvoZo.FrmRubriques = Global.GalvoZo.My.Forms.FrmRubriques
        choice.Show()
        ' Index 0 limits the report to F1; ticking the check box below widens it to every
        ' document.
        choice.CmbDocument.SelectedIndex = 0
        Dim text = Report(Sub() choice.CmdReport.PerformClick())
        Assert.Contains("str_com : Bilan actif", text)
        Assert.Equal({"F1A | Immobilisations | F1 | Bilan actif", "F1B | Stocks | F1 | Bilan actif"}, text.Skip(text.Length - 2))
        choice.MetroCheckBox1.Checked = True
        text = Report(Sub() choice.CmdReport.PerformClick())
        Assert.Contains("str_com : Tous les documents", text)
        Assert.Equal("F2A | Capital | F2 | Bilan passif", text.Last())
    End Sub

    <Fact>
    Public Sub AccountLinksReportShowsTheChosenDocumentOrAll()
        Dim choice As Global.GalvoZo.FrmRubCpt = Global.GalvoZo.My.Forms.FrmRubCpt
        choice.Show()
        ' Index 1 picks F2, so only the F2A link may appear.
        choice.CmbDocument.SelectedIndex = 1
        Dim text = Report(Sub() choice.CmdReport.PerformClick())
        Assert.Equal("F2A | Capital | 101 | C", text.Last())
        Assert.DoesNotContain("F1A | Terrains | 221 | D", text)
        choice.MetroCheckBox1.Checked = True
        text = Report(Sub() choice.CmdReport.PerformClick())
        ' With all documents shown, the rows come out sorted by heading code.
        Assert.Equal({"F1A | Terrains | 221 | D", "F1B | Stocks | 31 | D", "F2A | Capital | 101 | C"}, text.Skip(text.Length - 3))
    End Sub

    ''' <summary>
    ''' The page and the count, then 1 for each enabled move button, 0 for a disabled one.
    ''' </summary>
    Private Shared Function Pages(ByVal position As ToolStripItem, ByVal count As ToolStripItem, ParamArray moves() As ToolStripItem) As String
        ' Example: on the middle page, with every move button enabled, this gives "2 of 3 1111".
        Return position.Text & " " & count.Text & " " & String.Join("", moves.Select(Function(b) If(b.Enabled, "1", "0")))
    End Function

    <Fact>
    Public Sub PageButtonsMoveThroughTheReport()
        ' A hundred extra accounts make the balance three pages long, so every combination of
        ' button states can be reached.
        For i As Integer = 1 To 100
            Sql("INSERT INTO TblBalance VALUES (?, 'Compte', 1, 0)", (600 + i).ToString())
        Next
        Dim report As Global.GalvoZo.FrmReportBalance = Global.GalvoZo.My.Forms.FrmReportBalance
        report.Show()
        Dim state = Function() Pages(report.BindingNavigatorPositionItem, report.BindingNavigatorCountItem, report.BindingNavigatorMoveFirstItem, report.BindingNavigatorMovePreviousItem, report.BindingNavigatorMoveNextItem, report.BindingNavigatorMoveLastItem)
        ' On the first page, First and Previous are disabled (0011); on the last page, Next and
        ' Last are disabled (1100).
        Assert.Equal("1 of 3 0011", state())
        report.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("2 of 3 1111", state())
        report.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("3 of 3 1100", state())
        report.BindingNavigatorMovePreviousItem.PerformClick()
        ' Checked on the viewer itself, because the buttons must move the viewer's page and not
        ' just the navigator's text.
        Assert.Equal(2, report.ReportViewer1.CurrentPage)
        report.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal("1 of 3 0011", state())
        ' The other documents' report, from its last page back to the middle one.
        For i As Integer = 1 To 100
            ' A hundred extra F2 rows make the other documents' report three pages long as well.
            Sql("INSERT INTO TblData VALUES ('001', '2025', 'F2', 'F2A', ?)", i)
        Next
        menu.CmbEx.SelectedIndex = 0
        menu.CmbDoc.SelectedIndex = 1
        Dim middle As String = Nothing
        ' The state is read inside the handler, since the report is modal and is closed before
        ' Modal.Run returns.
        Modal.Run(Sub() menu.BtnReportData.PerformClick(), handler:=Sub(f)
                                                                        Dim docs As Global.GalvoZo.FrmReportDataDocs = CType(f, Global.GalvoZo.FrmReportDataDocs)
                                                                        docs.BindingNavigatorMoveLastItem.PerformClick()
                                                                        docs.BindingNavigatorMovePreviousItem.PerformClick()
                                                                        middle = Pages(docs.BindingNavigatorPositionItem, docs.BindingNavigatorCountItem, docs.BindingNavigatorMoveFirstItem, docs.BindingNavigatorMovePreviousItem, docs.BindingNavigatorMoveNextItem, docs.BindingNavigatorMoveLastItem)
                                                                        f.Close()
                                                                    End Sub)
        Assert.Equal("2 of 3 1111", middle)
    End Sub

    <Fact>
    Public Sub PdfAndExcelExportWriteTheRenderedReport()
        Dim report As Global.GalvoZo.FrmReportRubCpt = Global.GalvoZo.My.Forms.FrmReportRubCpt
        report.Show()
        ' Reference rendering: the PDF button and the Excel button must both write exactly these
        ' bytes.
        Dim rendered As Byte() = report.ReportViewer1.LocalReport.Render("PDF", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        For Each export As ToolStripButton In {report.CmdPDF, report.CmdEXCEL}
            ' The button name gives each export its own file in the test folder.
            Dim target As String = Path.Combine(Folder, export.Name & ".out")
            ' The dialog is answered with Yes and the target path, and the save dialog must appear
            ' among the modal windows that were met.
            Assert.Contains("SaveFileDialog", Modal.Run(Sub() export.PerformClick(), DialogResult.Yes, target))
            Assert.Equal(rendered, File.ReadAllBytes(target))
        Next
    End Sub

    <Fact>
    Public Sub PrintOpensThePrintDialogAndZoomChangesTheViewer()
        Dim report As Global.GalvoZo.FrmReportRubriques = Global.GalvoZo.My.Forms.FrmReportRubriques
        report.Show()
        ' The print button must raise a print dialog; the zoom box is then checked on the same
        ' form.
        Assert.Contains("PrintDialog", Modal.Run(Sub() report.CmdPrint.PerformClick()))
        ' Index 3 maps to Percent at 200, and index 1 maps to FullPage.
        report.CmbZoom.SelectedIndex = 3
        Assert.Equal(ZoomMode.Percent, report.ReportViewer1.ZoomMode)
        Assert.Equal(200, report.ReportViewer1.ZoomPercent)
        report.CmbZoom.SelectedIndex = 1
        Assert.Equal(ZoomMode.FullPage, report.ReportViewer1.ZoomMode)
    End Sub
End Class
