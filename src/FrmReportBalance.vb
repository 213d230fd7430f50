' Shows a report in a ReportViewer for the company and fiscal year chosen on the main menu, with
' the balance rows sorted by account number. Load filters the company binding, fills both tables,
' binds the sorted balance view and passes six report parameters before refreshing. After the
' report is shown and each time it renders, the page-navigation buttons are refreshed from the
' current page and the page total. The form also handles its own zoom choices, printing, PDF and
' Excel export, and window moving, maximizing and restoring by dragging or double-clicking the
' header.
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms
Public Class FrmReportBalance
    ''' <summary>
    ''' True only while the left button is held down on the header, label or icon, so MouseMove
    ''' moves the form only during a drag.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Offset from the cursor to the form's top-left corner, taken at MouseDown and added back on
    ''' each MouseMove.
    ''' </summary>
    Private mouseOffset As Point
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub
    Public Sub Reload_Components()
        Try
            ' Every child control is rebuilt from scratch. Exceptions are swallowed, so callers
            ' get no sign of failure.
            ' The removed controls are disposed, and the new ones get the drag handlers of New.
            Dim removed As Control() = Controls.Cast(Of Control)().ToArray()
            Me.Controls.Clear()
            For Each c As Control In removed : c.Dispose() : Next
            InitializeComponent()                    ' Load child components.
            AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
            AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
            AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Load_Pages_Count()
        ' Shows the current page, and "of N" for the total the local report reports.
        Me.BindingNavigatorPositionItem.Text = ReportViewer1.CurrentPage
        Me.BindingNavigatorCountItem.Text = "of " & Me.ReportViewer1.LocalReport.GetTotalPages
        ' With zero or one page, all four buttons are disabled. Otherwise the first page disables
        ' first and previous, and the last page disables next and last. For example, with 3 pages
        ' on page 3, first and previous stay enabled while next and last turn off.
        If ReportViewer1.LocalReport.GetTotalPages = 1 Or ReportViewer1.LocalReport.GetTotalPages = 0 Then
            BindingNavigatorMoveFirstItem.Enabled = False
            BindingNavigatorMoveLastItem.Enabled = False
            BindingNavigatorMovePreviousItem.Enabled = False
            BindingNavigatorMoveNextItem.Enabled = False
        Else
            BindingNavigatorMoveFirstItem.Enabled = True
            BindingNavigatorMovePreviousItem.Enabled = True
            BindingNavigatorMoveLastItem.Enabled = True
            BindingNavigatorMoveNextItem.Enabled = True
            If ReportViewer1.CurrentPage = 1 Then
                BindingNavigatorMoveFirstItem.Enabled = False
                BindingNavigatorMovePreviousItem.Enabled = False
                BindingNavigatorMoveLastItem.Enabled = True
                BindingNavigatorMoveNextItem.Enabled = True
            End If
            If ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages Then
                BindingNavigatorMoveFirstItem.Enabled = True
                BindingNavigatorMovePreviousItem.Enabled = True
                BindingNavigatorMoveLastItem.Enabled = False
                BindingNavigatorMoveNextItem.Enabled = False
            End If
        End If
    End Sub
    Private Sub FrmReportBalance_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hiding the form at once stops a half-closed window from showing while it is torn down.
        ' Shown restores the opacity.
        Me.Opacity = 0
    End Sub
    Private Sub FrmReportBalance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ReportViewer1.ShowParameterPrompts = True
        ' ----------------------------------- load_company_code -------------------------------------------------------------
        TblSocieteBindingSource.Filter = "Cod_Soc='" & Convert.ToString(MainMenuUI.CmbSoc.SelectedValue).Replace("'", "''") & "'"
        TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)
        Me.TblBalanceTableAdapter.Fill(Me.TaxDataSet.TblBalance)
        ' Uses the current culture's long date and short time, giving a stamp such as "Edité le :
        ' <date> à <time>".
        Dim DateStr = "Edité le : " & Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString
        Dim str_user As String = MainMenuUI.CmbSoc.Text
        ' The binding source below is given this sorted view, not the table, so the report gets
        ' its rows in ascending account number order.
        Me.TaxDataSet.TblBalance.DefaultView.Sort = "Num_Cpt" & " " & "ASC"
        '  setting sorting order (ascending or descending)
        ' --------------------------------------------------Source Data -------------------------------------
        TblBalanceBindingSource.DataSource = Me.TaxDataSet.TblBalance.DefaultView
        ' ------------------------Report Parameter and Properties For Layout and Page Zoom Behaviors
        ReportViewer1.ShowParameterPrompts = True
        ReportViewer1.ZoomMode = ZoomMode.Percent
        ' On a first load the combo is empty. Picking index 0 raises SelectedIndexChanged, which
        ' switches the zoom to page width and overrides the percent mode set just above.
        If CmbZoom.Text = Nothing Then
            CmbZoom.SelectedIndex = 0
        End If
        Dim Date_Time As New ReportParameter("Date_Time", DateStr)
        Dim Page_Number As New ReportParameter("Page_Number", "")
        ' The selected company code is stored before Company_Name runs, and str_company is read
        ' only after that call.
        ClassCon.str_cod_company = MainMenuUI.CmbSoc.SelectedValue
        ClassCon.Company_Name()
        Dim str_company As New ReportParameter("str_company", ClassCon.str_company)
        Dim str_user_logged = New ReportParameter("str_user", str_user)
        ' Points to logo.jpg in the application folder, so the report can only load it with
        ' external images enabled below.
        Dim str_img As New ReportParameter("str_img", System.AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")
        Dim strParam As String = ""
        strParam = "Exercice : " & MainMenuUI.CmbEx.Text
        Dim str_com As New ReportParameter("str_com", strParam)
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' Every name here has to match a parameter declared in the report definition for the
        ' values to reach the report.
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Date_Time, Page_Number, str_company, str_user_logged, str_img, str_com})
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub FrmReportBalance_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
        End Select
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs on every activate and deactivate, and any error is ignored so that switching
            ' windows never fails.
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        ReportViewer1.PrintDialog()
    End Sub
    Private Sub CmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPDF.Click
        Dim sFD As New SaveFileDialog
        ' CreatePrompt asks the user before a file that does not exist yet is created.
        sFD.CreatePrompt = True
        sFD.FileName = "Rapport-Balance"
        sFD.Filter = "Fichiers PDF (*.pdf) |*.pdf"
        If sFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim warnings() As Warning = Nothing
            Dim streamids() As String = Nothing
            Dim Destination As String = Nothing
            Dim extension As String = Nothing
            Dim fileNameExtension As String = Nothing
            Dim bytes As Byte()
            ' Render fills the ByRef outputs (mime type, encoding, extension, stream ids,
            ' warnings) and returns the whole PDF in memory.
            bytes = Me.ReportViewer1.LocalReport.Render("PDF", Nothing, Destination, extension, fileNameExtension, streamids, warnings)
            ' FileMode.Create overwrites an existing file of the same name.
            Using fs As New FileStream(sFD.FileName, FileMode.Create)
                fs.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub
    Private Sub CmdEXCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEXCEL.Click
        Dim sFD As New SaveFileDialog
        sFD.CreatePrompt = True
        sFD.FileName = "Rapport-Balance"
        sFD.Filter = "Fichiers EXCEL (*.xls) |*.xls"
        If sFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim bytes As Byte()
            Dim Destination As String = " Nothing"
            Dim extension As String = " Nothing"
            ' The first two ByRef string arguments are overwritten by Render, so their starting
            ' values are never used.
            bytes = Me.ReportViewer1.LocalReport.Render("Excel", Nothing, Destination, extension, ".xls", Nothing, Nothing)
            Using fs As System.IO.FileStream = System.IO.File.Create(sFD.FileName)
                fs.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub
    Private Sub CmbZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbZoom.SelectedIndexChanged
        ' The index follows the combo's item order. Index 0 is page width, 1 is full page, and 2
        ' through 8 are fixed percentages from 500 down to 25.
        Select Case CmbZoom.SelectedIndex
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
        Me.ReportViewer1.CurrentPage = 1
        Call Load_Pages_Count()
    End Sub
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' Stepping past the bounds is avoided only because Load_Pages_Count disables previous on
        ' page 1 and next on the last page.
        Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage - 1
        Call Load_Pages_Count()
    End Sub
    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        Me.ReportViewer1.CurrentPage = Me.ReportViewer1.CurrentPage + 1
        Call Load_Pages_Count()
    End Sub
    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        Me.ReportViewer1.CurrentPage = Me.ReportViewer1.LocalReport.GetTotalPages
        Call Load_Pages_Count()
    End Sub
    Private Sub FrmReportBalance_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown, ReportViewer1.RenderingComplete
        ' Page totals are only known once RefreshReport in Load has rendered the report, so the
        ' count is read when the rendering completes and when the form is shown.
        Load_Pages_Count()
        ' Opacity runs from 0 to 1, so setting it to 100 leaves the form fully opaque, which
        ' reverses the 0 set when the form closes.
        Opacity = 100
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub BtnMaximaze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMaximaze.Click
        If Me.WindowState = FormWindowState.Normal Then
            ' The maximized size is capped at the primary screen's working area, which leaves out
            ' the taskbar, so the maximized form does not cover it.
            Me.MaximumSize = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size
            Me.WindowState = FormWindowState.Maximized
            ' The button image changes between restore and maximize to show what the next click
            ' will do.
            Me.BtnMaximaze.Image = My.Resources.restorewindowuiwhite32
            Me.Refresh()
        Else
            Me.WindowState = FormWindowState.Normal
            Me.BtnMaximaze.Image = My.Resources.maximizewindowuiwhite32
        End If
    End Sub
    Private Sub BtnMinimaze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMinimaze.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Wired with Handles on WithEvents fields, so these handlers follow the new controls when
    ''' Reload_Components runs InitializeComponent again.
    ''' </summary>
    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblTitle.MouseMove, PnlHead.MouseMove, PicIcon.MouseMove
        If Me.isMouseDown Then
            Dim mousePos As Point = MousePosition
            ' For example, with the form at (100,50) and the press at (130,60), the offset is
            ' (-30,-10). If the cursor moves to (200,100), the form moves to (170,90), keeping the
            ' grab point under the cursor.
            mousePos.Offset(Me.mouseOffset.X, Me.mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LblTitle.MouseUp, PnlHead.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Only the left button ends a drag, matching MouseDown, which only starts one on the
            ' left button.
            Me.isMouseDown = False
        End If
    End Sub

    ''' <summary>
    ''' Attached with AddHandler in New and Reload_Components, not with Handles, so each place that
    ''' builds the controls must attach it again.
    ''' </summary>
    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' The offset is found in screen coordinates from Left, Top and MousePosition, the same
            ' space MouseMove uses to place the form.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
    Private Sub PnlHead_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PnlHead.DoubleClick, LblTitle.DoubleClick, PicIcon.DoubleClick
        ' A double-click on the header toggles maximize and restore, the same as the button. The
        ' arguments are not used by the handler.
        BtnMaximaze_Click(Nothing, Nothing)
    End Sub
    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
