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
        Me.components = New System.ComponentModel.Container()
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

#End Region

End Class
