''' <summary>
''' Checks that refreshing the main menu after picking the first year and first document fills the
''' grid with that document's rows, with F1B before F1A. It also checks that the refresh publishes
''' the year and document code on ClassCon, builds the info caption and enables the navigator.
''' </summary>
Public Class MainMenuTests
    Inherits TestBase

    <Fact>
    Public Sub RefreshShowsTheRowsOfTheChosenCompanyYearAndDocument()
        SeedCompanies()
        Dim menu = OpenMainMenu()
        Assert.Equal("Alpha", menu.CmbSoc.Text)
        menu.CmbEx.SelectedIndex = 0
        menu.CmbDoc.SelectedIndex = 0
        menu.CmdRefresh_Click(Nothing, Nothing)
        Assert.Equal({"F1B", "F1A"}, menu.V_DataDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        Assert.Equal("2025", ClassCon.strEx)
        Assert.Equal("F1", ClassCon.strDoc)
        Assert.Equal("Société Alpha, Exercice 2025, Bilan actif", menu.strInfos)
        Assert.True(menu.V_DataBindingNavigator.Enabled)
    End Sub
End Class
