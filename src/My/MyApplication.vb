' Prepares local files and settings at startup, before the base class shows the splash screen and
' main form. It restores the embedded Tax database into the executable's folder, then copies
' values from two text files in that folder into My.Settings. Theme and style are then normalized,
' and the splash time is set from a setting. Each file step runs in its own Try with an empty
' Catch, so a failure there skips only the rest of that step and startup continues.
Imports System.Net.NetworkInformation

Namespace My

    Partial Friend Class MyApplication

        Private Sub MyApplication_NetworkAvailabilityChanged(ByVal sender As Object, _
        ByVal e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged

        End Sub

        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Try
                If (System.IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory + "Tax.mdb")) Then
                Else
                    ' In VB, comparing a String to Nothing with = also matches the empty string.
                    ' So the database is extracted only when no path is stored. If a path is set,
                    ' a missing local file stays missing.
                    If (My.Settings.str_db_path = Nothing) Then
                        My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory + "Tax.mdb", My.Resources.Tax, False)
                    End If
                End If
            Catch ex As Exception

            End Try

            Try
            Catch ex As Exception

            End Try

            Try
            Catch ex As Exception

            End Try

            Try
                ' The whole file text becomes product_key_liasse. The file is deleted only after
                ' Save succeeds, so a failed save leaves it in place to be retried on the next
                ' start.
                If (System.IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory + "AppLog.log")) Then
                    Dim LogReader As New System.IO.StreamReader(AppDomain.CurrentDomain.BaseDirectory + "AppLog.log")
                    Dim Log As String
                    Using LogReader
                        Log = LogReader.ReadToEnd()
                    End Using
                    My.Settings.product_key_liasse = Log
                    My.Settings.Save()
                    System.IO.File.Delete(AppDomain.CurrentDomain.BaseDirectory + "AppLog.log")
                End If
            Catch ex As Exception

            End Try

            Try
                ' This file is never deleted, so its values are applied again on every start.
                If (System.IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory + "SauveParam.log")) Then
                    Dim SauveReader As New System.IO.StreamReader(AppDomain.CurrentDomain.BaseDirectory + "SauveParam.log")
                    Dim Sauve As String
                    Dim Sauves As String() = Nothing
                    Using SauveReader
                        Sauve = SauveReader.ReadToEnd()
                        ' Fields are read by fixed position 0 to 15. Settings are saved one by
                        ' one, so a short file such as "a|b" stores the first two values and then
                        ' throws on Sauves(2), leaving the remaining settings unchanged. A
                        ' non-numeric value at index 5 or 12 stops the import the same way at
                        ' CInt.
                        Sauves = Sauve.Split("|")
                        SauveReader.Close()
                    End Using
                    My.Settings.str_db_path = Sauves(0)
                    My.Settings.Save()
                    My.Settings.product_key = Sauves(1)
                    My.Settings.Save()
                    My.Settings.edit_db_location = Sauves(2)
                    My.Settings.Save()
                    My.Settings.str_startup_path = Sauves(3)
                    My.Settings.Save()
                    My.Settings.default_company = Sauves(4)
                    My.Settings.Save()
                    My.Settings.str_security = CInt(Sauves(5))
                    My.Settings.Save()
                    My.Settings.str_init_sec = Sauves(6)
                    My.Settings.Save()
                    My.Settings.str_link_check = Sauves(7)
                    My.Settings.Save()
                    My.Settings.str_link_update = Sauves(8)
                    My.Settings.Save()
                    My.Settings.auto_update = Sauves(9)
                    My.Settings.Save()
                    My.Settings.str_theme = Sauves(10)
                    My.Settings.Save()
                    My.Settings.str_style = Sauves(11)
                    My.Settings.Save()
                    My.Settings.splashscreen_timeout = CInt(Sauves(12))
                    My.Settings.Save()
                    My.Settings.default_user = Sauves(13)
                    My.Settings.Save()
                    My.Settings.str_path = Sauves(14)
                    My.Settings.Save()
                    My.Settings.str_slide_menu = Sauves(15)
                    My.Settings.Save()
                End If
            Catch ex As Exception

            End Try

            ' The value must be one or more digits or spaces. An empty string fails the match and
            ' is reset to "0".
            If (Text.RegularExpressions.Regex.IsMatch(My.Settings.str_theme, "^[0-9 ]+$")) Then
            Else
                My.Settings.str_theme = CStr(0)
                My.Settings.Save()
            End If
            If (Text.RegularExpressions.Regex.IsMatch(My.Settings.str_style, "^[0-9 ]+$")) Then
            Else
                My.Settings.str_style = CStr(0)
                My.Settings.Save()
            End If
            ' The setting is in seconds and the property takes milliseconds, so 3 becomes 3000.
            Me.MinimumSplashScreenDisplayTime = My.Settings.splashscreen_timeout * 1000

            Return MyBase.OnInitialize(commandLineArgs)

        End Function

    End Class

End Namespace
