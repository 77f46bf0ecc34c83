Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh database folder for each test: the program creates the database there on first use.
Module TestDb

    Function FreshDataDirectory() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ralvinex-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        RalviNex.PubVar.trialExpired = False
        RalviNex.PubVar.trialDateChanged = False
        RalviNex.PubVar.trialVersion = False
        RalviNex.PubVar.trialPeriod = Nothing
        Return dir
    End Function

    ' Runs SQL straight on the database file, beside the program.
    Function Sql(ByVal text As String, ParamArray values() As Object) As Object
        Dim file As String = Path.Combine(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")), "dbRalviNex.accdb")
        Using cn As New SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd As New SqliteCommand(text, cn)
                For Each v In values
                    cmd.Parameters.AddWithValue(Nothing, v)
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
