<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerlofkaartReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        TopMarginBand1 = New TopMarginBand()
        Detail = New DetailBand()
        Detail_Maandoverzicht = New DetailReportBand()
        ReportHeader = New ReportHeaderBand()
        Detail1 = New DetailBand()
        ReportFooter = New ReportFooterBand()
        Detail_OverigeMutaties = New DetailReportBand()
        GroupHeader1 = New GroupHeaderBand()
        Detail2 = New DetailBand()
        Detail_Vervaldata = New DetailReportBand()
        ReportHeader1 = New ReportHeaderBand()
        Detail3 = New DetailBand()
        PageFooter = New PageFooterBand()
        BottomMarginBand1 = New BottomMarginBand()
        XrTable2 = New XRTable()
        XrTable3 = New XRTable()
        XrTable8 = New XRTable()
        XrTable4 = New XRTable()
        XrTable6 = New XRTable()
        XrTable7 = New XRTable()
        XrTable11 = New XRTable()
        XrTable10 = New XRTable()
        XrTableRow15 = New XRTableRow()
        XrTableRow16 = New XRTableRow()
        XrTableRow10 = New XRTableRow()
        XrTableRow13 = New XRTableRow()
        XrTableRow18 = New XRTableRow()
        XrTableRow19 = New XRTableRow()
        XrTableRow14 = New XRTableRow()
        XrTableRow17 = New XRTableRow()
        XrTableRow20 = New XRTableRow()
        XrTableRow25 = New XRTableRow()
        XrTableRow22 = New XRTableRow()
        XrTableRow21 = New XRTableRow()
        XrTableRow26 = New XRTableRow()
        XrTableCell181 = New XRTableCell()
        XrTableCell139 = New XRTableCell()
        XrTableCell140 = New XRTableCell()
        XrTableCell145 = New XRTableCell()
        XrTableCell68 = New XRTableCell()
        MaandXrTableCell = New XRTableCell()
        Dag01XrTableCell = New XRTableCell()
        Dag02XrTableCell = New XRTableCell()
        Dag03XrTableCell = New XRTableCell()
        Dag04XrTableCell = New XRTableCell()
        Dag05XrTableCell = New XRTableCell()
        Dag06XrTableCell = New XRTableCell()
        Dag07XrTableCell = New XRTableCell()
        Dag08XrTableCell = New XRTableCell()
        Dag09XrTableCell = New XRTableCell()
        Dag10XrTableCell = New XRTableCell()
        Dag11XrTableCell = New XRTableCell()
        Dag12XrTableCell = New XRTableCell()
        Dag13XrTableCell = New XRTableCell()
        Dag14XrTableCell = New XRTableCell()
        Dag15XrTableCell = New XRTableCell()
        Dag16XrTableCell = New XRTableCell()
        Dag17XrTableCell = New XRTableCell()
        Dag18XrTableCell = New XRTableCell()
        Dag19XrTableCell = New XRTableCell()
        Dag20XrTableCell = New XRTableCell()
        Dag21XrTableCell = New XRTableCell()
        Dag22XrTableCell = New XRTableCell()
        Dag23XrTableCell = New XRTableCell()
        Dag24XrTableCell = New XRTableCell()
        Dag25XrTableCell = New XRTableCell()
        Dag26XrTableCell = New XRTableCell()
        Dag27XrTableCell = New XRTableCell()
        Dag28XrTableCell = New XRTableCell()
        Dag29XrTableCell = New XRTableCell()
        Dag30XrTableCell = New XRTableCell()
        Dag31XrTableCell = New XRTableCell()
        XrTableCell104 = New XRTableCell()
        XrTableCell105 = New XRTableCell()
        XrTableCell106 = New XRTableCell()
        XrTableCell113 = New XRTableCell()
        XrTableCell121 = New XRTableCell()
        XrTableCell114 = New XRTableCell()
        XrTableCell115 = New XRTableCell()
        XrTableCell116 = New XRTableCell()
        XrTableCell117 = New XRTableCell()
        XrTableCell118 = New XRTableCell()
        XrTableCell119 = New XRTableCell()
        XrTableCell120 = New XRTableCell()
        XrTableCell138 = New XRTableCell()
        XrTableCell141 = New XRTableCell()
        XrTableCell149 = New XRTableCell()
        XrTableCell150 = New XRTableCell()
        XrTableCell151 = New XRTableCell()
        XrTableCell152 = New XRTableCell()
        XrTableCell153 = New XRTableCell()
        XrTableCell174 = New XRTableCell()
        XrTableCell173 = New XRTableCell()
        XrTableCell154 = New XRTableCell()
        XrTableCell155 = New XRTableCell()
        XrTableCell156 = New XRTableCell()
        LicentiehouderXrLabel = New XRLabel()
        Paginanummer = New XRPageInfo()
        VerlofkaartReportDataSet1 = New Verlofregistratie.Business.VerlofkaartReportDataSet()
        EindsaldoVorigJaarDagenCalculated = New CalculatedField()
        OpbouwDagenCalculated = New CalculatedField()
        OpbouwExtraDagenCalculated = New CalculatedField()
        BeginsaldoDagenCalculated = New CalculatedField()
        OpgenomenDagenCalculated = New CalculatedField()
        OverigDagenCalculated = New CalculatedField()
        SaldoDagenCalculated = New CalculatedField()
        BoekjaarId = New DevExpress.XtraReports.Parameters.Parameter()
        VestigingId = New DevExpress.XtraReports.Parameters.Parameter()
        AfdelingId = New DevExpress.XtraReports.Parameters.Parameter()
        WerknemerId = New DevExpress.XtraReports.Parameters.Parameter()
        Type = New DevExpress.XtraReports.Parameters.Parameter()
        Detail.Controls.AddRange(New XRControl() {XrTable2, LicentiehouderXrLabel})
        Detail.PageBreak = PageBreak.BeforeBand
        XrTable2.Rows.AddRange(New XRTableRow() {XrTableRow15, XrTableRow16})
        XrTableRow15.Cells.AddRange(New XRTableCell() {XrTableCell181, XrTableCell139})
        XrTableCell181.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.Soort"))
        XrTableCell139.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.Boekjaar", "boekjaar {0}"))
        XrTableRow16.Cells.AddRange(New XRTableCell() {XrTableCell140, XrTableCell145})
        XrTableCell140.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.Code"))
        XrTableCell145.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.Naam"))
        Detail_Maandoverzicht.Bands.AddRange(New Band() {ReportHeader, Detail1, ReportFooter})
        Detail_Maandoverzicht.DataMember = "Kaart.Kaart_MonthView"
        ReportHeader.Controls.AddRange(New XRControl() {XrTable3})
        XrTable3.Rows.AddRange(New XRTableRow() {XrTableRow10})
        XrTableRow10.Cells.AddRange(New XRTableCell() {XrTableCell68})
        XrTableCell68.Text = "Maand       1   2   3   4   5   6   7   8   9  10  11  12  13  14  15  16  17  18  19  20  21  22  23  24  25  26  27  28  29  30  31  Totaal Saldo uren Saldo dagen"
        Detail1.Controls.AddRange(New XRControl() {XrTable8})
        XrTable8.Rows.AddRange(New XRTableRow() {XrTableRow13})
        XrTableRow13.Cells.AddRange(New XRTableCell() {MaandXrTableCell, Dag01XrTableCell, Dag02XrTableCell, Dag03XrTableCell, Dag04XrTableCell, Dag05XrTableCell, Dag06XrTableCell, Dag07XrTableCell, Dag08XrTableCell, Dag09XrTableCell, Dag10XrTableCell, Dag11XrTableCell, Dag12XrTableCell, Dag13XrTableCell, Dag14XrTableCell, Dag15XrTableCell, Dag16XrTableCell, Dag17XrTableCell, Dag18XrTableCell, Dag19XrTableCell, Dag20XrTableCell, Dag21XrTableCell, Dag22XrTableCell, Dag23XrTableCell, Dag24XrTableCell, Dag25XrTableCell, Dag26XrTableCell, Dag27XrTableCell, Dag28XrTableCell, Dag29XrTableCell, Dag30XrTableCell, Dag31XrTableCell, XrTableCell104, XrTableCell105, XrTableCell106})
        MaandXrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.MonthName1", "{0,-9}"))
        Dag01XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.1", "{0,3:#.##}"))
        Dag02XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.2", "{0,3:#.##}"))
        Dag03XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.3", "{0,3:#.##}"))
        Dag04XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.4", "{0,3:#.##}"))
        Dag05XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.5", "{0,3:#.##}"))
        Dag06XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.6", "{0,3:#.##}"))
        Dag07XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.7", "{0,3:#.##}"))
        Dag08XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.8", "{0,3:#.##}"))
        Dag09XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.9", "{0,3:#.##}"))
        Dag10XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.10", "{0,3:#.##}"))
        Dag11XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.11", "{0,3:#.##}"))
        Dag12XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.12", "{0,3:#.##}"))
        Dag13XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.13", "{0,3:#.##}"))
        Dag14XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.14", "{0,3:#.##}"))
        Dag15XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.15", "{0,3:#.##}"))
        Dag16XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.16", "{0,3:#.##}"))
        Dag17XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.17", "{0,3:#.##}"))
        Dag18XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.18", "{0,3:#.##}"))
        Dag19XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.19", "{0,3:#.##}"))
        Dag20XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.20", "{0,3:#.##}"))
        Dag21XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.21", "{0,3:#.##}"))
        Dag22XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.22", "{0,3:#.##}"))
        Dag23XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.23", "{0,3:#.##}"))
        Dag24XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.24", "{0,3:#.##}"))
        Dag25XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.25", "{0,3:#.##}"))
        Dag26XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.26", "{0,3:#.##}"))
        Dag27XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.27", "{0,3:#.##}"))
        Dag28XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.28", "{0,3:#.##}"))
        Dag29XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.29", "{0,3:#.##}"))
        Dag30XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.30", "{0,3:#.##}"))
        Dag31XrTableCell.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.31", "{0,3:#.##}"))
        XrTableCell104.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.TotaalMaand", "{0,7:n2}"))
        XrTableCell105.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.SaldoUren", "{0,10:n2}"))
        XrTableCell106.DataBindings.Add(New XRBinding("Text", Nothing, "MonthView.SaldoDagen", "{0,11:n2}"))
        ReportFooter.Controls.AddRange(New XRControl() {XrTable4})
        XrTable4.Rows.AddRange(New XRTableRow() {XrTableRow18, XrTableRow19, XrTableRow14})
        XrTableRow18.Cells.AddRange(New XRTableCell() {XrTableCell113})
        XrTableCell113.Text = "Totalen in dagen"
        XrTableRow19.Cells.AddRange(New XRTableCell() {XrTableCell121})
        XrTableCell121.Text = "Eindsaldo vorig jaar     Opbouw Opbouw extra Beginsaldo  Opgenomen     Overig      Saldo"
        XrTableRow14.Cells.AddRange(New XRTableCell() {XrTableCell114, XrTableCell115, XrTableCell116, XrTableCell117, XrTableCell118, XrTableCell119, XrTableCell120})
        XrTableCell114.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.EindsaldoVorigJaarDagenCalculated", "{0,20:n2}"))
        XrTableCell115.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.OpbouwDagenCalculated", "{0,10:n2}"))
        XrTableCell116.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.OpbouwExtraDagenCalculated", "{0,12:n2}"))
        XrTableCell117.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.BeginsaldoDagenCalculated", "{0,10:n2}"))
        XrTableCell118.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.OpgenomenDagenCalculated", "{0,10:n2}"))
        XrTableCell119.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.OverigDagenCalculated", "{0,10:n2}"))
        XrTableCell120.DataBindings.Add(New XRBinding("Text", Nothing, "Kaart.SaldoDagenCalculated", "{0,10:n2}"))
        Detail_OverigeMutaties.Bands.AddRange(New Band() {GroupHeader1, Detail2})
        Detail_OverigeMutaties.DataMember = "Kaart.Kaart_Mutatie"
        GroupHeader1.Controls.AddRange(New XRControl() {XrTable6})
        XrTable6.Rows.AddRange(New XRTableRow() {XrTableRow17, XrTableRow20})
        XrTableRow17.Cells.AddRange(New XRTableCell() {XrTableCell138})
        XrTableCell138.Text = "Overige mutaties"
        XrTableRow20.Cells.AddRange(New XRTableCell() {XrTableCell141})
        XrTableCell141.Text = "Datum      Soort                               Omschrijving                  Uren    Dagen"
        Detail2.Controls.AddRange(New XRControl() {XrTable7})
        XrTable7.Rows.AddRange(New XRTableRow() {XrTableRow25})
        XrTableRow25.Cells.AddRange(New XRTableCell() {XrTableCell149, XrTableCell150, XrTableCell151, XrTableCell152, XrTableCell153})
        XrTableCell149.DataBindings.Add(New XRBinding("Text", Nothing, "Mutatie.Datum", "{0:dd-MM-yyyy}"))
        XrTableCell150.DataBindings.Add(New XRBinding("Text", Nothing, "Mutatie.Soort", "{0,-35}"))
        XrTableCell151.DataBindings.Add(New XRBinding("Text", Nothing, "Mutatie.Omschrijving", "{0,-25}"))
        XrTableCell152.DataBindings.Add(New XRBinding("Text", Nothing, "Mutatie.Uren", "{0,8:n2}"))
        XrTableCell153.DataBindings.Add(New XRBinding("Text", Nothing, "Mutatie.Dagen", "{0,8:n2}"))
        Detail_Vervaldata.Bands.AddRange(New Band() {ReportHeader1, Detail3})
        Detail_Vervaldata.DataMember = "Kaart.Kaart_Vervaldatum"
        ReportHeader1.Controls.AddRange(New XRControl() {XrTable11})
        XrTable11.Rows.AddRange(New XRTableRow() {XrTableRow22, XrTableRow21})
        XrTableRow22.Cells.AddRange(New XRTableCell() {XrTableCell174})
        XrTableCell174.Text = "Saldo per vervaldatum"
        XrTableRow21.Cells.AddRange(New XRTableCell() {XrTableCell173})
        XrTableCell173.Text = "Vervaldatum     Uren    Dagen"
        Detail3.Controls.AddRange(New XRControl() {XrTable10})
        XrTable10.Rows.AddRange(New XRTableRow() {XrTableRow26})
        XrTableRow26.Cells.AddRange(New XRTableCell() {XrTableCell154, XrTableCell155, XrTableCell156})
        XrTableCell154.DataBindings.Add(New XRBinding("Text", Nothing, "Vervaldatum.Vervaldatum", "{0,-11:dd-MM-yyyy}"))
        XrTableCell155.DataBindings.Add(New XRBinding("Text", Nothing, "Vervaldatum.Uren", "{0,8:n2}"))
        XrTableCell156.DataBindings.Add(New XRBinding("Text", Nothing, "Vervaldatum.Dagen", "{0,8:n2}"))
        PageFooter.Controls.AddRange(New XRControl() {Paginanummer})
        Paginanummer.Format = "Pagina {0} van {1}"
        EindsaldoVorigJaarDagenCalculated.DataMember = "Kaart"
        EindsaldoVorigJaarDagenCalculated.Expression = "[EindsaldoVorigJaar] / [UrenPerDag]"
        EindsaldoVorigJaarDagenCalculated.Name = "EindsaldoVorigJaarDagenCalculated"
        OpbouwDagenCalculated.DataMember = "Kaart"
        OpbouwDagenCalculated.Expression = "[Opbouw] / [UrenPerDag]"
        OpbouwDagenCalculated.Name = "OpbouwDagenCalculated"
        OpbouwExtraDagenCalculated.DataMember = "Kaart"
        OpbouwExtraDagenCalculated.Expression = "[OpbouwExtra] / [UrenPerDag]"
        OpbouwExtraDagenCalculated.Name = "OpbouwExtraDagenCalculated"
        BeginsaldoDagenCalculated.DataMember = "Kaart"
        BeginsaldoDagenCalculated.Expression = "[EindsaldoVorigJaarDagenCalculated] + [OpbouwDagenCalculated] + [OpbouwExtraDagenCalculated]"
        BeginsaldoDagenCalculated.Name = "BeginsaldoDagenCalculated"
        OpgenomenDagenCalculated.DataMember = "Kaart"
        OpgenomenDagenCalculated.Expression = "[Opgenomen] / [UrenPerDag]"
        OpgenomenDagenCalculated.Name = "OpgenomenDagenCalculated"
        OverigDagenCalculated.DataMember = "Kaart"
        OverigDagenCalculated.Expression = "[Overig] / [UrenPerDag]"
        OverigDagenCalculated.Name = "OverigDagenCalculated"
        SaldoDagenCalculated.DataMember = "Kaart"
        SaldoDagenCalculated.Expression = "[Saldo] / [UrenPerDag]"
        SaldoDagenCalculated.Name = "SaldoDagenCalculated"
        BoekjaarId.Description = "Boekjaar"
        BoekjaarId.Name = "BoekjaarId"
        BoekjaarId.Value = 0
        VestigingId.Description = "Vestiging"
        VestigingId.Name = "VestigingId"
        VestigingId.Value = 0
        AfdelingId.Description = "Afdeling"
        AfdelingId.Name = "AfdelingId"
        AfdelingId.Value = 0
        WerknemerId.Description = "Werknemer"
        WerknemerId.Name = "WerknemerId"
        WerknemerId.Value = 0
        WerknemerId.Visible = False
        Type.Description = "Type"
        Type.Name = "Type"
        Type.Value = "Verlof"
        Type.Visible = False
        '
        'VerlofkaartReport
        '
        Bands.AddRange(New Band() {TopMarginBand1, Detail, Detail_Maandoverzicht, Detail_OverigeMutaties, Detail_Vervaldata, PageFooter, BottomMarginBand1})
        CalculatedFields.AddRange(New CalculatedField() {EindsaldoVorigJaarDagenCalculated, OpbouwDagenCalculated, OpbouwExtraDagenCalculated, BeginsaldoDagenCalculated, OpgenomenDagenCalculated, OverigDagenCalculated, SaldoDagenCalculated})
        DataMember = "Kaart"
        DataSource = VerlofkaartReportDataSet1
        DisplayName = "Verlofkaart"
        Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {BoekjaarId, VestigingId, AfdelingId, WerknemerId, Type})
    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand

    Friend WithEvents XrTableCell107 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell64 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell69 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell72 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell75 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell84 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell85 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell77 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell88 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow30 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell151 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell152 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow33 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell157 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell158 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell161 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow34 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell162 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow35 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell167 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell168 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell170 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow36 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell171 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell149 As DevExpress.XtraReports.UI.XRTableCell
End Class
