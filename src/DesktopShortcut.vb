''' <summary>
''' Offers to put a shortcut to the running executable on the desktop. CheckShortcut stores the
''' assembly name in StrShortCut and asks only when no such .lnk exists. CreateShortcut uses that
''' stored name, so CheckShortcut must run first.
''' </summary>
Module DesktopShortcut

    Dim StrShortCut As String = Nothing

    Public Sub CheckShortcut()

        StrShortCut = My.Application.Info.AssemblyName

        'check if shortcut exists else create shortcut
        If Not IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Desktop & "\" & StrShortCut & ".lnk") Then
            ' Only a Yes answer creates the shortcut; an existing one is reported, never replaced.
            If MessageBox.Show(FrmAdmin, "Continuer la création de raccourci  " & StrShortCut & " ?", "Raccourci bureau", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                CreateShortcut()
            End If
        Else
            MessageBox.Show(FrmAdmin, "Le raccourci " & StrShortCut & " existe déjà", "Raccourci pas créé", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If

    End Sub

    Public Sub CreateShortcut()
        Try
            Dim shellObj = CreateObject("WScript.Shell")
            Dim mShort = shellObj.CreateShortcut(My.Computer.FileSystem.SpecialDirectories.Desktop & "\" & StrShortCut & ".lnk")
            ' The target assumes the executable is named after the assembly and sits in the base
            ' directory.
            mShort.TargetPath = System.AppDomain.CurrentDomain.BaseDirectory & My.Application.Info.AssemblyName & ".exe"
            mShort.WindowStyle = 1
            mShort.Save()
        Catch ex As Exception
            MessageBox.Show(FrmAdmin, ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Module
