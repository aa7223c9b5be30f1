Imports DevExpress.XtraEditors
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses
Imports Verlofregistratie.Business

''' <summary>
''' Each test first points DataAccessAdapter's shared settings at a new database through
''' TestDatabase, and then checks which file the later Ophalen calls read.
''' </summary>
Public Class DataLayerTests
    <Fact>
    Public Sub NewDatabaseGetsTheSixMutatieTypesOnly()
        TestDatabase.Leeg()
        ' Leeg only sets a path in a new folder and writes no rows, so these mutatie types are
        ' rows that the new database gets when it is created.
        Dim typen = Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory()).ToList()
        ' The file is checked after the first read, so the read itself is what creates the
        ' database at LiveDatabasePad.
        Assert.True(IO.File.Exists(DataAccessAdapter.LiveDatabasePad))
        Assert.Equal({1, 2, 3, 4, 5, 6}, typen.Select(Function(t) t.Id))
        ' Type 5 is in both filters, so it counts as Opbouw and also as Adv, while type 4 is in
        ' neither.
        Assert.Equal({1, 2, 3, 5}, typen.Where(Function(t) t.Opbouw).Select(Function(t) t.Id))
        Assert.Equal({5, 6}, typen.Where(Function(t) t.Adv).Select(Function(t) t.Id))
        Assert.Empty(Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()))
    End Sub

    <Fact>
    Public Sub DbItemsCloseTheChildScreensAndSwitchTheDatabase()
        ' Voorbeeld runs first so the sample database exists for the later switch, and Leeg then
        ' makes the test start on an empty live database.
        TestDatabase.Voorbeeld()
        TestDatabase.Leeg()
        Using main As New MainForm()
            main.Show()
            Dim scherm As New Form With {.MdiParent = main}
            scherm.Show()
            ' The click closes the open MDI child before switching, so scherm is disposed and
            ' queries now reach the sample database with its 4 werknemers.
            main.DbVoorbeeldNavBarItem.PerformClick()
            Assert.True(scherm.IsDisposed)
            Assert.True(DataAccessAdapter.VoorbeeldDatabaseGebruiken)
            Assert.Equal(4, Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()).Count)

            scherm = New Form With {.MdiParent = main}
            scherm.Show()
            main.DbLiveNavBarItem.PerformClick()
            ' A new child is opened so the switch back to live is shown to close screens as well;
            ' the live database has no werknemers.
            Assert.Empty(main.MdiChildren)
            Assert.False(DataAccessAdapter.VoorbeeldDatabaseGebruiken)
            Assert.Empty(Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()))
        End Using
    End Sub

    <Fact>
    Public Sub FileThatIsNoDatabaseLeavesTheDatabaseInUse()
        TestDatabase.Voorbeeld()
        ' A temporary file that holds only text is offered as a database, and it must be refused
        ' without changing anything.
        Dim tekst = IO.Path.GetTempFileName()
        IO.File.WriteAllText(tekst, "Geen database, alleen tekst.")
        Dim live = DataAccessAdapter.LiveDatabasePad
        Using main As New MainForm()
            main.Show()
            XtraMessageBox.Answer = DialogResult.OK
            Try
                Assert.False(main.DatabaseGebruiken(False, tekst))
                ' The refusal message must name the file, and the preset Answer is cleared in
                ' Finally so later tests do not get it.
                Assert.Contains(tekst, XtraMessageBox.LastText)
            Finally
                XtraMessageBox.Answer = Nothing
            End Try
        End Using
        ' After the refusal, the sample database is still selected, the live path is unchanged and
        ' the 4 werknemers are still read.
        Assert.True(DataAccessAdapter.VoorbeeldDatabaseGebruiken)
        Assert.Equal(live, DataAccessAdapter.LiveDatabasePad)
        Assert.Equal(4, Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()).Count)
    End Sub

    <Fact>
    Public Sub ScreenThatStaysOpenKeepsTheDatabaseInUse()
        TestDatabase.Leeg()
        Using main As New MainForm()
            main.Show()
            Dim scherm As New Form With {.MdiParent = main}
            ' This handler cancels every close, so the child stays open and both the nav item and
            ' DatabaseGebruiken must leave the database as it was.
            Dim weigeren As FormClosingEventHandler = Sub(s, e) e.Cancel = True
            AddHandler scherm.FormClosing, weigeren
            scherm.Show()
            main.DbVoorbeeldNavBarItem.PerformClick()
            Assert.False(DataAccessAdapter.VoorbeeldDatabaseGebruiken)
            Assert.False(main.DatabaseGebruiken(False, "ander.db"))
            Assert.NotEqual("ander.db", DataAccessAdapter.LiveDatabasePad)
            Assert.Single(main.MdiChildren)
            ' The handler is removed before main is disposed, so the cancel no longer keeps the
            ' child open.
            RemoveHandler scherm.FormClosing, weigeren
        End Using
    End Sub

    <Fact>
    Public Sub ChosenLiveFileIsMadeAndUsed()
        TestDatabase.Voorbeeld()
        ' The "gekozen" folder next to the sample database does not exist yet, so
        ' DatabaseGebruiken must create the folder and a new database with the six mutatie types,
        ' and DatabasePad then points to it.
        Dim pad = IO.Path.Combine(IO.Path.GetDirectoryName(DataAccessAdapter.VoorbeeldDatabasePad), "gekozen", "live.db")
        Using main As New MainForm()
            main.Show()
            Assert.True(main.DatabaseGebruiken(False, pad))
        End Using
        Assert.Equal(pad, DataAccessAdapter.DatabasePad)
        Assert.Equal(6, Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory()).Count)
        Assert.True(IO.File.Exists(pad))
    End Sub
End Class
