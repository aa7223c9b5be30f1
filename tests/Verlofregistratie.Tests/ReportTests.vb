Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses

''' <summary>
''' Each test rebuilds its data with Gegevens on an empty live database, then checks report pages as
''' text lines split on CRLF and spaces.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Boekjaar 2024; A01 (vestiging 1, 8 h on weekdays) with 16 h carried in, 160 + 40 h accrued, 12 h leave in March,
    ''' 40 h ADV accrued and 8 h taken, and 8 h leave in 2023; B02 (vestiging 2, 6 h on four days) with 120 h accrued
    ''' and 6 h taken; C03 inactive. Returns the Id of A01.
    ''' </summary>
    Private Shared Function Gegevens() As Integer
        TestDatabase.Leeg()
        ' Werknemer takes Monday to Friday hours, so B02 works 0 h on Wednesday.
        Dim a = Werknemer("A01", "Anna", 1, 8, 8, 8, 8, 8)
        Dim b = Werknemer("B02", "Bert", 2, 6, 6, 0, 6, 6)
        Dim c = Werknemer("C03", "Cor", 1, 8, 8, 8, 8, 8)
        c.NietActief = True
        ' These are saved first, in this order, and the reports are later asked for boekjaar 1 and
        ' vestigingen 1 and 2.
        Opslaan(New BoekjaarEntity With {.Omschrijving = "2024", .Begindatum = #2024-01-01#, .Einddatum = #2024-12-31#},
                New VestigingEntity With {.Naam = "Amsterdam"}, New VestigingEntity With {.Naam = "Utrecht"}, a, b, c)
        ' The mutations are built only after the werknemers are saved, because Mutatie copies
        ' werknemer.Id; the 16 h carried in has a vervaldatum, and the leave of 2023-12-29 falls
        ' outside the boekjaar.
        Opslaan(Mutatie(a, MutatieSoort.OpbouwStandaard, #2024-01-01#, 16, Verlofberekening.SaldoVorigJaar, #2024-07-01#),
                Mutatie(a, MutatieSoort.OpbouwStandaard, #2024-01-01#, 160), Mutatie(a, MutatieSoort.OpbouwBovenwettelijk, #2024-01-01#, 40),
                Mutatie(a, MutatieSoort.Opgenomen, #2024-03-04#, 8), Mutatie(a, MutatieSoort.Opgenomen, #2024-03-05#, 4),
                Mutatie(a, MutatieSoort.Opgenomen, #2023-12-29#, 8), Mutatie(a, MutatieSoort.OpbouwAdv, #2024-01-01#, 40),
                Mutatie(a, MutatieSoort.OpgenomenAdv, #2024-06-07#, 8), Mutatie(b, MutatieSoort.OpbouwStandaard, #2024-01-01#, 120),
                Mutatie(b, MutatieSoort.Opgenomen, #2024-02-05#, 6), Mutatie(c, MutatieSoort.OpbouwStandaard, #2024-01-01#, 160))
        Return a.Id
    End Function

    <Fact>
    Public Sub VerlofkaartShowsMonthRowTotalsAndVervaldata()
        Dim werknemerId = Gegevens()
        Using report = VerlofkaartReport.Maken(1, werknemerId, "Verlof")
            report.CreateDocument()
            Dim tekst = report.PrintingSystem.Pages.Single()
            Assert.StartsWith("Verlofkaart boekjaar 2024" & vbCrLf & "A01 Anna Jansen", tekst)
            ' In March A01 took 8 + 4 = 12 h, so the balance is 16 + 160 + 40 − 12 = 204 h, and at
            ' 8 h a day that is 25.5 days.
            Assert.Equal({"maart", "8", "4", N(12), N(204), N(25.5)}, Regel(tekst, "maart"))
            Dim totalen = tekst.Split({vbCrLf}, StringSplitOptions.None).SkipWhile(Function(r) Not r.StartsWith("Eindsaldo vorig jaar")).ElementAt(1)
            ' The totals are in days at 8 h: 16 h carried is 2, 200 h accrued is 25, the sum is
            ' 27, 12 h taken is 1.5, and 27 − 1.5 = 25.5.
            Assert.Equal({N(2), N(25), N(0), N(27), N(1.5), N(0), N(25.5)}, totalen.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
            ' Of the 16 h expiring on 1 July 2024, 4 h (0.5 day) remain after the 12 h taken; the
            ' 160 h accrual expires a year later and equals 20 days.
            Assert.Equal({"01-07-2024", N(4), N(0.5)}, Regel(tekst, "01-07-2024"))
            Assert.Equal({"01-07-2025", N(160), N(20)}, Regel(tekst, "01-07-2025"))
            ' A01 has four mutations on 1 January 2024, one of them ADV, and the leave card shows
            ' three lines for that date.
            Assert.Equal(3, tekst.Split({vbCrLf}, StringSplitOptions.None).Count(Function(r) r.StartsWith("01-01-2024")))
            Assert.EndsWith("Pagina 1 van 1", tekst)
        End Using
    End Sub

    <Fact>
    Public Sub AdvKaartPrintsTheAdvMutationsToAFile()
        Dim werknemerId = Gegevens()
        Using report = VerlofkaartReport.Maken(1, werknemerId, "Adv")
            ' Print's return value is read as the path of the written file; SluitVensters then
            ' closes the "Afdrukken" windows left open.
            Dim tekst = IO.File.ReadAllText(report.Print())
            Assert.StartsWith("ADV-kaart boekjaar 2024", tekst)
            ' In June, 8 h ADV was taken from the 40 h accrued, leaving 32 h, which is 4 days;
            ' March still shows the full 40 h, or 5 days.
            Assert.Equal({"juni", "8", N(8), N(32), N(4)}, Regel(tekst, "juni"))
            Assert.Equal({"maart", N(0), N(40), N(5)}, Regel(tekst, "maart"))
        End Using
        SluitVensters()
    End Sub

    <Fact>
    Public Sub TotaaloverzichtShowsActiveWerknemersAndTheirTotals()
        Gegevens()
        Using report = TotaaloverzichtVakantiedagenReport.Maken(1)
            report.CreateDocument()
            Dim tekst = report.PrintingSystem.Pages.Single()
            ' B02's figures are in days of 6 h: 120 / 6 = 20 and 6 / 6 = 1, leaving 19.
            Assert.Equal({"A01", "Anna", "Jansen", N(27), N(25), N(1.5), N(25.5)}, Regel(tekst, "A01"))
            Assert.Equal({"B02", "Bert", "Jansen", N(20), N(20), N(1), N(19)}, Regel(tekst, "B02"))
            ' The total row adds A01 and B02 only (27 + 20 = 47), because inactive C03 is left
            ' out; the trailing space keeps the title line from matching.
            Assert.Equal({"Totaal", N(47), N(45), N(2.5), N(44.5)}, Regel(tekst, "Totaal "))
            Assert.DoesNotContain("C03", tekst)
        End Using
    End Sub

    <Fact>
    Public Sub MainFormItemsPreviewTheReportsForTheChosenVestiging()
        Gegevens()
        Using form As New MainForm()
            form.Show()
            form.RapportageVerlofkaartenNavBarItem.PerformClick()
            Dim kaarten = Application.OpenForms.OfType(Of PrintPreviewWindow)().Single()
            Assert.Contains("A01 Anna Jansen", kaarten.PagesText)
            Assert.Contains("B02 Bert Jansen", kaarten.PagesText)
            ' The second LookUpEdit is the vestiging, as the labels Boekjaar, Vestiging, Afdeling
            ' show, and changing it regenerates the preview at once.
            Editors(kaarten)(1).EditValue = 2
            Assert.DoesNotContain("A01", kaarten.PagesText)
            Assert.Contains("B02 Bert Jansen", kaarten.PagesText)
            kaarten.Close()

            form.NavigatieBarControl.Items.Single(Function(i) i.Caption = "Totaaloverzicht vakantiedagen").PerformClick()
            Dim overzicht = Application.OpenForms.OfType(Of PrintPreviewWindow)().Single()
            Assert.Equal({"Boekjaar", "Vestiging", "Afdeling"}, overzicht.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Label)().Select(Function(l) l.Text))
            Editors(overzicht)(1).EditValue = 1
            ' For vestiging 1 the totals are A01's alone, since C03 is inactive.
            Assert.Equal({"Totaal", N(27), N(25), N(1.5), N(25.5)}, Regel(overzicht.PagesText, "Totaal "))
            overzicht.Close()
        End Using
    End Sub

    <Fact>
    Public Sub VerlofregistratieFormPrintItemsShowTheCardsOfTheChosenWerknemerAndBoekjaar()
        Dim werknemerId = Gegevens()
        Using form As New VerlofregistratieForm()
            form.Show()
            form.FindWerknemerBarEditItem.EditValue = werknemerId
            form.AdvPrintVoorbeeldBarButtonItem.PerformClick()
            Dim kaart = Application.OpenForms.OfType(Of PrintPreviewWindow)().Single()
            Assert.StartsWith("ADV-kaart boekjaar 2024" & vbCrLf & "A01 Anna Jansen", kaart.PagesText)
            Assert.DoesNotContain("B02", kaart.PagesText)
            kaart.Close()
            form.PrintTotaalBarButtonItem.PerformClick()
            Dim melding = Application.OpenForms.OfType(Of Form)().Single(Function(f) f.Text = "Afdrukken").Controls(0).Text
            ' The message text holds the file path from its first "/", and the totals file still
            ' lists B02, not only the chosen werknemer.
            Assert.Equal({"B02", "Bert", "Jansen", N(20), N(20), N(1), N(19)}, Regel(IO.File.ReadAllText(melding.Substring(melding.IndexOf("/"))), "B02"))
        End Using
        SluitVensters()
    End Sub

    ''' <summary>
    ''' Editors expects exactly one FlowLayoutPanel and returns its LookUpEdits in control order.
    ''' </summary>
    Private Shared Function Editors(window As Form) As List(Of LookUpEdit)
        Return window.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of LookUpEdit)().ToList()
    End Function

    Private Shared Function Regel(tekst As String, begin As String) As String()
        ' Regel fails unless exactly one line starts with begin, so the prefix has to pick out one
        ' line.
        Return tekst.Split({vbCrLf}, StringSplitOptions.None).Single(Function(r) r.StartsWith(begin)).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function N(waarde As Decimal) As String
        ' "n2" uses the current culture, so the expected values are formatted the way the report
        ' formats them.
        Return waarde.ToString("n2")
    End Function

    Private Shared Sub SluitVensters()
        ' ToList copies the matches first, because closing a window changes OpenForms while it is
        ' being read.
        For Each venster In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Text = "Afdrukken").ToList()
            venster.Close()
        Next
    End Sub

    Private Shared Function Werknemer(code As String, voornaam As String, vestigingId As Integer, ParamArray uren As Decimal()) As WerknemerEntity
        ' uren needs at least five values, for Monday to Friday; Saturday and Sunday are always 0.
        Return New WerknemerEntity With {.Code = code, .Voornaam = voornaam, .Achternaam = "Jansen", .VestigingId = vestigingId,
            .UrenMaandag = uren(0), .UrenDinsdag = uren(1), .UrenWoensdag = uren(2), .UrenDonderdag = uren(3), .UrenVrijdag = uren(4),
            .UrenZaterdag = 0, .UrenZondag = 0, .NietActief = False}
    End Function

    Private Shared Function Mutatie(werknemer As WerknemerEntity, soort As MutatieSoort, datum As Date, uren As Decimal,
                                    Optional omschrijving As String = "", Optional vervaldatum As Date? = Nothing) As MutatieEntity
        ' WerknemerId is copied from werknemer.Id, so the werknemer has to be saved before this is
        ' called.
        Return New MutatieEntity With {.WerknemerId = werknemer.Id, .MutatieTypeId = soort, .Datum = datum, .Uren = uren,
            .Omschrijving = omschrijving, .Vervaldatum = vervaldatum}
    End Function

    Private Shared Sub Opslaan(ParamArray entities As EntityBase2())
        Using adapter As New DataAccessAdapter()
            For Each entity In entities
                adapter.SaveEntity(entity)
            Next
        End Using
    End Sub
End Class
