''' <summary>
''' Manages the company table: a grid of TblSociete rows with detail labels, plus add, edit, delete,
''' default-company and logo actions. Add and edit both fill the shared FrmSaveCompany dialog and
''' set its CmdSave.Tag to ADD or EDIT. Action_Save reads that tag to choose between an INSERT and
''' an UPDATE on the shared ClassCon connection, with AddCompanyParameters supplying the field
''' values, and then reloads the grid. The default company is stored in My.Settings by name, so edit
''' and delete keep that setting in step. On closing, the form refills the main menu's company and
''' exercise data so any changes appear there.
''' </summary>
Public Class FrmCompany
    ''' <summary>
    ''' Set while the left button is held on the header, title label or icon; the MouseMove handler
    ''' moves the form only while this is True.
    ''' </summary>
    Dim isMouseDown As Boolean = False
    Dim mouseOffset As Point

    Private Sub FrmCompany_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Refills the main menu's own copy of the company table, so companies added, renamed or
        ' deleted here appear in its combo box.
        MainMenuUI.TblSocieteTableAdapter.Fill(MainMenuUI.TaxDataSet.TblSociete)

        ' Exercises are filtered to the company now selected in the main menu before the refill,
        ' because that company may have just been renamed or removed.
        MainMenuUI.TblExerciceBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        MainMenuUI.TblExerciceTableAdapter.Fill(MainMenuUI.TaxDataSet.TblExercice)

        ' With no rows in the main grid, its navigator is disabled so there is no empty record to
        ' move through.
        If MainMenuUI.V_DataDataGridView.Rows.Count = 0 Then
            MainMenuUI.V_DataBindingNavigator.Enabled = False
        Else
            MainMenuUI.V_DataBindingNavigator.Enabled = True
        End If

        ' The main menu is refreshed only when a company, an exercise and a document are all
        ' chosen; otherwise closing stops after the refills above.
        If MainMenuUI.CmbSoc.Text = "" Or MainMenuUI.CmbEx.Text = "" Or MainMenuUI.CmbDoc.Text = "" Then Exit Sub
        MainMenuUI.CmdRefresh_Click(Nothing, Nothing)
    End Sub

    Private Sub FrmCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_Data()
    End Sub

    Private Sub Load_Data()
        ' The filter is cleared first so the reload always shows every company, not a subset left
        ' over from an earlier filter.
        TblSocieteBindingSource.Filter = Nothing
        Me.TblSocieteTableAdapter.Fill(Me.TaxDataSet.TblSociete)
    End Sub

    ''' <summary>
    ''' Runs the save selected by FrmSaveCompany.CmdSave.Tag, which CmdAdd_Click sets to ADD and
    ''' CmdEdit_Click sets to EDIT; any other tag does nothing. On an error the message appears over
    ''' this form and the dialog stays open, because Close is reached only after a successful save.
    ''' </summary>
    Public Sub Action_Save()
        Try
            Select Case FrmSaveCompany.CmdSave.Tag

                Case "ADD"
                    ' OleDb binds "?" markers by position, not by name, so the code goes first and
                    ' the 16 values from AddCompanyParameters follow in the same order as the
                    ' column list.
                    Dim mycommand As New OleDb.OleDbCommand("Insert into TblSociete(cod_soc,Lib_Soc,Abr_Soc,Adr_Soc1,Adr_Soc2,Tel_Soc,Fax_Soc,Mail_Soc,Id_Soc,Type_Id,Res_Soc,Nat_Soc,Dat_Deb,Dat_Fin,Act_Soc,Resp_Soc,Com_Soc)" & _
                        "values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", ClassCon.sqlcon)
                    mycommand.Parameters.AddWithValue("@Cod_Soc", FrmSaveCompany.Cod_socTextBox.Text)
                    AddCompanyParameters(mycommand)
                    mycommand.ExecuteNonQuery()
                    mycommand = Nothing

                    MessageBox.Show(FrmSaveCompany, "Société ajoutée avec succès", "Sociétés", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Load_Data()
                    FrmSaveCompany.Close()

                Case "EDIT"
                    ' Captures the company name (second selected cell) before the update, so it
                    ' can be matched against the stored default, which is kept by name.
                    Dim def_compy As String = Me.TblSocieteDataGridView.SelectedCells(1).Value
                    ' The sixteen SET markers take AddCompanyParameters' values in order, and the
                    ' WHERE marker comes last, which is why the code parameter is added after
                    ' them.
                    Dim mycommand As New OleDb.OleDbCommand("Update TblSociete set Lib_Soc=?,Abr_Soc=?,Adr_Soc1=?,Adr_Soc2=?,Tel_Soc=?,Fax_Soc=?,Mail_Soc=?,Id_Soc=?,Type_Id=?,Res_Soc=?,nat_Soc=?,Dat_Deb=?,Dat_Fin=?,Act_Soc=?,Resp_Soc=?,Com_Soc=? where cod_soc=?", ClassCon.sqlcon)
                    AddCompanyParameters(mycommand)
                    mycommand.Parameters.AddWithValue("@Cod_Soc", FrmSaveCompany.Cod_socTextBox.Text)
                    mycommand.ExecuteNonQuery()
                    mycommand = Nothing

                    ' If the edited company was the default, the setting, the button caption and
                    ' the main menu combo all switch to the new name, so the old name is no longer
                    ' referenced.
                    If My.Settings.default_company = def_compy Then
                        My.Settings.default_company = FrmSaveCompany.Lib_SocTextBox.Text
                        My.Settings.Save()
                        CmdDefaultCompany.Text = FrmSaveCompany.Lib_SocTextBox.Text
                        MainMenuUI.CmbSoc.Text = FrmSaveCompany.Lib_SocTextBox.Text
                    End If

                    MessageBox.Show(FrmSaveCompany, "Société modifiée avec succès", "Sociétés", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCompany.Close()

            End Select
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the sixteen non-key values in a fixed order that both the INSERT and UPDATE statements
    ''' depend on; reordering these lines would shift values into the wrong columns. The three combo
    ''' boxes contribute their Tag rather than their text, and Convert.ToString turns a missing Tag
    ''' into an empty string.
    ''' </summary>
    Private Sub AddCompanyParameters(ByVal cmd As OleDb.OleDbCommand)
        cmd.Parameters.AddWithValue("@Lib_Soc", FrmSaveCompany.Lib_SocTextBox.Text)
        cmd.Parameters.AddWithValue("@Abr_Soc", FrmSaveCompany.TxtAbr.Text)
        cmd.Parameters.AddWithValue("@Adr_Soc1", FrmSaveCompany.Adr_SocTextBox.Text)
        cmd.Parameters.AddWithValue("@Adr_Soc2", FrmSaveCompany.Adr_Soc2TextBox.Text)
        cmd.Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
        cmd.Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
        cmd.Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
        cmd.Parameters.AddWithValue("@Id_Soc", FrmSaveCompany.TxtId.Text)
        cmd.Parameters.AddWithValue("@Type_Id", Convert.ToString(FrmSaveCompany.CmbTypeId.Tag))
        cmd.Parameters.AddWithValue("@Res_Soc", Convert.ToString(FrmSaveCompany.CmbResident.Tag))
        cmd.Parameters.AddWithValue("@Nat_Soc", Convert.ToString(FrmSaveCompany.CmbNat.Tag))
        cmd.Parameters.AddWithValue("@Dat_Deb", FrmSaveCompany.TxtDatDeb.Text)
        cmd.Parameters.AddWithValue("@Dat_Fin", FrmSaveCompany.TxtDatFin.Text)
        cmd.Parameters.AddWithValue("@Act_Soc", FrmSaveCompany.TxtAct.Text)
        cmd.Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.TxtResp.Text)
        cmd.Parameters.AddWithValue("@Com_Soc", FrmSaveCompany.TxtCom.Text)
    End Sub

    Private Sub CmdAdd_Click(sender As Object, e As EventArgs) Handles CmdAdd.Click
        ' An empty product key means the application is not activated, so no company can be added
        ' at all.
        If My.Settings.product_key_liasse = "" Then
            MessageBox.Show(Me, "Application non activée", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim cnt As Integer = 0

        ' The local variable only points at the shared ClassCon.mycommand; setting it to Nothing
        ' afterwards leaves the shared command, with its connection and text, ready for the reader
        ' below.
        Dim mycommand As OleDb.OleDbCommand = ClassCon.mycommand
        mycommand.Connection = ClassCon.sqlcon
        mycommand.CommandText = "select Count('X') from TblSociete"
        mycommand = Nothing

        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
        ' The count query returns one row, so the loop runs once and converts the text to an
        ' Integer.
        While ClassCon.SQLread.Read
            cnt = ClassCon.SQLread.Item(0).ToString
        End While
        ClassCon.SQLread.Close()

        ' Each of the two license keys caps the number of companies: with the first key, adding is
        ' refused once one company exists, and with the second, once five exist.
        If My.Settings.product_key_liasse = "<PRODUCT_KEY_1>" AndAlso cnt = 1 Then
            MessageBox.Show(Me, "Votre licence nous vous permet pas d'ajouter d'autres sociétés", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf My.Settings.product_key_liasse = "<PRODUCT_KEY_2>" AndAlso cnt = 5 Then
            MessageBox.Show(Me, "Votre licence nous vous permet pas d'ajouter d'autres sociétés", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        FrmSaveCompany.CmdSave.Tag = "ADD"
        FrmSaveCompany.PicIcon.Image = My.Resources.Resources.addmetrowhite32
        ' Proposes the code after the highest one, padded to three digits: "003" gives "004", even
        ' when an earlier company was deleted. The field stays editable.
        FrmSaveCompany.Cod_socTextBox.Text = (Val(Me.TaxDataSet.TblSociete.Compute("Max(Cod_Soc)", "").ToString) + 1).ToString.PadLeft(3, "0"c)
        ' The code can be typed only when adding; edit mode locks it, because the UPDATE locates
        ' the row by this code.
        FrmSaveCompany.Cod_socTextBox.Enabled = True
        FrmSaveCompany.Lib_SocTextBox.Text = Nothing
        FrmSaveCompany.TxtAbr.Text = Nothing
        FrmSaveCompany.Adr_SocTextBox.Text = Nothing
        FrmSaveCompany.Adr_Soc2TextBox.Text = Nothing
        FrmSaveCompany.Tel_SocTextBox.Text = Nothing
        FrmSaveCompany.Fax_SocTextBox.Text = Nothing
        FrmSaveCompany.Mail_SocTextBox.Text = Nothing
        FrmSaveCompany.TxtId.Text = Nothing
        ' The three combos reset to their first entry, and the fiscal period defaults to the full
        ' year, 01/01 to 31/12.
        FrmSaveCompany.CmbTypeId.SelectedIndex = 0
        FrmSaveCompany.CmbResident.SelectedIndex = 0
        FrmSaveCompany.CmbNat.SelectedIndex = 0
        FrmSaveCompany.TxtDatDeb.Text = "01/01"
        FrmSaveCompany.TxtDatFin.Text = "31/12"
        FrmSaveCompany.TxtAct.Text = Nothing
        FrmSaveCompany.TxtResp.Text = Nothing
        FrmSaveCompany.TxtCom.Text = Nothing
        FrmSaveCompany.LblTitle.Text = "Ajouter"
        FrmSaveCompany.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the dialog from the current row. The first five selected cells supply code, name,
    ''' abbreviation and both address lines, and the remaining fields are read from the detail
    ''' labels beside the grid.
    ''' </summary>
    Private Sub CmdEdit_Click(sender As Object, e As EventArgs) Handles CmdEdit.Click
        FrmSaveCompany.PicIcon.Image = My.Resources.Resources.editmetrowhite32
        FrmSaveCompany.Cod_socTextBox.Enabled = False

        With Me.TblSocieteDataGridView
            FrmSaveCompany.Cod_socTextBox.Text = .SelectedCells(0).Value.ToString
            FrmSaveCompany.Lib_SocTextBox.Text = .SelectedCells(1).Value.ToString
            FrmSaveCompany.TxtAbr.Text = .SelectedCells(2).Value.ToString
            FrmSaveCompany.Adr_SocTextBox.Text = .SelectedCells(3).Value.ToString
            FrmSaveCompany.Adr_Soc2TextBox.Text = .SelectedCells(4).Value.ToString
        End With

        FrmSaveCompany.Tel_SocTextBox.Text = LblTel.Text
        FrmSaveCompany.Fax_SocTextBox.Text = LblFax.Text
        FrmSaveCompany.Mail_SocTextBox.Text = LinkMail.Text
        FrmSaveCompany.TxtId.Text = LblId.Text

        ' The label Tags hold the stored codes. Type "1" to "4" map to combo indexes 0 to 3; for
        ' example, "3" selects index 2. An unmatched tag leaves the combo where it was.
        If LblType.Tag.ToString = "1" Then
            FrmSaveCompany.CmbTypeId.SelectedIndex = 0
        ElseIf LblType.Tag.ToString = "2" Then
            FrmSaveCompany.CmbTypeId.SelectedIndex = 1
        ElseIf LblType.Tag.ToString = "3" Then
            FrmSaveCompany.CmbTypeId.SelectedIndex = 2
        ElseIf LblType.Tag.ToString = "4" Then
            FrmSaveCompany.CmbTypeId.SelectedIndex = 3
        End If

        ' Resident "O" selects index 0 and "N" selects index 1.
        If LblResident.Tag.ToString = "O" Then
            FrmSaveCompany.CmbResident.SelectedIndex = 0
        ElseIf LblResident.Tag.ToString = "N" Then
            FrmSaveCompany.CmbResident.SelectedIndex = 1
        End If

        ' Nature codes G, B, A, C and O map to indexes 0 to 4 in that order, the same order
        ' CellEnter uses for the label text.
        If LblNat.Tag.ToString = "G" Then
            FrmSaveCompany.CmbNat.SelectedIndex = 0
        ElseIf LblNat.Tag.ToString = "B" Then
            FrmSaveCompany.CmbNat.SelectedIndex = 1
        ElseIf LblNat.Tag.ToString = "A" Then
            FrmSaveCompany.CmbNat.SelectedIndex = 2
        ElseIf LblNat.Tag.ToString = "C" Then
            FrmSaveCompany.CmbNat.SelectedIndex = 3
        ElseIf LblNat.Tag.ToString = "O" Then
            FrmSaveCompany.CmbNat.SelectedIndex = 4
        End If

        FrmSaveCompany.TxtDatDeb.Text = LblDateDeb.Text
        FrmSaveCompany.TxtDatFin.Text = LblDateFin.Text
        FrmSaveCompany.TxtAct.Text = LblAct.Text
        FrmSaveCompany.TxtResp.Text = LblResp.Text
        FrmSaveCompany.TxtCom.Text = LblCom.Text

        FrmSaveCompany.CmdSave.Tag = "EDIT"
        FrmSaveCompany.LblTitle.Text = "Modifier"
        FrmSaveCompany.ShowDialog()
    End Sub

    Private Sub CmdDelete_Click(sender As Object, e As EventArgs) Handles CmdDelete.Click
        ' The company currently selected in the main menu cannot be deleted; the selected row's
        ' code is compared with the combo's value.
        If MainMenuUI.CmbSoc.SelectedValue <> Me.TblSocieteDataGridView.SelectedCells(0).Value Then

            Try
                If MessageBox.Show(Me, "Êtes-vous sûr que vous voulez supprimer la société ?", "Sociétés", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    Dim compy As String = Me.TblSocieteDataGridView.SelectedCells(1).Value

                    Dim mycommand As New OleDb.OleDbCommand("Delete from TblSociete where cod_soc=?", ClassCon.sqlcon)
                    mycommand.Parameters.AddWithValue("@Cod_Soc", Me.TblSocieteDataGridView.SelectedCells(0).Value.ToString)
                    mycommand.ExecuteNonQuery()
                    mycommand = Nothing

                    ' Deleting the default company clears the stored default and the button
                    ' caption, so no deleted name stays recorded.
                    If My.Settings.default_company = compy Then
                        My.Settings.default_company = Nothing
                        My.Settings.Save()
                        CmdDefaultCompany.Text = Nothing
                    End If

                    ' The row is removed from the list directly instead of reloading. Selection
                    ' moves to the row above, or to the new first row: deleting row 3 selects row
                    ' 2, deleting row 0 selects the former row 1. The row goes through the
                    ' BindingSource: Mono's Rows.Remove on a bound grid drops its last row instead.
                    If Me.TblSocieteDataGridView.Rows.Count >= 2 Then
                        ' The target row is computed before the removal, while CurrentCell still
                        ' refers to the row being deleted.
                        Dim r As Integer = Me.TblSocieteDataGridView.CurrentCell.RowIndex - 1
                        If r < 0 Then r = 0
                        Me.TblSocieteBindingSource.Remove(Me.TblSocieteDataGridView.SelectedRows(0).DataBoundItem)
                        Me.TblSocieteDataGridView.Rows(r).Selected = True 'To set the selection track.
                    Else
                        Me.TblSocieteBindingSource.Remove(Me.TblSocieteDataGridView.SelectedRows(0).DataBoundItem)
                    End If
                Else
                    Exit Sub
                End If

            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show(Me, "Vous n'avez pas le droit de supprimer la société actuelle", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        Load_Data()
    End Sub

    Private Sub CmdExit_Click(sender As Object, e As EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblSocieteDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TblSocieteDataGridView.CellDoubleClick
        ' The navigator's count text reads "de 0" when the grid is empty, so a double-click then
        ' opens nothing instead of editing a missing row.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(sender As Object, e As EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Row-dependent buttons follow the count text, so they become disabled whenever the list
        ' is empty and enabled again once it has rows.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultCompany.Enabled = False
            CmdLogo.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultCompany.Enabled = True
            CmdLogo.Enabled = True
        End If
    End Sub

    Private Sub FrmCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs each time the form gains or loses focus; any error is discarded so switching
            ' windows never shows a message.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CmdLogo_Click(sender As Object, e As EventArgs) Handles CmdLogo.Click
        Dim open As New OpenFileDialog
        open.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        open.Title = "Ajouter un logo"
        open.FileName = ""
        open.Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
        open.RestoreDirectory = True

        ' The image is shown at once and then stored in the database for the selected company.
        If open.ShowDialog = DialogResult.OK Then

            Try
                Dim Bmp As Image = New Bitmap(open.FileName)
                ' The previous bitmap is released, and with it the file it was read from.
                If LOGOPictureBox.Image IsNot Nothing Then LOGOPictureBox.Image.Dispose()
                LOGOPictureBox.Image = Bmp

                Dim dt As New DataTable
                Dim cmd As New OleDb.OleDbCommand("select * from TblSociete where cod_soc =?", ClassCon.sqlcon)
                cmd.Parameters.AddWithValue("@Cod_Soc", Me.TblSocieteDataGridView.SelectedCells(0).Value.ToString)
                Dim da As New OleDb.OleDbDataAdapter(cmd)
                ' The command builder generates the UPDATE from the select-all query, so da.Update
                ' can write the changed row back without a hand-written statement.
                Dim cb As New OleDb.OleDbCommandBuilder(da)

                da.Fill(dt)

                Dim img() As Byte
                img = System.IO.File.ReadAllBytes(open.FileName)
                Dim dr As DataRow

                ' If no row matches the code, Rows(0) raises an error, which the Catch shows as a
                ' message.
                dr = dt.Rows(0)
                ' The file's bytes are stored exactly as read, not re-encoded from the displayed
                ' bitmap.
                dr("Logo") = img.ToArray

                Application.DoEvents()
                da.Update(dt)

            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub CmdDefaultCompany_Click(sender As Object, e As EventArgs) Handles CmdDefaultCompany.Click
        ' The default is saved as the company name from the second selected cell, the same value
        ' Action_Save and CmdDelete_Click compare against.
        My.Settings.default_company = Me.TblSocieteDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultCompany.Text = Me.TblSocieteDataGridView.SelectedCells(1).Value
    End Sub

    Private Sub LinkMail_Click(sender As Object, e As EventArgs) Handles LinkMail.Click
        ' An empty address is ignored; otherwise a mailto link is passed to the shell through the
        ' shared ClassCon.p process, which opens the system mail handler.
        If LinkMail.Text = "" Then Exit Sub
        Try
            With ClassCon.p
                .StartInfo.FileName = "mailto:" & LinkMail.Text
                .StartInfo.Verb = "Open"
                .StartInfo.CreateNoWindow = True
                .Start()
            End With
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the stored codes in each label's Tag into readable text whenever a cell is entered;
    ''' a code outside these lists leaves the label's text unchanged.
    ''' </summary>
    Private Sub TblSocieteDataGridView_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles TblSocieteDataGridView.CellEnter
        If LblType.Tag.ToString = "1" Then
            LblType.Text = "M.F"
        ElseIf LblType.Tag.ToString = "2" Then
            LblType.Text = "C.I.N"
        ElseIf LblType.Tag.ToString = "3" Then
            LblType.Text = "Numéro carte Séjour"
        ElseIf LblType.Tag.ToString = "4" Then
            LblType.Text = "Autre Identifiant"
        End If

        If LblResident.Tag.ToString = "O" Then
            LblResident.Text = "Oui"
        ElseIf LblResident.Tag.ToString = "N" Then
            LblResident.Text = "Non"
        End If

        If LblNat.Tag.ToString = "G" Then
            LblNat.Text = "Cas General"
        ElseIf LblNat.Tag.ToString = "B" Then
            LblNat.Text = "Banques"
        ElseIf LblNat.Tag.ToString = "A" Then
            LblNat.Text = "Assurances"
        ElseIf LblNat.Tag.ToString = "C" Then
            LblNat.Text = "Association"
        ElseIf LblNat.Tag.ToString = "O" Then
            LblNat.Text = "OPCVM"
        End If
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(sender As Object, e As MouseEventArgs) Handles LblTitle.MouseMove, PicIcon.MouseMove, PnlHead.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            ' The form follows the cursor by the stored offset. For example, with the form at
            ' (100,50) and a press at (130,60), the offset is (-30,-10); moving the cursor to
            ' (200,90) then places the form at (170,80).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(sender As Object, e As MouseEventArgs) Handles LblTitle.MouseUp, PicIcon.MouseUp, PnlHead.MouseUp
        ' Releasing the left button ends the drag, so later mouse moves no longer reposition the
        ' form.
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(sender As Object, e As MouseEventArgs) Handles LblTitle.MouseDown, PicIcon.MouseDown, PnlHead.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' The offset is the form's position from the screen cursor, so MouseMove can add it
            ' straight to the cursor wherever the header, label or icon was pressed.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

End Class
