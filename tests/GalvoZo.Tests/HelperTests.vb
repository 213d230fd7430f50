''' <summary>
''' Checks the helpers the forms rely on: the company lookup, which clears the label for an unknown
''' code, time formatting, where 3725 seconds give 01:02:05, and the fiscal number and e-mail
''' checks, which return True silently or show one warning box.
''' </summary>
Public Class HelperTests
    Inherits TestBase

    <Fact>
    Public Sub CompanyNameIsTheLabelOfTheCodeOrNothing()
        SeedCompanies()
        ClassCon.str_cod_company = "002"
        ClassCon.Company_Name()
        Assert.Equal("Beta", ClassCon.str_company)
        ClassCon.str_cod_company = "999"
        ClassCon.Company_Name()
        Assert.Null(ClassCon.str_company)
    End Sub

    <Fact>
    Public Sub GetTimeGivesHoursMinutesSeconds()
        Assert.Equal("01:02:05", Global.GalvoZo.MdlTime.GetTime(3725))
    End Sub

    <Fact>
    Public Sub FiscalNumberCheckWarnsOnAWrongOne()
        Assert.Empty(Modal.Run(Sub() Assert.True(Global.GalvoZo.MF.MFAddressCheck("1234567FAM000"))))
        Assert.Equal({"Vérifier la matricule fiscale"}, Modal.Run(Sub() Assert.False(Global.GalvoZo.MF.MFAddressCheck("123FAM000"))))
    End Sub

    <Fact>
    Public Sub EmailCheckWarnsOnAWrongAddress()
        Assert.Empty(Modal.Run(Sub() Assert.True(Global.GalvoZo.Emailer.EmailAddressCheck("jean.dupont@exemple.tn"))))
        Assert.Equal({"Vérifier l'adresse e-mail"}, Modal.Run(Sub() Assert.False(Global.GalvoZo.Emailer.EmailAddressCheck("jean@"))))
    End Sub
End Class
