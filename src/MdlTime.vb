''' <summary>
''' Formats a seconds count as hh:mm:ss, so 3725 gives 01:02:05; hours keep growing past 24.
''' </summary>
Module MdlTime

    Public Function GetTime(ByVal Time As Double) As String
        Dim Secs, Mins, Hrs As Integer
        Secs = (Time Mod 60)
        Mins = ((Time - Secs) / 60) Mod 60
        Hrs = ((Time - (Secs + Mins * 60)) / 3600)
        GetTime = Format(Hrs, "00") & ":" & Format(Mins, "00") & ":" & Format(Secs, "00")
    End Function
End Module
