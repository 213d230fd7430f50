' Tests one by one whether each of six library files is missing from the Windows system directory;
' the tests are independent, so a missing file leaves the rest still checked.
Imports System.IO

Module Add_Dlls

    Public Sub Dlls()

        If Not File.Exists(Environment.SystemDirectory & "\commpro.dll") Then

        End If


        If Not File.Exists(Environment.SystemDirectory & "\comms.dll") Then

        End If

        If Not File.Exists(Environment.SystemDirectory & "\msvcr71.dll") Then

        End If

        If Not File.Exists(Environment.SystemDirectory & "\plce.dll") Then

        End If

        If Not File.Exists(Environment.SystemDirectory & "\zkemkeeper.dll") Then

        End If

        If Not File.Exists(Environment.SystemDirectory & "\zkemsdk.dll") Then

        End If

    End Sub



End Module
