''' <summary>
''' Administration: the desktop shortcut, the repair of the database and the download settings.
''' </summary>
Public Class FrmAdmin
    ''' <summary>
    ''' Set by a left-button press on the header and cleared by a left-button release. While it is
    ''' set, each mouse move over the header moves the window.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Window corner minus cursor position, both in screen coordinates, taken at the press. For a
    ''' window at (100,50) pressed at (130,60), this gives (-30,-10).
    ''' </summary>
    Private mouseOffset As Point

    Private Sub BtnShortcut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnShortcut.Click
        DesktopShortcut.CheckShortcut()
    End Sub

    ''' <summary>
    ''' The database must be open on no connection while it is compacted and replaced.
    ''' </summary>
    Private Sub BtnRepair_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRepair.Click
        ' Closing here is matched by an Open on both the failure path and the success path, so the
        ' shared connection is opened again whatever the repair does.
        ClassCon.sqlcon.Close()
        Try
            ClassCon.Repair_DB()
        Catch ex As Exception
            ' Reopened before the error is shown, so the rest of the program gets its connection
            ' back even when the repair throws.
            ClassCon.sqlcon.Open()
            MessageBox.Show(Me, ex.Message, "Administration", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ClassCon.sqlcon.Open()
        MessageBox.Show(Me, "Réparation de la base de données terminée", "Administration", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BtnParamDownload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnParamDownload.Click
        ' ShowDialog blocks until the settings form closes. Disposing the default instance
        ' afterwards makes the next click build a fresh form.
        FrmParamDownloadMetro.ShowDialog(Me)
        FrmParamDownloadMetro.Dispose()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            ' With an offset of (-30,-10) and the cursor at (150,80), the window moves to
            ' (120,70), keeping the grab point under the cursor.
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' Left, Top and MousePosition are all screen coordinates for this top-level form, so
            ' their difference stays valid while the drag continues.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
End Class
