' Lists the document table in a grid and lets the user delete the selected document, reloading the
' grid through Load_Data after loading, deleting or refreshing. Load_Data clears the binding
' source filter and refills the table through the table adapter. Deletion runs a parameterised
' command on a shared command object and connection. The borderless form is dragged by its header
' panel, title label or icon: MouseDown records an offset, MouseMove applies it while the flag is
' set, and MouseUp clears the flag.
Imports System.Data.OleDb

Public Class FrmDocuments

    ''' <summary>
    ''' Drag flag shared by the three mouse handlers: set on a left press, cleared on a left
    ''' release.
    ''' </summary>
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point

    Private Sub FrmDocuments_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FrmDocuments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        TblDocumentDataGridView.ColumnHeadersDefaultCellStyle.Font = New Font("Century Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Load_Data()
    End Sub

    Private Sub Load_Data()

        ' Clearing the filter first means every row shows after a reload, whatever filter was set
        ' on the binding source before.
        Me.TblDocumentBindingSource.Filter = Nothing
        Me.TblDocumentTableAdapter.Fill(Me.TaxDataSet.TblDocument)
    End Sub

    Public Sub Action_Save()


    End Sub

    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' Any answer other than Yes leaves without touching the database.
            If MessageBox.Show(Me, "Êtes-vous sûr que vous voulez supprimer le document ?", "Documents", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
            Dim Lib_Doc As String = TblDocumentDataGridView.SelectedCells(1).Value

            With ClassCon.mycommand
                .Connection = ClassCon.sqlcon
                .CommandText = "Delete from TblDocument where Cod_Doc=?"
                ' The command object is shared, so parameters are cleared before and after use to
                ' keep them from reaching another query.
                .Parameters.Clear()
                ' The document code comes from the first selected cell, converted to a string, and
                ' fills the single ? placeholder by position.
                .Parameters.AddWithValue("@Cod_Doc", Convert.ToString(TblDocumentDataGridView.SelectedCells(0).Value))
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With

            MessageBox.Show(Me, "Document supprimé avec succès", "Documents", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Load_Data()

        Catch ex As Exception

            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Call Load_Data()
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblDocumentDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblDocumentDataGridView.CellDoubleClick
        ' The navigator shows "de 0" when there are no rows, so a double-click opens editing only
        ' when rows exist and editing is enabled.
        If (BindingNavigatorCountItem.Text = "de 0") OrElse (Not CmdEdit.Enabled) Then Exit Sub
        Call CmdEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then Exit Sub
    End Sub

    Private Sub FrmDocuments_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Errors from the memory routine are ignored, so activating or deactivating the form
            ' never raises.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            ' Example: with the form at (100,50) and the press at (130,60), the offset is
            ' (-30,-10), so moving the cursor to (200,90) puts the form at (170,80).
            Dim mousePos As Point = MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' The offset is the form's position from the screen cursor, so MouseMove can add it
            ' straight to the cursor wherever the header, label or icon was pressed.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
End Class
