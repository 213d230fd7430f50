''' <summary>
''' Lets the user edit two download link settings and drag the window by its header panel, title or
''' icon. Load copies the stored values into the text boxes, and Save writes both back, persists
''' them and closes. Escape and Exit close without saving. The mouse handlers share isMouseDown and
''' mouseOffset: MouseDown sets them, MouseMove moves the form while the flag is set, and MouseUp
''' clears it.
''' </summary>
Public Class FrmParamDownloadMetro

    Private isMouseDown As Boolean = False
    Private mouseOffset As Point
#Region "Evenements du formulaire"

    Private Sub FrmParamDownloadMetro_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.TxtLinkCheck.Text = My.Settings.str_link_check
        Me.TxtLinkUpdate.Text = My.Settings.str_link_update
    End Sub

    Private Sub FrmParamDownloadMetro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub CmdSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSave.Click
        My.Settings.str_link_check = Me.TxtLinkCheck.Text
        My.Settings.Save()
        My.Settings.str_link_update = Me.TxtLinkUpdate.Text
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

#End Region

#Region "Evenements des controls"


    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If Me.isMouseDown Then
            Dim mousePos As Point = Control.MousePosition
            mousePos.Offset(Me.mouseOffset.X, Me.mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        ' Only a left-button release ends the drag, matching the left-only start in MouseDown.
        If e.Button = MouseButtons.Left Then
            Me.isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' The offset is the form corner minus the cursor. For example, Left 100 with cursor X
            ' 130 gives -30, so MouseMove keeps the form 30 pixels left of the cursor instead of
            ' jumping to it.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

#End Region
End Class
