Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh database: a copy of My.Resources.Tax in a temporary folder named by
''' My.Settings.str_db_path, opened by ClassCon.EstablishConnection, with the settings at their
''' defaults.
''' </summary>
Public MustInherit Class TestBase
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "galvozo-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        File.WriteAllBytes(Path.Combine(Folder, "Tax.mdb"), Global.GalvoZo.My.Resources.Tax)
        Global.GalvoZo.My.Settings.Reset()
        Global.GalvoZo.My.Settings.str_db_path = Folder
        Global.GalvoZo.My.Settings.str_startup_path = Folder
        ClassCon.EstablishConnection()
    End Sub

    ''' <summary>
    ''' Runs SQL on the test's database through SQLite, beside the program's own connection.
    ''' </summary>
    Protected Function Sql(ByVal text As String, ParamArray values() As Object) As Object
        Using con As New SqliteConnection("Data Source=" & Path.Combine(Folder, "Tax.mdb")), cmd As New SqliteCommand(text, con)
            For Each v As Object In values
                cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
            Next
            con.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Protected Sub SeedCompanies()
        Sql("INSERT INTO TblSociete (Cod_Soc, Lib_Soc, Adr_Soc1, Id_Soc, Type_Id, Res_Soc, Nat_Soc, Dat_Deb, Dat_Fin, Act_Soc, Mail_Soc) VALUES ('001','Alpha','1 rue A','1234567FAM000','1','O','G','01/01','31/12','Commerce','a@b.tn'), ('002','Beta','2 rue B','7654321ABC000','2','N','B','01/01','31/12','Banque','')")
        Sql("INSERT INTO TblExercice VALUES ('001','2025','01/01/2025','31/12/2025','B'), ('001','2026','01/01/2026','31/12/2026','P'), ('002','2026','01/01/2026','31/12/2026','B')")
        Sql("INSERT INTO TblDocument VALUES ('F1','Bilan actif'), ('F2','Bilan passif')")
        Sql("INSERT INTO TblRubrique (Cod_Rub, Lib_Rub, Cod_Doc) VALUES ('F1B','Stocks','F1'), ('F1A','Immobilisations','F1'), ('F2A','Capital','F2')")
        Sql("INSERT INTO TblData VALUES ('001','2025','F1','F1B',250), ('001','2025','F1','F1A',1000), ('001','2026','F1','F1A',1200), ('001','2025','F2','F2A',5000), ('002','2026','F1','F1A',7)")
    End Sub

    ''' <summary>
    ''' Opens the main menu as the login does, on the company given by its label.
    ''' </summary>
    Protected Function OpenMainMenu(Optional ByVal company As String = "Alpha") As Global.GalvoZo.MainMenuUI
        Dim menu As Global.GalvoZo.MainMenuUI = Global.GalvoZo.My.Forms.MainMenuUI
        Global.GalvoZo.My.Settings.default_company = company
        menu.Show()
        Application.DoEvents()
        Return menu
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        For Each p As PropertyInfo In GetType(Global.GalvoZo.My.MyProject.MyForms).GetProperties()
            If p.CanWrite Then p.SetValue(Global.GalvoZo.My.MyProject.Forms, Nothing)
        Next
        ClassCon.sqlcon.Close()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' A modal window runs its own message loop: a WinForms timer started here answers each one that
''' the action opens. A message box gets the given result and its text is kept; a file dialog gets
''' the given file, or is cancelled, and its kind is kept; any other modal form goes to the handler.
''' </summary>
Public Module Modal
    Public Function Run(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK, Optional ByVal file As String = Nothing, Optional ByVal handler As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not f.Visible OrElse handled.Contains(f) Then Continue For
                                           If f.GetType().Name = "MessageBoxForm" Then
                                               handled.Add(f)
                                               texts.Add(CStr(Field(f, "msgbox_text")))
                                               f.DialogResult = result
                                           ElseIf f.GetType().Name = "DialogForm" Then
                                               handled.Add(f)
                                               Dim owner As Object = Field(f, "owner")
                                               texts.Add(owner.GetType().Name)
                                               If TypeOf owner Is FileDialog AndAlso file IsNot Nothing Then
                                                   CType(Field(owner, "fileNameComboBox"), ComboBox).Text = file
                                                   f.BeginInvoke(Sub() GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(owner, {Nothing, EventArgs.Empty}))
                                               Else
                                                   f.DialogResult = DialogResult.Cancel
                                               End If
                                           ElseIf f.Modal AndAlso handler IsNot Nothing Then
                                               handled.Add(f)
                                               f.BeginInvoke(handler, f)
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Private Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = target.GetType()
        While t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance) Is Nothing
            t = t.BaseType
        End While
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>
    ''' Pumps messages until the condition holds, for at most the given seconds.
    ''' </summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        While Not condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function
End Module
