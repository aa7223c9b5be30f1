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
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StandardBar = New DevExpress.XtraBars.Bar()
        Me.BoekjaarBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.BoekjaarRepositoryItemLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BoekjaarEntityCollection = New Verlofregistratie.DAL.HelperClasses.EntityCollection()
        Me.FindWerknemerBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.WerknemerRepositoryItemLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.WerknemerEntityCollection = New Verlofregistratie.DAL.HelperClasses.EntityCollection()
        Me.PrintVerlofkaartBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.VerlofPrintVoorbeeldBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.VerlofPrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintAdvKaartBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.AdvPrintVoorbeeldBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.AdvPrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintTotaalBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.TotaalPrintVoorbeeldBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.TotaalPrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.MutatiesGridControl = New DevExpress.XtraGrid.GridControl()
        Me.MutatiesEntityCollection = New Verlofregistratie.DAL.HelperClasses.EntityCollection()
        Me.MutatiesGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWerknemerId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMutatieTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MutatieTypeRepositoryItemLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.MutatieTypeEntityCollection = New Verlofregistratie.DAL.HelperClasses.EntityCollection()
        Me.colOmschrijving = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUren = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVervaldatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DeleteRowGridColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DeleteRowRepositoryItemButtonEdit = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.OverzichtGridControl = New DevExpress.XtraGrid.GridControl()
        Me.TotalsDataset = New Verlofregistratie.VerlofregistratieBackend.MyDatasets.TotalsDataset()
        Me.OverzichtGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOverzichtSoort = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOverzichtSoortAdv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOverzichtOpgebouwd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOverzichtAfgeboekt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOverzichtVervaldatum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.UrenMaandagTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UrenVrijdagTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UrenDagenLabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.VervaldataHerrekenSimpleButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MutatiesGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OverzichtGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'BarManager1
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StandardBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BoekjaarBarEditItem, Me.FindWerknemerBarEditItem, Me.PrintVerlofkaartBarButtonItem, Me.VerlofPrintVoorbeeldBarButtonItem, Me.VerlofPrintBarButtonItem, Me.PrintAdvKaartBarButtonItem, Me.AdvPrintVoorbeeldBarButtonItem, Me.AdvPrintBarButtonItem, Me.PrintTotaalBarButtonItem, Me.TotaalPrintVoorbeeldBarButtonItem, Me.TotaalPrintBarButtonItem})
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.BoekjaarRepositoryItemLookUpEdit, Me.WerknemerRepositoryItemLookUpEdit})
        'StandardBar
        Me.StandardBar.BarName = "Standaard"
        Me.StandardBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.StandardBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BoekjaarBarEditItem), New DevExpress.XtraBars.LinkPersistInfo(Me.FindWerknemerBarEditItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintVerlofkaartBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.VerlofPrintVoorbeeldBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.VerlofPrintBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintAdvKaartBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.AdvPrintVoorbeeldBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.AdvPrintBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.PrintTotaalBarButtonItem, True), New DevExpress.XtraBars.LinkPersistInfo(Me.TotaalPrintVoorbeeldBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(Me.TotaalPrintBarButtonItem)})
        Me.StandardBar.Text = "Standaard"
        'BoekjaarBarEditItem
        Me.BoekjaarBarEditItem.Caption = "Boekjaar"
        Me.BoekjaarBarEditItem.Edit = Me.BoekjaarRepositoryItemLookUpEdit
        Me.BoekjaarBarEditItem.Name = "BoekjaarBarEditItem"
        Me.BoekjaarBarEditItem.Width = 80
        'BoekjaarRepositoryItemLookUpEdit
        Me.BoekjaarRepositoryItemLookUpEdit.DataSource = Me.BoekjaarEntityCollection
        Me.BoekjaarRepositoryItemLookUpEdit.DisplayMember = "Omschrijving"
        Me.BoekjaarRepositoryItemLookUpEdit.Name = "BoekjaarRepositoryItemLookUpEdit"
        Me.BoekjaarRepositoryItemLookUpEdit.ValueMember = "Id"
        'BoekjaarEntityCollection
        Me.BoekjaarEntityCollection.EntityFactoryToUse = New Verlofregistratie.DAL.FactoryClasses.BoekjaarEntityFactory()
        'FindWerknemerBarEditItem
        Me.FindWerknemerBarEditItem.Caption = "Werknemer"
        Me.FindWerknemerBarEditItem.Edit = Me.WerknemerRepositoryItemLookUpEdit
        Me.FindWerknemerBarEditItem.Name = "FindWerknemerBarEditItem"
        Me.FindWerknemerBarEditItem.Width = 220
        'WerknemerRepositoryItemLookUpEdit
        Me.WerknemerRepositoryItemLookUpEdit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AchternaamVoorlettersVoornaam", "Naam")})
        Me.WerknemerRepositoryItemLookUpEdit.DataSource = Me.WerknemerEntityCollection
        Me.WerknemerRepositoryItemLookUpEdit.DisplayMember = "AchternaamVoorlettersVoornaam"
        Me.WerknemerRepositoryItemLookUpEdit.Name = "WerknemerRepositoryItemLookUpEdit"
        Me.WerknemerRepositoryItemLookUpEdit.ValueMember = "Id"
        'WerknemerEntityCollection
        Me.WerknemerEntityCollection.EntityFactoryToUse = New Verlofregistratie.DAL.FactoryClasses.WerknemerEntityFactory()
        'PrintVerlofkaartBarButtonItem
        Me.PrintVerlofkaartBarButtonItem.Caption = "Verlofkaart"
        Me.PrintVerlofkaartBarButtonItem.Name = "PrintVerlofkaartBarButtonItem"
        'VerlofPrintVoorbeeldBarButtonItem
        Me.VerlofPrintVoorbeeldBarButtonItem.Caption = "Afdrukvoorbeeld"
        Me.VerlofPrintVoorbeeldBarButtonItem.Name = "VerlofPrintVoorbeeldBarButtonItem"
        'VerlofPrintBarButtonItem
        Me.VerlofPrintBarButtonItem.Caption = "Afdrukken"
        Me.VerlofPrintBarButtonItem.Name = "VerlofPrintBarButtonItem"
        'PrintAdvKaartBarButtonItem
        Me.PrintAdvKaartBarButtonItem.Caption = "ADV-kaart"
        Me.PrintAdvKaartBarButtonItem.Name = "PrintAdvKaartBarButtonItem"
        'AdvPrintVoorbeeldBarButtonItem
        Me.AdvPrintVoorbeeldBarButtonItem.Caption = "Afdrukvoorbeeld"
        Me.AdvPrintVoorbeeldBarButtonItem.Name = "AdvPrintVoorbeeldBarButtonItem"
        'AdvPrintBarButtonItem
        Me.AdvPrintBarButtonItem.Caption = "Afdrukken"
        Me.AdvPrintBarButtonItem.Name = "AdvPrintBarButtonItem"
        'PrintTotaalBarButtonItem
        Me.PrintTotaalBarButtonItem.Caption = "Totaaloverzicht"
        Me.PrintTotaalBarButtonItem.Name = "PrintTotaalBarButtonItem"
        'TotaalPrintVoorbeeldBarButtonItem
        Me.TotaalPrintVoorbeeldBarButtonItem.Caption = "Afdrukvoorbeeld"
        Me.TotaalPrintVoorbeeldBarButtonItem.Name = "TotaalPrintVoorbeeldBarButtonItem"
        'TotaalPrintBarButtonItem
        Me.TotaalPrintBarButtonItem.Caption = "Afdrukken"
        Me.TotaalPrintBarButtonItem.Name = "TotaalPrintBarButtonItem"
        'barDockControlTop
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Size = New System.Drawing.Size(1090, 31)
        'barDockControlBottom
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Size = New System.Drawing.Size(1090, 0)
        'barDockControlLeft
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 569)
        'barDockControlRight
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 569)
        'LayoutControl1
        Me.LayoutControl1.Controls.Add(Me.MutatiesGridControl)
        Me.LayoutControl1.Controls.Add(Me.OverzichtGridControl)
        Me.LayoutControl1.Controls.Add(Me.UrenMaandagTextEdit)
        Me.LayoutControl1.Controls.Add(Me.UrenVrijdagTextEdit)
        Me.LayoutControl1.Controls.Add(Me.UrenDagenLabelControl3)
        Me.LayoutControl1.Controls.Add(Me.VervaldataHerrekenSimpleButton)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        'MutatiesGridControl
        Me.MutatiesGridControl.DataSource = Me.MutatiesEntityCollection
        Me.MutatiesGridControl.Location = New System.Drawing.Point(12, 12)
        Me.MutatiesGridControl.MainView = Me.MutatiesGridView
        Me.MutatiesGridControl.Name = "MutatiesGridControl"
        Me.MutatiesGridControl.Size = New System.Drawing.Size(620, 545)
        Me.MutatiesGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.MutatiesGridView})
        'MutatiesEntityCollection
        Me.MutatiesEntityCollection.EntityFactoryToUse = New Verlofregistratie.DAL.FactoryClasses.MutatieEntityFactory()
        'MutatiesGridView
        Me.MutatiesGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colWerknemerId, Me.colDatum, Me.colMutatieTypeId, Me.colOmschrijving, Me.colUren, Me.colVervaldatum, Me.DeleteRowGridColumn})
        Me.MutatiesGridView.GridControl = Me.MutatiesGridControl
        Me.MutatiesGridView.Name = "MutatiesGridView"
        Me.MutatiesGridView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        'colId
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        'colWerknemerId
        Me.colWerknemerId.FieldName = "WerknemerId"
        Me.colWerknemerId.Name = "colWerknemerId"
        'colDatum
        Me.colDatum.Caption = "Datum"
        Me.colDatum.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colDatum.FieldName = "Datum"
        Me.colDatum.Name = "colDatum"
        Me.colDatum.Visible = True
        Me.colDatum.VisibleIndex = 0
        Me.colDatum.Width = 75
        'colMutatieTypeId
        Me.colMutatieTypeId.Caption = "Soort"
        Me.colMutatieTypeId.ColumnEdit = Me.MutatieTypeRepositoryItemLookUpEdit
        Me.colMutatieTypeId.FieldName = "MutatieTypeId"
        Me.colMutatieTypeId.Name = "colMutatieTypeId"
        Me.colMutatieTypeId.Visible = True
        Me.colMutatieTypeId.VisibleIndex = 1
        Me.colMutatieTypeId.Width = 180
        'MutatieTypeRepositoryItemLookUpEdit
        Me.MutatieTypeRepositoryItemLookUpEdit.DataSource = Me.MutatieTypeEntityCollection
        Me.MutatieTypeRepositoryItemLookUpEdit.DisplayMember = "Naam"
        Me.MutatieTypeRepositoryItemLookUpEdit.Name = "MutatieTypeRepositoryItemLookUpEdit"
        Me.MutatieTypeRepositoryItemLookUpEdit.ValueMember = "Id"
        'MutatieTypeEntityCollection
        Me.MutatieTypeEntityCollection.EntityFactoryToUse = New Verlofregistratie.DAL.FactoryClasses.MutatieTypeEntityFactory()
        'colOmschrijving
        Me.colOmschrijving.Caption = "Omschrijving"
        Me.colOmschrijving.FieldName = "Omschrijving"
        Me.colOmschrijving.Name = "colOmschrijving"
        Me.colOmschrijving.Visible = True
        Me.colOmschrijving.VisibleIndex = 2
        Me.colOmschrijving.Width = 150
        'colUren
        Me.colUren.Caption = "Uren"
        Me.colUren.FieldName = "Uren"
        Me.colUren.Name = "colUren"
        Me.colUren.Visible = True
        Me.colUren.VisibleIndex = 3
        Me.colUren.Width = 45
        'colVervaldatum
        Me.colVervaldatum.Caption = "Vervaldatum"
        Me.colVervaldatum.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colVervaldatum.FieldName = "Vervaldatum"
        Me.colVervaldatum.Name = "colVervaldatum"
        Me.colVervaldatum.Visible = True
        Me.colVervaldatum.VisibleIndex = 4
        Me.colVervaldatum.Width = 75
        'DeleteRowGridColumn
        Me.DeleteRowGridColumn.ColumnEdit = Me.DeleteRowRepositoryItemButtonEdit
        Me.DeleteRowGridColumn.Name = "DeleteRowGridColumn"
        Me.DeleteRowGridColumn.Visible = True
        Me.DeleteRowGridColumn.VisibleIndex = 5
        Me.DeleteRowGridColumn.Width = 75
        'DeleteRowRepositoryItemButtonEdit
        Me.DeleteRowRepositoryItemButtonEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "Verwijderen", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), Nothing, "", Nothing, Nothing, True)})
        Me.DeleteRowRepositoryItemButtonEdit.Name = "DeleteRowRepositoryItemButtonEdit"
        'OverzichtGridControl
        Me.OverzichtGridControl.DataMember = "Totals"
        Me.OverzichtGridControl.DataSource = Me.TotalsDataset
        Me.OverzichtGridControl.Location = New System.Drawing.Point(644, 32)
        Me.OverzichtGridControl.MainView = Me.OverzichtGridView
        Me.OverzichtGridControl.Name = "OverzichtGridControl"
        Me.OverzichtGridControl.Size = New System.Drawing.Size(434, 180)
        Me.OverzichtGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.OverzichtGridView})
        'OverzichtGridView
        Me.OverzichtGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOverzichtSoort, Me.colOverzichtSoortAdv, Me.colOverzichtOpgebouwd, Me.colOverzichtAfgeboekt, Me.colOverzichtVervaldatum})
        Me.OverzichtGridView.GridControl = Me.OverzichtGridControl
        Me.OverzichtGridView.Name = "OverzichtGridView"
        Me.OverzichtGridView.OptionsBehavior.Editable = False
        'colOverzichtSoort
        Me.colOverzichtSoort.Caption = "Soort"
        Me.colOverzichtSoort.FieldName = "Soort"
        Me.colOverzichtSoort.Name = "colOverzichtSoort"
        Me.colOverzichtSoort.Visible = True
        Me.colOverzichtSoort.VisibleIndex = 0
        Me.colOverzichtSoort.Width = 170
        'colOverzichtSoortAdv
        Me.colOverzichtSoortAdv.Caption = "ADV"
        Me.colOverzichtSoortAdv.FieldName = "SoortAdv"
        Me.colOverzichtSoortAdv.Name = "colOverzichtSoortAdv"
        Me.colOverzichtSoortAdv.Visible = True
        Me.colOverzichtSoortAdv.VisibleIndex = 1
        Me.colOverzichtSoortAdv.Width = 35
        'colOverzichtOpgebouwd
        Me.colOverzichtOpgebouwd.Caption = "Opgebouwd"
        Me.colOverzichtOpgebouwd.FieldName = "Opgebouwd"
        Me.colOverzichtOpgebouwd.Name = "colOverzichtOpgebouwd"
        Me.colOverzichtOpgebouwd.Visible = True
        Me.colOverzichtOpgebouwd.VisibleIndex = 2
        Me.colOverzichtOpgebouwd.Width = 65
        'colOverzichtAfgeboekt
        Me.colOverzichtAfgeboekt.Caption = "Afgeboekt"
        Me.colOverzichtAfgeboekt.FieldName = "Afgeboekt"
        Me.colOverzichtAfgeboekt.Name = "colOverzichtAfgeboekt"
        Me.colOverzichtAfgeboekt.Visible = True
        Me.colOverzichtAfgeboekt.VisibleIndex = 3
        Me.colOverzichtAfgeboekt.Width = 65
        'colOverzichtVervaldatum
        Me.colOverzichtVervaldatum.Caption = "Vervaldatum"
        Me.colOverzichtVervaldatum.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.colOverzichtVervaldatum.FieldName = "Vervaldatum"
        Me.colOverzichtVervaldatum.Name = "colOverzichtVervaldatum"
        Me.colOverzichtVervaldatum.Visible = True
        Me.colOverzichtVervaldatum.VisibleIndex = 4
        Me.colOverzichtVervaldatum.Width = 75
        'UrenMaandagTextEdit
        Me.UrenMaandagTextEdit.Location = New System.Drawing.Point(744, 224)
        Me.UrenMaandagTextEdit.Name = "UrenMaandagTextEdit"
        Me.UrenMaandagTextEdit.Properties.ReadOnly = True
        Me.UrenMaandagTextEdit.Size = New System.Drawing.Size(60, 20)
        'UrenVrijdagTextEdit
        Me.UrenVrijdagTextEdit.Location = New System.Drawing.Point(744, 250)
        Me.UrenVrijdagTextEdit.Name = "UrenVrijdagTextEdit"
        Me.UrenVrijdagTextEdit.Properties.ReadOnly = True
        Me.UrenVrijdagTextEdit.Size = New System.Drawing.Size(60, 20)
        'UrenDagenLabelControl3
        Me.UrenDagenLabelControl3.Location = New System.Drawing.Point(644, 282)
        Me.UrenDagenLabelControl3.Name = "UrenDagenLabelControl3"
        Me.UrenDagenLabelControl3.Size = New System.Drawing.Size(434, 40)
        'VervaldataHerrekenSimpleButton
        Me.VervaldataHerrekenSimpleButton.Location = New System.Drawing.Point(644, 330)
        Me.VervaldataHerrekenSimpleButton.Name = "VervaldataHerrekenSimpleButton"
        Me.VervaldataHerrekenSimpleButton.Size = New System.Drawing.Size(160, 23)
        Me.VervaldataHerrekenSimpleButton.Text = "Vervaldata herrekenen"
        'LayoutControlGroup1
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem8, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        'LayoutControlItem1
        Me.LayoutControlItem1.Control = Me.MutatiesGridControl
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.TextVisible = False
        'LayoutControlItem2
        Me.LayoutControlItem2.Control = Me.OverzichtGridControl
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Text = "Overzicht"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        'LayoutControlItem3
        Me.LayoutControlItem3.Control = Me.UrenMaandagTextEdit
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Text = "Uren maandag"
        'LayoutControlItem4
        Me.LayoutControlItem4.Control = Me.UrenVrijdagTextEdit
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Text = "Uren vrijdag"
        'LayoutControlItem8
        Me.LayoutControlItem8.Control = Me.UrenDagenLabelControl3
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.TextVisible = False
        'LayoutControlItem5
        Me.LayoutControlItem5.Control = Me.VervaldataHerrekenSimpleButton
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.TextVisible = False
        'VerlofregistratieForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 600)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "VerlofregistratieForm"
        Me.Text = "Verlof registreren"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MutatiesGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OverzichtGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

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
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BoekjaarRepositoryItemLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents WerknemerRepositoryItemLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private WithEvents WerknemerEntityCollection As DAL.HelperClasses.EntityCollection
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents MutatiesGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents MutatiesGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MutatieTypeRepositoryItemLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Private WithEvents MutatieTypeEntityCollection As DAL.HelperClasses.EntityCollection
    Friend WithEvents OverzichtGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents OverzichtGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
End Class
