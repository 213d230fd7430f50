Public Class SplashScreenMetroUI

    '*****************************************************************************
    'Initialisation fenetre (chargement onglet)
    '*****************************************************************************
    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        'Répertoire de garde fou
        If My.Settings.str_path = "" Then
            ' An empty path falls back to the desktop.
            My.Settings.str_path = My.Computer.FileSystem.SpecialDirectories.Desktop

            My.Settings.Save()
        End If

        'Maj du startup_path
        My.Settings.str_startup_path = Application.StartupPath

        My.Settings.Save()

        Version.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")

        Copyright.Text = My.Application.Info.Copyright

        'Contrôle de la date de fin de securité (une année de plus que la version)

        If My.Settings.str_security < 2019 Then

            ' Security years before 2019 become 2021, which the next test compares with today's
            ' year.
            My.Settings.str_security = "2021"

            My.Settings.Save()

            'Sauvegarde la date de fin de securité dans le param_global

            Try

                ClassCon.Sauve_Param_Global()

                ' Opening the file this way overwrites it, so the log holds only the last saved
                ' parameters; I/O errors are swallowed and loading goes on.
                Dim objWriter As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")

                objWriter.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)

                objWriter.Close()

            Catch ex As Exception
                'Erreur entrée / sortie (flux)
            End Try

        End If

        'Efface la clé produit si un utilisateur sort de la période d'essai

        If Today.Year > My.Settings.str_security Then

            ' The non-empty marker stops the ElseIf below from giving the default key again on
            ' later launches, so the key stays cleared.
            My.Settings.product_key = Nothing : My.Settings.str_init_sec = "str_init_sec"

            My.Settings.Save()

            Try

                ClassCon.Sauve_Param_Global()

                Dim objWriter As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")

                objWriter.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)

                objWriter.Close()

            Catch ex As Exception
                'Erreur entrée / sortie (flux)
            End Try

        ElseIf My.Settings.product_key = Nothing AndAlso My.Settings.str_init_sec = Nothing Then

            ' The default key is given only when no key exists and the marker was never set.
            My.Settings.product_key = "XXXX-XXXX-XXXX-XXXX"

            My.Settings.Save()

            Try

                ClassCon.Sauve_Param_Global()

                Dim objWriter As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")

                objWriter.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)

                objWriter.Close()

            Catch ex As Exception
                'Erreur entrée / sortie (flux)
            End Try

        End If

        If AlreadyRunning() Then
            MsgBox("L'application est en cours d'exécution", MsgBoxStyle.Information, My.Application.Info.Title)
            End
        End If

    End Sub

    '*************************************************************
    'Exécution anticipéee 'Inutile'
    '*************************************************************
    Private Function AlreadyRunning() As Boolean
        Dim currentProcess As Process = Process.GetCurrentProcess
        Dim allProcesses() As Process = Process.GetProcessesByName(currentProcess.ProcessName)

        ' One match is this process alone.
        If allProcesses.Length = 1 Then Return False

        For index As Integer = 0 To allProcesses.Length - 1

            ' Only a process started earlier than this one counts, so the later of two instances
            ' quits; this process never matches itself, since its start time is not earlier than
            ' its own.
            ' Another user's process refuses its start time; it is not this user's instance.
            Try
                If allProcesses(index).StartTime < currentProcess.StartTime Then Return True
            Catch ex As System.ComponentModel.Win32Exception
            End Try

        Next

        Return False

    End Function

    '*************************************************************
    'Exécution anticipéee
    '*************************************************************
    Private Function AlreadyRunning_Almost() As Boolean
        Dim currentProcess As Process = Process.GetCurrentProcess()
        Dim allProcesses() As Process = Process.GetProcessesByName(currentProcess.ProcessName)

        Return allProcesses.Length > 1

    End Function

    '*****************************************************************************
    'Mini Baisse de la consommation RAM 2/2 : Diminue la consommation RAM
    '*****************************************************************************
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

End Class
