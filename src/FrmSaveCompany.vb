' A dialog that collects a company's details, checks the mandatory fields on save and, once the
' user confirms, hands off to FrmCompany.Action_Save. Pressing Enter moves focus through the
' fields in a fixed chain that ends by running the same save handler. A failed check hides that
' field's mandatory icon and shows an ErrorProvider message. Typing into the field, or closing the
' form, brings the icon back. Combo selections store short codes in each combo's Tag, and the
' header panel, title and icon share isMouseDown and mouseOffset to let the user drag the form.
Partial Public Class FrmSaveCompany
    ''' <summary>
    ''' Set by a left-button press on the header controls and cleared when that button is released;
    ''' MouseMove moves the form only while it is True.
    ''' </summary>
    Dim isMouseDown As Boolean = False
    ''' <summary>
    ''' The form's top-left corner minus the cursor's screen position at the moment of the press, so
    ''' adding it back to the cursor keeps the grab point under the cursor.
    ''' </summary>
    Dim mouseOffset As Point

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here with AddHandler while MouseMove and MouseUp use Handles; all
        ' three controls share one handler, so a drag can start on any of them.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub

    ''' <summary>
    ''' Checks run in the order code, label, address, identifier (including the M.F format),
    ''' identifier type, then activity. Each failure stops the handler, so only the first missing
    ''' field is reported. TxtCom's Enter key also calls this with Nothing arguments, which is
    ''' harmless because neither argument is read.
    ''' </summary>
    Private Sub CmdSave_Click(sender As System.Object, e As System.EventArgs) Handles CmdSave.Click
        Dim Cod_Soc As String
        Cod_Soc = Trim(Me.Cod_socTextBox.Text)

        Dim Lib_Soc As String
        Lib_Soc = Trim(Me.Lib_SocTextBox.Text)

        Dim Adr_Soc As String
        Adr_Soc = Trim(Me.Adr_SocTextBox.Text)

        Dim Id_Soc As String
        Id_Soc = Trim(Me.TxtId.Text)

        Dim TypeId_Soc As String
        TypeId_Soc = Trim(Me.CmbTypeId.Text)

        Dim Act_Soc As String
        Act_Soc = Trim(Me.TxtAct.Text)


        ' The hidden icon is shown again by the field's TextChanged handler or by FormClosing.
        If Cod_Soc = String.Empty Then
            Me.PicMandatoryField1.Hide()
            Me.ErrorProvider1.SetError(Me.Cod_socTextBox, "Ajouter le code")
            Me.Cod_socTextBox.Focus()
            Exit Sub
        End If

        If Lib_Soc = String.Empty Then
            Me.PicMandatoryField2.Hide()
            Me.ErrorProvider1.SetError(Me.Lib_SocTextBox, "Ajouter le libellé")
            Me.Lib_SocTextBox.Focus()
            Exit Sub
        End If

        If Adr_Soc = String.Empty Then
            Me.PicMandatoryField3.Hide()
            Me.ErrorProvider1.SetError(Me.Adr_SocTextBox, "Ajouter l'adresse 1")
            Me.Adr_SocTextBox.Focus()
            Exit Sub
        End If

        If Id_Soc = String.Empty Then
            Me.PicMandatoryField4.Hide()
            Me.ErrorProvider1.SetError(Me.TxtId, "Ajouter l'identifiant")
            Me.TxtId.Focus()
            Exit Sub
        Else

            'Warning Verification du matricule fiscal 

            If CmbTypeId.Text = "M.F" Then
                ' Only a minimum length is enforced; text longer than 13 characters passes this
                ' test, and the characters after position 12 are never examined.
                If Id_Soc.Length < 13 Then
                    MessageBox.Show(Me, "Le matricule fiscal doit être composé de 13 caractères,exemple '1234567FAM000'.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                Else
                    ' Positions 0–6 and 10–12 must be numeric and positions 7, 8 and 9 must each
                    ' be non-numeric. For example, "1234567FAM000" passes ("1234567" and "000" are
                    ' numbers; F, A and M are not). "12345678AM000" fails because position 7 holds
                    ' '8'. This branch runs only when the combo text is exactly "M.F".
                    If Not (IsNumeric(TxtId.Text.Substring(0, 7)) AndAlso IsNumeric(TxtId.Text.Substring(10, 3)) AndAlso Not (IsNumeric(TxtId.Text.Substring(7, 1))) AndAlso Not (IsNumeric(TxtId.Text.Substring(8, 1))) AndAlso Not (IsNumeric(TxtId.Text.Substring(9, 1)))) Then
                        MessageBox.Show(Me, "Le matricule fiscal doit être composé de 13 caractères,exemple '1234567FAM000'.", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
            End If
        End If

        If TypeId_Soc = String.Empty Then
            Me.PicMandatoryField5.Hide()
            Me.ErrorProvider1.SetError(Me.CmbTypeId, "Ajouter le type identifiant")
            Me.CmbTypeId.Focus()
            Exit Sub
        End If

        If Act_Soc = String.Empty Then
            Me.PicMandatoryField6.Hide()
            Me.ErrorProvider1.SetError(Me.TxtAct, "Ajouter l'activité")
            Me.TxtAct.Focus()
            Exit Sub
        End If

        'Msg Box Confirm
        If MessageBox.Show(Me, "Êtes-vous sûr que vous voulez enregistrer la société ?", "Sociétés", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' This handler neither writes the data nor closes the form itself; everything after
            ' confirmation is left to FrmCompany.Action_Save.
            FrmCompany.Action_Save()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Closing here raises FormClosing, which resets the error display.
    ''' </summary>
    Private Sub CmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears every error and shows all six mandatory icons again, so the indicators return to
    ''' their initial state if the same instance is shown again.
    ''' </summary>
    Private Sub FrmSaveCompany_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.ErrorProvider1.Clear()
        Me.PicMandatoryField1.Show()
        Me.PicMandatoryField2.Show()
        Me.PicMandatoryField3.Show()
        Me.PicMandatoryField4.Show()
        Me.PicMandatoryField5.Show()
        Me.PicMandatoryField6.Show()
    End Sub
    Private Sub Lib_SocTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Lib_SocTextBox.TextChanged
        ' In VB, comparing a string with Nothing treats Nothing as an empty string, so this runs
        ' for any non-empty text, even spaces only. Clear() removes the errors from every control,
        ' not just this one.
        If Me.Lib_SocTextBox.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Initial focus goes to the label field, not to the code field that the save checks first.
    ''' </summary>
    Private Sub FrmSaveCompany_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.Lib_SocTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs on every activation and deactivation; any exception from SaveMemory is swallowed, so
    ''' switching windows never raises an error from here.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmSaveCompany_Load(sender As Object, e As System.EventArgs) Handles Me.Load
    End Sub

    Private Sub CmbTypeId_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbTypeId.SelectedIndexChanged
        ' The first item gives 1; with no selection, SelectedIndex is -1, which gives 0.
        Me.CmbTypeId.Tag = CmbTypeId.SelectedIndex + 1
    End Sub

    Private Sub CmbResident_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbResident.SelectedIndexChanged
        ' Only the first item maps to "O"; every other index, including -1 for no selection, maps
        ' to "N".
        If CmbResident.SelectedIndex = 0 Then
            CmbResident.Tag = "O"
        Else
            CmbResident.Tag = "N"
        End If
    End Sub

    Private Sub CmbNat_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbNat.SelectedIndexChanged

        ' Indices 0 to 4 map to one letter each; any other index, such as -1, leaves the previous
        ' Tag unchanged.
        If Me.CmbNat.SelectedIndex = 0 Then
            CmbNat.Tag = "G"
        ElseIf CmbNat.SelectedIndex = 1 Then
            CmbNat.Tag = "B"
        ElseIf CmbNat.SelectedIndex = 2 Then
            CmbNat.Tag = "A"
        ElseIf CmbNat.SelectedIndex = 3 Then
            CmbNat.Tag = "C"
        ElseIf CmbNat.SelectedIndex = 4 Then
            CmbNat.Tag = "O"
        End If
    End Sub

    Private Sub Cod_socTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Cod_socTextBox.TextChanged
        If Me.Cod_socTextBox.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField1.Show()
        End If
    End Sub

    Private Sub Cod_socTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Cod_socTextBox.KeyDown
        ' Enter moves on only when the code is not empty; otherwise it shows the same error and
        ' icon change as the save check.
        Select Case e.KeyCode
            Case Keys.Enter
                If Me.Cod_socTextBox.Text <> Nothing Then
                    Me.Lib_SocTextBox.Focus()
                Else
                    Me.PicMandatoryField1.Hide()
                    Me.ErrorProvider1.SetError(Me.Cod_socTextBox, "Ajouter le code")
                    Me.Cod_socTextBox.Focus()
                    Exit Sub
                End If
        End Select

    End Sub

    Private Sub Lib_SocTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Lib_SocTextBox.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' Like the code field, the label field blocks the Enter chain while empty; none of
                ' the later fields do.
                If Me.Lib_SocTextBox.Text <> Nothing Then
                    Me.TxtAbr.Focus()
                Else
                    Me.PicMandatoryField2.Hide()
                    Me.ErrorProvider1.SetError(Me.Lib_SocTextBox, "Ajouter le libellé")
                    Me.Lib_SocTextBox.Focus()
                    Exit Sub
                End If
        End Select

    End Sub

    Private Sub TxtAbr_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAbr.KeyDown
        ' The Enter chain runs: abbreviation, address, second address, phone, fax, mail,
        ' identifier, identifier type, resident, nationality, start date, end date, activity,
        ' responsible, comment, and then save.
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Adr_SocTextBox.Focus()
        End Select
    End Sub
    'Key down tab sociétés suivants


    Private Sub Adr_SocTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Adr_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Adr_Soc2TextBox.Focus()
        End Select
    End Sub

    Private Sub Adr_Soc2TextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Adr_Soc2TextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Tel_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Tel_SocTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Tel_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Fax_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Fax_SocTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Fax_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Mail_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Mail_SocTextBox_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Mail_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtId.Focus()
        End Select
    End Sub

    Private Sub TxtId_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtId.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.CmbTypeId.Focus()
        End Select
    End Sub
    Private Sub CmbTypeId_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CmbTypeId.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.CmbResident.Focus()
        End Select
    End Sub

    Private Sub CmbResident_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CmbResident.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.CmbNat.Focus()
        End Select
    End Sub
    Private Sub CmbNat_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles CmbNat.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtDatDeb.Focus()
        End Select
    End Sub
    Private Sub TxtDatDeb_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatDeb.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtDatFin.Focus()
        End Select
    End Sub
    Private Sub TxtDatFin_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtDatFin.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtAct.Focus()
        End Select
    End Sub
    Private Sub TxtAct_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtAct.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtResp.Focus()
        End Select
    End Sub
    Private Sub TxtResp_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtResp.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.TxtCom.Focus()
        End Select
    End Sub
    Private Sub TxtCom_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtCom.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Runs the full validation and confirmation as if the save button had been
                ' clicked.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub TxtDatDeb_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDatDeb.KeyPress
        Dim KeyAscii As Short
        ' Ctrl+A arrives as character 1 and selects all the text. That character is also outside
        ' the allowed set below, so it is suppressed either way.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
        KeyAscii = CShort(Asc(e.KeyChar))
        ' InStr returns 0 when the character is not a digit, '/' or backspace (Chr(8)), and such
        ' keys are swallowed; for example, '-' is rejected. Only the keystrokes are filtered, not
        ' whether the text forms a valid date, and pasted text is not filtered at all.
        If InStr("0123456789/" & Chr(8), Chr(KeyAscii)) = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub TxtDatFin_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDatFin.KeyPress
        Dim KeyAscii As Short
        ' Same filter as TxtDatDeb: Ctrl+A selects all, and only digits, '/' and backspace get
        ' through.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
        KeyAscii = CShort(Asc(e.KeyChar))
        If InStr("0123456789/" & Chr(8), Chr(KeyAscii)) = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub Mail_SocTextBox_Leave(sender As Object, e As System.EventArgs) Handles Mail_SocTextBox.Leave
        ' sender is late-bound here, so Text is resolved at run time. An empty field is allowed to
        ' lose focus.
        If sender.Text = Nothing Then Exit Sub
        For Each Email As String In sender.text.ToString.Split(",") 'permet de controler a partir d'une chaine de text contenant plusieur mail
            ' The first address that fails sends focus back to the field; no message is shown
            ' here.
            If EmailAddressCheck(Email) = False Then sender.Focus() : Exit Sub
        Next
    End Sub
    Private Sub TxtId_Leave(sender As Object, e As System.EventArgs) Handles TxtId.Leave

    End Sub

    Private Sub Adr_SocTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Adr_SocTextBox.TextChanged
        If Me.Adr_SocTextBox.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField3.Show()
        End If
    End Sub

    Private Sub TxtId_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtId.TextChanged
        If Me.TxtId.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField4.Show()
        End If
    End Sub

    Private Sub CmbTypeId_TextChanged(sender As System.Object, e As System.EventArgs) Handles CmbTypeId.TextChanged
        If Me.CmbTypeId.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField5.Show()
        End If
    End Sub

    Private Sub TxtAct_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtAct.TextChanged
        If Me.TxtAct.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            Me.PicMandatoryField6.Show()
        End If
    End Sub

    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If isMouseDown Then
            Dim mousePos As Point = MousePosition
            ' For example, with the form at (100,50) and the press at cursor (130,60), the offset
            ' is (-30,-10); moving the cursor to (200,100) places the form at (170,90).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

    Private Sub Form_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        ' Only releasing the left button ends the drag, matching the button that started it in
        ' Form_MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' Left and Top are the form's screen coordinates and MousePosition is the cursor's
            ' screen position, so the offset stays correct whichever of the three controls was
            ' pressed.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

End Class
