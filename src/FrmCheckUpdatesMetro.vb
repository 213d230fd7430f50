' Checks online for a newer release of the application and lets the user start its download. On
' load the form shows a waiting state and starts a background worker. The worker tests the network
' and downloads a text file from the configured link into the startup folder. When the worker
' completes, the UI thread reads that file, deletes it and compares its contents with the running
' version. It then shows either an up-to-date message or a blinking update button, while the
' header panel, title and icon act as a drag handle for the window.
Imports System.Threading
Imports System.Media
Imports System.Net
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Class FrmCheckUpdatesMetro
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Toggled by Timer2_Tick to alternate the update button colour.
    ''' </summary>
    Dim blinkPhase As Integer
    Dim isMouseDown As Boolean = False
    ''' <summary>
    ''' Form position minus the cursor's screen position at the moment the left button went down.
    ''' </summary>
    Dim mouseOffset As Point

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here, while MouseUp and MouseMove are wired with Handles clauses
        ' below.
        AddHandler PnlHead.MouseDown, AddressOf Form_MouseDown
        AddHandler LblTitle.MouseDown, AddressOf Form_MouseDown
        AddHandler PicIcon.MouseDown, AddressOf Form_MouseDown
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim bw As BackgroundWorker = New BackgroundWorker
        ' Pauses about one second before any network work, keeping the waiting animation on
        ' screen.
        BackgroundProcessLogicMethod(bw)
        Try
            ' Only an exception matters here; a ping that returns False falls through to the
            ' download attempt.
            If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping("www.bing.com") Then

            End If
        Catch ex As Exception
            ' The controls belong to the window's thread.
            Invoke(Sub()
                       LogoPictureBox.Image = My.Resources.dislike100
                       BtnUpdate.Hide()
                       TextUpdates.Text = "Pas de connexion internet."
                   End Sub)
            Exit Sub
        End Try
        Try

            ' The folder must exist before DownloadFile writes the log file into it.
            If Not (IO.Directory.Exists(My.Settings.str_startup_path)) Then
                System.IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            Else

            End If

            Using objWC As WebClient = New WebClient
                objWC.DownloadFile(My.Settings.str_link_check, My.Settings.str_startup_path & "\" & "Check_Updates_Liasse.LOG")
            End Using
        Catch ex As Exception
            ' Messages starting with this prefix are ignored and the worker ends normally; with no
            ' file written, the completion handler still sees the waiting text, which has no
            ' "Version", so it reports no connection.
            If ex.Message.StartsWith("Le nom distant") Then
            Else
                Invoke(Sub()
                           LogoPictureBox.Image = My.Resources.like100
                           BtnUpdate.Hide()
                           TextUpdates.Text = ex.Message
                       End Sub)

                Exit Sub

            End If
        End Try

        Return

    End Sub
    Public Function BackgroundProcessLogicMethod(ByVal bw As BackgroundWorker) As Short
        System.Threading.Thread.Sleep(1000)
        Return 0
    End Function
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            ' The file comes from DoWork and is absent when the download did not happen.
            If (IO.File.Exists(My.Settings.str_startup_path & "\" & "Check_Updates_Liasse.LOG")) Then


                TextUpdates.Text = Nothing
                ' Reads with the system's default ANSI code page, rebuilding the text line by line
                ' with CRLF endings.
                Dim objReader As New IO.StreamReader(My.Settings.str_startup_path & "\" & "Check_Updates_Liasse.LOG", System.Text.Encoding.Default)
                Do While objReader.EndOfStream = False
                    TextUpdates.Text = TextUpdates.Text & objReader.ReadLine() & vbCrLf
                Loop
                objReader.Close()
                ' Deleted after reading so a later check cannot show an old result.
                System.IO.File.Delete(My.Settings.str_startup_path & "\" & "Check_Updates_Liasse.LOG")
            End If

            If TextUpdates.Text.Contains("Version") Then
                If TextUpdates.Text.Contains(String.Format("Version {0}", "{" + My.Application.Info.Version.ToString(2) + "}")) Then
                    LogoPictureBox.Image = My.Resources.like100
                    BtnUpdate.Hide()
                    TextUpdates.Text = "C'est la version la plus récente."
                Else
                    ' Starts the colour blinking of the now visible update button.
                    Timer2.Start()
                    LogoPictureBox.Image = My.Resources.like100
                    BtnUpdate.Show()
                End If

            Else

                LogoPictureBox.Image = My.Resources.dislike100
                BtnUpdate.Hide()
                TextUpdates.Text = "Pas de connexion internet."
            End If
        Catch ex As Exception
            ' On any failure the log file is removed before the message, so it is not read again.
            System.IO.File.Delete(My.Settings.str_startup_path & "\" & "Check_Updates_Liasse.LOG")
            MessageBox.Show(Me, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub
    Private Sub FrmCheckUpdatesMetro_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Stops the blinking so no tick fires on a closing form.
        Timer2.Stop()
    End Sub
    Private Sub FrmCheckUpdatesMetro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Form.CheckForIllegalCrossThreadCalls = False

        BtnUpdate.Hide()
        LogoPictureBox.Image = My.Resources.animatedcat_updates
        TextUpdates.Text = "Veuillez patientez,vérification des mises à jour en cours..."
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = String.Format("Version {0}", "{" + My.Application.Info.Version.ToString(2) + "}")
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description

        BackgroundWorker1.RunWorkerAsync(2000)

    End Sub

    Private Sub BtnUpdate_Click(sender As Object, e As EventArgs) Handles BtnUpdate.Click

        ' The download is started before the modal dialog opens, through the default instance of
        ' the downloader form.
        Call FrmDownloaderMetro.btnStart_Click(Nothing, Nothing)
        FrmDownloaderMetro.ShowDialog()


    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Slides the form 10 pixels left per tick; once X drops below minus the width, the form is
        ' entirely past the screen's left edge, so it closes and opens the downloader owned by
        ' MainMenuUI.
        Me.Location = New Point(Me.Location.X - 10, Me.Location.Y)
        If Me.Location.X < (0 - Me.Size.Width) Then
            Timer1.Stop()
            Me.Close()
            FrmDownloaderMetro.ShowDialog(MainMenuUI)

        End If
    End Sub

    ''' <summary>
    ''' Runs SaveMemory on every activation and deactivation; any exception it raises is swallowed.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' blinkPhase switches between 0 and 1, so each 400 ms tick swaps the button colour.
        If blinkPhase = 0 Then
            BtnUpdate.BackColor = Color.LightGreen
            blinkPhase = 1
        Else
            blinkPhase = 0
            BtnUpdate.BackColor = Color.LightCoral
        End If

    End Sub

    Private Sub BtnExit2_Click(sender As Object, e As EventArgs) Handles BtnExit2.Click
        Me.Close()
    End Sub

    Private Sub Form_MouseUp(sender As Object, e As MouseEventArgs) Handles PnlHead.MouseUp, LblTitle.MouseUp, PicIcon.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub

    Private Sub Form_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            isMouseDown = True
            ' Example: a form at (100,50) and a cursor at (130,60) give an offset of (-30,-10).
            mouseOffset = New Point(Left - MousePosition.X, Top - MousePosition.Y)
        End If
    End Sub

    Private Sub Form_MouseMove(sender As Object, e As MouseEventArgs) Handles PnlHead.MouseMove, LblTitle.MouseMove, PicIcon.MouseMove
        If Me.isMouseDown Then
            Dim mousePos As Point = MousePosition
            ' Adding the offset keeps the grabbed point under the cursor; continuing the example,
            ' a cursor at (200,80) moves the form to (170,70).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = mousePos
        End If
    End Sub

End Class
