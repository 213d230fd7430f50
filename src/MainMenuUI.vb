''' <summary>
''' The main menu: the choice of company, year and document, the V_Data grid of that choice, and
''' the buttons that open the other forms. Closing it ends the program.
''' </summary>
Public Class MainMenuUI
    Public strInfos As String = ""
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point

    Private Sub MainMenuUI_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LblTitle.Text = My.Application.Info.Title
        Try
            Me.TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)
            Me.TblExerciceTableAdapter.Fill(Me.TaxDataSet.TblExercice)
            Me.TblDocumentTableAdapter.Fill(Me.TaxDataSet.TblDocument)
            ' The default company is kept by its label; without it the first company is chosen.
            CmbSoc.SelectedIndex = CmbSoc.FindStringExact(My.Settings.default_company)
            ChooseFirst()
            CmbSoc_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CmbSoc_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CmbSoc.SelectedIndexChanged
        TblExerciceBindingSource.Filter = "Cod_Soc='" & CmbSoc.SelectedValue & "'"
        CmbEx.SelectedIndex = Math.Min(0, CmbEx.Items.Count - 1)
    End Sub

    ''' <summary>
    ''' Mono leaves a bound combo without a choice when its list is filled again (as the other forms
    ''' do when they close); the first item is chosen then, as WinForms does on Windows.
    ''' </summary>
    Private Sub ChoiceList_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblSocieteBindingSource.ListChanged, TblExerciceBindingSource.ListChanged, TblDocumentBindingSource.ListChanged
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf ChooseFirst))
    End Sub

    Private Sub ChooseFirst()
        For Each cmb As ComboBox In {CmbSoc, CmbEx, CmbDoc}
            If cmb.SelectedIndex < 0 AndAlso cmb.Items.Count > 0 Then cmb.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' Shows the V_Data rows of the chosen company, year and document, and keeps the year and the
    ''' document in ClassCon.strEx and ClassCon.strDoc, and the choice in strInfos, for the reports.
    ''' </summary>
    Public Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRefresh.Click
        ClassCon.strEx = CmbEx.Text
        ClassCon.strDoc = Convert.ToString(CmbDoc.SelectedValue)
        strInfos = "Société " & CmbSoc.Text & ", Exercice " & CmbEx.Text & ", " & CmbDoc.Text
        Try
            V_DataBindingSource.Filter = "Cod_Soc='" & CmbSoc.SelectedValue & "' and Lib_Ex='" & ClassCon.strEx & "' and Cod_Doc='" & ClassCon.strDoc & "'"
            Me.V_DataTableAdapter.Fill(Me.TaxDataSet.V_Data)
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        V_DataBindingNavigator.Enabled = V_DataDataGridView.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' Shows a form modally, then disposes of its default instance so the next opening loads it
    ''' anew.
    ''' </summary>
    Private Sub ShowForm(ByVal frm As Form)
        frm.ShowDialog(Me)
        frm.Dispose()
    End Sub

    Private Sub BtnCompany_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCompany.Click
        ShowForm(FrmCompany)
    End Sub

    Private Sub BtnExercices_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExercices.Click
        ShowForm(FrmExercices)
    End Sub

    Private Sub BtnDocuments_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDocuments.Click
        ShowForm(FrmDocuments)
    End Sub

    Private Sub BtnRubriques_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRubriques.Click
        ShowForm(FrmRubriques)
    End Sub

    Private Sub BtnRubCpt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRubCpt.Click
        ShowForm(FrmRubCpt)
    End Sub

    Private Sub BtnBalance_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBalance.Click
        ShowForm(FrmReportBalance)
    End Sub

    ''' <summary>
    ''' The first document has its own report; the others share one.
    ''' </summary>
    Private Sub BtnReportData_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnReportData.Click
        If CmbSoc.Text = "" Or CmbEx.Text = "" Or CmbDoc.Text = "" Then Exit Sub
        CmdRefresh_Click(Nothing, Nothing)
        If CmbDoc.SelectedIndex = 0 Then
            ShowForm(FrmReportDataDoc1)
        Else
            ShowForm(FrmReportDataDocs)
        End If
    End Sub

    Private Sub BtnUpdates_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUpdates.Click
        ShowForm(FrmCheckUpdatesMetro)
    End Sub

    Private Sub BtnAdmin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAdmin.Click
        ShowForm(FrmAdmin)
    End Sub

    Private Sub BtnAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAbout.Click
        ShowForm(FrmAboutMetro)
    End Sub

    Private Sub BtnActivation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnActivation.Click
        ShowForm(FrmActivation)
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ends the program. The settings saved in this session go to SauveParam.log first, since the
    ''' next start restores them from it.
    ''' </summary>
    Private Sub MainMenuUI_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            Sauve_Param_Global()
            System.IO.File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log", strSauveParam & Environment.NewLine)
        Catch ex As Exception
        End Try
        LoginForm.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
End Class
