Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters
Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

Partial Public Class TotaaloverzichtVakantiedagenReport
    ''' <summary>
    ''' The totaaloverzicht of a boekjaar for all vestigingen and afdelingen, without parameter editors: show it with
    ''' ShowPreview, print it with Print.
    ''' </summary>
    Public Shared Function Maken(boekjaarId As Object) As TotaaloverzichtVakantiedagenReport
        Dim report As New TotaaloverzichtVakantiedagenReport With {.RequestParameters = False}
        report.BoekjaarId.Value = CInt(boekjaarId)
        Return report
    End Function

    Private Sub TotaaloverzichtVakantiedagenReport_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        m_vestigingLookupEdit = New LookUpEdit()
        m_afdelingLookupEdit = New LookUpEdit()
        VerlofkaartReport.ParameterEditors(e, m_vestigingLookupEdit, m_afdelingLookupEdit)
    End Sub

    ''' <summary>
    ''' Fills ds with a row per werknemer of the parameters, in days: the begin balance (the balance carried from the
    ''' year before plus the accruals), the accruals, the leave taken and the balance.
    ''' </summary>
    Private Sub TotaaloverzichtVakantiedagenReport_DataSourceDemanded(sender As Object, e As EventArgs) Handles Me.DataSourceDemanded
        ds.Clear()
        Dim boekjaar = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).FirstOrDefault(Function(b) b.Id = CInt(BoekjaarId.Value))
        If boekjaar Is Nothing Then Return
        Dim typen = Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory()).Where(Function(t) Not t.Adv).ToList()
        Dim mutaties = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Where(Function(m) InBoekjaar(m, boekjaar)).ToList()
        For Each werknemer In VerlofkaartReport.Werknemers(CInt(VestigingId.Value), CInt(AfdelingId.Value), 0)
            Dim eigen = mutaties.Where(Function(m) m.WerknemerId = werknemer.Id).ToList()
            Dim jaar = eigen.Where(Function(m) m.Omschrijving <> SaldoVorigJaar).ToList()
            Dim opbouw = jaar.Where(Function(m) typen.Any(Function(t) t.Id = m.MutatieTypeId AndAlso t.Opbouw)).Sum(Function(m) m.Uren)
            Dim row = ds.Totaaloverzicht.NewTotaaloverzichtRow()
            row.WerknemerId = werknemer.Id
            row.Code = werknemer.Code
            row.Naam = werknemer.VolledigeNaam
            row.Beginsaldo = Dagen(Saldo(eigen.Except(jaar), typen, False) + opbouw, werknemer)
            row.Opbouw = Dagen(opbouw, werknemer)
            row.Opgenomen = Dagen(jaar.Where(Function(m) typen.Any(Function(t) t.Id = m.MutatieTypeId AndAlso Not t.Opbouw)).Sum(Function(m) m.Uren), werknemer)
            row.Saldo = Dagen(Saldo(eigen, typen, False), werknemer)
            ds.Totaaloverzicht.AddTotaaloverzichtRow(row)
        Next
    End Sub
End Class
