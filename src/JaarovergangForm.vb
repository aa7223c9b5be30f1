Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

Partial Public Class JaarovergangForm
    ''' <summary>Per werknemer of the rows the leave hours that remain per vervaldatum at the end of the latest boekjaar.</summary>
    Private ReadOnly m_resten As New Dictionary(Of Integer, List(Of (Vervaldatum As Date?, Uren As Decimal)))

    ''' <summary>
    ''' Filled on load; the Verwerken handler fills it again so the rows start from the boekjaar
    ''' just saved.
    ''' </summary>
    Private Sub JaarovergangForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Vullen()
    End Sub

    ''' <summary>
    ''' Latest boekjaar by Begindatum, Nothing when none exist; once Verwerken has saved a new one,
    ''' the next call returns that one.
    ''' </summary>
    Private Shared Function LaatsteBoekjaar() As BoekjaarEntity
        Return Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).OrderBy(Function(b) b.Begindatum).LastOrDefault()
    End Function

    ''' <summary>
    ''' A row per active werknemer for the transition from the latest boekjaar to the next one.
    ''' </summary>
    Private Sub Vullen()
        Dim boekjaar = LaatsteBoekjaar()
        Dim typen = Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory())
        ' With no boekjaar no mutation passes, so every balance comes from an empty list.
        Dim mutaties = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Where(Function(m) boekjaar IsNot Nothing AndAlso InBoekjaar(m, boekjaar)).ToList()
        Dim vestigingen = Ophalen(Of VestigingEntity)(New VestigingEntityFactory())
        Dim afdelingen = Ophalen(Of AfdelingEntity)(New AfdelingEntityFactory())
        Dim tabel = JaarovergangDataSet1.Jaarovergang
        ' Drops all grid edits, such as a changed accrual or ADV write-off, before rebuilding.
        tabel.Clear()
        ' NietActief werknemers get no row, so Verwerken books nothing for them.
        For Each werknemer In Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()).Where(Function(w) Not w.NietActief)
            Dim eigen = mutaties.Where(Function(m) m.WerknemerId = werknemer.Id).ToList()
            Dim rij = tabel.NewJaarovergangRow()
            rij.WerknemerId = werknemer.Id
            rij.Code = werknemer.Code
            rij.Naam = werknemer.VolledigeNaam
            rij.Vestiging = vestigingen.Where(Function(v) werknemer.VestigingId.Equals(v.Id)).Select(Function(v) v.Naam).FirstOrDefault()
            rij.Afdeling = afdelingen.Where(Function(a) werknemer.AfdelingId.Equals(a.Id)).Select(Function(a) a.Naam).FirstOrDefault()
            ' Verwerken reads this sign: below zero the balance is carried as one booking,
            ' otherwise the rests in m_resten are carried instead.
            rij.VerlofEindSaldo = Saldo(eigen, typen, False)
            ' Written for every row, so Verwerken finds each row's rests; a row without an entry
            ' would make that lookup throw KeyNotFoundException.
            m_resten(werknemer.Id) = UrenPerVervaldatum(eigen, typen, False, boekjaar)
            ' Stam and editable columns start equal; Verwerken books only the editable ones.
            rij.VerlofStamOpbouwStandaard = werknemer.VrijeUrenStandaard
            rij.VerlofStamOpbouwExtra = werknemer.VrijeUrenExtra
            rij.VerlofOpbouwStandaard = werknemer.VrijeUrenStandaard
            rij.VerlofOpbouwExtra = werknemer.VrijeUrenExtra
            ' ADV balance before edits; SaldoAdvAfboeken copies it into each row's write-off
            ' column.
            rij.AdvEindsaldoVorigJaarVoorWijziging = Saldo(eigen, typen, True)
            rij.AdvStamOpbouw = werknemer.AdvUren
            rij.AdvOpbouw = werknemer.AdvUren
            tabel.AddJaarovergangRow(rij)
        Next
    End Sub

    Private Sub SaldoAdvAfboekenBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SaldoAdvAfboekenBarButtonItem.ItemClick
        ' Commits a pending cell edit before the rows are read, so the last typed value counts.
        BandedGridView1.UpdateCurrentRow()
        For Each rij In JaarovergangDataSet1.Jaarovergang
            rij.vAdvieskaartAfboekingen = rij.AdvEindsaldoVorigJaarVoorWijziging
        Next
    End Sub

    Private Sub VerwerkenBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VerwerkenBarButtonItem.ItemClick
        BandedGridView1.UpdateCurrentRow()
        Verwerken()
        ' Rebuilds from the database; without it a second click would book the same rows again on
        ' yet another boekjaar.
        Vullen()
    End Sub

    ''' <summary>
    ''' Makes the boekjaar after the latest one (from BoekjaarBeginmaand, a year long) and the mutations that give each
    ''' row's werknemer the row's begin balances in it; the leave balance carried keeps its vervaldata.
    ''' </summary>
    Private Sub Verwerken()
        Dim vorig = LaatsteBoekjaar()
        ' 1 when there is no settings row or its value is Nothing.
        Dim maand = If(Ophalen(Of AdministratieInstellingenEntity)(New AdministratieInstellingenEntityFactory()).FirstOrDefault()?.BoekjaarBeginmaand, 1)
        Dim na = If(vorig Is Nothing, Today.AddYears(-1), vorig.Einddatum.Date)
        Dim begin = New Date(na.Year, maand, 1)
        ' begin is the first of maand after na: vorig ending 31 December of year Y with maand 1
        ' gives 1 January of Y+1; with no boekjaar yet, na is a year before today.
        If begin <= na Then begin = begin.AddYears(1)
        ' Einddatum is one year minus a day after begin; Omschrijving is the year alone for a
        ' calendar year, else in the form Y/Y+1.
        Dim boekjaar As New BoekjaarEntity() With {.Begindatum = begin, .Einddatum = begin.AddYears(1).AddDays(-1),
            .Omschrijving = If(maand = 1, CStr(begin.Year), begin.Year & "/" & (begin.Year + 1))}
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntity(boekjaar)
            For Each rij In JaarovergangDataSet1.Jaarovergang
                ' A negative balance is carried whole without vervaldatum; otherwise one booking
                ' per rest keeps each vervaldatum, e.g. rests of 10 and 6 hours give two
                ' mutations.
                If rij.VerlofEindSaldo < 0 Then
                    Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwStandaard, begin, rij.VerlofEindSaldo, SaldoVorigJaar, Nothing)
                Else
                    For Each rest In m_resten(rij.WerknemerId)
                        Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwStandaard, begin, rest.Uren, SaldoVorigJaar, Nothing, rest.Vervaldatum)
                    Next
                End If
                Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwAdv, begin, rij.AdvEindsaldo, SaldoVorigJaar, Nothing)
                ' Passing the new boekjaar makes Boeken set the vervaldatum of these accruals from
                ' Vervaldatum(soort, boekjaar).
                Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwStandaard, begin, rij.VerlofOpbouwStandaard, "Opbouw wettelijk", boekjaar)
                Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwBovenwettelijk, begin, rij.VerlofOpbouwStandaardBovenwettelijk, "Opbouw bovenwettelijk", boekjaar)
                Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwExtra, begin, rij.VerlofOpbouwExtra, "Opbouw extra", boekjaar)
                Boeken(adapter, rij.WerknemerId, MutatieSoort.OpbouwAdv, begin, rij.AdvOpbouw, "Opbouw ADV", boekjaar)
                If vorig IsNot Nothing Then
                    ' Dated on the old Einddatum so the write-off falls in the previous boekjaar;
                    ' with no previous boekjaar it is skipped.
                    Boeken(adapter, rij.WerknemerId, MutatieSoort.OpgenomenAdv, vorig.Einddatum, rij.vAdvieskaartAfboekingen, "Afboeking ADV", Nothing)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Saves a mutation of the hours (none for 0 hours), lapsing as the rule says for the accruals of the boekjaar given,
    ''' else on the date given.
    ''' </summary>
    Private Shared Sub Boeken(adapter As DataAccessAdapter, werknemerId As Integer, soort As MutatieSoort, datum As Date, uren As Decimal, omschrijving As String, boekjaar As BoekjaarEntity, Optional verval As Date? = Nothing)
        ' A zero rest or accrual saves no mutation.
        If uren = 0 Then Return
        ' MutatieTypeId takes the MutatieSoort value as the type's id.
        adapter.SaveEntity(New MutatieEntity() With {.WerknemerId = werknemerId, .MutatieTypeId = soort, .Datum = datum, .Uren = uren,
            .Omschrijving = omschrijving, .Vervaldatum = If(boekjaar Is Nothing, verval, Vervaldatum(soort, boekjaar))})
    End Sub
End Class
