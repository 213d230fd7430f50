' Shows one document's report for the selected company in a ReportViewer. The form has its own
' paging toolbar, a zoom list, print, PDF and Excel export, and a header that drags, maximizes and
' closes it. On load, the company table and V_Data are filled, V_Data's view is filtered and
' sorted, report parameters built from MainMenuUI and ClassCon are set, and the report is
' rendered. Each render completion and each page-button click runs Load_Pages_Count, which keeps
' the page label and the four move buttons in step with the viewer. Dragging uses isMouseDown and
' mouseOffset, which the MouseDown, MouseMove and MouseUp handlers of the header, title and icon
' share.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Public Class FrmReportDataDoc1
    ''' <summary>
    ''' Set by a left-button press on the header, title or icon and cleared by a left-button
    ''' release; MouseMove only moves the form while it is True.
    ''' </summary>
    Dim isMouseDown As Boolean = False
    ''' <summary>
    ''' Form top-left minus the cursor at press time, in screen coordinates. Form at (100,50)
    ''' pressed at (130,60) gives (-30,-10); a cursor at (200,80) then puts the form at (170,70).
    ''' </summary>
    Dim mouseOffset As Point

#Region "Reset All Components When The FORM Has Been Initialized"
    ' Reset All Components When The FORM Has Been Initialized
    Public Sub Reload_Components()
        Try
            ' Clearing first stops InitializeComponent from adding a second set of controls beside
            ' the old ones.
            ' The removed controls are disposed.
            Dim removed As Control() = Controls.Cast(Of Control)().ToArray()
            Me.Controls.Clear()
            For Each c As Control In removed : c.Dispose() : Next
            InitializeComponent()
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Pages Navigation"
    ' Load Pages Count
    Private Sub Load_Pages_Count()
        BindingNavigatorPositionItem.Text = CStr(ReportViewer1.CurrentPage)
        BindingNavigatorCountItem.Text = "of " & CStr(ReportViewer1.LocalReport.GetTotalPages())

        ' With zero or one page, all four move buttons stay disabled, so no page-click handler can
        ' run.
        If (ReportViewer1.LocalReport.GetTotalPages() = 1 Or ReportViewer1.LocalReport.GetTotalPages() = 0) Then
            BindingNavigatorMoveFirstItem.Enabled = False
            BindingNavigatorMoveLastItem.Enabled = False
            BindingNavigatorMovePreviousItem.Enabled = False
            BindingNavigatorMoveNextItem.Enabled = False
        Else
            ' With several pages, all buttons are enabled first and then narrowed at the edges.
            ' With 5 pages: page 1 turns off first/previous, page 5 turns off last/next, and page
            ' 3 leaves all four on.
            BindingNavigatorMoveFirstItem.Enabled = True
            BindingNavigatorMovePreviousItem.Enabled = True
            BindingNavigatorMoveLastItem.Enabled = True
            BindingNavigatorMoveNextItem.Enabled = True

            If (ReportViewer1.CurrentPage = 1) Then
                BindingNavigatorMoveFirstItem.Enabled = False
                BindingNavigatorMovePreviousItem.Enabled = False
                BindingNavigatorMoveLastItem.Enabled = True
                BindingNavigatorMoveNextItem.Enabled = True
            End If

            ' Checked after the page-1 case; with more than one page, the two conditions can never
            ' both hold.
            If (ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages()) Then
                BindingNavigatorMoveFirstItem.Enabled = True
                BindingNavigatorMovePreviousItem.Enabled = True
                BindingNavigatorMoveLastItem.Enabled = False
                BindingNavigatorMoveNextItem.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region "Form Closing"
    ' Form Closing
    Private Sub FrmReportDataDoc1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Opacity = 100
    End Sub
#End Region

