''' <summary>
''' Chooses the document, or all of them, for the report of its headings.
''' </summary>
Public Class FrmRubriques
    ''' <summary>
    ''' True only between a left press and a left release on the header, panel, title or icon.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Negative or zero components when the press lands inside the window, for example (-40,-12).
    ''' </summary>
    Private mouseOffset As Point

    Private Sub FrmRubriques_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The documents are read into a table owned by this form. A load failure is only
            ' reported, and the form still opens with an empty list.
            Dim documents As New TaxDataSet.TblDocumentDataTable
            Call New TaxDataSetTableAdapters.TblDocumentTableAdapter().Fill(documents)
            CmbDocument.DataSource = documents
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MetroCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MetroCheckBox1.CheckedChanged
        ' Ticked means every document, so picking one in the combo is blocked until the box is
        ' cleared.
        CmbDocument.Enabled = Not MetroCheckBox1.Checked
    End Sub

    Private Sub CmdReport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdReport.Click
        ' The modal report is followed by Dispose on its default instance, so each opening loads
        ' it anew.
        FrmReportRubriques.ShowDialog(Me)
        FrmReportRubriques.Dispose()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            ' The cursor at (300,200) with a stored offset of (-40,-12) puts the window at
            ' (260,188).
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' Both values are screen coordinates, so the offset stays correct however far the
            ' window moves.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
End Class
