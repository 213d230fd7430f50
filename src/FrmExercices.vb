' Manages the fiscal-year ("exercice") records of the company chosen on the main menu, in a grid
' bound to TblExercice and filtered on that company's Cod_Soc. The Add and Edit buttons preload
' the FrmSaveExercice dialog and set its CmdSave.Tag to "ADD" or "EDIT". Action_Save reads that
' tag and runs a parameterized insert or update on the shared ClassCon command and connection.
' Delete runs a parameterized delete and then removes the row through the binding source. Closing
' the form refilters and refills the main menu's own exercise list and refreshes it.
Imports System.Data.OleDb
Imports System.Drawing
Public Class FrmExercices
#Region "******************************** Load ********************************"
    Private Sub FrmExercices_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The filter is reapplied before the fill so that years added or deleted here show up in
        ' the main menu's list.
        MainMenuUI.TblExerciceBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        MainMenuUI.TblExerciceTableAdapter.Fill(MainMenuUI.TaxDataSet.TblExercice)

        ' The main navigator is usable only while its grid holds at least one row.
        If MainMenuUI.V_DataDataGridView.Rows.Count = 0 Then
            MainMenuUI.V_DataBindingNavigator.Enabled = False
        Else
            MainMenuUI.V_DataBindingNavigator.Enabled = True
        End If

        ' The main menu refreshes only when company, exercise and document are all chosen; Or
        ' evaluates every operand, which does no harm here.
        If MainMenuUI.CmbSoc.Text = "" Or MainMenuUI.CmbEx.Text = "" Or MainMenuUI.CmbDoc.Text = "" Then
            Exit Sub
        End If
        MainMenuUI.CmdRefresh_Click(Nothing, Nothing)
    End Sub
    Private Sub FrmExercices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Load_Data()
    End Sub
    Private Sub Load_Data()
        ' The filter narrows the binding source's view to the selected company, while Fill reloads
        ' the whole table underneath it.
        TblExerciceBindingSource.Filter = "Cod_Soc='" & MainMenuUI.CmbSoc.SelectedValue & "'"
        Me.TblExerciceTableAdapter.Fill(Me.TaxDataSet.TblExercice)
    End Sub
