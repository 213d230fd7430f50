' Shows the TblRubCpt table as a local report in ReportViewer1, with its own page navigation, zoom
' list, print and PDF or Excel export, and a header that drags the window. Load fills TaxDataSet,
' filters and sorts the TblRubCpt default view from the choices on FrmRubCpt, builds six report
' parameters and refreshes the viewer. Shown and RenderingComplete both run Load_Pages_Count. Each
' move button sets CurrentPage and then runs Load_Pages_Count again, which keeps the buttons in
' step with the page. Dragging shares isMouseDown and mouseOffset: MouseDown sets them, MouseMove
' reads them and MouseUp clears the flag.
Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing

Public Class FrmReportRubCpt
    ''' <summary>
    ''' True only between a left-button press and a left-button release on PnlHead, LblTitle or
    ''' PicIcon. While it is set, Form_MouseMove moves the form.
    ''' </summary>
    Dim isMouseDown As Boolean = False                  'Déplacement de la forme
    ''' <summary>
    ''' The form's top-left corner minus the cursor's screen position at the press. Adding it to the
    ''' current cursor keeps the grabbed point under the cursor.
    ''' </summary>
    Dim mouseOffset As Point                            'Déplacement de la forme

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired by AddHandler, while MouseMove and MouseUp use Handles clauses.
        ' Handles clauses follow the WithEvents fields when InitializeComponent assigns new
        ' controls, but these three lines do not, so Reload_Components must repeat them.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub
    '#######################################################################################################"
    Public Sub Reload_Components()
        '##################################################################################################"
        Try
            ' Rebuilds every control and data component from the designer. Anything configured in
            ' Load must be applied again afterwards, and errors here are ignored.
            ' The removed controls are disposed, and the new ones get the drag handlers of New.
            Dim removed As Control() = Controls.Cast(Of Control)().ToArray()
            ' The snapshot taken above lets each old control be disposed after the collection is
            ' empty. Disposing while enumerating Controls itself would change the collection under
            ' the loop.
            Me.Controls.Clear()
            For Each c As Control In removed : c.Dispose() : Next
            ' Assigning new instances to the WithEvents fields rewires every Handles clause in
            ' this class to the new controls.
            Me.InitializeComponent()
            AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
            AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
            AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
            ' The form ends maximized whatever its state was before the rebuild.
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
        End Try
    End Sub
    '########################################################################################################### Load Pages Count
    Private Sub Load_Pages_Count()
        '########################################################################################################
        BindingNavigatorPositionItem.Text = ReportViewer1.CurrentPage
        ' Fills the designer placeholder "of {0}", so 12 pages reads "of 12".
        BindingNavigatorCountItem.Text = "of " & ReportViewer1.LocalReport.GetTotalPages
        ' With zero or one page, all four move buttons are disabled. Or evaluates both
        ' comparisons, so GetTotalPages is read twice here.
        If ReportViewer1.LocalReport.GetTotalPages = 1 Or ReportViewer1.LocalReport.GetTotalPages = 0 Then
            Me.BindingNavigatorMoveFirstItem.Enabled = False
            Me.BindingNavigatorMoveLastItem.Enabled = False
            Me.BindingNavigatorMovePreviousItem.Enabled = False
            Me.BindingNavigatorMoveNextItem.Enabled = False
        Else
            BindingNavigatorMoveFirstItem.Enabled = True
            BindingNavigatorMovePreviousItem.Enabled = True
            BindingNavigatorMoveLastItem.Enabled = True
            BindingNavigatorMoveNextItem.Enabled = True
            ' Both checks start from all four buttons enabled, so a middle page leaves them all
            ' on. With 5 pages, page 1 leaves only Next and Last enabled, page 5 only First and
            ' Previous, and page 3 all four.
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
    '######################################################################################################""" Closing
    Private Sub FrmReportRubCpt_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        '##################################################################################################"""
        '##################################################################################################"
        Me.Opacity = 0
    End Sub
    '###################################################################################################################### Loaded
    Private Sub FrmReportRubCpt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '##################################################################################################"
        Dim datePrinted As String
        '------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------
        Me.ReportViewer1.ShowParameterPrompts = True
        ' Applies to the binding source's view of TblSociete, keeping only the company chosen in
        ' the main menu combo. It is set before Fill, and the filter stays in place when the rows
        ' arrive.
        TblSocieteBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        TblSocieteTableAdapter.Fill(TaxDataSet.TblSociete)
        ' Both tables are filled again on every Load, so reopening the form reads current data.
        TblRubCptTableAdapter.Fill(TaxDataSet.TblRubCpt)
        ' The print timestamp sent as Date_Time, formatted as "Edité le : <long date> à <short time>".
        datePrinted = "Edité le : " & Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString
        ' The company combo's display text is what is sent below as the str_user parameter.
        Dim str_Usr As String = MainMenuUI.CmbSoc.Text
        '*****************************************************************************************************************************

        ' Bound before the filter is set: Mono's BindingSource clears the RowFilter of a view it takes.
        TblRubCptBindingSource.DataSource = Me.TaxDataSet.TblRubCpt.DefaultView
        ' When the checkbox on FrmRubCpt is unchecked, only rows whose Cod_Rub starts with the
        ' selected document value are kept. For example, a value of FA keeps FA01 and FA12. When
        ' it is checked, no filter is set here.
        If FrmRubCpt.MetroCheckBox1.Checked = False Then
            Me.TaxDataSet.TblRubCpt.DefaultView.RowFilter = "Cod_Rub LIKE '" & FrmRubCpt.CmbDocument.SelectedValue & "%'"
        End If
        Dim sort_by As String = "Cod_Rub"
        Dim sort_dir As String = "ASC"
        ' The view's sort builds the string "Cod_Rub ASC", so the report receives rows in
        ' ascending Cod_Rub order through the binding source.
        Me.TaxDataSet.TblRubCpt.DefaultView.Sort = sort_by & " " & sort_dir
        '*****************************************************************************************************************************
        Me.ReportViewer1.ShowParameterPrompts = True
        ' Percent mode stays in effect when CmbZoom already has text, because the selection below
        ' is then skipped.
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ' Selecting the first entry raises SelectedIndexChanged, which sets page width zoom in place
        ' of the Percent mode set just above.
        If CmbZoom.Text = Nothing Then CmbZoom.SelectedIndex = 0
        ' Each parameter name must match one declared in the report definition, otherwise
        ' SetParameters rejects the set.
        Dim parDate_Time As New Microsoft.Reporting.WinForms.ReportParameter("Date_Time", datePrinted)                 'Date_Time
        ' Page_Number is always sent as an empty string.
        Dim parPage_Number As New Microsoft.Reporting.WinForms.ReportParameter("Page_Number", "")                 'Page_Number
        ' Order matters here: the company code is stored before Company_Name is called, and
        ' str_company is read just after that call.
        ClassCon.str_cod_company = MainMenuUI.CmbSoc.SelectedValue
        ClassCon.Company_Name()
        Dim parCompany As New Microsoft.Reporting.WinForms.ReportParameter("str_company", ClassCon.str_company)          'Company_Name
        Dim parUser As New Microsoft.Reporting.WinForms.ReportParameter("str_user", str_Usr)                         'User
        ' The logo is a local file next to the executable. The report can load it only because
        ' EnableExternalImages is turned on before the parameters are set.
        Dim parImage As New Microsoft.Reporting.WinForms.ReportParameter("str_img", System.AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")                        'Image_link
        Dim doc_name As String = ""
        ' Repeats the checkbox test used for the row filter, so the document name printed always
        ' matches the filter applied.
        If FrmRubCpt.MetroCheckBox1.Checked = False Then
            doc_name = FrmRubCpt.CmbDocument.Text
        Else
            doc_name = "Tous les documents"
        End If
        Dim parDocument As New Microsoft.Reporting.WinForms.ReportParameter("str_com", doc_name)          'Document
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' All six parameters are sent in one call. RefreshReport then renders again, which raises
        ' RenderingComplete and so updates the page counter.
        ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {parDate_Time, parPage_Number, parCompany, parUser, parImage, parDocument})
        Me.ReportViewer1.RefreshReport()
    End Sub
    '############################################################################################################## Key Down
    Private Sub FrmReportRubCpt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '##################################################################################################"
        Select Case e.KeyCode
            ' Only Escape is handled here; any other key is left alone.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    '########################################################################################################## Activated / Deactivate
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        '####################################################################################################"
        Try
            ' Runs on every activation and deactivation. Any exception is swallowed, so a focus
            ' change never raises an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
    '############################################################################################################## Print
    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        '##################################################################################################"
        ReportViewer1.PrintDialog()
    End Sub
    '############################################################################################################### Export PDF
    Private Sub CmdPDF_Click(sender As Object, e As EventArgs) Handles CmdPDF.Click
        '##################################################################################################"
        Dim saveDialog As New SaveFileDialog
        ' CreatePrompt asks the user before a file that does not exist yet is created.
        saveDialog.CreatePrompt = True
        saveDialog.FileName = "Rapport-Liaisons-Comptes"
        saveDialog.Filter = "Fichiers PDF (*.pdf) |*.pdf"
        If saveDialog.ShowDialog = DialogResult.OK Then
            Dim bytes As Byte()
            Dim mimeType As String = Nothing
            Dim encoding As String = Nothing
            Dim extension As String = Nothing
            Dim streams As String() = Nothing
            Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            streams = Nothing
            mimeType = Nothing
            encoding = Nothing
            extension = Nothing
            ' Render fills mimeType, encoding, extension, streams and warnings as outputs and
            ' returns the whole report as PDF bytes. Passing Nothing as device info uses the
            ' renderer's defaults.
            bytes = Me.ReportViewer1.LocalReport.Render("PDF", Nothing, mimeType, encoding, extension, streams, warnings)
            ' FileMode.Create overwrites a file that already exists at the chosen path.
            Using fs As New FileStream(saveDialog.FileName, FileMode.Create)
                fs.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub
    '################################################################################################################# Export EXCEL
    Private Sub CmdEXCEL_Click(sender As Object, e As EventArgs) Handles CmdEXCEL.Click
        '##################################################################################################"
        Dim saveDialog As New SaveFileDialog
        saveDialog.CreatePrompt = True
        saveDialog.FileName = "Rapport-Liaisons-Comptes"
        saveDialog.Filter = "Fichiers EXCEL (*.xls) |*.xls"
        If saveDialog.ShowDialog = DialogResult.OK Then
            Dim bytes As Byte()
            ' These are ByRef outputs of Render, so the values assigned here are replaced by the
            ' call.
            Dim mimeType As String = " Nothing"
            Dim encoding As String = " Nothing"
            Dim extension As String = ".xls"
            Dim streams As String() = Nothing
            Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing
            bytes = Me.ReportViewer1.LocalReport.Render("Excel", Nothing, mimeType, encoding, extension, streams, warnings)
            ' File.Create truncates an existing file before the Excel bytes are written.
            Using fs As FileStream = File.Create(saveDialog.FileName)
                fs.Write(bytes, 0, bytes.Length)
            End Using
        End If
    End Sub
    '############################################################################################################################## Zoom Selected Index Changed
    Private Sub CmbZoom_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbZoom.SelectedIndexChanged
        '##################################################################################################"
        Select Case (CmbZoom.SelectedIndex)
            ' The position in CmbZoom's list picks the zoom: 0 is page width, 1 is full page, and
            ' 2 to 8 give 500, 200, 150, 100, 75, 50 and 25 percent. Any other index, such as -1,
            ' leaves the zoom unchanged. The item order in the combo must follow this table.
            Case Is = 0
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.PageWidth)
            Case Is = 1
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.FullPage)
            Case Is = 2
                ' Percent mode is set before ZoomPercent in each case, so the percentage takes
                ' effect.
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 500
            Case Is = 3
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 200
            Case Is = 4
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 150
            Case Is = 5
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 100
            Case Is = 6
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 75
            Case Is = 7
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 50
            Case Is = 8
                ReportViewer1.ZoomMode = (Microsoft.Reporting.WinForms.ZoomMode.Percent)
                ReportViewer1.ZoomPercent = 25
        End Select
    End Sub
    '################################################################################################################ Exit
    Private Sub CmdExit_Click(sender As Object, e As EventArgs) Handles CmdExit.Click
        '##################################################################################################"
        Me.Close()
    End Sub
    '################################################################################################################ Page First
    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        '##################################################################################################"
        ReportViewer1.CurrentPage = 1
        ' Refreshes the counter and the buttons, which disables First and Previous now that page 1
        ' is showing.
        Load_Pages_Count()
    End Sub
    '################################################################################################################ Page Previous
    Private Sub BindingNavigatorMovePreviousItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        '###################################################################################################"
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage - 1
        ' Load_Pages_Count disables this button on page 1, so this runs only from page 2 or later.
        ' For example, page 3 becomes page 2.
        Load_Pages_Count()
    End Sub
    '################################################################################################################ Page Next
    Private Sub BindingNavigatorMoveNextItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveNextItem.Click
        '###################################################################################################"
        ReportViewer1.CurrentPage = ReportViewer1.CurrentPage + 1
        ' Next is disabled on the last page, so CurrentPage is never pushed past GetTotalPages.
        Load_Pages_Count()
    End Sub
    '################################################################################################################ Page Last
    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorMoveLastItem.Click
        '################################################################################################################
        ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages
        ' Jumping to the last page makes Load_Pages_Count disable Next and Last.
        Load_Pages_Count()
    End Sub
    '################################################################################################################ Page Loaded
    Private Sub FrmReportRubCpt_Shown(sender As Object, e As EventArgs) Handles Me.Shown, ReportViewer1.RenderingComplete
        '################################################################################################################
        Load_Pages_Count()
        ' Shows the form again after Closing set Opacity to 0. Because this handler also runs on
        ' RenderingComplete, every render repeats it.
        Me.Opacity = 100
    End Sub
    '###################################################################################################################### Exit
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        '####################################################################################################################
        Me.Close()
    End Sub
    '###################################################################################################################### Maximaze / Restore
    Private Sub BtnMaximaze_Click(sender As Object, e As EventArgs) Handles BtnMaximaze.Click
        '####################################################################################################################
        If Me.WindowState = FormWindowState.Normal Then
            ' Caps the maximized size at the primary screen's working area, which leaves the
            ' taskbar uncovered.
            Me.MaximumSize = Screen.PrimaryScreen.WorkingArea.Size
            Me.WindowState = FormWindowState.Maximized
            ' The icon shows the action the next click will perform, here restore.
            BtnMaximaze.Image = My.Resources.restorewindowuiwhite32
            Me.Refresh()
        Else
            ' This branch covers the maximized state, returning the form to normal size and
            ' showing the maximize icon again.
            Me.WindowState = FormWindowState.Normal
            BtnMaximaze.Image = My.Resources.maximizewindowuiwhite32
        End If
    End Sub
    '###################################################################################################################### Minimaze
    Private Sub BtnMinimaze_Click(sender As Object, e As EventArgs) Handles BtnMinimaze.Click
        '####################################################################################################################
        Me.WindowState = FormWindowState.Minimized
    End Sub
    '###################################################################################################################### Mouse Move
    Private Sub Form_MouseMove(sender As Object, e As MouseEventArgs) Handles LblTitle.MouseMove, _
                                                                             PnlHead.MouseMove, _
                                                                             PicIcon.MouseMove
        '####################################################################################################################
        If isMouseDown Then
            Dim mousePos As Point

            ' Control.MousePosition is in screen coordinates, the same frame as the Left and Top
            ' values stored at the press.
            mousePos = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub
    '###################################################################################################################### Mouse Up
    Private Sub Form_MouseUp(sender As Object, e As MouseEventArgs) Handles PnlHead.MouseUp, _
                                                                        PicIcon.MouseUp, _
                                                                        LblTitle.MouseUp
        '####################################################################################################################
        If e.Button = MouseButtons.Left Then
            ' Only a left-button release ends the drag, matching Form_MouseDown, which starts one
            ' only on the left button.
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' With the form at (100, 50) and a press at (130, 60), the offset is (-30, -10). A
            ' later cursor at (200, 80) then places the form at (170, 70).
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
    '###################################################################################################################### DoubleClick
    Private Sub PnlHead_DoubleClick(sender As Object, e As EventArgs) Handles PnlHead.DoubleClick, _
                                                                              LblTitle.DoubleClick, _
                                                                              PicIcon.DoubleClick
        '####################################################################################################################
        BtnMaximaze_Click(Nothing, Nothing)
    End Sub

    Private Sub ReportViewer1_Load(sender As Object, e As EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
