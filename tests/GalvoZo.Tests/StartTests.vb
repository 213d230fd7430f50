Imports System.IO

Public Class StartTests
    Inherits TestBase

    ''' <summary>
    ''' Subclass exists only to reach the protected OnInitialize. The "/nosplash" argument stops the
    ''' application framework from showing the splash screen.
    ''' </summary>
    Private Class App
        Inherits Global.GalvoZo.My.MyApplication

        Public Function Initialize() As Boolean
            Return OnInitialize(New ObjectModel.ReadOnlyCollection(Of String)({"/nosplash"}))
        End Function
    End Class

    ''' <summary>
    ''' The start-up restore reads this file next to the test binaries. Dispose deletes it so that
    ''' no later test restores stale values.
    ''' </summary>
    Private ReadOnly log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SauveParam.log")

    Public Overrides Sub Dispose()
        File.Delete(log)
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub StartRestoresTheSettingsSavedInSauveParamLog()
        ' After the leading empty field, the fields map in order to key, edit flag, startup path,
        ' company, str_security, init, two links, an unasserted empty field, theme, style, splash
        ' timeout, user, path and slide menu.
        File.WriteAllText(log, "|KEY|E|/opt/g|Alpha|2030|S|http://c|http://u||2|3|5|bob|/tmp/p|M|" & Environment.NewLine)
        ' Cleared before the start; afterwards Tax.mdb must exist beside the binaries.
        Global.GalvoZo.My.Settings.str_db_path = ""
        Call New App().Initialize()
        With Global.GalvoZo.My.Settings
            Assert.Equal({"KEY", "E", "/opt/g", "Alpha", "S", "http://c", "http://u", "2", "3", "bob", "/tmp/p", "M"},
                         { .product_key, .edit_db_location, .str_startup_path, .default_company, .str_init_sec, .str_link_check, .str_link_update, .str_theme, .str_style, .default_user, .str_path, .str_slide_menu})
            Assert.Equal(2030, .str_security)
            Assert.Equal(5, .splashscreen_timeout)
        End With
        Assert.True(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tax.mdb")))
    End Sub

    <Fact>
    Public Sub RestoreStopsAtANonNumericFieldAndKeepsTheFieldsBefore()
        ' "deux" sits where str_security needs a number, so the restore stops there. The company
        ' before it is kept, while the link and theme after it stay at "" and "0".
        File.WriteAllText(log, "||E|/opt/g|Alpha|deux|S|http://c|")
        Call New App().Initialize()
        Assert.Equal("Alpha", Global.GalvoZo.My.Settings.default_company)
        Assert.Equal("", Global.GalvoZo.My.Settings.str_link_check)
        Assert.Equal("0", Global.GalvoZo.My.Settings.str_theme)
    End Sub

    <Fact>
    Public Sub SettingsSavedInTheSessionAreRestoredAtTheNextStart()
        ' Seeds the log with the current settings, so the restart below reads a known file.
        ClassCon.Sauve_Param_Global()
        File.WriteAllText(log, ClassCon.strSauveParam)
        SeedCompanies()
        Dim menu = OpenMainMenu("Alpha")
        Dim companies As Global.GalvoZo.FrmCompany = Global.GalvoZo.My.Forms.FrmCompany
        companies.Show()
        ' Row 1 is the second company, which becomes Beta as the default.
        companies.TblSocieteDataGridView.CurrentCell = companies.TblSocieteDataGridView.Rows(1).Cells(0)
        companies.CmdDefaultCompany.PerformClick()
        Dim links As Global.GalvoZo.FrmParamDownloadMetro = Global.GalvoZo.My.Forms.FrmParamDownloadMetro
        links.Show()
        links.TxtLinkUpdate.Text = "http://127.0.0.1/u.rar"
        links.CmdSave.PerformClick()
        ' Closing the menu must write the session's changes to the log, because Reset wipes the
        ' in-memory settings and only the log can bring them back.
        menu.Close()
        Global.GalvoZo.My.Settings.Reset()
        Call New App().Initialize()
        Assert.Equal("Beta", Global.GalvoZo.My.Settings.default_company)
        Assert.Equal("http://127.0.0.1/u.rar", Global.GalvoZo.My.Settings.str_link_update)
    End Sub

    <Fact>
    Public Sub SavedSettingsKeepTheirDefaults()
        ' A save followed by a reload must round-trip the values unchanged.
        Global.GalvoZo.My.Settings.Save()
        Global.GalvoZo.My.Settings.Reload()
        Assert.Equal("http://203.0.113.10/Update%204%20Liasse/UPDATE-LIASSE.rar", Global.GalvoZo.My.Settings.str_link_update)
        Assert.Equal(3, Global.GalvoZo.My.Settings.splashscreen_timeout)
        Assert.Equal(Folder, Global.GalvoZo.My.Settings.str_db_path)
    End Sub

    Private Function Login(ByVal user As String, ByVal pass As String) As List(Of String)
        Dim frm As Global.GalvoZo.LoginForm = Global.GalvoZo.My.Forms.LoginForm
        frm.Show()
        frm.TxtLogin.Text = user
        frm.TxtPass.Text = pass
        ' The list holds what the modal windows raised by the click showed, so it is empty when
        ' none appeared.
        Return Modal.Run(Sub() frm.CmdOK.PerformClick())
    End Function

    <Fact>
    Public Sub LoginOpensTheMainMenuAndKeepsTheUser()
        Assert.Empty(Login("admin", "admin"))
        Assert.False(Global.GalvoZo.My.Forms.LoginForm.Visible)
        Assert.True(Global.GalvoZo.My.Forms.MainMenuUI.Visible)
        Assert.Equal("admin", Global.GalvoZo.My.Settings.default_user)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Assert.Equal({"Utilisateur ou mot de passe incorrect"}, Login("admin", "x"))
        Assert.True(Global.GalvoZo.My.Forms.LoginForm.Visible)
        Assert.False(Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is Global.GalvoZo.MainMenuUI))
    End Sub

    <Fact>
    Public Sub EmptyPasswordIsFlagged()
        ' An empty password raises no message box; the error is set on the password box instead.
        Assert.Empty(Login("admin", ""))
        Assert.Equal("Ajouter le mot de passe", Global.GalvoZo.My.Forms.LoginForm.ErrorProvider1.GetError(Global.GalvoZo.My.Forms.LoginForm.TxtPass))
    End Sub
End Class
