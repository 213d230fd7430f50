''' <summary>
''' The main form: opens the database, checks the login and password against TblUser and hands on
''' to the main menu.
''' </summary>
Public Class LoginForm
    ''' <summary>
    ''' Header drag state. Only the left button starts a drag or ends it.
    ''' </summary>
    Private isMouseDown As Boolean = False
    ''' <summary>
    ''' Window corner minus cursor, taken at the left press.
    ''' </summary>
    Private mouseOffset As Point

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' A connection failure is reported but does not stop the form from loading. The login
            ' query then fails and shows its own error.
            ClassCon.EstablishConnection()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Pre-fills the last login saved after a successful check.
        TxtLogin.Text = My.Settings.default_user
    End Sub

    Private Sub LoginForm_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ' If a login was pre-filled, the cursor goes straight to the password box.
        If TxtLogin.Text = "" Then TxtLogin.Focus() Else TxtPass.Focus()
    End Sub

    Private Sub CmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdOK.Click
        ' The login is trimmed, but the password is not, so leading or trailing spaces in the
        ' password count.
        If Trim(TxtLogin.Text) = String.Empty Then
            ErrorProvider1.SetError(TxtLogin, "Ajouter l'utilisateur")
            TxtLogin.Focus()
            Exit Sub
        End If
        If TxtPass.Text = String.Empty Then
            ErrorProvider1.SetError(TxtPass, "Ajouter le mot de passe")
            TxtPass.Focus()
            Exit Sub
        End If

        Dim found As Boolean = False
        Try
            With ClassCon.mycommand
                .Connection = ClassCon.sqlcon
                ' The two parameters are added in the order of the ? markers, login first and then
                ' password.
                .CommandText = "select Count(*) from TblUser where User_Login=? and Pass=?"
                ' The command object is shared, so parameters left from an earlier use are removed
                ' before this query is built.
                .Parameters.Clear()
                .Parameters.AddWithValue("@User_Login", Trim(TxtLogin.Text))
                .Parameters.AddWithValue("@Pass", TxtPass.Text)
                ' Any count above zero is a success, so duplicate matching rows still let the user
                ' in. A count of zero means no match.
                found = CInt(.ExecuteScalar()) > 0
                .Parameters.Clear()
            End With
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If Not found Then
            MessageBox.Show(Me, "Utilisateur ou mot de passe incorrect", "Connexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure only the password is cleared. The login stays in its box for another try.
            TxtPass.Clear()
            TxtPass.Focus()
            Exit Sub
        End If

        ' The trimmed login is stored, and this is what the Load handler pre-fills next time.
        My.Settings.default_user = Trim(TxtLogin.Text)
        My.Settings.Save()
        TxtPass.Clear()
        ' The form is hidden rather than closed. MainMenuUI closes it when the main menu itself
        ' closes.
        Me.Hide()
        MainMenuUI.Show()
    End Sub

    Private Sub TxtLogin_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TxtLogin.TextChanged, TxtPass.TextChanged
        ' Editing either box clears the errors on both boxes.
        ErrorProvider1.Clear()
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdCancel.Click, BtnExit.Click
        Me.Close()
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
            ' Screen-coordinate offset, for example a corner at (50,40) and a click at (80,55)
            ' store (-30,-15).
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub
End Class
