<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerlofregistratieForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BoekjaarBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents FindWerknemerBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents PrintVerlofkaartBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VerlofPrintBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VerlofPrintVoorbeeldBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AdvPrintBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AdvPrintVoorbeeldBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotaalPrintVoorbeeldBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintTotaalBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TotaalPrintBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandardBar As DevExpress.XtraBars.Bar
    Private WithEvents BoekjaarEntityCollection As DAL.HelperClasses.EntityCollection
    Friend WithEvents PrintAdvKaartBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colOverzichtOpgebouwd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOverzichtSoortAdv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOverzichtVervaldatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOverzichtSoort As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOverzichtAfgeboekt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VervaldataHerrekenSimpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents UrenVrijdagTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UrenMaandagTextEdit As DevExpress.XtraEditors.TextEdit
    Private WithEvents DeleteRowRepositoryItemButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Private WithEvents MutatiesEntityCollection As DAL.HelperClasses.EntityCollection
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWerknemerId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMutatieTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOmschrijving As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUren As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DeleteRowGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVervaldatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Private WithEvents TotalsDataset As VerlofregistratieBackend.MyDatasets.TotalsDataset
    Private WithEvents UrenDagenLabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
End Class
