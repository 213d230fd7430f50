' Shows a local report of V_Data rows for the company selected in MainMenuUI and the year and
' document held in ClassCon. The form has its own title bar, a zoom list, a page navigator, and
' print, PDF and Excel export buttons. Load fills the dataset, filters the view, builds six report
' parameters and refreshes the viewer. After each render, Load_Pages_Count updates the page text
' and enables or disables the navigator buttons, and each navigator click changes the viewer's
' page and calls it again. Dragging the header panel, label or icon moves the window through the
' isMouseDown and mouseOffset fields, which the mouse down, move and up handlers share.
Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Affichage du rapport
''' </summary>
Partial Public Class FrmReportDataDocs

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here with AddHandler rather than Handles, so Reload_Components must
        ' repeat these three lines for the controls it recreates; MouseMove and MouseUp follow the
        ' new controls on their own.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub

    Public Sub Reload_Components()
        Try

            ' Clearing Controls and calling InitializeComponent again replaces every designer
            ' control, including the report viewer. Handlers declared with Handles attach to the
            ' new WithEvents fields, and the AddHandler calls of New are repeated here. The removed
            ' controls are disposed.
            Dim removed As Control() = Controls.Cast(Of Control)().ToArray()
            Controls.Clear()
            For Each c As Control In removed : c.Dispose() : Next
            InitializeComponent()
            AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
            AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
            AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
            ' Re-maximizes the form after the rebuild, whatever window state InitializeComponent
            ' leaves behind. Any exception during the rebuild is swallowed, so the form may be
            ' left with only some of its controls.
            Me.WindowState = FormWindowState.Maximized

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the current page and the total, and enables only the moves that lead to another page.
    ''' For example, with three pages, page 1 disables First and Previous, page 3 disables Last and
    ''' Next, and page 2 leaves all four enabled.
    ''' </summary>
    Private Sub Load_Pages_Count()
        Me.BindingNavigatorPositionItem.Text = ReportViewer1.CurrentPage
        ' This replaces the designer text "of {0}". For example, three pages shows "of 3".
        Me.BindingNavigatorCountItem.Text = "of " & ReportViewer1.LocalReport.GetTotalPages

        ' With zero or one page, every move is disabled here first, because on a single page both
        ' inner checks below would match and contradict each other.
        If ReportViewer1.LocalReport.GetTotalPages = 1 Or ReportViewer1.LocalReport.GetTotalPages = 0 Then
            Me.BindingNavigatorMoveFirstItem.Enabled = False
            Me.BindingNavigatorMoveLastItem.Enabled = False
            Me.BindingNavigatorMovePreviousItem.Enabled = False
            Me.BindingNavigatorMoveNextItem.Enabled = False
        Else
            Me.BindingNavigatorMoveFirstItem.Enabled = True
            Me.BindingNavigatorMovePreviousItem.Enabled = True
            Me.BindingNavigatorMoveLastItem.Enabled = True
            Me.BindingNavigatorMoveNextItem.Enabled = True
            If ReportViewer1.CurrentPage = 1 Then
                Me.BindingNavigatorMoveFirstItem.Enabled = False
                Me.BindingNavigatorMovePreviousItem.Enabled = False
                Me.BindingNavigatorMoveLastItem.Enabled = True
                Me.BindingNavigatorMoveNextItem.Enabled = True
            End If

            If ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages Then
                Me.BindingNavigatorMoveFirstItem.Enabled = True
                Me.BindingNavigatorMovePreviousItem.Enabled = True
                Me.BindingNavigatorMoveLastItem.Enabled = False
                Me.BindingNavigatorMoveNextItem.Enabled = False
            End If
        End If

    End Sub

    Private Sub FrmReportDataDocs_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hides the form while it closes; the Shown handler is what makes it visible again.
        Me.Opacity = 0
    End Sub

    Private Sub FrmReportDataDocs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReportViewer1.ShowParameterPrompts = True
        ' The company filter is set before Fill, so it applies to whatever rows the table adapter
        ' loads into TblSociete.
        TblSocieteBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        Me.TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)

        Me.V_DataTableAdapter.Fill(Me.TaxDataSet.V_Data)

        Dim Header_DateTime, Header_UserName As String
        ' Date and time are formatted in the current culture, then passed to the report as the
        ' Date_Time parameter.
        Header_DateTime = "Edité le : " & Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString
        Header_UserName = MainMenuUI.CmbSoc.Text

        ' All V_Data rows are loaded and then narrowed in memory by company code, Lib_Ex and
        ' Cod_Doc. Rows are ordered by Cod_Rub.
        ' Bound before the filter is set: Mono's BindingSource clears the RowFilter of a view it takes.
        ' The designer bound this source to the whole V_Data table. Pointing it at the filtered,
        ' sorted view means the TaxDataSet_V_Data report source sees only the selected company,
        ' year and document.
        Me.V_DataBindingSource.DataSource = Me.TaxDataSet.V_Data.DefaultView
        Me.TaxDataSet.V_Data.DefaultView.RowFilter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "' and Lib_Ex='" & ClassCon.strEx & "'" & " and Cod_Doc='" & ClassCon.strDoc & "'"
        Me.TaxDataSet.V_Data.DefaultView.Sort = "Cod_Rub" & " " & "ASC"

        ReportViewer1.ShowParameterPrompts = True
        ReportViewer1.ZoomMode = ZoomMode.Percent
        ' When the zoom list is empty, choosing index 0 raises CmbZoom_SelectedIndexChanged, which
        ' replaces the Percent mode set just above with PageWidth.
        If Me.CmbZoom.Text = Nothing Then
            Me.CmbZoom.SelectedIndex = 0
        End If

        'Recupération des parametres
        Dim myparameter_Date_Time As New Microsoft.Reporting.WinForms.ReportParameter("Date_Time", Header_DateTime)
        Dim myparameter_Page_Number As New Microsoft.Reporting.WinForms.ReportParameter("Page_Number", "")

        Dim myparameter_str_com As Microsoft.Reporting.WinForms.ReportParameter

        ' str_cod_company must be set before Company_Name runs, because ClassCon.str_company is
        ' read right after that call for the str_company parameter.
        ClassCon.str_cod_company = MainMenuUI.CmbSoc.SelectedValue
        ClassCon.Company_Name()

        Dim myparameter_str_company As New Microsoft.Reporting.WinForms.ReportParameter("str_company", ClassCon.str_company)
        Dim myparameter_str_user As New Microsoft.Reporting.WinForms.ReportParameter("str_user", Header_UserName)
        ' The logo is passed as a file path in the application folder, so it only appears if
        ' EnableExternalImages is set before RefreshReport.
        Dim myparameter_str_img As New Microsoft.Reporting.WinForms.ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")
        Dim Infos As String = ""
        ' Drops the company prefix from the info text. For example, with combo text "ABC" and
        ' strInfos "Société ABC, Info", str_com becomes " Info".
        Infos = MainMenuUI.strInfos.Replace("Société " & MainMenuUI.CmbSoc.Text & ",", "")
        myparameter_str_com = New Microsoft.Reporting.WinForms.ReportParameter("str_com", Infos)

        ReportViewer1.LocalReport.EnableExternalImages = True

        'Passer les parametres
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {myparameter_Date_Time, myparameter_Page_Number, myparameter_str_company, myparameter_str_user, myparameter_str_img, myparameter_str_com})

        ' Starts rendering. Its RenderingComplete event is handled by FrmReportDataDocs_Shown,
        ' which then fills in the page count.
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub FrmReportDataDocs_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Me.Activated, Me.Deactivate
        Try
            ' Runs on every activation and every deactivation of the form; any exception from
            ' SaveMemory is ignored.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        Me.ReportViewer1.PrintDialog()
    End Sub

    Private Sub CmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPDF.Click

        Dim sfd As New SaveFileDialog
        ' CreatePrompt asks the user to confirm before a file name that does not yet exist is
        ' created.
        sfd.CreatePrompt = True
        ' The default name joins the year and document codes. For example, with strEx "E1" and
        ' strDoc "D2" it proposes "Rapport-E1-D2".
        sfd.FileName = "Rapport-" + ClassCon.strEx + "-" + ClassCon.strDoc
        sfd.Filter = "Fichiers PDF (*.pdf) |*.pdf"

        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then

            'Tableaux de byte(s) 
            Dim exportPdf As Byte()

            'les objets String 
            Dim mimeT As String
            Dim ext As String
            Dim enc As String

            'les objets de stream 
            Dim strm As FileStream

            Dim warnings As Warning() = Nothing
            Dim streamids As String() = Nothing

            'le rendu ou bien la creation du contenu du fichier 
            exportPdf = ReportViewer1.LocalReport.Render("PDF", Nothing, _
            mimeT, enc, ext, streamids, warnings)

            ' FileMode.Create overwrites an existing file. The Finally block closes the stream
            ' even if the write fails.
            strm = New FileStream(sfd.FileName, FileMode.Create)
            Try
                strm.Write(exportPdf, 0, exportPdf.Length)
            Finally
                strm.Close()
            End Try

        End If

    End Sub
    Private Sub CmdEXCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEXCEL.Click

        Dim sfd As New SaveFileDialog
        sfd.CreatePrompt = True
        sfd.FileName = "Rapport-" + ClassCon.strEx + "-" + ClassCon.strDoc
        sfd.Filter = "Fichiers EXCEL (*.xls) |*.xls"

        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim mimeT As String = " Nothing"
            Dim ext As String = " Nothing"
            Dim enc As String = ".xls"
            ' The "Excel" format produces the .xls workbook that the dialog filter offers;
            ' File.Create below overwrites any file already at that path.
            Dim bytes As Byte() = ReportViewer1.LocalReport.Render("Excel", Nothing, mimeT, ext, enc, Nothing, Nothing)

            Using fs As FileStream = File.Create(sfd.FileName)

                fs.Write(bytes, 0, bytes.Length)
            End Using

        End If

    End Sub
    Private Sub CmbZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbZoom.SelectedIndexChanged
        ' The indexes must match the order of the CmbZoom items: 0 and 1 fit the page width or the
        ' whole page, and 2 to 8 set fixed percentages from 500 down to 25.
        Select Case Me.CmbZoom.SelectedIndex
            Case 0
                ReportViewer1.ZoomMode = ZoomMode.PageWidth
            Case 1
                ReportViewer1.ZoomMode = ZoomMode.FullPage
            Case 2
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 500
            Case 3
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 200

            Case 4
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 150

            Case 5
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100

            Case 6
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 75

            Case 7
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 50

            Case 8
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 25

        End Select
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        ReportViewer1.CurrentPage = 1
        Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' Load_Pages_Count disables this button on page 1, so this decrement runs only from page 2
        ' onward.
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ' Load_Pages_Count disables this button on the last page, so the page number does not go
        ' past GetTotalPages.
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages
        Load_Pages_Count()
    End Sub

    ''' <summary>
    ''' Also handles RenderingComplete, so the page text and button states are rebuilt after every
    ''' render, not only when the form first appears.
    ''' </summary>
    Private Sub FrmReportDataDocs_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown, ReportViewer1.RenderingComplete
        Load_Pages_Count()
        ' Makes the form opaque again after it appears or a render completes.
        Me.Opacity = 100
    End Sub
    ''' <summary>
    ''' True between a left press and a left release on the header controls. While it is true,
    ''' Form_MouseMove moves the window.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Screen offset from the cursor to the form's top-left corner, recorded on mouse down so the
    ''' window keeps the same grip point while dragged.
    ''' </summary>
    Private mouseOffset As Point
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnMaximaze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMaximaze.Click

        If Me.WindowState = FormWindowState.Normal Then
            ' Limits the maximized size to the primary screen's working area, the part not taken
            ' by the taskbar, before the state changes.
            Me.MaximumSize = Screen.PrimaryScreen.WorkingArea.Size
            Me.WindowState = FormWindowState.Maximized
            BtnMaximaze.Image = My.Resources.restorewindowuiwhite32
            Me.Refresh()

        Else
            Me.WindowState = FormWindowState.Normal
            BtnMaximaze.Image = My.Resources.maximizewindowuiwhite32
        End If

    End Sub

    Private Sub BtnMinimaze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMinimaze.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        LblTitle.MouseMove, PicIcon.MouseMove, PnlHead.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = MousePosition
            ' Example: with the form at (100, 50) and a press at (300, 60), mouseOffset is (-200,
            ' -10), so a cursor at (350, 80) moves the form to (150, 70).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    LblTitle.MouseUp, PicIcon.MouseUp, PnlHead.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
    Private Sub PnlHead_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        PnlHead.DoubleClick, LblTitle.DoubleClick, PicIcon.DoubleClick

        ' Reuses the maximize toggle; its sender and event arguments are not read, so Nothing is
        ' enough.
        BtnMaximaze_Click(Nothing, Nothing)

    End Sub
End Class
