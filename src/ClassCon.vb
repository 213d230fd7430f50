' Holds shared data-access state and helpers, with one OleDb connection, command and reader reused
' by every query. EstablishConnection builds the Jet connection string from the saved folder and
' opens sqlcon, which Company_Name then uses, so EstablishConnection must succeed first. Repair_DB
' compacts Tax.mdb through JRO, copies the result into a DataCopy folder and then swaps it in for
' the original. Reduce_RAM_Memory trims the process working set through kernel32.
Imports System.Data.OleDb
Imports System.Diagnostics
Imports System.Security.AccessControl
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Runtime


Public Class ClassCon
    Public Shared sqlcon As New OleDbConnection
    Public Shared SQLread As OleDbDataReader
    Public Shared str_company As String
    Public Shared mycommand As New OleDbCommand

    Public Shared str_cod_company As String
    Public Shared myExportFile As String
    Public Shared myImportFile As String
    Public Shared winHide As Integer = &H10000
    Public Shared winBlend As Integer = AW_BLEND
    Public Shared intInc As Integer = 0
    Public Shared p As New Process()

    Public Shared bl_pers As Boolean = False
    Public Shared StrSMTP As String
    Public Shared StrMail As String
    Public Shared StrPass As String

    Public Const AW_BLEND As Integer = &H80000
    Declare Function AnimateWindow Lib "user32" (ByVal hwnd As Integer, ByVal dwTime As Integer, ByVal dwFlags As Integer) As Boolean
    Public Shared a As Single
    Public Shared strSauveParam As String

    Public Shared BlCheck As Boolean = False


    Public Shared strEx As String = ""
    Public Shared strDoc As String = ""

    Public Shared Function EstablishConnection() As Boolean

        sqlcon = New OleDbConnection
        ' With no saved folder the |DataDirectory| token resolves the path; otherwise str_db_path
        ' must lack a trailing backslash, since one is added before Tax.mdb.
        If My.Settings.str_db_path = Nothing Then
            My.Settings("TaxConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Tax.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        Else
            My.Settings("TaxConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Settings.str_db_path & "\Tax.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        End If

        sqlcon.ConnectionString = My.Settings.TaxConnectionString
        ' Open raises an exception on failure, and that exception reaches the caller instead of
        ' the warning below.
        sqlcon.Open()
        If sqlcon.State = ConnectionState.Open Then
            Return True
        Else
            MessageBox.Show(MainMenuUI, "Erreur dans la connexion", My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

    End Function

    Public Shared Sub Sauve_Param_Global()
        ' Sixteen settings are joined with '|' plus a trailing '|', so splitting gives seventeen
        ' parts with an empty last one; a value containing '|' would shift every later field.
        strSauveParam = My.Settings.str_db_path & "|" & My.Settings.product_key & "|" & My.Settings.edit_db_location & "|" & _
         My.Settings.str_startup_path & "|" & My.Settings.default_company & "|" & _
           My.Settings.str_security & "|" & My.Settings.str_init_sec & "|" & My.Settings.str_link_check & "|" & My.Settings.str_link_update & "|" _
            & My.Settings.auto_update & "|" & My.Settings.str_theme & "|" & My.Settings.str_style & "|" & My.Settings.splashscreen_timeout & "|" _
            & My.Settings.default_user & "|" & My.Settings.str_path & "|" & My.Settings.str_slide_menu & "|"

    End Sub

    Public Shared Sub Repair_DB()
        Try
            Dim str_db_path As String = Nothing
            If My.Settings.str_db_path = Nothing Then
                str_db_path = System.AppDomain.CurrentDomain.BaseDirectory
            Else
                str_db_path = My.Settings.str_db_path & "\"
            End If

            If Not System.IO.Directory.Exists(str_db_path & "DataCopy") Then
                System.IO.Directory.CreateDirectory(str_db_path & "DataCopy")
            End If

            If System.IO.File.Exists(str_db_path & "Tax.mdb") Then

            End If
            ' CompactDatabase will not overwrite an existing destination, so a leftover
            ' Compact_Tax.mdb is removed first.
            If System.IO.File.Exists(str_db_path & "Compact_Tax.mdb") Then
                System.IO.File.Delete(str_db_path & "Compact_Tax.mdb")
            End If
            Dim jro As Object, source As String, dest As String
            ' This is a late-bound COM call. The Jet database must not be held open elsewhere,
            ' sqlcon included, while it is compacted into Compact_Tax.mdb with the same password.
            jro = CreateObject("JRO.JetEngine")
            jro.CompactDatabase("provider=microsoft.jet.oledb.4.0;data source=" + str_db_path + "Tax.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD", "provider=microsoft.jet.oledb.4.0;data source=" + str_db_path + "Compact_Tax.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
            source = str_db_path & "Compact_Tax.mdb"
            dest = str_db_path & "DataCopy\Tax.mdb"
            Dim fsRead As FileStream = New FileStream(source, FileMode.Open)
            Dim fsWrite As FileStream = New FileStream(dest, FileMode.Create)

            ' The loop runs Length times, from 0 to Length - 1; an empty file gives -1 and no
            ' iterations.
            Dim data As Long = fsRead.Length - 1
            Dim i As Long
            For i = 0 To data
                fsWrite.WriteByte(CByte(fsRead.ReadByte()))
                ' Pumping messages every 1000 bytes keeps the window responsive; a 5000-byte file
                ' pumps at 0, 1000, 2000, 3000 and 4000.
                If (i Mod 1000 = 0) Then
                    Application.DoEvents()
                End If
            Next
            fsRead.Close()
            fsWrite.Close()

            Dim file As System.IO.FileStream
            file = New System.IO.FileStream(str_db_path & "Tax.mdb", System.IO.FileMode.Open)
            Dim Sizee As String = CStr((file.Length / 1024))
            file.Close()

            ' The copy in DataCopy is written before the original is deleted, and the rename then
            ' makes the compacted file the live Tax.mdb.
            System.IO.File.Delete(str_db_path & "Tax.mdb")

            My.Computer.FileSystem.RenameFile(str_db_path & "Compact_Tax.mdb", "Tax.mdb")

            fsRead.Close()
            fsWrite.Close()

        Catch ex As Exception
            ' The caller tells the user that the repair failed.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' A null company code is sent as an empty string. With no matching row str_company stays
    ''' Nothing, and with several rows the last one read wins.
    ''' </summary>
    Public Shared Sub Company_Name()
        With mycommand
            .Connection = sqlcon
            .CommandText = "select LIB_SOC from TBLSOCIETE where cod_soc=?"
            ' mycommand is shared, so old parameters must be cleared; OleDb binds '?' by position,
            ' so a leftover parameter would be bound in place of the new one.
            .Parameters.Clear()
            .Parameters.AddWithValue("@cod_soc", If(str_cod_company, String.Empty))
        End With

        SQLread = mycommand.ExecuteReader

        str_company = Nothing
        While SQLread.Read
            str_company = SQLread.Item(0).ToString()
        End While
        SQLread.Close()
    End Sub

End Class

Public Class Reduce_RAM_Memory
    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" _
    (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As Integer, _
    ByVal dwMaximumWorkingSetSize As Integer) As Integer

    Public Shared Function SaveMemory() As Integer
        ' Passing -1 for both sizes asks Windows to remove as many pages as possible from the
        ' working set; a nonzero result means success.
        Return SetProcessWorkingSetSize(Process.GetCurrentProcess.Handle, -1, -1)
    End Function

End Class