#Region "FORM LOAD"
    ' FORM LOAD and Get 1st Page
    Private Sub FrmReportDataDoc1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.ShowParameterPrompts = True

        ''''' Fill the Dataset from the database. ''''''''''''
        ''''''''' SOCIETE ''''''''''
        TblSocieteBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        Me.TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)

        ''''''' Data '''''''''
        Me.V_DataTableAdapter.Fill(Me.TaxDataSet.V_Data)

        ''''''' Report Viewer Parameters ''''''''''
        Dim Date_Time As String = "Edité le : " & DateAndTime.Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString
        ' The report's str_user parameter receives the company combo's display text.
        Dim str_user As String = MainMenuUI.CmbSoc.Text

        ' Only rows for the selected company, the exercise in ClassCon.strEx and the document in
        ' ClassCon.strDoc reach the report, sorted by Cod_Rub.
        ' Bound before the filter is set: Mono's BindingSource clears the RowFilter of a view it takes.
        ' The report source "TaxDataSet_V_Data" reads this binding source, so pointing it at the
        ' filtered view rather than the table is what limits the report to those rows.
        V_DataBindingSource.DataSource = TaxDataSet.V_Data.DefaultView
        TaxDataSet.V_Data.DefaultView.RowFilter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'" & " and Lib_Ex='" & ClassCon.strEx & "'" & " and Cod_Doc='" & ClassCon.strDoc & "'"
        TaxDataSet.V_Data.DefaultView.Sort = "Cod_Rub" & " " & "ASC"

        Me.ReportViewer1.ShowParameterPrompts = True
        Me.ReportViewer1.ZoomMode = ZoomMode.Percent
        ' On first load, selecting index 0 raises SelectedIndexChanged, which switches the zoom to
        ' PageWidth and replaces the Percent mode set just above.
        If (CmbZoom.Text = Nothing) Then
            CmbZoom.SelectedIndex = 0
        End If
        Dim rvd_date_time As New ReportParameter("Date_Time", Date_Time)
        ' Page_Number is always sent empty.
        Dim rvd_page_number As New ReportParameter("Page_Number", "")
        ' The company code must be stored before Company_Name() is called; ClassCon.str_company is
        ' read only after that call.
        ClassCon.str_cod_company = MainMenuUI.CmbSoc.SelectedValue
        ClassCon.Company_Name()
        Dim rvd_company_name As New ReportParameter("str_company", ClassCon.str_company)
        Dim rvd_user_name As New ReportParameter("str_user", str_user)
        ' Passes the logo as a file path beside the executable; showing it depends on
        ' EnableExternalImages being turned on before rendering.
        Dim str_img As New ReportParameter("str_img", System.AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")
        Dim str_com As String = ""
        ' Removes the company prefix from the main menu's info text. With CmbSoc.Text "ABC",
        ' "Société ABC, info" becomes " info", leading space kept.
        str_com = MainMenuUI.strInfos.Replace("Société " & MainMenuUI.CmbSoc.Text & ",", "")
        Dim rvd_infos As New ReportParameter("str_com", str_com)
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' All six values go in one call, and every name must exist in the report definition or
        ' LocalReport throws.
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rvd_date_time, rvd_page_number, rvd_company_name, rvd_user_name, str_img, rvd_infos})
        ' Rendering then raises RenderingComplete, which runs the Shown handler and refreshes the
        ' pager.
        Me.ReportViewer1.RefreshReport()
    End Sub
#End Region

#Region "REPORT VIEWER NAVIGATION"
    ' REPORT VIEWER KEYDOWN ESCAPE FOR EXIT
    Private Sub FrmReportDataDoc1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape        ' ESCAPE
                Me.Close()
        End Select
    End Sub

    ' ReduceMemory When Form Activated / Deactivated
    Private Sub Form_Activated_Deactivate(sender As Object, e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Any exception from the call is ignored, so activating or leaving the form never
            ' fails on it.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    ' Print
    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        ReportViewer1.PrintDialog()
    End Sub

    ' Save PDF
    Private Sub CmdPDF_Click(sender As Object, e As EventArgs) Handles CmdPDF.Click
        ' If the dialog is cancelled, nothing is rendered. Otherwise the whole report is rendered
        ' to PDF in memory first, then written; FileMode.Create overwrites an existing file.
        Dim objSFD As New SaveFileDialog
        ' CreatePrompt makes the dialog ask before a new file is created.
        objSFD.CreatePrompt = True
        ' The default name joins the exercise and document, e.g. strEx "E1" and strDoc "D1" give
        ' "Rapport-E1-D1".
        objSFD.FileName = "Rapport-" & ClassCon.strEx & "-" & ClassCon.strDoc
        objSFD.Filter = "Fichiers PDF (*.pdf) |*.pdf"
        If objSFD.ShowDialog() = DialogResult.OK Then

            Dim bytes As Byte() = ReportViewer1.LocalReport.Render( _
            "PDF", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            Using stream As System.IO.FileStream = New System.IO.FileStream( _
            objSFD.FileName, _
            IO.FileMode.Create)

                stream.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub

    ' Save Excel
    Private Sub CmdEXCEL_Click(sender As Object, e As EventArgs) Handles CmdEXCEL.Click
        ' Same flow as the PDF export but renders the Excel format; File.Create also overwrites an
        ' existing file.
        Dim objSFD As New SaveFileDialog
        objSFD.CreatePrompt = True
        objSFD.FileName = "Rapport-" & ClassCon.strEx & "-" & ClassCon.strDoc
        objSFD.Filter = "Fichiers EXCEL (*.xls) |*.xls"
        If objSFD.ShowDialog() = DialogResult.OK Then

            Dim bytes As Byte() = ReportViewer1.LocalReport.Render( _
            "Excel", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            Using stream As System.IO.FileStream = File.Create(objSFD.FileName)
                stream.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub
#End Region

#Region "ZOOM"
    ' ZoomToPageWidth
    Private Sub CmbZoom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbZoom.SelectedIndexChanged
        ' Each index maps to one zoom setting, so the combo's item order must match these cases;
        ' any other index, such as -1, leaves the zoom unchanged.
        Select Case Me.CmbZoom.SelectedIndex
            Case 0  ' ZoomToPageWidth
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
            Case 1  ' ZoomToWholPage
                Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
            Case 2  ' ZoomTo500 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 500
            Case 3  ' ZoomTo200 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 200
            Case 4  ' ZoomTo150 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 150
            Case 5  ' ZoomTo100 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100
            Case 6  ' ZoomTo75 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 75
            Case 7  ' ZoomTo50 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 50
            Case 8  ' ZoomTo25 %
                ReportViewer1.ZoomMode = ZoomMode.Percent
                ReportViewer1.ZoomPercent = 25
        End Select
    End Sub
#End Region

#Region "Command Buttonsn Report Viewer"
    ' REPORT VIEWER ESCAPE FOR EXIT
    Private Sub CmdExit_Click(sender As Object, e As EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    ' GOTO FIRST PAGE
    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        ' Every page button sets the viewer's page and then calls Load_Pages_Count. Previous and
        ' next stay in range only because that method disables them at the first and last page.
        ReportViewer1.CurrentPage = 1
        Load_Pages_Count()
    End Sub

    ' GOTO PREVIOUS PAGE
    Private Sub BindingNavigatorMovePreviousItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        Load_Pages_Count()
    End Sub

    ' GOTO NEXT PAGE
    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        Load_Pages_Count()
    End Sub

    ' GOTO LAST PAGE
    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveLastItem.Click
        ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages()
        Load_Pages_Count()
    End Sub
#End Region

#Region "Form SHOWN"
    ''' <summary>
    ''' Handling both Shown and RenderingComplete keeps the page label right at first display and
    ''' after every later render.
    ''' </summary>
    Private Sub FrmReportDataDoc1_Shown(sender As Object, e As EventArgs) Handles Me.Shown, ReportViewer1.RenderingComplete
        Load_Pages_Count()
        Me.Opacity = 100                'Ignore This Line To Prevent FadeIn Effect
    End Sub
#End Region

#Region "Caption Buttonsn Report Viewer"
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnMaximaze_Click(sender As Object, e As EventArgs) Handles BtnMaximaze.Click
        ' Before maximizing, the size is capped to the primary screen's working area, which
        ' excludes the taskbar, and the button icon switches to restore.
        If Me.WindowState = FormWindowState.Normal Then
            Me.MaximumSize = Screen.PrimaryScreen.WorkingArea.Size
            Me.WindowState = FormWindowState.Maximized
            BtnMaximaze.Image = My.Resources.restorewindowuiwhite32
            Me.Refresh()
        Else
            ' Restoring switches the icon back to maximize; MaximumSize keeps the working-area
            ' cap.
            Me.WindowState = FormWindowState.Normal
            BtnMaximaze.Image = My.Resources.maximizewindowuiwhite32
        End If
    End Sub

    Private Sub BtnMinimaze_Click(sender As Object, e As EventArgs) Handles BtnMinimaze.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region

#Region "MouseMove"
    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If Me.isMouseDown Then
            ' MousePosition is in screen coordinates, so adding the stored offset gives the form's
            ' new top-left directly.
            Dim mousePos = MousePosition
            mousePos.Offset(Me.mouseOffset.X, Me.mouseOffset.Y)
            Location = mousePos
        End If
    End Sub
#End Region

#Region "MouseUp and MouseDown"
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        ' Only a left-button release ends the drag, matching MouseDown, which starts it only for
        ' the left button.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Me.isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Me.isMouseDown = True
            ' The offset is the form's position from the screen cursor, so MouseMove can add it
            ' straight to the cursor wherever the header, label or icon was pressed.
            Me.mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
    Private Sub PnlHead_DoubleClick(sender As Object, e As EventArgs) Handles LblTitle.DoubleClick, PnlHead.DoubleClick, PicIcon.DoubleClick
        ' A double-click toggles the window state through the maximize handler; Nothing is passed
        ' because that handler reads neither argument.
        BtnMaximaze_Click(Nothing, Nothing)
    End Sub
#End Region

End Class
