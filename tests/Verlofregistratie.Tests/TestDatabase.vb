Imports Verlofregistratie.DAL.DatabaseSpecific

''' <summary>
''' Points the program at a new database in a new temporary folder, so that no test sees another's rows.
''' </summary>
Friend Module TestDatabase
    ''' <summary>A new database file with the schema only (the live database).</summary>
    Friend Sub Leeg()
        DataAccessAdapter.VoorbeeldDatabaseGebruiken = False
        DataAccessAdapter.LiveDatabasePad = IO.Path.Combine(NieuweMap(), "live.db")
    End Sub

    ''' <summary>A new sample database, in a new application data folder.</summary>
    Friend Sub Voorbeeld()
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", NieuweMap())
        DataAccessAdapter.VoorbeeldDatabaseGebruiken = True
    End Sub

    Private Function NieuweMap() As String
        Dim map = IO.Path.Combine(IO.Path.GetTempPath(), "verlofregistratie-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(map)
        Return map
    End Function
End Module
