' Shows the rubric report in an embedded ReportViewer, filtered by the company picked in
' MainMenuUI and, unless FrmRubriques says all documents, by the document picked there. The Load
' handler fills the dataset, sets the view's filter and sort, passes six report parameters and
' starts a render. Each time a render completes, Load_Pages_Count syncs the page label and the
' navigator buttons, and the four navigator clicks do the same after moving the page. A custom
' header bar moves the window by dragging, and double-clicking it toggles maximize, sharing the
' isMouseDown and mouseOffset fields.
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class FrmReportRubriques
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only between a left-button press and release on the header, PicIcon or LblTitle;
    ''' Form_MouseMove moves the window only while it is set.
    ''' </summary>
    Dim isMouseDown As Boolean = False
    ''' <summary>
    ''' Form's top-left corner minus the cursor's screen position at the press, so adding it to
    ''' later cursor positions keeps the grab point under the cursor.
    ''' </summary>
    Dim mouseOffset As Point

    Public Sub New()
        InitializeComponent()
        ' Form_MouseDown has no Handles clause, so it is wired here by hand and must be wired
        ' again after any new InitializeComponent.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub

    ''' <summary>
    ''' Rebuilds every control. Handles clauses rewire themselves, and the AddHandler calls of New
    ''' are repeated. Exceptions are ignored.
    ''' </summary>
    Sub Reload_Components()
        Try
            ' The removed controls are disposed.
            Dim removed As Control() = Controls.Cast(Of Control)().ToArray()
            ' The controls are copied to an array first because Clear empties the collection, and
            ' the array still holds them for disposal.
            Controls.Clear()
            For Each c As Control In removed : c.Dispose() : Next
            InitializeComponent()
            AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
            AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
            AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
            Me.WindowState = FormWindowState.Maximized
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the current page and "of N", then turns the navigator arrows on or off for the current
    ''' page. With 5 pages on page 1, First and Previous are off and Next and Last are on; on page 5
    ''' it is the other way round.
    ''' </summary>
    Private Sub Load_Pages_Count()
        BindingNavigatorPositionItem.Text = ReportViewer1.CurrentPage
        ' 3 pages shows "of 3".
        BindingNavigatorCountItem.Text = "of " + CStr(ReportViewer1.LocalReport.GetTotalPages)

        ' With one page or an empty report, all four arrows stay off. The two inner checks are
        ' reached only for two or more pages, where page 1 and the last page can't be the same
        ' page.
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

    Private Sub FrmReportRubriques_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Hides the window right away while it closes; the Shown handler is what sets the opacity
        ' back.
        Me.Opacity = 0
    End Sub

    Private Sub FrmReportRubriques_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ReportViewer1.ShowParameterPrompts = True

        '--Ajout filtre societe
        TblSocieteBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"

        '--data societe
        Me.TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)

        Me.V_RubriqueTableAdapter.Fill(Me.TaxDataSet.V_Rubrique)

        'formate nom et prenom de l'utilisateur en cours et date du jour
        Dim datePrinted As String = "Edité le : " & Date.Today.ToLongDateString & " à " & TimeOfDay.ToShortTimeString

        ' The company combo's displayed text, not its selected value, becomes the str_user
        ' parameter.
        Dim str_User As String = MainMenuUI.CmbSoc.Text

        ' Bound before the filter is set: Mono's BindingSource clears the RowFilter of a view it takes.
        ' Binding the DefaultView makes the document filter and the Cod_Rub sort reach the report
        ' source named "TaxDataSet_V_Rubrique".
        Me.V_RubriqueBindingSource.DataSource = Me.TaxDataSet.V_Rubrique.DefaultView
        ' Unchecked means filter by the selected document's code; checked leaves the view
        ' unfiltered, and the str_com parameter below follows the same choice.
        If FrmRubriques.MetroCheckBox1.Checked = False Then
            TaxDataSet.V_Rubrique.DefaultView.RowFilter = "Cod_Doc='" & FrmRubriques.CmbDocument.SelectedValue & "'"
        End If

        ' Rubrics reach the report sorted by Cod_Rub, smallest first.
        Me.TaxDataSet.V_Rubrique.DefaultView.Sort = "Cod_Rub" & " " & "ASC"

        ReportViewer1.ShowParameterPrompts = True

        ReportViewer1.ZoomMode = ZoomMode.Percent
        ' Only when the zoom combo is empty is index 0 picked. That fires
        ' CmbZoom_SelectedIndexChanged, which turns the Percent mode set above into PageWidth.
        If CmbZoom.Text = Nothing Then
            CmbZoom.SelectedIndex = 0
        End If


        'instance de classes
        Dim CdateTime As ReportParameter = New ReportParameter("Date_Time", datePrinted)
        ' Page_Number is passed as an empty string.
        Dim CPage_Number As ReportParameter = New ReportParameter("Page_Number", "")

        ' The company code is set before Company_Name is called, and str_company is read only
        ' after that call.
        ClassCon.str_cod_company = MainMenuUI.CmbSoc.SelectedValue

        'rechercher le raison sociale
        ClassCon.Company_Name()

        Dim CstrComp As ReportParameter = New ReportParameter("str_company", ClassCon.str_company)
        Dim CstrUser As ReportParameter = New ReportParameter("str_user", str_User)
        ' The logo is read as a file path next to the executable, which is why external images are
        ' turned on below.
        Dim CstrImg As ReportParameter = New ReportParameter("str_img", System.AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")

        'filtre doc
        Dim strDoc As String = ""

        If FrmRubriques.MetroCheckBox1.Checked = False Then
            strDoc = FrmRubriques.CmbDocument.Text
        Else
            strDoc = "Tous les documents"
        End If

        'instance de classes
        Dim CstrDoc As ReportParameter = New ReportParameter("str_com", strDoc)

        ' This must be set before rendering, or the report can't load the file-path logo. Each
        ' parameter name in SetParameters must match one that the report defines.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        Me.ReportViewer1.LocalReport.SetParameters(New ReportParameter() {CdateTime, CPage_Number, CstrComp, CstrUser, CstrImg, CstrDoc})
        Me.ReportViewer1.RefreshReport()

    End Sub

    Private Sub FrmReportRubriques_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated, Me.Deactivate
        ' Runs each time the form gains or loses focus, and any exception is swallowed so
        ' switching windows isn't interrupted.
        Try
            'Using Clean RAM
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        Me.ReportViewer1.PrintDialog()
    End Sub

    Private Sub CmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPDF.Click
        Dim sfd As SaveFileDialog = New SaveFileDialog
        sfd.CreatePrompt = True
        sfd.FileName = "Rapport-Rubriques"
        sfd.Filter = "Fichiers PDF (*.pdf) |*.pdf"
        If sfd.ShowDialog = DialogResult.OK Then

            ' Renders the whole report as PDF bytes in memory. FileMode.Create then replaces any
            ' file already at the chosen path.
            Dim Bytes() As Byte = Me.ReportViewer1.LocalReport.Render( _
                                  "PDF", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

            Using Stream As New FileStream(sfd.FileName, FileMode.Create)
                Stream.Write(Bytes, 0, Bytes.Length)
            End Using
        End If
    End Sub

    Private Sub CmdEXCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEXCEL.Click

        Dim sfd As SaveFileDialog = New SaveFileDialog
        sfd.CreatePrompt = True
        sfd.FileName = "Rapport-Rubriques"
        sfd.Filter = "Fichiers EXCEL (*.xls) |*.xls"

        If sfd.ShowDialog = DialogResult.OK Then

            Dim deviceInfo As String = " Nothing"
            Dim mimeType As String = " Nothing"
            Dim bytes As Byte()

            ' The Excel bytes are written with File.Create, which also replaces an existing file.
            bytes = Me.ReportViewer1.LocalReport.Render("Excel", Nothing, deviceInfo, mimeType, ".xls", _
            Nothing, Nothing)
            Using fs As System.IO.FileStream = System.IO.File.Create(sfd.FileName)

                fs.Write(bytes, 0, bytes.Length)
            End Using

        End If

    End Sub

    Private Sub CmbZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbZoom.SelectedIndexChanged

        ' Index 0 fits the page width and 1 shows the full page. Indexes 2 to 8 are fixed percents
        ' from 500 down to 25; for example, index 5 gives 100 percent.
        Select Case CmbZoom.SelectedIndex

            Case 0 : ReportViewer1.ZoomMode = ZoomMode.PageWidth
            Case 1 : ReportViewer1.ZoomMode = ZoomMode.FullPage
            Case 2 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 500
            Case 3 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 200
            Case 4 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 150
            Case 5 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 100
            Case 6 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 75
            Case 7 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 50
            Case 8 : ReportViewer1.ZoomMode = ZoomMode.Percent : ReportViewer1.ZoomPercent = 25

        End Select

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        ReportViewer1.CurrentPage = 1
        Call Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' Previous and Next change the page by one without a bounds check; Load_Pages_Count turns
        ' the arrows off at the ends. From page 2 of 3, Next goes to page 3 and turns Next and
        ' Last off.
        ReportViewer1.CurrentPage -= 1
        Call Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        ReportViewer1.CurrentPage += 1
        Call Load_Pages_Count()
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        ReportViewer1.CurrentPage = ReportViewer1.LocalReport.GetTotalPages
        Call Load_Pages_Count()
    End Sub

    ''' <summary>
    ''' Also handles RenderingComplete, so the page count and arrows refresh after every render, not
    ''' just when the form first appears.
    ''' </summary>
    Private Sub FrmReportRubriques_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown, ReportViewer1.RenderingComplete
        Call Load_Pages_Count()
        Me.Opacity = 100
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    '-- Maximise Button
    Private Sub BtnMaximaze_Click(sender As Object, e As EventArgs) Handles BtnMaximaze.Click
        If WindowState = FormWindowState.Normal Then
            ' The maximum size is capped to the primary screen's working area before maximizing,
            ' so the maximized window stays within it. The button image switches to the restore
            ' icon, and back on restore.
            Me.MaximumSize = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Size
            Me.WindowState = FormWindowState.Maximized
            Me.BtnMaximaze.Image = My.Resources.restorewindowuiwhite32
            Refresh()
        Else
            Me.WindowState = FormWindowState.Normal
            Me.BtnMaximaze.Image = My.Resources.maximizewindowuiwhite32
        End If
    End Sub
    '-- Minimise Button
    Private Sub BtnMinimaze_Click(sender As Object, e As EventArgs) Handles BtnMinimaze.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    '-- Form Move
    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, PicIcon.MouseMove, LblTitle.MouseMove
        If (isMouseDown) Then
            Dim mousePos As Point = Control.MousePosition
            ' Example: with the form's Left at 100 and the cursor pressed at X 150, the offset is
            ' -50; moving the cursor to X 300 puts Left at 250.
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub
    '-- Form Move
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, PicIcon.MouseUp, LblTitle.MouseUp
        ' Only a left-button release ends the drag, matching Form_MouseDown, which only starts one
        ' on the left button.
        If (e.Button = MouseButtons.Left) Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

    Private Sub PnlHead_DoubleClick(sender As Object, e As EventArgs) Handles PnlHead.DoubleClick, PicIcon.DoubleClick, LblTitle.DoubleClick
        ' Reuses the maximize button's toggle; that handler ignores its arguments, so Nothing is
        ' passed for both.
        BtnMaximaze_Click(Nothing, Nothing)
    End Sub

    Private Sub ReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles ReportViewer1.Load

    End Sub
End Class
