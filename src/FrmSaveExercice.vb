''' <summary>
''' Dialog that collects an exercise year, a start date, an end date and a result, then hands saving
''' to FrmExercices.Action_Save. Save checks the fields in a fixed order: the first empty one gets
''' an ErrorProvider icon, loses its mandatory marker and takes focus. Each TextChanged handler
''' clears all errors and restores its own marker. Pressing Enter moves through year, start, end and
''' result, and Enter on the result triggers Save. The header panel, title label and icon drag the
''' form through isMouseDown and mouseOffset, which the mouse handlers share.
''' </summary>
Public Class FrmSaveExercice
    ''' <summary>
    ''' Set only by a left-button press on the header controls and cleared on left-button release;
    ''' while it is True, MouseMove repositions the form.
    ''' </summary>
    Dim isMouseDown As Boolean = False
    ''' <summary>
    ''' Form top-left minus cursor screen position at press time, e.g. form at (100,50) and cursor
    ''' at (130,60) give (-30,-10); a later cursor at (230,160) then places the form at (200,150).
    ''' </summary>
    Dim mouseOffset As Point

    ''' <summary>
    ''' Puts back every marker that validation may have hidden and removes error icons, so a later
    ''' showing of this form starts with no leftover markers.
    ''' </summary>
    Private Sub FrmSaveExercice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorProvider1.Clear()
        PicMandatoryField2.Show()
        PicMandatoryField3.Show()
        PicMandatoryField4.Show()
        PicMandatoryField5.Show()
    End Sub

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim dtDateDeb As DateTime

        ' Values are trimmed only for the emptiness tests, so whitespace-only input counts as
        ' missing; the date parses below read the untrimmed text.
        Dim Exercice As String = Trim(TxtExercice.Text)
        Dim DateDeb As String = Trim(TxtDateDeb.Text)
        Dim DateFin As String = Trim(TxtDateFin.Text)
        Dim Res As String = Trim(CmbRes.Text)
        ' Only the first empty field in the order year, start, end, result is reported per click.
        If Exercice = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtExercice, "Ajouter l'exercice")
            TxtExercice.Focus()
        ElseIf DateDeb = String.Empty Then
            PicMandatoryField3.Hide()
            ErrorProvider1.SetError(TxtDateDeb, "Ajouter la date début")
            TxtDateDeb.Focus()
        ElseIf DateFin = String.Empty Then
            PicMandatoryField4.Hide()
            ErrorProvider1.SetError(TxtDateFin, "Ajouter la date fin")
            TxtDateFin.Focus()
        ElseIf Res = String.Empty Then
            PicMandatoryField5.Hide()
            ErrorProvider1.SetError(CmbRes, "Ajouter le résultat")
            CmbRes.Focus()
        Else

            ' CDate parses by current culture; on failure the message is shown and the handler
            ' returns with the form still open.
            Try
                dtDateDeb = CDate(TxtDateDeb.Text)
            Catch ex As Exception
                MessageBox.Show(Me, "Vérifier la validité de la date début", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                TxtDateDeb.Focus()
                Exit Sub
            End Try

            ' Action_Save takes no arguments, so these parses serve here only as validity checks.
            Dim dtDateFin As DateTime
            Try
                dtDateFin = CDate(TxtDateFin.Text)
            Catch ex As Exception
                MessageBox.Show(Me, "Vérifier la validité de la date fin", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                TxtDateFin.Focus()
                Exit Sub
            End Try

            ' Tag "ADD" saves without asking; any other Tag, including none, asks for confirmation
            ' first and does nothing on No.
            If CmdSave.Tag = "ADD" Then
                FrmExercices.Action_Save()
            Else
                If MessageBox.Show(Me, "Êtes-vous sûr que vous voulez enregistrer l'exercice ?", "Exercices", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    FrmExercices.Action_Save()
                Else
                    Exit Sub
                End If
            End If

        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' "" compares equal to Nothing, so clearing the box leaves errors and markers as they are.
    ''' </summary>
    Private Sub TxtExercice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtExercice.TextChanged
        If Not TxtExercice.Text = Nothing Then
            ' Clear removes the error icons from every control, not only this one.
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
            ' Keypresses allow only digits, so four characters mean a full year N; this sets the
            ' start to 01/01/N and the end to 31/12/N. Shorter text leaves both dates unchanged.
            If TxtExercice.Text.Length = 4 Then
                TxtDateDeb.Text = "01/01/" & TxtExercice.Text
                TxtDateFin.Text = "31/12/" & TxtExercice.Text
            End If
        End If
    End Sub

    Private Sub TxtDateDeb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDateDeb.TextChanged
        If Not TxtDateDeb.Text = Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField3.Show()
        End If
    End Sub

    Private Sub TxtDateFin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDateFin.TextChanged
        If Not TxtDateFin.Text = Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField4.Show()
        End If
    End Sub

    Private Sub CmbRes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbRes.TextChanged
        If Not CmbRes.Text = Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField5.Show()
        End If
    End Sub

    ''' <summary>
    ''' In add mode the year is typed first; otherwise focus starts on the start date.
    ''' </summary>
    Private Sub FrmSaveExercice_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If CmdSave.Tag = "ADD" Then
            TxtExercice.Focus()
        Else
            TxtDateDeb.Focus()
        End If
    End Sub

    Private Sub TxtExercice_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtExercice.KeyPress
        Dim KeyAsc As Short

        ' Chr(1) is what Ctrl+A sends; it selects all text, and the filter below would block it
        ' anyway since it is not in the allowed list.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        KeyAsc = Asc(e.KeyChar)
        ' Only digits and backspace (Chr(8)) get through; any other character is marked handled
        ' and dropped.
        If InStr("0123456789" & Chr(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtExercice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtExercice.KeyDown
        Select Case e.KeyCode
            ' Enter advances to the start date only when the year box has text; otherwise it flags
            ' the year the same way Save does.
            Case Keys.Enter
                If Not TxtExercice.Text = Nothing Then
                    TxtDateDeb.Focus()
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtExercice, "Ajouter l'exercice")
                    TxtExercice.Focus()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Runs on every activation and deactivation; any exception from SaveMemory is swallowed, so it
    ''' never interrupts switching windows.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try

            '**********Clean RAM memory ************
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmSaveExercice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TxtDateDeb_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDateDeb.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Not TxtDateDeb.Text = Nothing Then
                    TxtDateFin.Focus()
                Else
                    PicMandatoryField3.Hide()
                    ErrorProvider1.SetError(TxtDateDeb, "Ajouter la date début")
                    TxtDateDeb.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtDateFin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDateFin.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Not TxtDateFin.Text = Nothing Then
                    CmbRes.Focus()
                Else
                    PicMandatoryField4.Hide()
                    ErrorProvider1.SetError(TxtDateFin, "Ajouter la date fin")
                    TxtDateFin.Focus()
                End If
        End Select
    End Sub

    Private Sub CmbRes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbRes.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Not CmbRes.Text = Nothing Then
                    ' The save handler ignores its sender and event arguments, so passing Nothing
                    ' runs the same checks as a button click.
                    CmdSave_Click(Nothing, Nothing)
                Else
                    PicMandatoryField5.Hide()
                    ErrorProvider1.SetError(CmbRes, "Ajouter le résultat")
                    CmbRes.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtDateDeb_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDateDeb.KeyPress
        Dim KeyAsc As Short

        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        KeyAsc = Asc(e.KeyChar)
        ' Date boxes also accept '/', the separator used by the dates filled in from the year.
        If InStr("0123456789/" & Chr(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtDateFin_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDateFin.KeyPress
        Dim KeyAsc As Short

        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        KeyAsc = Asc(e.KeyChar)
        If InStr("0123456789/" & Chr(8), Chr(KeyAsc)) = 0 Then
            e.Handled = True
        End If
    End Sub


    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' MousePosition is in screen coordinates; adding the stored offset keeps the grab point under
    ''' the cursor.
    ''' </summary>
    Private Sub Form_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove

        If isMouseDown Then
            Dim mousePos As Point
            mousePos = Control.MousePosition

            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If

    End Sub

    Private Sub Form_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp

        ' Only the left button ends a drag, matching the left-button check in MouseDown.
        If e.Button = MouseButtons.Left Then
            isMouseDown = False
        End If

    End Sub

    Private Sub Form_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseDown, LblTitle.MouseDown, PicIcon.MouseDown

        If e.Button = MouseButtons.Left Then

            'Get the initial mouse position
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
            isMouseDown = True
        End If

    End Sub
End Class
