Imports System.Net.Mail
Imports System.Text.RegularExpressions

Public Class Emailer

    Private Shared pattern As String = "^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$"


    Public Shared Function EmailAddressCheck(ByVal emailAddress As String) As Boolean

        Dim emailAddressMatch As Match = Regex.Match(emailAddress, pattern)

        If emailAddressMatch.Success Then
            EmailAddressCheck = True
        Else
            ' On failure the user sees an error box with FrmSaveCompany as owner, and the caller
            ' receives only False.
            MessageBox.Show(FrmSaveCompany, "Vérifier l'adresse e-mail", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Error)
            EmailAddressCheck = False
        End If

    End Function

End Class
