Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program works on /Evvofen/etc/EvvofenDb.mdb; each test starts from the database and settings as installed.
Public Module TestDb
    Public Const DbFile As String = "/Evvofen/etc/EvvofenDb.mdb"
    Public Const JetConnection As String = "provider=microsoft.jet.oledb.4.0;data source=/Evvofen/etc/EvvofenDb.mdb;"

    ' Settings saved by an earlier test (qSettings.xml) are dropped too.
    Public Sub Fresh()
        File.Delete("/Evvofen/etc/qSettings.xml")
        Evvofen.PublicModule.mySettings = New Evvofen.qSettings
        File.Delete(DbFile)
        Dim sqlFile As String = Path.Combine(Environment.GetEnvironmentVariable("EVVOFEN_INSTALL"), "etc", "EvvofenDb.sql")
        Process.Start(New ProcessStartInfo("sh", "-c ""sqlite3 " & DbFile & " < " & sqlFile & """") With {.UseShellExecute = False}).WaitForExit()
    End Sub

    ' A value read straight from the file, beside the program's provider.
    Public Function Scalar(ByVal sql As String) As Object
        Using conn As New SqliteConnection("Data Source=" & DbFile)
            conn.Open()
            Return New SqliteCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    ' A type of the program's OleDb provider (System.Data.dll has one of the same name).
    Public Function Provider(ByVal typeName As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(Evvofen.EvvofenDbDataSet).Assembly.GetType("System.Data.OleDb." & typeName), args)
    End Function
End Module
