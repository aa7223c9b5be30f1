<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VakantieplannerForm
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim StyleFormatCondition2 As DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition = New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VakantieplannerForm))
        Me.fieldUren = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIsWeekend = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldIsFeestdag = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.VakantieplannerDataSet1 = New Verlofregistratie.Business.VakantieplannerDataSet()
        Me.fieldJaar = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldMaand = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldDag = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldVestiging = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldAfdeling = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldWerknemerCode = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.fieldWerknemerNaam = New DevExpress.XtraPivotGrid.PivotGridField()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BoekjaarBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.BoekjaarEntityCollection = New Verlofregistratie.DAL.HelperClasses.EntityCollection()
        Me.EenheidBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ReloadBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintPreviewBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.ExcelBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.BarDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.RepositoryItemDateEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VakantieplannerDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fieldUren
        '
        Me.fieldUren.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 4.0!)
        Me.fieldUren.Appearance.Value.Options.UseFont = True
        Me.fieldUren.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldUren.AreaIndex = 2
        Me.fieldUren.Caption = "Uren"
        Me.fieldUren.CellFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.fieldUren.FieldName = "Uren"
        Me.fieldUren.MinWidth = 5
        Me.fieldUren.Name = "fieldUren"
        Me.fieldUren.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldIsWeekend
        '
        Me.fieldIsWeekend.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldIsWeekend.AreaIndex = 0
        Me.fieldIsWeekend.FieldName = "IsWeekend"
        Me.fieldIsWeekend.Name = "fieldIsWeekend"
        Me.fieldIsWeekend.Options.ShowCustomTotals = False
        Me.fieldIsWeekend.Options.ShowGrandTotal = False
        Me.fieldIsWeekend.Options.ShowTotals = False
        Me.fieldIsWeekend.Options.ShowValues = False
        Me.fieldIsWeekend.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Min
        Me.fieldIsWeekend.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'fieldIsFeestdag
        '
        Me.fieldIsFeestdag.Area = DevExpress.XtraPivotGrid.PivotArea.DataArea
        Me.fieldIsFeestdag.AreaIndex = 1
        Me.fieldIsFeestdag.FieldName = "IsFeestdag"
        Me.fieldIsFeestdag.Name = "fieldIsFeestdag"
        Me.fieldIsFeestdag.Options.ShowCustomTotals = False
        Me.fieldIsFeestdag.Options.ShowGrandTotal = False
        Me.fieldIsFeestdag.Options.ShowTotals = False
        Me.fieldIsFeestdag.Options.ShowValues = False
        Me.fieldIsFeestdag.SummaryType = DevExpress.Data.PivotGrid.PivotSummaryType.Min
        Me.fieldIsFeestdag.TotalsVisibility = DevExpress.XtraPivotGrid.PivotTotalsVisibility.None
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PivotGridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(710, 448)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PivotGridControl1.DataMember = "Vakantieplanner"
        Me.PivotGridControl1.DataSource = Me.VakantieplannerDataSet1
        Me.PivotGridControl1.Fields.AddRange(New DevExpress.XtraPivotGrid.PivotGridField() {Me.fieldJaar, Me.fieldMaand, Me.fieldDag, Me.fieldVestiging, Me.fieldAfdeling, Me.fieldWerknemerCode, Me.fieldWerknemerNaam, Me.fieldIsWeekend, Me.fieldIsFeestdag, Me.fieldUren})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.ForeColor = System.Drawing.Color.Red
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Appearance.Options.UseForeColor = True
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        StyleFormatCondition1.Field = Me.fieldUren
        StyleFormatCondition1.FieldName = "fieldUren"
        StyleFormatCondition1.Value1 = 0
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.White
        StyleFormatCondition2.Appearance.ForeColor = System.Drawing.Color.White
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Appearance.Options.UseForeColor = True
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Field = Me.fieldUren
        StyleFormatCondition2.FieldName = "fieldUren"
        StyleFormatCondition2.Value1 = 0
        Me.PivotGridControl1.FormatConditions.AddRange(New DevExpress.XtraPivotGrid.PivotGridStyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.PivotGridControl1.Location = New System.Drawing.Point(12, 12)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.OptionsBehavior.BestFitMode = DevExpress.XtraPivotGrid.PivotGridBestFitMode.None
        Me.PivotGridControl1.OptionsBehavior.CopyToClipboardWithFieldValues = True
        Me.PivotGridControl1.OptionsCustomization.AllowDrag = False
        Me.PivotGridControl1.OptionsCustomization.AllowEdit = False
        Me.PivotGridControl1.OptionsCustomization.AllowExpand = False
        Me.PivotGridControl1.OptionsCustomization.AllowHideFields = DevExpress.XtraPivotGrid.AllowHideFieldsType.Never
        Me.PivotGridControl1.OptionsCustomization.AllowPrefilter = False
        Me.PivotGridControl1.OptionsCustomization.AllowSortBySummary = False
        Me.PivotGridControl1.OptionsLayout.StoreAllOptions = True
        Me.PivotGridControl1.OptionsPrint.PageSettings.Landscape = True
        Me.PivotGridControl1.OptionsPrint.PageSettings.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PivotGridControl1.OptionsPrint.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PivotGridControl1.OptionsPrint.PrintColumnHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsPrint.PrintDataHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintFilterHeaders = DevExpress.Utils.DefaultBoolean.[False]
        Me.PivotGridControl1.OptionsPrint.PrintHeadersOnEveryPage = True
        Me.PivotGridControl1.OptionsPrint.PrintRowHeaders = DevExpress.Utils.DefaultBoolean.[True]
        Me.PivotGridControl1.OptionsView.FilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.PivotGridControl1.OptionsView.ShowColumnGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowColumnTotals = False
        Me.PivotGridControl1.OptionsView.ShowDataHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterHeaders = False
        Me.PivotGridControl1.OptionsView.ShowFilterSeparator = False
        Me.PivotGridControl1.OptionsView.ShowRowGrandTotals = False
        Me.PivotGridControl1.OptionsView.ShowRowTotals = False
        Me.PivotGridControl1.Size = New System.Drawing.Size(686, 424)
        Me.PivotGridControl1.TabIndex = 4
        '
        'VakantieplannerDataSet1
        '
        Me.VakantieplannerDataSet1.DataSetName = "VakantieplannerDataSet"
        Me.VakantieplannerDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fieldJaar
        '
        Me.fieldJaar.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldJaar.AreaIndex = 0
        Me.fieldJaar.Caption = "Jaar"
        Me.fieldJaar.FieldName = "ArgumentAsDate"
        Me.fieldJaar.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateYear
        Me.fieldJaar.Name = "fieldJaar"
        Me.fieldJaar.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldJaar.UnboundFieldName = "fieldJaar"
        '
        'fieldMaand
        '
        Me.fieldMaand.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldMaand.AreaIndex = 1
        Me.fieldMaand.Caption = "Maand"
        Me.fieldMaand.FieldName = "ArgumentAsDate"
        Me.fieldMaand.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateMonth
        Me.fieldMaand.Name = "fieldMaand"
        Me.fieldMaand.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldMaand.UnboundFieldName = "fieldMaand"
        '
        'fieldDag
        '
        Me.fieldDag.Appearance.Value.Font = New System.Drawing.Font("Tahoma", 6.25!)
        Me.fieldDag.Appearance.Value.Options.UseFont = True
        Me.fieldDag.Area = DevExpress.XtraPivotGrid.PivotArea.ColumnArea
        Me.fieldDag.AreaIndex = 2
        Me.fieldDag.Caption = "Dag"
        Me.fieldDag.FieldName = "ArgumentAsDate"
        Me.fieldDag.GroupInterval = DevExpress.XtraPivotGrid.PivotGroupInterval.DateDay
        Me.fieldDag.MinWidth = 15
        Me.fieldDag.Name = "fieldDag"
        Me.fieldDag.Options.AllowExpand = DevExpress.Utils.DefaultBoolean.[True]
        Me.fieldDag.UnboundFieldName = "fieldDag"
        Me.fieldDag.Width = 21
        '
        'fieldVestiging
        '
        Me.fieldVestiging.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldVestiging.AreaIndex = 0
        Me.fieldVestiging.Caption = "Vestiging"
        Me.fieldVestiging.FieldName = "Vestiging"
        Me.fieldVestiging.Name = "fieldVestiging"
        Me.fieldVestiging.Width = 89
        '
        'fieldAfdeling
        '
        Me.fieldAfdeling.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldAfdeling.AreaIndex = 1
        Me.fieldAfdeling.Caption = "Afdeling"
        Me.fieldAfdeling.FieldName = "Afdeling"
        Me.fieldAfdeling.Name = "fieldAfdeling"
        Me.fieldAfdeling.Width = 85
        '
        'fieldWerknemerCode
        '
        Me.fieldWerknemerCode.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldWerknemerCode.AreaIndex = 2
        Me.fieldWerknemerCode.Caption = "Code"
        Me.fieldWerknemerCode.FieldName = "WerknemerCode"
        Me.fieldWerknemerCode.Name = "fieldWerknemerCode"
        Me.fieldWerknemerCode.Width = 71
        '
        'fieldWerknemerNaam
        '
        Me.fieldWerknemerNaam.Area = DevExpress.XtraPivotGrid.PivotArea.RowArea
        Me.fieldWerknemerNaam.AreaIndex = 3
        Me.fieldWerknemerNaam.Caption = "Naam"
        Me.fieldWerknemerNaam.FieldName = "WerknemerNaam"
        Me.fieldWerknemerNaam.Name = "fieldWerknemerNaam"
        Me.fieldWerknemerNaam.Width = 151
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(710, 448)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PivotGridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(690, 428)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.BarDockControlTop)
        Me.BarManager1.DockControls.Add(Me.BarDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.BarDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.BarDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BoekjaarBarEditItem, Me.PrintPreviewBarButtonItem, Me.PrintBarButtonItem, Me.ReloadBarButtonItem, Me.ExcelBarButtonItem, Me.EenheidBarEditItem})
        Me.BarManager1.MaxItemId = 12
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemDateEdit1, Me.RepositoryItemDateEdit2, Me.RepositoryItemImageComboBox1})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(CType((DevExpress.XtraBars.BarLinkUserDefines.PaintStyle Or DevExpress.XtraBars.BarLinkUserDefines.Width), DevExpress.XtraBars.BarLinkUserDefines), Me.BoekjaarBarEditItem, "", False, True, True, 100, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.EenheidBarEditItem), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.ReloadBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.PrintPreviewBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.PrintBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(Me.ExcelBarButtonItem)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'BoekjaarBarEditItem
        '
        Me.BoekjaarBarEditItem.Caption = "Boekjaar"
        Me.BoekjaarBarEditItem.Edit = Me.RepositoryItemLookUpEdit2
        Me.BoekjaarBarEditItem.Id = 1
        Me.BoekjaarBarEditItem.Name = "BoekjaarBarEditItem"
        Me.BoekjaarBarEditItem.Width = 100
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id", 29, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Omschrijving", "Naam", 100, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Begindatum", "Start", 75, DevExpress.Utils.FormatType.DateTime, "dd-MM-yyyy", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Einddatum", "Eind", 75, DevExpress.Utils.FormatType.DateTime, "dd-MM-yyyy", True, DevExpress.Utils.HorzAlignment.Far)})
        Me.RepositoryItemLookUpEdit2.DataSource = Me.BoekjaarEntityCollection
        Me.RepositoryItemLookUpEdit2.DisplayMember = "Omschrijving"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.PopupWidth = 250
        '
        'BoekjaarEntityCollection
        '
        Me.BoekjaarEntityCollection.ActiveContext = Nothing
        Me.BoekjaarEntityCollection.AllowEdit = False
        Me.BoekjaarEntityCollection.AllowNew = False
        Me.BoekjaarEntityCollection.AllowRemove = False
        Me.BoekjaarEntityCollection.Capacity = 0
        Me.BoekjaarEntityCollection.ConcurrencyPredicateFactoryToUse = Nothing
        Me.BoekjaarEntityCollection.DoNotPerformAddIfPresent = True
        Me.BoekjaarEntityCollection.EntityFactoryToUse = New Verlofregistratie.DAL.FactoryClasses.BoekjaarEntityFactory()
        Me.BoekjaarEntityCollection.IsReadOnly = True
        Me.BoekjaarEntityCollection.RemovedEntitiesTracker = Nothing
        '
        'EenheidBarEditItem
        '
        Me.EenheidBarEditItem.Caption = "Eenheid"
        Me.EenheidBarEditItem.Edit = Me.RepositoryItemImageComboBox1
        Me.EenheidBarEditItem.EditValue = "Uren"
        Me.EenheidBarEditItem.Id = 11
        Me.EenheidBarEditItem.Name = "EenheidBarEditItem"
        Me.EenheidBarEditItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.Caption
        Me.EenheidBarEditItem.Width = 75
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Uren", "Uren"), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Dagen", "Dagen")})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'ReloadBarButtonItem
        '
        Me.ReloadBarButtonItem.Caption = "Vernieuwen"
        Me.ReloadBarButtonItem.ImageOptions.Image = My.Resources.Resources.RefreshDocView_16
        Me.ReloadBarButtonItem.Id = 8
        Me.ReloadBarButtonItem.Name = "ReloadBarButtonItem"
        Me.ReloadBarButtonItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PrintPreviewBarButtonItem
        '
        Me.PrintPreviewBarButtonItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewBarButtonItem.Caption = "Afdrukvoorbeeld"
        Me.PrintPreviewBarButtonItem.ImageOptions.Image = My.Resources.Resources.PrintPreview_16
        Me.PrintPreviewBarButtonItem.Id = 5
        Me.PrintPreviewBarButtonItem.Name = "PrintPreviewBarButtonItem"
        '
        'PrintBarButtonItem
        '
        Me.PrintBarButtonItem.Caption = "Afdrukken"
        Me.PrintBarButtonItem.ImageOptions.Image = My.Resources.Resources.Print_16
        Me.PrintBarButtonItem.Id = 6
        Me.PrintBarButtonItem.Name = "PrintBarButtonItem"
        '
        'ExcelBarButtonItem
        '
        Me.ExcelBarButtonItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ExcelBarButtonItem.Caption = "Excel"
        Me.ExcelBarButtonItem.ImageOptions.Image = My.Resources.Resources.Excel_16
        Me.ExcelBarButtonItem.Id = 9
        Me.ExcelBarButtonItem.Name = "ExcelBarButtonItem"
        Me.ExcelBarButtonItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarDockControlTop
        '
        Me.BarDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControlTop.Size = New System.Drawing.Size(710, 26)
        '
        'BarDockControlBottom
        '
        Me.BarDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControlBottom.Location = New System.Drawing.Point(0, 474)
        Me.BarDockControlBottom.Size = New System.Drawing.Size(710, 0)
        '
        'BarDockControlLeft
        '
        Me.BarDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.BarDockControlLeft.Size = New System.Drawing.Size(0, 448)
        '
        'BarDockControlRight
        '
        Me.BarDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControlRight.Location = New System.Drawing.Point(710, 26)
        Me.BarDockControlRight.Size = New System.Drawing.Size(0, 448)
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'RepositoryItemDateEdit2
        '
        Me.RepositoryItemDateEdit2.AutoHeight = False
        Me.RepositoryItemDateEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEdit2.Name = "RepositoryItemDateEdit2"
        Me.RepositoryItemDateEdit2.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'PrintingSystem1
        '
        Me.PrintingSystem1.ExportOptions.Xls.SheetName = "Verlofoverzicht werknemer"
        Me.PrintingSystem1.ExportOptions.Xlsx.SheetName = "Verlofoverzicht werknemer"
        Me.PrintingSystem1.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.PivotGridControl1
        Me.PrintableComponentLink1.ImageCollection.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(50, 50, 100, 50)
        Me.PrintableComponentLink1.PageHeaderFooter = New DevExpress.XtraPrinting.PageHeaderFooter(New DevExpress.XtraPrinting.PageHeaderArea(New String() {"Verlofoverzicht werknemer", "", ""}, New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), DevExpress.XtraPrinting.BrickAlignment.Near), Nothing)
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PrintableComponentLink1.PrintingSystem = Me.PrintingSystem1
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintingSystem1
        '
        'VakantieplannerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 474)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.BarDockControlLeft)
        Me.Controls.Add(Me.BarDockControlRight)
        Me.Controls.Add(Me.BarDockControlBottom)
        Me.Controls.Add(Me.BarDockControlTop)
        Me.Name = "VakantieplannerForm"
        Me.Text = "Verlofoverzicht werknemer"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VakantieplannerDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintableComponentLink1.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents fieldUren As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIsWeekend As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldIsFeestdag As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents VakantieplannerDataSet1 As Verlofregistratie.Business.VakantieplannerDataSet
    Friend WithEvents fieldJaar As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMaand As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDag As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldVestiging As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAfdeling As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldWerknemerCode As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldWerknemerNaam As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents BoekjaarBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents BoekjaarEntityCollection As Verlofregistratie.DAL.HelperClasses.EntityCollection
    Friend WithEvents EenheidBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ReloadBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPreviewBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExcelBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemDateEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
End Class
