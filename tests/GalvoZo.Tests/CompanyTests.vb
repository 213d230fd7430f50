Imports System.IO

''' <summary>
''' Manages companies through FrmCompany and FrmSaveCompany, with the main menu opened on Alpha so
''' that company counts as the current one.
''' </summary>
Public Class CompanyTests
    Inherits TestBase

    Private ReadOnly menu As Global.GalvoZo.MainMenuUI
    Private ReadOnly companies As Global.GalvoZo.FrmCompany = Global.GalvoZo.My.Forms.FrmCompany
    Private ReadOnly save As Global.GalvoZo.FrmSaveCompany = Global.GalvoZo.My.Forms.FrmSaveCompany

    ''' <summary>
    ''' Seeding comes before the main menu opens, because the menu looks up the default company by
    ''' its label.
    ''' </summary>
    Public Sub New()
        SeedCompanies()
        menu = OpenMainMenu("Alpha")
        companies.Show()
    End Sub

    Private Sub SelectCompany(ByVal code As String)
        ' Picks the first row whose first cell equals the code; First throws if no row has it.
        Dim row As DataGridViewRow = companies.TblSocieteDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = code)
        ' Setting CurrentCell moves the grid's position, and Selected marks the row as well.
        companies.TblSocieteDataGridView.CurrentCell = row.Cells(0)
        row.Selected = True
    End Sub

    Private Function Lib_Soc(ByVal code As String) As Object
        ' ExecuteScalar returns Nothing when no row matches, which the delete and validation tests
        ' rely on.
        Return Sql("SELECT Lib_Soc FROM TblSociete WHERE Cod_Soc = ?", code)
    End Function

    <Fact>
    Public Sub AddIsRefusedWhileTheProgramIsNotActivated()
        ' With the product key at its reset value, clicking Add shows only the refusal and never
        ' opens the save form.
        Assert.Equal({"Application non activée"}, Modal.Run(Sub() companies.CmdAdd.PerformClick()))
        Assert.False(save.Visible)
    End Sub

    ''' <summary>
    ''' Begins behind the activation check, where CmdAdd_Click hands on to the save form.
    ''' </summary>
    <Fact>
    Public Sub SaveFormAddsACompany()
        ' The Tag carries the mode the save form works in; "ADD" is set here because the form is
        ' shown without going through CmdAdd_Click.
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.Cod_socTextBox.Text = "003"
        save.Lib_SocTextBox.Text = "Gamma"
        save.Adr_SocTextBox.Text = "3 rue C"
        save.TxtId.Text = "1111111ABC000"
        ' The indices map to stored codes as checked below: type 0 gives '1', resident 1 gives
        ' 'N', nature 2 gives 'A'.
        save.CmbTypeId.SelectedIndex = 0
        save.CmbResident.SelectedIndex = 1
        save.CmbNat.SelectedIndex = 2
        save.TxtDatDeb.Text = "01/01"
        save.TxtDatFin.Text = "31/12"
        save.TxtAct.Text = "Industrie"
        ' Yes answers the confirmation; the success box that follows gets the same answer.
        Dim texts = Modal.Run(Sub() save.CmdSave.PerformClick(), DialogResult.Yes)
        Assert.Equal({"Êtes-vous sûr que vous voulez enregistrer la société ?", "Société ajoutée avec succès"}, texts)
        ' In SQLite, || joins the columns into one string to compare.
        Assert.Equal("Gamma|1|N|A|Industrie", Sql("SELECT Lib_Soc || '|' || Type_Id || '|' || Res_Soc || '|' || Nat_Soc || '|' || Act_Soc FROM TblSociete WHERE Cod_Soc = '003'"))
        Assert.Equal(3, companies.TblSocieteDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditChangesTheCompanyAndTheDefaultThatNamesIt()
        SelectCompany("002")
        companies.CmdDefaultCompany.PerformClick()
        Assert.Equal("Beta", Global.GalvoZo.My.Settings.default_company)
        ' The handler runs on the modal edit form after it is filled from row 002; Type_Id '2'
        ' shows as index 1.
        Dim texts = Modal.Run(Sub() companies.CmdEdit.PerformClick(), DialogResult.Yes,
                              handler:=Sub(f)
                                           Assert.Equal("7654321ABC000", save.TxtId.Text)
                                           Assert.Equal(1, save.CmbTypeId.SelectedIndex)
                                           save.Lib_SocTextBox.Text = "Beta Group"
                                           save.CmdSave.PerformClick()
                                       End Sub)
        Assert.Equal("Société modifiée avec succès", texts.Last())
        Assert.Equal("Beta Group", Lib_Soc("002"))
        ' The default company is stored by label, so it follows the renamed company.
        Assert.Equal("Beta Group", Global.GalvoZo.My.Settings.default_company)
    End Sub

    <Fact>
    Public Sub DeleteRemovesACompanyButNotTheOneOfTheMainMenu()
        SelectCompany("001")
        ' 001 is the main menu's company, so the delete is refused and the row stays.
        Assert.Equal({"Vous n'avez pas le droit de supprimer la société actuelle"}, Modal.Run(Sub() companies.CmdDelete.PerformClick(), DialogResult.Yes))
        Assert.Equal("Alpha", Lib_Soc("001"))
        ' Rows added outside the program appear only after CmdRefresh reloads the grid.
        Sql("INSERT INTO TblSociete (Cod_Soc, Lib_Soc) VALUES ('003','Gamma')")
        companies.CmdRefresh.PerformClick()
        SelectCompany("002")
        Modal.Run(Sub() companies.CmdDelete.PerformClick(), DialogResult.Yes)
        Assert.Null(Lib_Soc("002"))
        Assert.Equal({"001", "003"}, companies.TblSocieteDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        ' After the delete, the first row is selected and the navigator counts 2.
        Assert.True(companies.TblSocieteDataGridView.Rows(0).Selected)
        Assert.Equal("de 2", companies.BindingNavigatorCountItem.Text)
    End Sub

    <Fact>
    Public Sub LogoStoresTheFileBytes()
        Dim logo As String = Path.Combine(Folder, "logo.png")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(logo, Imaging.ImageFormat.Png)
        End Using
        SelectCompany("002")
        ' The file dialog is given the logo's path and confirmed.
        Modal.Run(Sub() companies.CmdLogo.PerformClick(), file:=logo)
        ' The Logo column holds the file's exact bytes.
        Assert.Equal(File.ReadAllBytes(logo), CType(Sql("SELECT Logo FROM TblSociete WHERE Cod_Soc = '002'"), Byte()))
    End Sub

    <Fact>
    Public Sub AnEmptyListLeavesOnlyAddAndRefresh()
        Sql("DELETE FROM TblSociete")
        companies.CmdRefresh.PerformClick()
        Assert.Equal("de 0", companies.BindingNavigatorCountItem.Text)
        ' With no rows, every button that needs a selected company is disabled and only Add stays
        ' on.
        Assert.Equal({False, False, False, False, True}, {companies.CmdEdit.Enabled, companies.CmdDelete.Enabled, companies.CmdDefaultCompany.Enabled, companies.CmdLogo.Enabled, companies.CmdAdd.Enabled})
    End Sub

    <Fact>
    Public Sub ClosingRefreshesTheMainMenu()
        ' The label is changed behind the program; closing the form must reload it into the main
        ' menu.
        Sql("UPDATE TblSociete SET Lib_Soc = 'Alpha Plus' WHERE Cod_Soc = '001'")
        companies.Close()
        Application.DoEvents()
        Assert.Equal("Alpha Plus", menu.CmbSoc.Text)
        ' The year combo shows 2025, the first year seeded for company 001.
        Assert.Equal("2025", menu.CmbEx.Text)
    End Sub

    Public Shared ReadOnly Property EmptyFields As TheoryData(Of String, String)
        Get
            ' Each pair names a control and the ErrorProvider text expected when only that field
            ' is empty.
            Return New TheoryData(Of String, String) From {{"Cod_socTextBox", "Ajouter le code"}, {"Lib_SocTextBox", "Ajouter le libellé"}, {"Adr_SocTextBox", "Ajouter l'adresse 1"},
                                                          {"TxtId", "Ajouter l'identifiant"}, {"CmbTypeId", "Ajouter le type identifiant"}, {"TxtAct", "Ajouter l'activité"}}
        End Get
    End Property

    <Theory, MemberData(NameOf(EmptyFields))>
    Public Sub SaveFlagsTheFirstEmptyField(ByVal field As String, ByVal message As String)
        save.Show()
        save.Cod_socTextBox.Text = "004"
        save.Lib_SocTextBox.Text = "Delta"
        save.Adr_SocTextBox.Text = "4 rue D"
        save.TxtId.Text = "12345678"
        save.CmbTypeId.SelectedIndex = 1
        save.TxtAct.Text = "Services"
        ' Designer controls are non-public properties of the form, so reflection looks them up by
        ' name.
        Dim box As Control = CType(save.GetType().GetProperty(field, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(save), Control)
        ' A single space counts as empty; a combo is emptied by clearing its selection.
        If TypeOf box Is ComboBox Then CType(box, ComboBox).SelectedIndex = -1 Else box.Text = " "
        ' A missing field shows no box: the error goes to the ErrorProvider, and nothing is saved.
        Assert.Empty(Modal.Run(Sub() save.CmdSave.PerformClick()))
        Assert.Equal(message, save.ErrorProvider1.GetError(box))
        Assert.Null(Lib_Soc("004"))
    End Sub

    <Fact>
    Public Sub FiscalNumberMustBeSevenDigitsThreeLettersThreeDigits()
        save.Show()
        save.Cod_socTextBox.Text = "004"
        save.Lib_SocTextBox.Text = "Delta"
        save.Adr_SocTextBox.Text = "4 rue D"
        save.CmbTypeId.SelectedIndex = 0
        save.TxtAct.Text = "Services"
        Dim message As String = "Le matricule fiscal doit être composé de 13 caractères,exemple '1234567FAM000'."
        ' Each value breaks one rule: 12 characters, a letter among the first seven digits, a
        ' digit among the three letters, a letter among the last three digits.
        For Each wrong As String In {"1234567FAM00", "123456AFAM000", "1234567F1M000", "1234567FAM0A0"}
            save.TxtId.Text = wrong
            Assert.Equal({message}, Modal.Run(Sub() save.CmdSave.PerformClick(), DialogResult.No))
        Next
        save.TxtId.Text = "1234567FAM000"
        ' A valid number passes on to the confirmation, and answering No leaves the company
        ' unsaved.
        Assert.Equal({"Êtes-vous sûr que vous voulez enregistrer la société ?"}, Modal.Run(Sub() save.CmdSave.PerformClick(), DialogResult.No))
    End Sub
End Class
