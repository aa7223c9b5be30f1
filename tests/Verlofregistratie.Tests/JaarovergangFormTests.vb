Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

''' <summary>
''' These tests open JaarovergangForm on the sample database and read its figures per werknemer code
''' from JaarovergangDataSet1.
''' </summary>
Public Class JaarovergangFormTests
    ''' <summary>
    ''' Single makes a test fail if the code is missing or appears more than once.
    ''' </summary>
    Private Shared Function Rij(form As JaarovergangForm, code As String) As JaarovergangDataSet.JaarovergangRow
        Return form.JaarovergangDataSet1.Jaarovergang.Single(Function(r) r.Code = code)
    End Function

    Private Shared Function Mutaties(werknemerId As Integer, boekjaar As BoekjaarEntity) As List(Of MutatieEntity)
        ' Mutaties reads every mutation and filters them in memory on werknemer and InBoekjaar, so
        ' Saldo can total one boekjaar at a time.
        Return Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Where(Function(m) m.WerknemerId = werknemerId AndAlso InBoekjaar(m, boekjaar)).ToList()
    End Function

    <Fact>
    Public Sub JaaropbouwShowsTheActiveWerknemersFigures()
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of JaarovergangForm)(main, main.JaaropbouwNavBarItem)
            ' The sample database holds 4 werknemers, but only the 3 active ones get a row.
            Assert.Equal(3, form.GridControl1.Rows.Count)
            Dim w001 = Rij(form, "W001")
            Assert.Equal({"Jan Jansen", "Amsterdam", "Administratie"}, {w001.Naam, w001.Vestiging, w001.Afdeling})
            ' VerlofBeginSaldo is end balance plus the three accruals: 184 + 160 + 0 + 16 = 360.
            Assert.Equal({184D, 160D, 16D, 160D, 0D, 16D, 360D}, {w001.VerlofEindSaldo, w001.VerlofStamOpbouwStandaard, w001.VerlofStamOpbouwExtra,
                         w001.VerlofOpbouwStandaard, w001.VerlofOpbouwStandaardBovenwettelijk, w001.VerlofOpbouwExtra, w001.VerlofBeginSaldo})
            ' AdvEindsaldo is last year's balance less the write-off (32 − 0 = 32), and
            ' AdvBeginSaldo adds the accrual: 32 + 40 = 72.
            Assert.Equal({32D, 0D, 32D, 40D, 40D, 72D}, {w001.AdvEindsaldoVorigJaarVoorWijziging, w001.vAdvieskaartAfboekingen, w001.AdvEindsaldo,
                         w001.AdvStamOpbouw, w001.AdvOpbouw, w001.AdvBeginSaldo})
        End Using
    End Sub

    <Fact>
    Public Sub GridEditsAndTheWriteOffMoveTheBeginBalances()
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            main.Show()
            Dim form = main.ShowChild(Of JaarovergangForm)()
            Dim grid = form.GridControl1
            Dim cellen = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("colCode").Value) = "W001").Cells
            grid.CurrentCell = cellen("colVerlofOpbouwStandaardBovenwettelijk")
            grid.BeginEdit(True)
            grid.EditingControl.Text = "8"
            grid.EndEdit()
            ' The 8 h typed in the bovenwettelijk cell raises the new begin balance from 360 to
            ' 368 once EndEdit commits it.
            Assert.Equal(368D, CDec(cellen("colVerlofBeginsaldoNieuwJaar").Value))

            ' An AdvOpbouw still in its editor counts too.
            grid.CurrentCell = cellen("colAdvOpbouw")
            grid.BeginEdit(True)
            grid.EditingControl.Text = "20"
            ' The write-off sets each row's vAdvieskaartAfboekingen to its previous end balance,
            ' so W001 ends at 32 − 32 = 0 and starts at 0 + 20 = 20.
            form.SaldoAdvAfboekenBarButtonItem.PerformClick()
            Assert.All(form.JaarovergangDataSet1.Jaarovergang, Sub(r) Assert.Equal(r.AdvEindsaldoVorigJaarVoorWijziging, r.vAdvieskaartAfboekingen))
            Dim w001 = Rij(form, "W001")
            Assert.Equal({0D, 20D}, {w001.AdvEindsaldo, w001.AdvBeginSaldo})
        End Using
    End Sub

    <Fact>
    Public Sub VerwerkenGivesTheNewBoekjaarTheBeginBalances()
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            main.Show()
            Dim form = main.ShowChild(Of JaarovergangForm)()
            Dim w001 = Rij(form, "W001")
            w001.VerlofOpbouwStandaardBovenwettelijk = 8D
            ' The values are set on the row directly; verlof and adv take the begin balances that
            ' result from these changes before Verwerken runs.
            w001.vAdvieskaartAfboekingen = 10D
            Dim verlof = w001.VerlofBeginSaldo
            Dim adv = w001.AdvBeginSaldo
            Dim oud = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).Single()

            form.VerwerkenBarButtonItem.PerformClick()

            Dim nieuw = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).OrderBy(Function(b) b.Begindatum).Last()
            ' The new boekjaar is the calendar year after the single existing one and is named
            ' after its year number.
            Assert.Equal({CStr(Today.Year + 1), New Date(Today.Year + 1, 1, 1), New Date(Today.Year + 1, 12, 31)}, {nieuw.Omschrijving, nieuw.Begindatum, nieuw.Einddatum})
            Dim typen = Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory())
            ' The new boekjaar opens with mutations whose leave and ADV balances equal the begin
            ' balances shown before processing.
            Assert.Equal({verlof, adv}, {Saldo(Mutaties(1, nieuw), typen, False), Saldo(Mutaties(1, nieuw), typen, True)})
            ' The 10 h write-off is booked in the old boekjaar, so W001's ADV there is 32 − 10 =
            ' 22.
            Assert.Equal(22D, Saldo(Mutaties(1, oud), typen, True))
            ' After processing, the form shows the new year, where the carried balances appear as
            ' last year's end balances.
            Assert.Equal({verlof, adv}, {Rij(form, "W001").VerlofEindSaldo, Rij(form, "W001").AdvEindsaldoVorigJaarVoorWijziging})
        End Using
    End Sub

    <Fact>
    Public Sub VerwerkenCarriesTheLeaveBalanceWithItsVervaldata()
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            MainFormTests.Openen(Of JaarovergangForm)(main, main.JaaropbouwNavBarItem).VerwerkenBarButtonItem.PerformClick()
            Dim nieuw = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).OrderBy(Function(b) b.Begindatum).Last()
            Using report = VerlofkaartReport.Maken(nieuw.Id, 1, "Verlof")
                report.CreateDocument()
                Dim j = Today.Year
                ' The carried leave is split by expiry date, and the parts add up to W001's begin
                ' balance: 144 + 160 + 40 + 16 = 360.
                Assert.Equal({(New Date(j + 1, 7, 1), 144D), (New Date(j + 2, 7, 1), 160D), (New Date(j + 6, 1, 1), 40D), (New Date(j + 7, 1, 1), 16D)},
                             report.VerlofkaartReportDataSet1.Vervaldatum.Select(Function(r) (CDate(r("Vervaldatum")), CDec(r("Uren")))))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub VerwerkenWritesOffANegativeAdvBalance()
        TestDatabase.Voorbeeld()
        Using adapter As New DataAccessAdapter()
            ' Taking 160 h ADV in December drives W003's balance below zero.
            adapter.SaveEntity(New MutatieEntity() With {.WerknemerId = 3, .MutatieTypeId = MutatieSoort.OpgenomenAdv, .Datum = New Date(Today.Year, 12, 1), .Uren = 160D})
        End Using
        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of JaarovergangForm)(main, main.JaaropbouwNavBarItem)
            form.SaldoAdvAfboekenBarButtonItem.PerformClick()
            ' A write-off of −128 takes the negative balance back to an end balance of 0.
            Assert.Equal({-128D, 0D}, {Rij(form, "W003").vAdvieskaartAfboekingen, Rij(form, "W003").AdvEindsaldo})
            form.VerwerkenBarButtonItem.PerformClick()
            Dim oud = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).OrderBy(Function(b) b.Begindatum).First()
            ' Because the negative write-off is booked in the old boekjaar, W003's ADV there nets
            ' to 0.
            Assert.Equal(0D, Saldo(Mutaties(3, oud), Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory()), True))
        End Using
    End Sub

    <Fact>
    Public Sub VerwerkenStartsInTheBeginmaandAndSkipsZeroHours()
        TestDatabase.Leeg()
        Using adapter As New DataAccessAdapter()
            ' With BoekjaarBeginmaand 4, every boekjaar runs from 1 April to 31 March.
            adapter.SaveEntity(New AdministratieInstellingenEntity() With {.Bedrijfsnaam = "Test", .BoekjaarBeginmaand = 4})
            adapter.SaveEntity(New WerknemerEntity() With {.Code = "A", .Achternaam = "Actief", .VrijeUrenStandaard = 100D})
            adapter.SaveEntity(New WerknemerEntity() With {.Code = "N", .Achternaam = "Weg", .VrijeUrenStandaard = 100D, .NietActief = True})
        End Using
        Using form As New JaarovergangForm()
            form.Show()
            ' On an empty database, the first click makes the boekjaar that holds today and the
            ' second makes the one after it.
            form.VerwerkenBarButtonItem.PerformClick()
            form.VerwerkenBarButtonItem.PerformClick()

            Dim boekjaren = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory())
            ' If today is before April, the first boekjaar began on 1 April of last year, for
            ' example 1 April 2024 when today is in February 2025.
            Dim eerste = New Date(If(Today.Month >= 4, Today.Year, Today.Year - 1), 4, 1)
            Assert.Equal({eerste, eerste.AddYears(1), eerste.AddYears(2).AddDays(-1)}, {boekjaren(0).Begindatum, boekjaren(1).Begindatum, boekjaren(1).Einddatum})
            Assert.Equal($"{eerste.Year + 1}/{eerste.Year + 2}", boekjaren(1).Omschrijving)
            ' Only A gets mutations, since N is inactive and no mutation of zero hours is written;
            ' that gives three in all.
            Assert.Equal(3, Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Count)
            ' The 200 equals two years of A's 100 standard hours.
            Assert.Equal(200D, Rij(form, "A").VerlofEindSaldo)
            Assert.Equal(1, form.JaarovergangDataSet1.Jaarovergang.Count)
        End Using
    End Sub
End Class
