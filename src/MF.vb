Imports System.Net.Mail
Imports System.Text.RegularExpressions

Public Class MF

    Private Shared pattern As String = "^[0-9]{7}[F][A][M]000$"


    ''' <summary>
    ''' The whole text must be seven digits, FAM and 000, as 1234567FAM000.
    ''' </summary>
    Public Shared Function MFAddressCheck(ByVal MFAddress As String) As Boolean

        Dim MFAddressMatch As Match = Regex.Match(MFAddress, pattern)

        If MFAddressMatch.Success Then
            MFAddressCheck = True
        Else
            MessageBox.Show(FrmSaveCompany, "Vérifier la matricule fiscale", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MFAddressCheck = False
        End If
    End Function

End Class