#End Region
#Region "******************************** Action definition ********************************"
    'Insert & Edit
    Public Sub Action_Save()
        Dim Exercice As String
        Dim Resultat As String
        Try
            Exercice = FrmSaveExercice.TxtExercice.Text
            Resultat = ""

            ' Index 0 maps to "B", and any other index, including -1 when nothing is selected,
            ' maps to "P"; CmdEdit_Click maps them back the same way.
            If FrmSaveExercice.CmbRes.SelectedIndex = 0 Then
                Resultat = "B"
            Else
                Resultat = "P"
            End If

            ' The tag comes from CmdAdd_Click or CmdEdit_Click; any other value runs neither
            ' branch and leaves the dialog open.
            Select Case FrmSaveExercice.CmdSave.Tag
                'Insert
                Case "ADD"
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' OleDb placeholders are positional, so the AddParameter calls must follow
                        ' the column order exactly; the dates go in as text for the provider to
                        ' convert.
                        .CommandText = "Insert into TblExercice(Cod_Soc,Lib_Ex,Dat_Deb,Dat_Fin,Res_Ex)" & _
                               "values(?,?,?,?,?)"
                        .Parameters.Clear()
                        Try
                            AddParameter(ClassCon.mycommand, Convert.ToString(MainMenuUI.CmbSoc.SelectedValue))
                            AddParameter(ClassCon.mycommand, Exercice)
                            AddParameter(ClassCon.mycommand, FrmSaveExercice.TxtDateDeb.Text)
                            AddParameter(ClassCon.mycommand, FrmSaveExercice.TxtDateFin.Text)
                            AddParameter(ClassCon.mycommand, Resultat)

                            .ExecuteNonQuery()
                        Finally
                            ' Clearing in Finally stops the shared command from carrying these
                            ' values into its next use, even when ExecuteNonQuery throws.
                            .Parameters.Clear()
                        End Try
                    End With
                    ' The timer is started before the modal box opens, so its tick can send Enter
                    ' to dismiss the box automatically.
                    Timer1.Start()
                    MessageBox.Show(FrmSaveExercice, "Exercice ajouté avec succès", "Exercices", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Answered before the tick, the box is gone: the tick must not send Enter elsewhere.
                    Timer1.Stop()
                    ' After an insert the grid is reloaded so the new row appears, while the edit
                    ' branch patches cells in place instead.
                    Load_Data()
                    FrmSaveExercice.Close()
                Case "EDIT"

                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' Lib_Ex is a key here and cannot change, because CmdEdit_Click disables
                        ' TxtExercice; the two WHERE values are added last to match the
                        ' placeholder order.
                        .CommandText = "Update TblExercice set Dat_Deb=?, Dat_Fin=?, Res_Ex=? where Cod_Soc=? and Lib_Ex=?"
                        .Parameters.Clear()
                        Try
                            AddParameter(ClassCon.mycommand, FrmSaveExercice.TxtDateDeb.Text)
                            AddParameter(ClassCon.mycommand, FrmSaveExercice.TxtDateFin.Text)
                            AddParameter(ClassCon.mycommand, Resultat)
                            AddParameter(ClassCon.mycommand, Convert.ToString(MainMenuUI.CmbSoc.SelectedValue))
                            AddParameter(ClassCon.mycommand, Exercice)
                            .ExecuteNonQuery()
                        Finally
                            .Parameters.Clear()
                        End Try
                    End With
                    With Me.TblExerciceDataGridView
                        ' Cells are written by their position in SelectedCells, the same positions
                        ' CmdEdit_Click reads, so the selection must span the edited row; CDate
                        ' throws on unparsable text and the dialog stays open.
                        .SelectedCells(1).Value = CDate(FrmSaveExercice.TxtDateDeb.Text).ToShortDateString
                        .SelectedCells(2).Value = CDate(FrmSaveExercice.TxtDateFin.Text).ToShortDateString
                        .SelectedCells(3).Value = Resultat
                    End With

                    FrmSaveExercice.Close()
            End Select

        Catch ex As Exception
            ' Any failure, whether database or date parsing, lands here before
            ' FrmSaveExercice.Close, so the user can correct the dialog.
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Creates an unnamed parameter through the command's own factory, so only the order of calls
    ''' binds it to a placeholder.
    ''' </summary>
    Private Shared Sub AddParameter(ByVal command As System.Data.IDbCommand, ByVal value As Object)
        Dim parameter As System.Data.IDbDataParameter = command.CreateParameter()
        parameter.Value = value
        command.Parameters.Add(parameter)
    End Sub
#End Region
#Region "********************************** Button Add,Edit,Delete,Refresh, Exit ****************************"
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveExercice.CmdSave.Tag = "ADD"
        FrmSaveExercice.PicIcon.Image = My.Resources.addmetrowhite32
        FrmSaveExercice.TxtExercice.Enabled = True
        FrmSaveExercice.TxtExercice.Text = Nothing
        ' Defaults to the current calendar year in day/month/year text; for a current year Y the
        ' fields read 01/01/Y and 31/12/Y.
        FrmSaveExercice.TxtDateDeb.Text = "01/01/" & Today.Year
        FrmSaveExercice.TxtDateFin.Text = "31/12/" & Today.Year
        FrmSaveExercice.LblTitle.Text = "Ajouter"
        FrmSaveExercice.ShowDialog()
    End Sub
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        FrmSaveExercice.PicIcon.Image = My.Resources.editmetrowhite32
        ' The exercise name identifies the row in the update, so it is shown but locked.
        FrmSaveExercice.TxtExercice.Enabled = False
        With Me.TblExerciceDataGridView
            FrmSaveExercice.TxtExercice.Text = .SelectedCells(0).Value.ToString
            ' Stored values go through text and CDate to appear as short dates in the dialog.
            FrmSaveExercice.TxtDateDeb.Text = CDate(.SelectedCells(1).Value.ToString).ToShortDateString
            FrmSaveExercice.TxtDateFin.Text = CDate(.SelectedCells(2).Value.ToString).ToShortDateString

            ' Any stored value other than "B" shows as the second choice.
            If .SelectedCells(3).Value.ToString = "B" Then
                FrmSaveExercice.CmbRes.SelectedIndex = 0
            Else
                FrmSaveExercice.CmbRes.SelectedIndex = 1
            End If
        End With

        FrmSaveExercice.CmdSave.Tag = "EDIT"
        FrmSaveExercice.LblTitle.Text = "Modifier"
        FrmSaveExercice.ShowDialog()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            Dim Existance As Boolean
            ' Only a Yes answer deletes; No falls through to Exit Sub.
            If MessageBox.Show(Me, "Êtes-vous sûr que vous voulez supprimer l'exercice ?", "Exercices", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim LigneNumero As Integer

                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    .CommandText = "Delete from TblExercice where Cod_Soc=? and Lib_Ex=?"
                    .Parameters.Clear()
                    Try
                        AddParameter(ClassCon.mycommand, Convert.ToString(MainMenuUI.CmbSoc.SelectedValue))
                        ' The first selected cell supplies Lib_Ex, which together with the company
                        ' code identifies the row to delete.
                        AddParameter(ClassCon.mycommand, TblExerciceDataGridView.SelectedCells(0).Value.ToString)
                        .ExecuteNonQuery()
                    Finally
                        .Parameters.Clear()
                    End Try
                End With

                'Recupérer la ligne à sélectionnée aprés suppression
                ' The row goes through the BindingSource: Mono's Rows.Remove on a bound grid drops
                ' its last row and keeps the deleted one.
                Existance = TblExerciceDataGridView.Rows.Count >= 2
                ' With two or more rows there is a neighbour left to select after the removal.
                If Existance = True Then
                    ' The row above the deleted one is selected. Deleting row 3 selects row 2,
                    ' while deleting row 0 selects row 0, which is then the former row 1.
                    If TblExerciceDataGridView.CurrentCell.RowIndex = 0 Then
                        LigneNumero = TblExerciceDataGridView.CurrentCell.RowIndex
                    Else
                        LigneNumero = TblExerciceDataGridView.CurrentCell.RowIndex - 1
                    End If
                    TblExerciceBindingSource.Remove(Me.TblExerciceDataGridView.SelectedRows(0).DataBoundItem)
                    TblExerciceDataGridView.Rows(LigneNumero).Selected = True
                Else
                    ' With a single row nothing remains to select, so the row is only removed.
                    TblExerciceBindingSource.Remove(Me.TblExerciceDataGridView.SelectedRows(0).DataBoundItem)
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
    End Sub

#End Region
#Region "********************************DataGridView********************************"
    Private Sub TblExerciceDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblExerciceDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the list is empty; editing then would read
        ' cells of a row that does not exist.
        If BindingNavigatorCountItem.Text = "de 0" Then
            Exit Sub
        End If
        CmdEdit_Click(Nothing, Nothing)
    End Sub
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Edit and Delete follow the count text, so they turn off whenever the filtered list
        ' becomes empty.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False : CmdDelete.Enabled = False
        Else
            CmdEdit.Enabled = True : CmdDelete.Enabled = True
        End If
    End Sub
#End Region
#Region "********************************KeyDown********************************"
    Private Sub FrmExercices_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form, which runs the FormClosing refresh of the main menu.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
#End Region
#Region "********************************Form Activated********************************"
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Errors from SaveMemory are swallowed so activating or leaving the form never shows
            ' one.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "*********************************Timer**************************************"
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' "~" is Enter in SendKeys notation; stopping after the first tick makes it fire only once
        ' per Start.
        SendKeys.Send("~")
        Timer1.Stop()
    End Sub
#End Region
#Region "*********************************Button Exit*********************************"
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
#End Region
#Region "*********************************Form Move*********************************"
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point
    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            ' Adding the stored offset to the cursor keeps the grip point under the cursor. With
            ' the form at (100,50) and a press at (130,60), the offset is (-30,-10), so a cursor
            ' at (200,80) puts the form at (170,70).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing the left button ends the drag, so later moves no longer shift the form.
            isMouseDown = False
        End If
    End Sub
    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' The offset is the form's position from the screen cursor, so MouseMove can add it
            ' straight to the cursor wherever the header, label or icon was pressed.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
            isMouseDown = True
        End If
    End Sub
#End Region
End Class
