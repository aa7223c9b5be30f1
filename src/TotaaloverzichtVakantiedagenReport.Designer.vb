#Region "Usings"

Imports Verlofregistratie.Business

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraReports

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TotaaloverzichtVakantiedagenReport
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
        Dim XrSummary1 As XRSummary = New XRSummary()
        Dim XrSummary2 As XRSummary = New XRSummary()
        Dim XrSummary3 As XRSummary = New XRSummary()
        Dim XrSummary4 As XRSummary = New XRSummary()
        TopMarginBand1 = New TopMarginBand()
        Detail1 = New DetailBand()
        GroupFooter1 = New GroupFooterBand()
        PageFooter = New PageFooterBand()
        BottomMarginBand1 = New BottomMarginBand()
        UrenDagen = New XRLabel()
        XrTable1 = New XRTable()
        XrTable2 = New XRTable()
        XrTable3 = New XRTable()
        XrTableRow8 = New XRTableRow()
        XrTableRow9 = New XRTableRow()
        XrTableRow10 = New XRTableRow()
        XrTableCell128 = New XRTableCell()
        XrTableCell129 = New XRTableCell()
        XrTableCell130 = New XRTableCell()
        XrTableCell131 = New XRTableCell()
        XrTableCell132 = New XRTableCell()
        XrTableCell133 = New XRTableCell()
        XrTableCell134 = New XRTableCell()
        XrTableCell135 = New XRTableCell()
        XrTableCell136 = New XRTableCell()
        XrTableCell137 = New XRTableCell()
        XrTableCell138 = New XRTableCell()
        XrTableCell139 = New XRTableCell()
        XrPageInfo1 = New XRPageInfo()
        ds = New Verlofregistratie.Business.TotaaloverzichtVakantiedagenDataSet()
        BoekjaarId = New DevExpress.XtraReports.Parameters.Parameter()
        VestigingId = New DevExpress.XtraReports.Parameters.Parameter()
        AfdelingId = New DevExpress.XtraReports.Parameters.Parameter()
        TopMarginBand1.Controls.AddRange(New XRControl() {UrenDagen, XrTable1})
        UrenDagen.Text = "Totaaloverzicht vakantiedagen, in dagen"
        XrTable1.Rows.AddRange(New XRTableRow() {XrTableRow8})
        XrTableRow8.Cells.AddRange(New XRTableCell() {XrTableCell128})
        XrTableCell128.Text = "Code   Naam                           Beginsaldo     Opbouw  Opgenomen      Saldo"
        Detail1.Controls.AddRange(New XRControl() {XrTable2})
        XrTable2.Rows.AddRange(New XRTableRow() {XrTableRow9})
        XrTableRow9.Cells.AddRange(New XRTableCell() {XrTableCell129, XrTableCell130, XrTableCell131, XrTableCell132, XrTableCell133, XrTableCell134})
        XrTableCell129.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Code", "{0,-6}"))
        XrTableCell130.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Naam", "{0,-30}"))
        XrTableCell131.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Beginsaldo", "{0,10:n2}"))
        XrTableCell132.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Opbouw", "{0,10:n2}"))
        XrTableCell133.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Opgenomen", "{0,10:n2}"))
        XrTableCell134.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Saldo", "{0,10:n2}"))
        GroupFooter1.Controls.AddRange(New XRControl() {XrTable3})
        XrTable3.Rows.AddRange(New XRTableRow() {XrTableRow10})
        XrTableRow10.Cells.AddRange(New XRTableCell() {XrTableCell135, XrTableCell136, XrTableCell137, XrTableCell138, XrTableCell139})
        XrTableCell135.Text = "Totaal"
        XrTableCell136.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Beginsaldo"))
        XrSummary1.FormatString = "{0,41:n2}"
        XrSummary1.Running = SummaryRunning.Report
        XrTableCell136.Summary = XrSummary1
        XrTableCell137.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Opbouw"))
        XrSummary2.FormatString = "{0,10:n2}"
        XrSummary2.Running = SummaryRunning.Report
        XrTableCell137.Summary = XrSummary2
        XrTableCell138.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Opgenomen"))
        XrSummary3.FormatString = "{0,10:n2}"
        XrSummary3.Running = SummaryRunning.Report
        XrTableCell138.Summary = XrSummary3
        XrTableCell139.DataBindings.Add(New XRBinding("Text", Nothing, "Totaaloverzicht.Saldo"))
        XrSummary4.FormatString = "{0,10:n2}"
        XrSummary4.Running = SummaryRunning.Report
        XrTableCell139.Summary = XrSummary4
        PageFooter.Controls.AddRange(New XRControl() {XrPageInfo1})
        XrPageInfo1.Format = "Pagina {0} van {1}"
        BoekjaarId.Description = "Boekjaar"
        BoekjaarId.Name = "BoekjaarId"
        BoekjaarId.Value = 0
        VestigingId.Description = "Vestiging"
        VestigingId.Name = "VestigingId"
        VestigingId.Value = 0
        AfdelingId.Description = "Afdeling"
        AfdelingId.Name = "AfdelingId"
        AfdelingId.Value = 0
        '
        'TotaaloverzichtVakantiedagenReport
        '
        Bands.AddRange(New Band() {TopMarginBand1, Detail1, GroupFooter1, PageFooter, BottomMarginBand1})
        DataMember = "Totaaloverzicht"
        DataSource = ds
        DisplayName = "Totaaloverzicht vakantiedagen"
        Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {BoekjaarId, VestigingId, AfdelingId})
    End Sub

