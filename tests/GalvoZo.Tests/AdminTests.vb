Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Drives the activation form and the about window through their default form instances, which
''' TestBase.Dispose disposes and clears after each test so the next one gets new ones.
''' </summary>
Public Class ActivationTests
    Inherits TestBase

    <Fact>
    Public Sub WrongKeyIsRefused()
        Dim activation As Global.GalvoZo.FrmActivation = Global.GalvoZo.My.Forms.FrmActivation
        activation.Show()
        ' Rank2_Click is non-public, so reflection calls it on the shown form with both arguments
        ' Nothing, and this happens before the key is typed.
        Call GetType(Global.GalvoZo.FrmActivation).GetMethod("Rank2_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(activation, {Nothing, Nothing})
        activation.TxtCodeAct.Text = "AAAA-BBBB-CCCC-DDDD"
        ' Modal.Run clicks OK and collects the text of each message box: exactly one warning is
        ' expected, and the stored key keeps the empty value that Settings.Reset in TestBase left.
        Assert.Equal({"Vérifier la clé de produit !!!"}, Modal.Run(Sub() activation.CmdOK.PerformClick()))
        Assert.Equal("", Global.GalvoZo.My.Settings.product_key_liasse)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsTitleVersionAndCopyright()
        Dim about As Global.GalvoZo.FrmAboutMetro = Global.GalvoZo.My.Forms.FrmAboutMetro
        about.Show()
        With Global.GalvoZo.My.Application.Info
            Assert.Equal(.Title, about.TxtTitle2.Text)
            Assert.Equal("Version {" & .Version.ToString(2) & "} " & .Copyright, about.TxtVersionCopyright.Text)
        End With
        ' Dragged by its title, which is not at the window's corner, the window moves as the cursor.
        Dim press = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(about.LblTitle, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        ' The press helper calls the label's protected OnMouseDown or OnMouseMove with a
        ' left-button event at (5,5), the same local point the cursor is placed on next.
        Dim start As Point = about.Location
        Cursor.Position = about.LblTitle.PointToScreen(New Point(5, 5))
        press("OnMouseDown")
        ' The cursor moves by (20,10) while the event still reports (5,5), so the window can only
        ' match the expected offset if it follows the cursor's position.
        Cursor.Position += New Size(20, 10)
        press("OnMouseMove")
        Assert.Equal(start + New Size(20, 10), about.Location)
    End Sub
End Class

Public Class UpdateTests
    Inherits TestBase

    ''' <summary>
    ''' The local notice copy in the test folder; every case of the check test asserts it is gone
    ''' afterwards.
    ''' </summary>
    Private ReadOnly notice As String = Path.Combine(Folder, "Check_Updates_Liasse.LOG")

    ''' <summary>
    ''' Each case gives the notice text, the verdict shown, and whether the update button is
    ''' visible; a Nothing text makes the server answer 404 and writes no local copy.
    ''' </summary>
    Public Shared ReadOnly Property Notices As TheoryData(Of String, String, Boolean)
        Get
            Dim this As String = "Version {" & Global.GalvoZo.My.Application.Info.Version.ToString().Substring(0, 3) & "}"
            ' Version 9.9 is taken as newer: the notice is echoed with a trailing line break and
            ' the update button is shown.
            Return New TheoryData(Of String, String, Boolean) From {{"Liasse" & vbCrLf & this, "C'est la version la plus récente.", False},
                                                                  {"Liasse" & vbCrLf & "Version {9.9}", "Liasse" & vbCrLf & "Version {9.9}" & vbCrLf, True},
                                                                  {Nothing, "Pas de connexion internet.", False}}
        End Get
    End Property

    ''' <summary>
    ''' A web server on 127.0.0.1 that serves one file, and answers 404 to any other path.
    ''' </summary>
    Private Shared Function Serve(ByRef port As Integer, ByVal path As String, ByVal content As Byte()) As HttpListener
        ' Random().Next(20000) gives 0 to 19999, so the port lies in 20000 to 39999; no other port
        ' is tried if this one is taken.
        port = 20000 + New Random().Next(20000)
        Dim server As New HttpListener
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        ' The worker answers one request at a time until IsListening turns false. After Stop,
        ' GetContext throws, and the empty Catch lets the loop test IsListening again and end.
        Dim worker As New Thread(Sub()
                                     While server.IsListening
                                         Try
                                             Dim ctx As HttpListenerContext = server.GetContext()
                                             ' When content is Nothing, every path gets 404, which
                                             ' is how the no-connection case is served.
                                             If ctx.Request.Url.AbsolutePath <> path OrElse content Is Nothing Then
                                                 ctx.Response.StatusCode = 404
                                             Else
                                                 ' The length is set for HEAD requests too, so a HEAD
                                                 ' learns the size but gets no body.
                                                 ctx.Response.ContentLength64 = content.Length
                                                 If ctx.Request.HttpMethod <> "HEAD" Then ctx.Response.OutputStream.Write(content, 0, content.Length)
                                             End If
                                             ctx.Response.Close()
                                         Catch ex As Exception
                                         End Try
                                     End While
                                 End Sub) With {.IsBackground = True}
        ' IsBackground keeps a thread blocked in GetContext from keeping the test process alive.
        worker.Start()
        Return server
    End Function

    <Theory, MemberData(NameOf(Notices))>
    Public Sub CheckGivesItsVerdictFromTheNotice(ByVal text As String, ByVal verdict As String, ByVal offersUpdate As Boolean)
        ' The notice is both served at the check link and already in the folder: the check pings a
        ' name first, and without an answer it reads the notice that is there.
        If text IsNot Nothing Then File.WriteAllText(notice, text)
        Dim port As Integer
        ' A Nothing text becomes Nothing content, so the check link answers 404.
        Using server As HttpListener = Serve(port, "/check.log", If(text Is Nothing, Nothing, System.Text.Encoding.ASCII.GetBytes(text)))
            ' Settings.Reset in the next test's TestBase constructor restores the link.
            Global.GalvoZo.My.Settings.str_link_check = "http://127.0.0.1:" & port & "/check.log"
            Dim check As Global.GalvoZo.FrmCheckUpdatesMetro = Global.GalvoZo.My.Forms.FrmCheckUpdatesMetro
            check.Show()
            ' Waits up to 20 seconds for the background worker to finish and the waiting message
            ' to be replaced by a verdict.
            Assert.True(WaitFor(Function() Not check.BackgroundWorker1.IsBusy AndAlso check.TextUpdates.Text <> "Veuillez patientez,vérification des mises à jour en cours...", 20))
            ' One more pump lets any UI updates still queued land before the label and button are
            ' read.
            Application.DoEvents()
            Assert.Equal(verdict, check.TextUpdates.Text)
            Assert.Equal(offersUpdate, check.BtnUpdate.Visible)
            Assert.False(File.Exists(notice))
            server.Stop()
        End Using
    End Sub

    <Fact>
    Public Sub DownloadFetchesTheUpdateIntoTheProgramFolder()
        ' Bounds are inclusive, so content holds 300001 bytes; 300001 / 1024 is about 292.97,
        ' which matches the "Téléchargé 292" prefix checked below.
        Dim content(300000) As Byte
        ' Seed 1 gives the same bytes on every run.
        Call New Random(1).NextBytes(content)
        Dim port As Integer
        ' Only /UPDATE-LIASSE.rar is served; a request for check.log gets 404.
        Using server As HttpListener = Serve(port, "/UPDATE-LIASSE.rar", content)
            SaveLinks("http://127.0.0.1:" & port & "/check.log", "http://127.0.0.1:" & port & "/UPDATE-LIASSE.rar")
            ' The parameters log is written beside the program, outside the test folder, so
            ' Finally deletes it by hand.
            Dim log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SauveParam.log")
            Try
                Dim downloader As Global.GalvoZo.FrmDownloaderMetro = Global.GalvoZo.My.Forms.FrmDownloaderMetro
                ' Completed saves the parameters first; WinRAR, which follows, is Windows-only, and
                ' its absence is shown.
                Dim texts As List(Of String) = Modal.Run(Sub()
                                                             ' Modal's timer only runs while the action runs, so
                                                             ' the WaitFor inside it pumps messages and keeps the
                                                             ' action alive until the log exists and the box has
                                                             ' been answered.
                                                             downloader.btnStart_Click(Nothing, Nothing)
                                                             Assert.True(WaitFor(Function() File.Exists(log), 20))
                                                         End Sub)
                Assert.Single(texts)
                ' The download lands in str_startup_path, which TestBase set to the test folder.
                Assert.Equal(content, File.ReadAllBytes(Path.Combine(Folder, "UPDATE-LIASSE.rar")))
                Assert.Equal(100, downloader.pBarTotalProgress.Value)
                Assert.StartsWith("Téléchargé 292", downloader.lblTotalProgressDetails.Text)
                ' The saved parameters hold the update link between pipe separators.
                Assert.Contains("|http://127.0.0.1:" & port & "/UPDATE-LIASSE.rar|", File.ReadAllText(log))
            Finally
                File.Delete(log)
                ' TestBase deletes only its own folder, so these two files in the program folder
                ' are removed here.
                File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppLog.log"))
                server.Stop()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Saves the links through the download settings form.
    ''' </summary>
    Private Shared Sub SaveLinks(ByVal check As String, ByVal update As String)
        ' Both settings are asserted right after the click, which requires CmdSave to store them
        ' before PerformClick returns.
        Dim links As Global.GalvoZo.FrmParamDownloadMetro = Global.GalvoZo.My.Forms.FrmParamDownloadMetro
        links.Show()
        links.TxtLinkCheck.Text = check
        links.TxtLinkUpdate.Text = update
        links.CmdSave.PerformClick()
        Assert.Equal(update, Global.GalvoZo.My.Settings.str_link_update)
        Assert.Equal(check, Global.GalvoZo.My.Settings.str_link_check)
    End Sub
End Class

Public Class AdminTests
    Inherits TestBase

    ''' <summary>
    ''' Field initializers run after TestBase's constructor, so the form is created once the
    ''' database path and connection are set up.
    ''' </summary>
    Private ReadOnly admin As Global.GalvoZo.FrmAdmin = Global.GalvoZo.My.Forms.FrmAdmin

    Public Sub New()
        admin.Show()
    End Sub

    <Fact>
    Public Sub ShortcutIsWrittenOnTheDesktopOnce()
        ' On Unix-like systems the desktop folder is looked up through XDG_DESKTOP_DIR, so the
        ' shortcut is written into the test folder.
        Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Folder)
        Try
            Dim name As String = Global.GalvoZo.My.Application.Info.AssemblyName
            Modal.Run(Sub() admin.BtnShortcut.PerformClick(), DialogResult.Yes)
            ' WshShortcut.Save writes the .lnk as plain text, so its TargetPath line can be read
            ' directly.
            Dim link As String = File.ReadAllText(Path.Combine(Folder, name & ".lnk"))
            ' The expected target is BaseDirectory, which ends in a separator, followed by the
            ' assembly name and ".exe".
            Assert.Contains("TargetPath=" & AppDomain.CurrentDomain.BaseDirectory & name & ".exe", link)
            ' The second click finds the file already there and shows only the exists message.
            Assert.Equal({"Le raccourci " & name & " existe déjà"}, Modal.Run(Sub() admin.BtnShortcut.PerformClick(), DialogResult.Yes))
        Finally
            ' Clearing the variable keeps other tests on the usual desktop folder.
            Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub RepairCompactsTheDatabaseAndKeepsACopy()
        SeedCompanies()
        ' A successful repair shows exactly one box, with the completion text.
        Assert.Equal({"Réparation de la base de données terminée"}, Modal.Run(Sub() admin.BtnRepair.PerformClick()))
        Assert.True(File.Exists(Path.Combine(Folder, "DataCopy", "Tax.mdb")))
        ' The compacted file is not left beside Tax.mdb after it replaces the database.
        Assert.False(File.Exists(Path.Combine(Folder, "Compact_Tax.mdb")))
        Assert.Equal(2L, Sql("SELECT Count(*) FROM TblSociete"))
        ' The program's own connection must still work after the repair: looking up company 002
        ' still gives Beta.
        ClassCon.str_cod_company = "002"
        ClassCon.Company_Name()
        Assert.Equal("Beta", ClassCon.str_company)
        ' With a file named DataCopy, the copy can't be made: the failure is shown, not a success.
        Directory.Delete(Path.Combine(Folder, "DataCopy"), True)
        ' A plain file named DataCopy in place of the directory makes the copy fail.
        File.WriteAllText(Path.Combine(Folder, "DataCopy"), "")
        Dim texts As List(Of String) = Modal.Run(Sub() admin.BtnRepair.PerformClick())
        Assert.Single(texts)
        ' Exactly one box appears, and it is not the success text.
        Assert.NotEqual("Réparation de la base de données terminée", texts(0))
    End Sub
End Class
