' Stand-in for the Windows shell's "WScript.Shell" object: CreateShortcut gives a shortcut whose Save
' writes a plain text shortcut file at its path, naming the target.
Imports System.Runtime.InteropServices

Namespace Global.IWshRuntimeLibrary

    <ComVisible(True), ProgId("WScript.Shell")>
    Public Class WshShell
        Public Function CreateShortcut(ByVal pathLink As String) As WshShortcut
            Return New WshShortcut(pathLink)
        End Function
    End Class

    Public Class WshShortcut
        Public ReadOnly Property FullName As String
        Public Property TargetPath As String
        Public Property WindowStyle As Integer

        Friend Sub New(ByVal fullName As String)
            Me.FullName = fullName
        End Sub

        Public Sub Save()
            IO.File.WriteAllText(FullName.Replace("\"c, IO.Path.DirectorySeparatorChar),
                                 "[Shortcut]" & Environment.NewLine & "TargetPath=" & TargetPath & Environment.NewLine & "WindowStyle=" & WindowStyle & Environment.NewLine)
        End Sub
    End Class

End Namespace