#Region "Class Member Declarations"
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents ds As Verlofregistratie.Business.TotaaloverzichtVakantiedagenDataSet
    Private WithEvents BoekjaarId As DevExpress.XtraReports.Parameters.Parameter
    Private WithEvents VestigingId As DevExpress.XtraReports.Parameters.Parameter
    Private WithEvents AfdelingId As DevExpress.XtraReports.Parameters.Parameter
    Private WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents UrenDagen As XRLabel
    Private WithEvents Detail1 As DetailBand
    Private WithEvents GroupFooter1 As GroupFooterBand
    Private WithEvents DetailReport As DetailReportBand
    Private WithEvents XrTableRow8 As XRTableRow
    Private WithEvents XrTableRow9 As XRTableRow
    Private WithEvents XrTableRow10 As XRTableRow
    Private WithEvents XrTableCell128 As XRTableCell
    Private WithEvents XrTableCell129 As XRTableCell
    Private WithEvents XrTableCell130 As XRTableCell
    Private WithEvents XrTableCell131 As XRTableCell
    Private WithEvents XrTableCell132 As XRTableCell
    Private WithEvents XrTableCell133 As XRTableCell
    Private WithEvents XrTableCell134 As XRTableCell
    Private WithEvents XrTableCell135 As XRTableCell
    Private WithEvents XrTableCell136 As XRTableCell
    Private WithEvents XrTableCell138 As XRTableCell
    Private WithEvents XrTableCell139 As XRTableCell
    Private WithEvents XrTableCell140 As XRTableCell
    Private WithEvents XrTableCell141 As XRTableCell
    Private WithEvents XrTableCell143 As XRTableCell
    Private WithEvents XrTableCell145 As XRTableCell
    Private WithEvents XrTableCell146 As XRTableCell
    Private WithEvents XrTableCell147 As XRTableCell
    Private WithEvents XrTableCell137 As XRTableCell
    Private WithEvents XrTableCell142 As XRTableCell
    Private WithEvents XrTableCell144 As XRTableCell
    Private WithEvents XrTableCell148 As XRTableCell
    Private WithEvents XrTableCell150 As XRTableCell
    Private WithEvents XrTableCell151 As XRTableCell
    Private WithEvents XrTableCell152 As XRTableCell
    Private WithEvents XrTableCell153 As XRTableCell
    Private WithEvents XrTableCell155 As XRTableCell
    Private WithEvents XrTableCell156 As XRTableCell
    Private WithEvents XrTableCell157 As XRTableCell
    Private WithEvents XrTableCell158 As XRTableCell
    Private WithEvents XrTableCell161 As XRTableCell
    Private WithEvents XrTableCell162 As XRTableCell
    Private WithEvents XrTableCell163 As XRTableCell
    Private WithEvents XrTableCell164 As XRTableCell
    Private WithEvents XrTableCell165 As XRTableCell
    Private WithEvents XrTableCell167 As XRTableCell
    Private WithEvents XrTableCell149 As XRTableCell
    Private WithEvents XrTableCell154 As XRTableCell
    Private WithEvents XrTableCell159 As XRTableCell
    Private WithEvents XrTableCell160 As XRTableCell
    Private WithEvents XrTableCell166 As XRTableCell
    Private WithEvents XrTableCell169 As XRTableCell
    Private WithEvents XrTableCell170 As XRTableCell
    Private WithEvents XrTableCell171 As XRTableCell
    Private WithEvents XrTableCell173 As XRTableCell
    Private WithEvents XrTableCell174 As XRTableCell
    Private WithEvents XrTableCell175 As XRTableCell
    Private WithEvents XrTableCell176 As XRTableCell
    Private WithEvents XrTableCell177 As XRTableCell
    Private WithEvents XrTableCell179 As XRTableCell
    Private WithEvents XrTableCell181 As XRTableCell
    Private WithEvents XrTableCell183 As XRTableCell
    Private WithEvents XrTableCell184 As XRTableCell
    Private WithEvents XrTableCell187 As XRTableCell
    Private WithEvents XrTableCell168 As XRTableCell
    Private WithEvents XrTableCell172 As XRTableCell
    Private WithEvents XrTableCell178 As XRTableCell
    Private WithEvents XrTableCell180 As XRTableCell
    Private WithEvents XrTableCell182 As XRTableCell
    Private WithEvents XrTableCell185 As XRTableCell
    Private WithEvents XrTableCell186 As XRTableCell
    Private m_vestigingLookupEdit As LookUpEdit
    Private m_afdelingLookupEdit As LookUpEdit
    Private WithEvents XrTable1 As XRTable
    Private WithEvents XrTable2 As XRTable
    Private WithEvents XrTable3 As XRTable

#End Region

End Class
