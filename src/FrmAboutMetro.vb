''' <summary>
''' Shows an about window whose texts are filled on load from the assembly's info; it closes on
''' Escape or the exit button, and opens mail and web links through the shell. The window is dragged
''' by its header, label or icon: MouseDown records the form-to-cursor offset, MouseMove adds it to
''' the cursor while isMouseDown is set, and a left-button MouseUp ends the drag. On each activation
''' and deactivation it calls Reduce_RAM_Memory.SaveMemory and ignores any exception.
''' </summary>
Public Class FrmAboutMetro

#Region "Programme principal"
    ''' <summary>
    ''' Set by a left-button press on the header, label or icon and cleared by a left-button release
    ''' there; while True, each mouse move over those controls moves the form.
    ''' </summary>
    Private isMouseDown As Boolean = False
    Private mouseOffset As Point


    Private Sub FrmAboutMetro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyCode)
            Case Keys.Escape
                Close()
        End Select
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Close()
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Chargement"
    Private Sub FrmAboutMetro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtCompany.Text = My.Application.Info.CompanyName
        TxtTitle2.Text = My.Application.Info.Title
        TxtInfos.Text = My.Application.Info.Description
        TxtVersionCopyright.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}") & " " & My.Application.Info.Copyright
    End Sub
#End Region

    Private Sub LinkMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkMail.Click
        Try
            With ClassCon.P
                ' The mailto: scheme asks the shell to open a new mail addressed to the link's
                ' text; any failure is shown in an error box rather than thrown.
                .StartInfo.FileName = "mailto:" & LinkMail.Text
                .StartInfo.Verb = "Open"
                .StartInfo.CreateNoWindow = True
                .Start()
            End With
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkWebsite.Click
        Dim url As String = "http://editeur.example/"
        ' Exceptions from Start are not caught here, unlike in the mail link handler.
        System.Diagnostics.Process.Start(url)
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If Me.isMouseDown Then
            Dim mousePos As Point = MousePosition
            ' Example: form at (100,50) pressed at screen (130,60) gives offset (-30,-10); moving
            ' the cursor to (200,80) places the form at (170,70), keeping the grab point under the
            ' cursor.
            mousePos.Offset(Me.mouseOffset.X, Me.mouseOffset.Y)
            Me.Location = mousePos
        End If
    End Sub
    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        ' Other buttons are ignored, so releasing the right button during a drag leaves the drag
        ' active.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.isMouseDown = True
            ' The offset is the form's position from the screen cursor, so MouseMove can add it
            ' straight to the cursor wherever the header, label or icon was pressed.
            Me.mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

End Class
