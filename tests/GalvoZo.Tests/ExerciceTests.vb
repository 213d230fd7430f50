''' <summary>
''' Lists, adds, edits and deletes the financial years of the main menu's company, 001, through
''' FrmExercices and the modal FrmSaveExercice, checking each change in TblExercice through SQLite.
''' Year reads a row back as start-end-result, or Nothing once it is deleted. Add and edit fill the
''' save form from a handler that Modal.Run calls while the form is open. Validation goes field by
''' field: an empty field is flagged only on the ErrorProvider, with no box, while an impossible
''' date shows a box. Typing a year fills in its end date, for example 2027 gives 31/12/2027.
''' </summary>
Public Class ExerciceTests
    Inherits TestBase

    Private ReadOnly years As Global.GalvoZo.FrmExercices = Global.GalvoZo.My.Forms.FrmExercices
    Private ReadOnly save As Global.GalvoZo.FrmSaveExercice = Global.GalvoZo.My.Forms.FrmSaveExercice

    Public Sub New()
        SeedCompanies()
        OpenMainMenu("Alpha")
        years.Show()
    End Sub

    Private Function Year(ByVal libEx As String) As Object
        Return Sql("SELECT Dat_Deb || '-' || Dat_Fin || '-' || Res_Ex FROM TblExercice WHERE Cod_Soc = '001' AND Lib_Ex = ?", libEx)
    End Function

    Private Sub SelectYear(ByVal libEx As String)
        Dim row As DataGridViewRow = years.TblExerciceDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = libEx)
        years.TblExerciceDataGridView.CurrentCell = row.Cells(0)
    End Sub

    <Fact>
    Public Sub ListsTheYearsOfTheMainMenuCompany()
        Assert.Equal({"2025", "2026"}, years.TblExerciceDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
    End Sub

    <Fact>
    Public Sub AddSavesTheYearWithItsDates()
        Dim texts = Modal.Run(Sub() years.CmdAdd.PerformClick(),
                              handler:=Sub(f)
                                           save.TxtExercice.Text = "2027"
                                           Assert.Equal("31/12/2027", save.TxtDateFin.Text)
                                           save.CmbRes.SelectedIndex = 1
                                           save.CmdSave.PerformClick()
                                       End Sub)
        Assert.Equal({"Exercice ajouté avec succès"}, texts)
        ' The box was answered before the timer's tick, which then has no Enter to send.
        Assert.False(years.Timer1.Enabled)
        Assert.Equal("01/01/2027-31/12/2027-P", Year("2027"))
        Assert.Equal(3, years.TblExerciceDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditChangesTheDatesAndResult()
        SelectYear("2026")
        Dim texts = Modal.Run(Sub() years.CmdEdit.PerformClick(), DialogResult.Yes,
                              handler:=Sub(f)
                                           Assert.False(save.TxtExercice.Enabled)
                                           save.TxtDateFin.Text = "30/06/2026"
                                           save.CmbRes.SelectedIndex = 0
                                           save.CmdSave.PerformClick()
                                       End Sub)
        Assert.Equal({"Êtes-vous sûr que vous voulez enregistrer l'exercice ?"}, texts)
        Assert.Equal("01/01/2026-30/06/2026-B", Year("2026"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedYear()
        SelectYear("2025")
        Modal.Run(Sub() years.CmdDelete.PerformClick(), DialogResult.Yes)
        Assert.Null(Year("2025"))
        Assert.NotNull(Year("2026"))
        Assert.Equal({"2026"}, years.TblExerciceDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        Assert.True(years.TblExerciceDataGridView.Rows(0).Selected)
        Assert.Equal("de 1", years.BindingNavigatorCountItem.Text)
    End Sub

    <Fact>
    Public Sub SaveFlagsEmptyFieldsAndRefusesImpossibleDates()
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.TxtExercice.Text = ""
        Assert.Empty(Modal.Run(Sub() save.CmdSave.PerformClick()))
        Assert.Equal("Ajouter l'exercice", save.ErrorProvider1.GetError(save.TxtExercice))
        save.TxtExercice.Text = "2028"
        save.TxtDateFin.Text = ""
        Assert.Empty(Modal.Run(Sub() save.CmdSave.PerformClick()))
        Assert.Equal("Ajouter la date fin", save.ErrorProvider1.GetError(save.TxtDateFin))
        save.TxtDateFin.Text = "31/12/2028"
        save.CmbRes.SelectedIndex = -1
        Assert.Empty(Modal.Run(Sub() save.CmdSave.PerformClick()))
        Assert.Equal("Ajouter le résultat", save.ErrorProvider1.GetError(save.CmbRes))
        save.CmbRes.SelectedIndex = 0
        save.TxtDateDeb.Text = "31/02/2028"
        Assert.Equal({"Vérifier la validité de la date début"}, Modal.Run(Sub() save.CmdSave.PerformClick()))
        save.TxtDateDeb.Text = "01/01/2028"
        save.TxtDateFin.Text = "12/31/2028"
        Assert.Equal({"Vérifier la validité de la date fin"}, Modal.Run(Sub() save.CmdSave.PerformClick()))
        Assert.Null(Year("2028"))
    End Sub
End Class

Public Class DocumentTests
    Inherits TestBase

    <Fact>
    Public Sub ListsTheDocuments()
        SeedCompanies()
        Dim documents As Global.GalvoZo.FrmDocuments = Global.GalvoZo.My.Forms.FrmDocuments
        documents.Show()
        Assert.Equal({"F1 Bilan actif", "F2 Bilan passif"}, documents.TblDocumentDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value).ToArray())
        Assert.False(documents.CmdAdd.Enabled)
    End Sub
End Class
