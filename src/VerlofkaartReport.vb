Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Localization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native
Imports System.Drawing.Printing
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports DevExpress.XtraWaitForm
Imports Verlofregistratie.HRM.CommonTools.Grouping

Partial Public Class VerlofkaartReport

    Inherits DevExpress.XtraReports.UI.XtraReport

#Region "   Designer   "
    ''' <summary>
    ''' These cell fields are declared WithEvents, so any method in this partial class can handle
    ''' their events with a Handles clause. Each one holds Nothing until a report control is
    ''' assigned to it.
    ''' </summary>
    Private WithEvents XrTableCell155 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell156 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell159 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell165 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell166 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell169 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell175 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' These cells are Friend rather than Private like the cells above, so any code in the same
    ''' assembly can read or change them, not only this class.
    ''' </summary>
    Friend WithEvents XrTableCell79 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell89 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell78 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell90 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell92 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell97 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell91 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell98 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell99 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XRPageInfo is the DevExpress report control for page-related values such as page numbers or
    ''' the print date. Its PageInfo property decides which value it shows.
    ''' </summary>
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo

#End Region

End Class
