Imports ClassCon
Imports Excel = Microsoft.Office.Interop.Excel


Public Class FrmDownloaderMetro
    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses in the Download region bind to this
    ''' downloader's events.
    ''' </summary>
    Private WithEvents downloader As New Bn.Classes.FileDownloader(False)

    Private isMouseDown As Boolean = False ' variable to determine how the mouse button need to be chosen
    Private mouseOffset As Point ' this help change the form location

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here by hand, while MouseMove and MouseUp use Handles; together the
        ' three handlers let the user drag the form by its surface.
        AddHandler Me.MouseDown, AddressOf Form_MouseDown
    End Sub

#Region "Start"
    ''' <summary>
    ''' When auto_update compares equal to Nothing, files go to the fixed startup folder, which is
    ''' created first if it is missing. Otherwise a folder picker is shown, and dismissing it starts
    ''' nothing.
    ''' </summary>
    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If My.Settings.auto_update = Nothing Then
            If IO.Directory.Exists(My.Settings.str_startup_path) Then
            Else
                IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If


            With downloader
                ' The list is cleared before refilling, so a second start does not queue the
                ' previous run's files again.
                .Files.Clear()
                .LocalDirectory = My.Settings.str_startup_path

                ' Each line of the text box becomes one FileInfo entry, in the order shown.
                Dim tmpArr As String() = txtFilesToDownload.Lines
                For Each str As String In tmpArr
                    .Files.Add(New Bn.Classes.FileDownloader.FileInfo(str))
                Next

                .Start()
            End With

        Else

            Dim fbd As New FolderBrowserDialog()

            With downloader
                If fbd.ShowDialog = DialogResult.OK Then
                    .Files.Clear()
                    .LocalDirectory = fbd.SelectedPath

                    Dim tmpArr As String() = txtFilesToDownload.Lines
                    For Each str As String In tmpArr
                        .Files.Add(New Bn.Classes.FileDownloader.FileInfo(str))
                    Next

                    .Start()
                End If
            End With
        End If
        

    End Sub

    Private Sub btnPauze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        downloader.Pause()
    End Sub

    Private Sub btnResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        downloader.Resume()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stop is requested before Close so that the transfer is not left running behind a closed
        ' form.
        downloader.Stop()
        Me.Close()

    End Sub
#End Region

#Region "Download"
    ''' <summary>
    ''' Keeps the controls in step with the downloader. Cancel is enabled only while stopping is
    ''' possible. The list and the progress checkbox are locked while busy, so SupportsProgress
    ''' cannot change in the middle of a run.
    ''' </summary>
    Private Sub downloader_StateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.StateChanged
        BtnCancel.Enabled = downloader.CanStop
        txtFilesToDownload.ReadOnly = downloader.IsBusy
        cbUseProgress.Enabled = Not downloader.IsBusy

    End Sub

    Private Sub downloader_CalculationFileSizesStarted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.CalculationFileSizesStarted
    End Sub

    Private Sub downloader_CalculationFileSize(ByVal sender As Object, ByVal fileNumber As Integer) Handles downloader.CalculatingFileSize
    End Sub

    Private Sub downloader_ProgressChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.ProgressChanged
   
        ' Any error raised in the rest of this handler, such as a progress value the bar rejects,
        ' is skipped and the next statement runs.
        On Error Resume Next
        If downloader.SupportsProgress Then
            pBarTotalProgress.Value = Math.Round(downloader(0))
            lblTotalProgressDetails.Text = String.Format( _
                "Téléchargé {0} de {1} ({2}%)", _
                Bn.Classes.FileDownloader.FormatSizeBinary(downloader.TotalProgress, 2), _
                Bn.Classes.FileDownloader.FormatSizeBinary(downloader.TotalSize, 2), _
                downloader(0))


            ' While this form is hidden, the progress text is mirrored into the main menu title.
            ' Once the form is visible again, that title is cleared so the text does not show
            ' twice.
            If Me.Visible = False Then
                MainMenuUI.LblTitle.Text = lblTotalProgressDetails.Text
            Else
                MainMenuUI.LblTitle.Text = ""
            End If

        End If




    End Sub

    Private Sub downloader_FileDownloadAttempting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadAttempting
    End Sub

    Private Sub downloader_FileDownloadStarted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadStarted
    End Sub

    ''' <summary>
    ''' Runs after all files finish. Parameters are saved and logged first, and failures there are
    ''' swallowed so they never block the update step that follows.
    ''' </summary>
    Private Sub downloader_Completed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.Completed

        Try
            '------------------------------------------------------------------------------------
            '                               APPEL SAUVEGARDE
            '------------------------------------------------------------------------------------
            Sauve_Param_Global()

            ' StreamWriter with only a path overwrites the file, so SauveParam.log holds only the
            ' latest save.
            Dim Sw As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            Sw.Write(strSauveParam.ToString & Environment.NewLine)
            Sw.Close()
        Catch ex As Exception
        End Try

        Try
            ' Overwrites AppLog.log in the application folder with the product_key_liasse setting.
            Dim Sw As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "AppLog.log")
            Sw.Write(My.Settings.product_key_liasse)
            Sw.Close()
        Catch ex As Exception
        End Try
        If My.Settings.auto_update = Nothing Then
            '------------------------------------------------------------------------------------
            '                               TELECHARGEMENT MAJ
            '------------------------------------------------------------------------------------

            If IO.Directory.Exists(My.Settings.str_startup_path) Then
            Else
                IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If

            ' Si vous avez decidé de mettre un fichier bat pour intaller je le lance automatiquement
            Dim proc As New Process
            proc.StartInfo.FileName = "winrar.exe"
            ' Runs WinRAR's x command with -y, which answers yes to every prompt. It extracts
            ' UPDATE-LIASSE.rar from the startup folder into that same folder.
            proc.StartInfo.Arguments = " x -y """ & My.Settings.str_startup_path & "\" & "UPDATE-LIASSE.rar"" """ & My.Settings.str_startup_path & """"
            proc.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            ' Without WinRAR, or when the extraction fails, the install is not run and the
            ' program stays open.
            Try
                proc.Start()
                ' Waits for the extraction to finish, because the install script and the files it
                ' copies must exist before they are used.
                proc.WaitForExit()
                ' Turning a non-zero exit code into an exception sends a failed extraction down
                ' the same error path as a missing winrar.exe.
                If proc.ExitCode <> 0 Then Throw New Exception("winrar.exe : code " & proc.ExitCode)
                Create_Install_File()
                ' Must match the path written by Create_Install_File. Once the batch is launched,
                ' the End statement after this block terminates the whole application.
                Process.Start(My.Settings.str_startup_path & "\" & "UPDATE-LIASSE" & "\Install.bat")
            Catch ex As Exception
                MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            End


        End If

    End Sub

    Private Sub downloader_CancelRequested(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.CancelRequested
    End Sub

    Private Sub downloader_DeletingFilesAfterCancel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.DeletingFilesAfterCancel
    End Sub

    Private Sub downloader_Canceled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles downloader.Canceled
        ' Resets the progress display and clears any progress text mirrored into the main menu
        ' title.
        pBarTotalProgress.Value = 0
        lblTotalProgressDetails.Text = "-"
        MainMenuUI.LblTitle.Text = ""

    End Sub

#End Region

#Region "CheckBoex"

    Private Sub cbUseProgress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUseProgress.CheckedChanged
        ' Only editable while the downloader is idle, because the StateChanged handler disables
        ' the checkbox during a run.
        downloader.SupportsProgress = cbUseProgress.Checked
    End Sub


    Private Sub cbDeleteCompletedFiles_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub FrmDownloaderMetro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '------------------------------------------------------------------------------------
        '                       DESACTIVATION BOUTON UPDATE MAINMENU
        '------------------------------------------------------------------------------------
        If MainMenuUI.LblTitle.Text = "" Then
        Else
            MainMenuUI.LblTitle.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Handles both activation and deactivation. Any failure in SaveMemory is swallowed, so a focus
    ''' change never raises an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        'étant donné qu'il y a peu d'informations dans ce formulaire -> petite réduction de la mémoire virtuelle
        Try
            Call SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Sub Create_Install_File()
        '------------------------------------------------------------------------------------
        '                    Création Fichier Install Après Update
        '------------------------------------------------------------------------------------
        Dim install_path As String = My.Settings.str_startup_path & "\" & "UPDATE-LIASSE" & "\Install.bat"
        ' Overwrites any existing Install.bat, since the writer is opened without append.
        Dim monDoc As System.IO.StreamWriter
        monDoc = New System.IO.StreamWriter(install_path)
        ' The script waits five seconds so the application, which ends right after launching it,
        ' can exit. It then uses xcopy /E/Y to copy the extracted UPDATE subfolder, with its
        ' subdirectories, into the startup folder without prompting. Finally it starts GalvoZo.exe
        ' from there and closes.
        monDoc.WriteLine("timeout 5" & vbNewLine & "xcopy /E/Y """ & My.Settings.str_startup_path & "\" & "UPDATE-LIASSE\UPDATE\*.*"" """ & My.Settings.str_startup_path & """" & vbNewLine & "START ""GalvoZo"" """ & My.Settings.str_startup_path & "\" & "GalvoZo.exe""" & vbNewLine & "exit")
        monDoc.Close()
        ' ------------------ END CREATE BAT FILE -----------------------

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' Same as the stop button: the transfer is stopped first, then the form closes.
        downloader.Stop()
        Me.Close()
    End Sub

    Private Sub BtnExit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit2.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
            If isMouseDown = True Then
                ' For example, with the form at Left 100 and the mouse pressed at X 150, the
                ' offset is -50. Moving the mouse to X 200 then places the form at 150, keeping
                ' the grab point under the cursor.
                Dim mousePos As Point = Control.MousePosition
                mousePos.Offset(mouseOffset.X, mouseOffset.Y)
                Me.Location = mousePos
            End If
        End Sub

    Private Sub Form_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        ' Only a left-button release ends the drag, matching the left-button check in
        ' Form_MouseDown.
        If e.Button = Windows.Forms.MouseButtons.Left Then isMouseDown = False
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' Stores the form corner relative to the cursor in screen coordinates. MouseMove adds
            ' this offset back to the cursor position.
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub


    ''' <summary>
    ''' Closes the form without calling Stop.
    ''' </summary>
    Private Sub BtnExit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
