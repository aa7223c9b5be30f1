<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class JaarovergangForm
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.SaldoAdvAfboekenBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.VerwerkenBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.JaarovergangDataSet1 = New Verlofregistratie.Business.JaarovergangDataSet()
        Me.BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colWerknemerId = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNaam = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVestiging = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAfdeling = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colVerlofEindsaldoVorigJaar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofStamOpbouwStandaard = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofStamOpbouwExtra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofOpbouwStandaard = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofOpbouwStandaardBovenwettelijk = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofOpbouwExtra = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVerlofBeginsaldoNieuwJaar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colAdvEindsaldoVorigJaarVoorWijziging = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdvAantalAfboekenVorigJaar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdvEindsaldoVorigJaar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdvStamOpbouw = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdvOpbouw = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAdvBeginsaldoNieuwJaar = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JaarovergangDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'BarManager1
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowMoveBarOnToolbar = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.SaldoAdvAfboekenBarButtonItem, Me.VerwerkenBarButtonItem})
        Me.BarManager1.MaxItemId = 2
        'Bar1
        Me.Bar1.BarName = "Custom 1"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SaldoAdvAfboekenBarButtonItem), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.VerwerkenBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 1"
        'SaldoAdvAfboekenBarButtonItem
        Me.SaldoAdvAfboekenBarButtonItem.Caption = "In afboeken alt. advieskaart?"
        Me.SaldoAdvAfboekenBarButtonItem.Id = 0
        Me.SaldoAdvAfboekenBarButtonItem.Name = "SaldoAdvAfboekenBarButtonItem"
        Me.SaldoAdvAfboekenBarButtonItem.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        'VerwerkenBarButtonItem
        Me.VerwerkenBarButtonItem.Caption = "Verwerken"
        Me.VerwerkenBarButtonItem.Glyph = My.Resources.Resources.DoubleRightArrow
        Me.VerwerkenBarButtonItem.Id = 1
        Me.VerwerkenBarButtonItem.Name = "VerwerkenBarButtonItem"
        'barDockControlTop
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1288, 31)
        'barDockControlBottom
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 557)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1288, 0)
        'barDockControlLeft
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 31)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 526)
        'barDockControlRight
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1288, 31)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 526)
        'LayoutControl1
        Me.LayoutControl1.Controls.Add(Me.GridControl1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1288, 526)
        Me.LayoutControl1.TabIndex = 4
        Me.LayoutControl1.Text = "LayoutControl1"
        'GridControl1
        Me.GridControl1.DataSource = Me.BindingSource1
        Me.GridControl1.Location = New System.Drawing.Point(12, 12)
        Me.GridControl1.MainView = Me.BandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.ShowOnlyPredefinedDetails = True
        Me.GridControl1.Size = New System.Drawing.Size(1264, 502)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridView1})
        'BindingSource1
        Me.BindingSource1.DataMember = "Jaarovergang"
        Me.BindingSource1.DataSource = Me.JaarovergangDataSet1
        'JaarovergangDataSet1
        Me.JaarovergangDataSet1.DataSetName = "JaarovergangDataSet"
        Me.JaarovergangDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'BandedGridView1
        Me.BandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3})
        Me.BandedGridView1.ColumnPanelRowHeight = 35
        Me.BandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colWerknemerId, Me.colCode, Me.colNaam, Me.colVestiging, Me.colAfdeling, Me.colVerlofEindsaldoVorigJaar, Me.colVerlofStamOpbouwStandaard, Me.colVerlofStamOpbouwExtra, Me.colVerlofOpbouwStandaard, Me.colVerlofOpbouwStandaardBovenwettelijk, Me.colVerlofOpbouwExtra, Me.colVerlofBeginsaldoNieuwJaar, Me.colAdvEindsaldoVorigJaarVoorWijziging, Me.colAdvAantalAfboekenVorigJaar, Me.colAdvEindsaldoVorigJaar, Me.colAdvStamOpbouw, Me.colAdvOpbouw, Me.colAdvBeginsaldoNieuwJaar})
        Me.BandedGridView1.GridControl = Me.GridControl1
        Me.BandedGridView1.Name = "BandedGridView1"
        Me.BandedGridView1.OptionsBehavior.AllowIncrementalSearch = True
        Me.BandedGridView1.OptionsCustomization.AllowColumnMoving = False
        Me.BandedGridView1.OptionsCustomization.AllowFilter = False
        Me.BandedGridView1.OptionsCustomization.AllowGroup = False
        Me.BandedGridView1.OptionsView.ColumnAutoWidth = False
        Me.BandedGridView1.OptionsView.ShowGroupPanel = False
        'GridBand1
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.Caption = "Dienstverband"
        Me.GridBand1.Columns.Add(Me.colWerknemerId)
        Me.GridBand1.Columns.Add(Me.colCode)
        Me.GridBand1.Columns.Add(Me.colNaam)
        Me.GridBand1.Columns.Add(Me.colVestiging)
        Me.GridBand1.Columns.Add(Me.colAfdeling)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 235
        'colWerknemerId
        Me.colWerknemerId.Caption = "WerknemerId"
        Me.colWerknemerId.FieldName = "WerknemerId"
        Me.colWerknemerId.Name = "colWerknemerId"
        Me.colWerknemerId.OptionsColumn.AllowEdit = False
        Me.colWerknemerId.OptionsColumn.AllowFocus = False
        Me.colWerknemerId.OptionsColumn.ReadOnly = True
        'colCode
        Me.colCode.Caption = "Code"
        Me.colCode.FieldName = "Code"
        Me.colCode.MinWidth = 40
        Me.colCode.Name = "colCode"
        Me.colCode.OptionsColumn.AllowEdit = False
        Me.colCode.OptionsColumn.AllowFocus = False
        Me.colCode.OptionsColumn.ReadOnly = True
        Me.colCode.Visible = True
        Me.colCode.Width = 40
        'colNaam
        Me.colNaam.Caption = "Naam"
        Me.colNaam.FieldName = "Naam"
        Me.colNaam.MinWidth = 75
        Me.colNaam.Name = "colNaam"
        Me.colNaam.OptionsColumn.AllowEdit = False
        Me.colNaam.OptionsColumn.AllowFocus = False
        Me.colNaam.OptionsColumn.ReadOnly = True
        Me.colNaam.Visible = True
        'colVestiging
        Me.colVestiging.Caption = "Vestiging"
        Me.colVestiging.FieldName = "Vestiging"
        Me.colVestiging.MinWidth = 60
        Me.colVestiging.Name = "colVestiging"
        Me.colVestiging.OptionsColumn.AllowEdit = False
        Me.colVestiging.OptionsColumn.AllowFocus = False
        Me.colVestiging.OptionsColumn.ReadOnly = True
        Me.colVestiging.Visible = True
        Me.colVestiging.Width = 60
        'colAfdeling
        Me.colAfdeling.Caption = "Afdeling"
        Me.colAfdeling.FieldName = "Afdeling"
        Me.colAfdeling.MinWidth = 60
        Me.colAfdeling.Name = "colAfdeling"
        Me.colAfdeling.OptionsColumn.AllowEdit = False
        Me.colAfdeling.OptionsColumn.AllowFocus = False
        Me.colAfdeling.OptionsColumn.ReadOnly = True
        Me.colAfdeling.Visible = True
        Me.colAfdeling.Width = 60
        'GridBand2
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.Caption = "Nieuwe jaar"
        Me.GridBand2.Columns.Add(Me.colVerlofEindsaldoVorigJaar)
        Me.GridBand2.Columns.Add(Me.colVerlofStamOpbouwStandaard)
        Me.GridBand2.Columns.Add(Me.colVerlofStamOpbouwExtra)
        Me.GridBand2.Columns.Add(Me.colVerlofOpbouwStandaard)
        Me.GridBand2.Columns.Add(Me.colVerlofOpbouwStandaardBovenwettelijk)
        Me.GridBand2.Columns.Add(Me.colVerlofOpbouwExtra)
        Me.GridBand2.Columns.Add(Me.colVerlofBeginsaldoNieuwJaar)
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 483
        'colVerlofEindsaldoVorigJaar
        Me.colVerlofEindsaldoVorigJaar.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofEindsaldoVorigJaar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofEindsaldoVorigJaar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofEindsaldoVorigJaar.AutoFillDown = True
        Me.colVerlofEindsaldoVorigJaar.Caption = "Verlof eindsaldo vorig jaar"
        Me.colVerlofEindsaldoVorigJaar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofEindsaldoVorigJaar.FieldName = "VerlofEindSaldo"
        Me.colVerlofEindsaldoVorigJaar.MinWidth = 60
        Me.colVerlofEindsaldoVorigJaar.Name = "colVerlofEindsaldoVorigJaar"
        Me.colVerlofEindsaldoVorigJaar.OptionsColumn.AllowEdit = False
        Me.colVerlofEindsaldoVorigJaar.OptionsColumn.AllowFocus = False
        Me.colVerlofEindsaldoVorigJaar.OptionsColumn.FixedWidth = True
        Me.colVerlofEindsaldoVorigJaar.OptionsColumn.ReadOnly = True
        Me.colVerlofEindsaldoVorigJaar.RowCount = 2
        Me.colVerlofEindsaldoVorigJaar.Visible = True
        Me.colVerlofEindsaldoVorigJaar.Width = 60
        'colVerlofStamOpbouwStandaard
        Me.colVerlofStamOpbouwStandaard.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofStamOpbouwStandaard.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofStamOpbouwStandaard.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofStamOpbouwStandaard.Caption = "Stam of Standaard opbouw v/h vorige jaar"
        Me.colVerlofStamOpbouwStandaard.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofStamOpbouwStandaard.FieldName = "VerlofStamOpbouwStandaard"
        Me.colVerlofStamOpbouwStandaard.MinWidth = 88
        Me.colVerlofStamOpbouwStandaard.Name = "colVerlofStamOpbouwStandaard"
        Me.colVerlofStamOpbouwStandaard.OptionsColumn.AllowEdit = False
        Me.colVerlofStamOpbouwStandaard.OptionsColumn.AllowFocus = False
        Me.colVerlofStamOpbouwStandaard.OptionsColumn.FixedWidth = True
        Me.colVerlofStamOpbouwStandaard.OptionsColumn.ReadOnly = True
        Me.colVerlofStamOpbouwStandaard.Visible = True
        Me.colVerlofStamOpbouwStandaard.Width = 88
        'colVerlofStamOpbouwExtra
        Me.colVerlofStamOpbouwExtra.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofStamOpbouwExtra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofStamOpbouwExtra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofStamOpbouwExtra.Caption = "Stam/extra/adv opbouw v/h vorig jr."
        Me.colVerlofStamOpbouwExtra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofStamOpbouwExtra.FieldName = "VerlofStamOpbouwExtra"
        Me.colVerlofStamOpbouwExtra.MinWidth = 60
        Me.colVerlofStamOpbouwExtra.Name = "colVerlofStamOpbouwExtra"
        Me.colVerlofStamOpbouwExtra.OptionsColumn.AllowEdit = False
        Me.colVerlofStamOpbouwExtra.OptionsColumn.AllowFocus = False
        Me.colVerlofStamOpbouwExtra.OptionsColumn.FixedWidth = True
        Me.colVerlofStamOpbouwExtra.OptionsColumn.ReadOnly = True
        Me.colVerlofStamOpbouwExtra.Visible = True
        Me.colVerlofStamOpbouwExtra.Width = 90
        'colVerlofOpbouwStandaard
        Me.colVerlofOpbouwStandaard.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwStandaard.AppearanceCell.Options.UseFont = True
        Me.colVerlofOpbouwStandaard.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwStandaard.AppearanceHeader.Options.UseFont = True
        Me.colVerlofOpbouwStandaard.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofOpbouwStandaard.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofOpbouwStandaard.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofOpbouwStandaard.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofOpbouwStandaard.FieldName = "VerlofOpbouwStandaard"
        Me.colVerlofOpbouwStandaard.MinWidth = 60
        Me.colVerlofOpbouwStandaard.Name = "colVerlofOpbouwStandaard"
        Me.colVerlofOpbouwStandaard.OptionsColumn.FixedWidth = True
        Me.colVerlofOpbouwStandaard.Visible = True
        Me.colVerlofOpbouwStandaard.Width = 60
        'colVerlofOpbouwStandaardBovenwettelijk
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceCell.Options.UseFont = True
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceHeader.Options.UseFont = True
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofOpbouwStandaardBovenwettelijk.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofOpbouwStandaardBovenwettelijk.Caption = "Standaard/bovenwettelijke opbouw" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v/h vorig jaar"
        Me.colVerlofOpbouwStandaardBovenwettelijk.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofOpbouwStandaardBovenwettelijk.FieldName = "VerlofOpbouwStandaardBovenwettelijk"
        Me.colVerlofOpbouwStandaardBovenwettelijk.MinWidth = 60
        Me.colVerlofOpbouwStandaardBovenwettelijk.Name = "colVerlofOpbouwStandaardBovenwettelijk"
        Me.colVerlofOpbouwStandaardBovenwettelijk.OptionsColumn.FixedWidth = True
        Me.colVerlofOpbouwStandaardBovenwettelijk.Visible = True
        Me.colVerlofOpbouwStandaardBovenwettelijk.Width = 60
        'colVerlofOpbouwExtra
        Me.colVerlofOpbouwExtra.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwExtra.AppearanceCell.Options.UseFont = True
        Me.colVerlofOpbouwExtra.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colVerlofOpbouwExtra.AppearanceHeader.Options.UseFont = True
        Me.colVerlofOpbouwExtra.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofOpbouwExtra.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofOpbouwExtra.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofOpbouwExtra.Caption = "Extra opbouw v/h vorig jr."
        Me.colVerlofOpbouwExtra.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofOpbouwExtra.FieldName = "VerlofOpbouwExtra"
        Me.colVerlofOpbouwExtra.MinWidth = 60
        Me.colVerlofOpbouwExtra.Name = "colVerlofOpbouwExtra"
        Me.colVerlofOpbouwExtra.OptionsColumn.FixedWidth = True
        Me.colVerlofOpbouwExtra.Visible = True
        Me.colVerlofOpbouwExtra.Width = 60
        'colVerlofBeginsaldoNieuwJaar
        Me.colVerlofBeginsaldoNieuwJaar.AppearanceHeader.Options.UseTextOptions = True
        Me.colVerlofBeginsaldoNieuwJaar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVerlofBeginsaldoNieuwJaar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colVerlofBeginsaldoNieuwJaar.Caption = "Verlof beginsaldo nieuwe jaar"
        Me.colVerlofBeginsaldoNieuwJaar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVerlofBeginsaldoNieuwJaar.FieldName = "VerlofBeginSaldo"
        Me.colVerlofBeginsaldoNieuwJaar.MinWidth = 65
        Me.colVerlofBeginsaldoNieuwJaar.Name = "colVerlofBeginsaldoNieuwJaar"
        Me.colVerlofBeginsaldoNieuwJaar.OptionsColumn.AllowEdit = False
        Me.colVerlofBeginsaldoNieuwJaar.OptionsColumn.AllowFocus = False
        Me.colVerlofBeginsaldoNieuwJaar.OptionsColumn.FixedWidth = True
        Me.colVerlofBeginsaldoNieuwJaar.OptionsColumn.ReadOnly = True
        Me.colVerlofBeginsaldoNieuwJaar.Visible = True
        Me.colVerlofBeginsaldoNieuwJaar.Width = 65
        'GridBand3
        Me.GridBand3.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridBand3.AppearanceHeader.Options.UseFont = True
        Me.GridBand3.Caption = "Persoon"
        Me.GridBand3.Columns.Add(Me.colAdvEindsaldoVorigJaarVoorWijziging)
        Me.GridBand3.Columns.Add(Me.colAdvAantalAfboekenVorigJaar)
        Me.GridBand3.Columns.Add(Me.colAdvEindsaldoVorigJaar)
        Me.GridBand3.Columns.Add(Me.colAdvStamOpbouw)
        Me.GridBand3.Columns.Add(Me.colAdvOpbouw)
        Me.GridBand3.Columns.Add(Me.colAdvBeginsaldoNieuwJaar)
        Me.GridBand3.Name = "GridBand3"
        Me.GridBand3.Width = 413
        'colAdvEindsaldoVorigJaarVoorWijziging
        Me.colAdvEindsaldoVorigJaarVoorWijziging.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvEindsaldoVorigJaarVoorWijziging.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvEindsaldoVorigJaarVoorWijziging.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvEindsaldoVorigJaarVoorWijziging.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvEindsaldoVorigJaarVoorWijziging.FieldName = "AdvEindsaldoVorigJaarVoorWijziging"
        Me.colAdvEindsaldoVorigJaarVoorWijziging.MinWidth = 75
        Me.colAdvEindsaldoVorigJaarVoorWijziging.Name = "colAdvEindsaldoVorigJaarVoorWijziging"
        Me.colAdvEindsaldoVorigJaarVoorWijziging.OptionsColumn.AllowEdit = False
        Me.colAdvEindsaldoVorigJaarVoorWijziging.OptionsColumn.AllowFocus = False
        Me.colAdvEindsaldoVorigJaarVoorWijziging.OptionsColumn.FixedWidth = True
        Me.colAdvEindsaldoVorigJaarVoorWijziging.OptionsColumn.ReadOnly = True
        Me.colAdvEindsaldoVorigJaarVoorWijziging.Visible = True
        'colAdvAantalAfboekenVorigJaar
        Me.colAdvAantalAfboekenVorigJaar.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAdvAantalAfboekenVorigJaar.AppearanceCell.Options.UseFont = True
        Me.colAdvAantalAfboekenVorigJaar.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAdvAantalAfboekenVorigJaar.AppearanceHeader.Options.UseFont = True
        Me.colAdvAantalAfboekenVorigJaar.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvAantalAfboekenVorigJaar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvAantalAfboekenVorigJaar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvAantalAfboekenVorigJaar.Caption = "Vastgestelde Advies alt. afboekingen v/h vorig jaar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(0 = niet afboeken)"
        Me.colAdvAantalAfboekenVorigJaar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvAantalAfboekenVorigJaar.FieldName = "vAdvieskaartAfboekingen"
        Me.colAdvAantalAfboekenVorigJaar.MinWidth = 65
        Me.colAdvAantalAfboekenVorigJaar.Name = "colAdvAantalAfboekenVorigJaar"
        Me.colAdvAantalAfboekenVorigJaar.OptionsColumn.FixedWidth = True
        Me.colAdvAantalAfboekenVorigJaar.Visible = True
        Me.colAdvAantalAfboekenVorigJaar.Width = 65
        'colAdvEindsaldoVorigJaar
        Me.colAdvEindsaldoVorigJaar.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvEindsaldoVorigJaar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvEindsaldoVorigJaar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvEindsaldoVorigJaar.Caption = "Adv eindsaldo vorig jaar"
        Me.colAdvEindsaldoVorigJaar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvEindsaldoVorigJaar.FieldName = "AdvEindsaldo"
        Me.colAdvEindsaldoVorigJaar.MinWidth = 60
        Me.colAdvEindsaldoVorigJaar.Name = "colAdvEindsaldoVorigJaar"
        Me.colAdvEindsaldoVorigJaar.OptionsColumn.AllowEdit = False
        Me.colAdvEindsaldoVorigJaar.OptionsColumn.AllowFocus = False
        Me.colAdvEindsaldoVorigJaar.OptionsColumn.FixedWidth = True
        Me.colAdvEindsaldoVorigJaar.OptionsColumn.ReadOnly = True
        Me.colAdvEindsaldoVorigJaar.Visible = True
        Me.colAdvEindsaldoVorigJaar.Width = 60
        'colAdvStamOpbouw
        Me.colAdvStamOpbouw.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvStamOpbouw.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvStamOpbouw.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvStamOpbouw.Caption = "Stam of Standaard opbouw v/h vorige jaar"
        Me.colAdvStamOpbouw.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvStamOpbouw.FieldName = "AdvStamOpbouw"
        Me.colAdvStamOpbouw.MinWidth = 88
        Me.colAdvStamOpbouw.Name = "colAdvStamOpbouw"
        Me.colAdvStamOpbouw.OptionsColumn.AllowEdit = False
        Me.colAdvStamOpbouw.OptionsColumn.AllowFocus = False
        Me.colAdvStamOpbouw.OptionsColumn.FixedWidth = True
        Me.colAdvStamOpbouw.OptionsColumn.ReadOnly = True
        Me.colAdvStamOpbouw.Visible = True
        Me.colAdvStamOpbouw.Width = 88
        'colAdvOpbouw
        Me.colAdvOpbouw.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAdvOpbouw.AppearanceCell.Options.UseFont = True
        Me.colAdvOpbouw.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAdvOpbouw.AppearanceHeader.Options.UseFont = True
        Me.colAdvOpbouw.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvOpbouw.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvOpbouw.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvOpbouw.Caption = "Advies opbouw v/h vorig jr."
        Me.colAdvOpbouw.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvOpbouw.FieldName = "AdvOpbouw"
        Me.colAdvOpbouw.MinWidth = 60
        Me.colAdvOpbouw.Name = "colAdvOpbouw"
        Me.colAdvOpbouw.OptionsColumn.FixedWidth = True
        Me.colAdvOpbouw.Visible = True
        Me.colAdvOpbouw.Width = 60
        'colAdvBeginsaldoNieuwJaar
        Me.colAdvBeginsaldoNieuwJaar.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdvBeginsaldoNieuwJaar.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colAdvBeginsaldoNieuwJaar.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colAdvBeginsaldoNieuwJaar.Caption = "Adv. beginsaldo nieuwe jaar"
        Me.colAdvBeginsaldoNieuwJaar.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAdvBeginsaldoNieuwJaar.FieldName = "AdvBeginSaldo"
        Me.colAdvBeginsaldoNieuwJaar.MinWidth = 65
        Me.colAdvBeginsaldoNieuwJaar.Name = "colAdvBeginsaldoNieuwJaar"
        Me.colAdvBeginsaldoNieuwJaar.OptionsColumn.AllowEdit = False
        Me.colAdvBeginsaldoNieuwJaar.OptionsColumn.AllowFocus = False
        Me.colAdvBeginsaldoNieuwJaar.OptionsColumn.FixedWidth = True
        Me.colAdvBeginsaldoNieuwJaar.OptionsColumn.ReadOnly = True
        Me.colAdvBeginsaldoNieuwJaar.Visible = True
        Me.colAdvBeginsaldoNieuwJaar.Width = 65
        'LayoutControlGroup1
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1288, 526)
        Me.LayoutControlGroup1.Text = "Root"
        Me.LayoutControlGroup1.TextVisible = False
        'LayoutControlItem1
        Me.LayoutControlItem1.Control = Me.GridControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1268, 506)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        'JaarovergangForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1288, 557)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "JaarovergangForm"
        Me.Text = "Jaarovergang"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JaarovergangDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents SaldoAdvAfboekenBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents VerwerkenBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents JaarovergangDataSet1 As Verlofregistratie.Business.JaarovergangDataSet
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colWerknemerId As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNaam As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVestiging As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAfdeling As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colVerlofEindsaldoVorigJaar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofStamOpbouwStandaard As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofStamOpbouwExtra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofOpbouwStandaard As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofOpbouwStandaardBovenwettelijk As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofOpbouwExtra As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVerlofBeginsaldoNieuwJaar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colAdvEindsaldoVorigJaarVoorWijziging As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdvAantalAfboekenVorigJaar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdvEindsaldoVorigJaar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdvStamOpbouw As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdvOpbouw As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAdvBeginsaldoNieuwJaar As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
