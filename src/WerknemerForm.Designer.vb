<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WerknemerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WerknemerForm))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.SelectGridControl = New DevExpress.XtraGrid.GridControl()
        Me.WerknemerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SelectGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAchternaamVoorlettersVoornaam = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNietActief = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.StandaardBar = New DevExpress.XtraBars.Bar()
        Me.FindBarEditItem = New DevExpress.XtraBars.BarEditItem()
        Me.SearchButtonEdit = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.NewBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.DeleteBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.SaveBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.CancelBarButtonItem = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ErrorProvider = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.ValidationProvider = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.CodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.AchternaamTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.VoorlettersTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.VestigingLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.VestigingenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AfdelingLookUpEdit = New DevExpress.XtraEditors.LookUpEdit()
        Me.AfdelingenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.DatumInDienstDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DatumUitDienstDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.StandaardUrenPerJaarCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.AdvUrenPerJaarCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.ExtraUrenPerJaarCalcEdit = New DevExpress.XtraEditors.CalcEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FilterActiefCheckButton = New DevExpress.XtraEditors.CheckButton()
        Me.SelectLayoutControl = New DevExpress.XtraLayout.LayoutControl()
        Me.SelectLayoutControlGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.SelectGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WerknemerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchButtonEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoorlettersTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AchternaamTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VestigingLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VestigingenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfdelingLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AfdelingenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumInDienstDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumInDienstDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumUitDienstDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatumUitDienstDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StandaardUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExtraUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectLayoutControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelectLayoutControl.SuspendLayout()
        CType(Me.SelectLayoutControlGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SelectGridControl
        '
        Me.SelectGridControl.DataSource = Me.WerknemerBindingSource
        Me.SelectGridControl.Location = New System.Drawing.Point(10, 10)
        Me.SelectGridControl.MainView = Me.SelectGridView
        Me.SelectGridControl.Name = "SelectGridControl"
        Me.SelectGridControl.Size = New System.Drawing.Size(230, 488)
        Me.SelectGridControl.TabIndex = 0
        Me.SelectGridControl.TabStop = False
        Me.SelectGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.SelectGridView})
        '
        'WerknemerBindingSource
        '
        Me.WerknemerBindingSource.DataSource = GetType(Verlofregistratie.DAL.EntityClasses.WerknemerEntity)
        '
        'SelectGridView
        '
        Me.SelectGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colCode, Me.colAchternaamVoorlettersVoornaam, Me.colNietActief})
        Me.SelectGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.SelectGridView.GridControl = Me.SelectGridControl
        Me.SelectGridView.Name = "SelectGridView"
        Me.SelectGridView.OptionsBehavior.AllowIncrementalSearch = True
        Me.SelectGridView.OptionsBehavior.Editable = False
        Me.SelectGridView.OptionsDetail.EnableMasterViewMode = False
        Me.SelectGridView.OptionsNavigation.AutoFocusNewRow = True
        Me.SelectGridView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SelectGridView.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.SelectGridView.OptionsView.ShowGroupPanel = False
        Me.SelectGridView.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCode, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colId
        '
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        Me.colId.Width = 22
        '
        'colCode
        '
        Me.colCode.Caption = "Code"
        Me.colCode.FieldName = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.Visible = True
        Me.colCode.VisibleIndex = 0
        Me.colCode.Width = 60
        '
        'colAchternaamVoorlettersVoornaam
        '
        Me.colAchternaamVoorlettersVoornaam.Caption = "Naam"
        Me.colAchternaamVoorlettersVoornaam.FieldName = "AchternaamVoorlettersVoornaam"
        Me.colAchternaamVoorlettersVoornaam.Name = "colAchternaamVoorlettersVoornaam"
        Me.colAchternaamVoorlettersVoornaam.Visible = True
        Me.colAchternaamVoorlettersVoornaam.VisibleIndex = 1
        Me.colAchternaamVoorlettersVoornaam.Width = 119
        '
        'colNietActief
        '
        Me.colNietActief.Caption = "NietActief"
        Me.colNietActief.FieldName = "NietActief"
        Me.colNietActief.Name = "colNietActief"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.StandaardBar})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.NewBarButtonItem, Me.DeleteBarButtonItem, Me.SaveBarButtonItem, Me.CancelBarButtonItem, Me.FindBarEditItem})
        Me.BarManager1.MaxItemId = 7
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.SearchButtonEdit})
        '
        'StandaardBar
        '
        Me.StandaardBar.BarName = "Menubalk"
        Me.StandaardBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.StandaardBar.DockCol = 0
        Me.StandaardBar.DockRow = 0
        Me.StandaardBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.StandaardBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.FindBarEditItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.NewBarButtonItem, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.DeleteBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.SaveBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.CancelBarButtonItem, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.StandaardBar.OptionsBar.AllowQuickCustomization = False
        Me.StandaardBar.OptionsBar.DisableCustomization = True
        Me.StandaardBar.OptionsBar.DrawDragBorder = False
        Me.StandaardBar.OptionsBar.UseWholeRow = True
        Me.StandaardBar.Text = "Menubalk"
        '
        'FindBarEditItem
        '
        Me.FindBarEditItem.Caption = "Zoeken"
        Me.FindBarEditItem.Edit = Me.SearchButtonEdit
        Me.FindBarEditItem.Id = 5
        Me.FindBarEditItem.Name = "FindBarEditItem"
        Me.FindBarEditItem.Width = 125
        '
        'SearchButtonEdit
        '
        Me.SearchButtonEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("SearchButtonEdit.Buttons1"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.SearchButtonEdit.Name = "SearchButtonEdit"
        '
        'NewBarButtonItem
        '
        Me.NewBarButtonItem.Caption = "Nieuw"
        Me.NewBarButtonItem.Glyph = My.Resources.Resources._New
        Me.NewBarButtonItem.Id = 0
        Me.NewBarButtonItem.Name = "NewBarButtonItem"
        '
        'DeleteBarButtonItem
        '
        Me.DeleteBarButtonItem.Caption = "Verwijder"
        Me.DeleteBarButtonItem.Glyph = My.Resources.Resources.Delete
        Me.DeleteBarButtonItem.Id = 1
        Me.DeleteBarButtonItem.Name = "DeleteBarButtonItem"
        '
        'SaveBarButtonItem
        '
        Me.SaveBarButtonItem.Caption = "Opslaan"
        Me.SaveBarButtonItem.Glyph = My.Resources.Resources.Save
        Me.SaveBarButtonItem.Id = 2
        Me.SaveBarButtonItem.Name = "SaveBarButtonItem"
        '
        'CancelBarButtonItem
        '
        Me.CancelBarButtonItem.Caption = "Annuleren"
        Me.CancelBarButtonItem.Glyph = My.Resources.Resources.Undo
        Me.CancelBarButtonItem.Id = 3
        Me.CancelBarButtonItem.Name = "CancelBarButtonItem"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(880, 26)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 560)
        Me.barDockControlBottom.Size = New System.Drawing.Size(880, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 26)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 534)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(880, 26)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 534)
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        Me.ErrorProvider.DataSource = Me.WerknemerBindingSource
        '
        'ValidationProvider
        '
        Me.ValidationProvider.ValidationMode = DevExpress.XtraEditors.DXErrorProvider.ValidationMode.Auto
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.SpinEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.CodeTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.VoorlettersTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit3)
        Me.DataLayoutControl1.Controls.Add(Me.AchternaamTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit5)
        Me.DataLayoutControl1.Controls.Add(Me.VestigingLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AfdelingLookUpEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit6)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit7)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit8)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit9)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit10)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit11)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit12)
        Me.DataLayoutControl1.Controls.Add(Me.CheckEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.DatumInDienstDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.DatumUitDienstDateEdit)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit16)
        Me.DataLayoutControl1.Controls.Add(Me.TextEdit17)
        Me.DataLayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.DataLayoutControl1.Controls.Add(Me.StandaardUrenPerJaarCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.ExtraUrenPerJaarCalcEdit)
        Me.DataLayoutControl1.Controls.Add(Me.AdvUrenPerJaarCalcEdit)
        Me.DataLayoutControl1.DataSource = Me.WerknemerBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem24})
        Me.DataLayoutControl1.Location = New System.Drawing.Point(250, 26)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.OptionsView.HighlightFocusedItem = True
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(630, 534)
        Me.DataLayoutControl1.TabIndex = 4
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Id", True))
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit1.Location = New System.Drawing.Point(0, 0)
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit1.Size = New System.Drawing.Size(0, 20)
        Me.SpinEdit1.StyleController = Me.DataLayoutControl1
        Me.SpinEdit1.TabIndex = 4
        '
        'CodeTextEdit
        '
        Me.CodeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Code", True))
        Me.CodeTextEdit.Location = New System.Drawing.Point(99, 44)
        Me.CodeTextEdit.Name = "CodeTextEdit"
        Me.CodeTextEdit.Size = New System.Drawing.Size(68, 20)
        Me.CodeTextEdit.StyleController = Me.DataLayoutControl1
        Me.CodeTextEdit.TabIndex = 6
        '
        'VoorlettersTextEdit
        '
        Me.VoorlettersTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Voorletters", True))
        Me.VoorlettersTextEdit.Location = New System.Drawing.Point(99, 68)
        Me.VoorlettersTextEdit.Name = "VoorlettersTextEdit"
        Me.VoorlettersTextEdit.Size = New System.Drawing.Size(68, 20)
        Me.VoorlettersTextEdit.StyleController = Me.DataLayoutControl1
        Me.VoorlettersTextEdit.TabIndex = 7
        '
        'TextEdit3
        '
        Me.TextEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Tussenvoegsel", True))
        Me.TextEdit3.Location = New System.Drawing.Point(473, 68)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Size = New System.Drawing.Size(133, 20)
        Me.TextEdit3.StyleController = Me.DataLayoutControl1
        Me.TextEdit3.TabIndex = 8
        '
        'AchternaamTextEdit
        '
        Me.AchternaamTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Achternaam", True))
        Me.AchternaamTextEdit.Location = New System.Drawing.Point(99, 92)
        Me.AchternaamTextEdit.Name = "AchternaamTextEdit"
        Me.AchternaamTextEdit.Size = New System.Drawing.Size(507, 20)
        Me.AchternaamTextEdit.StyleController = Me.DataLayoutControl1
        Me.AchternaamTextEdit.TabIndex = 9
        '
        'TextEdit5
        '
        Me.TextEdit5.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Voornaam", True))
        Me.TextEdit5.Location = New System.Drawing.Point(246, 68)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Size = New System.Drawing.Size(148, 20)
        Me.TextEdit5.StyleController = Me.DataLayoutControl1
        Me.TextEdit5.TabIndex = 10
        '
        'VestigingLookUpEdit
        '
        Me.VestigingLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "VestigingId", True))
        Me.VestigingLookUpEdit.Location = New System.Drawing.Point(99, 208)
        Me.VestigingLookUpEdit.Name = "VestigingLookUpEdit"
        Me.VestigingLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.VestigingLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id", 29, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naam", "Naam", 33, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.VestigingLookUpEdit.Properties.DataSource = Me.VestigingenBindingSource
        Me.VestigingLookUpEdit.Properties.DisplayMember = "Naam"
        Me.VestigingLookUpEdit.Properties.ImmediatePopup = True
        Me.VestigingLookUpEdit.Properties.NullText = "Verplichte keuze"
        Me.VestigingLookUpEdit.Properties.ShowHeader = False
        Me.VestigingLookUpEdit.Properties.SortColumnIndex = 1
        Me.VestigingLookUpEdit.Properties.ValueMember = "Id"
        Me.VestigingLookUpEdit.Size = New System.Drawing.Size(507, 20)
        Me.VestigingLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.VestigingLookUpEdit.TabIndex = 11
        '
        'VestigingenBindingSource
        '
        Me.VestigingenBindingSource.DataSource = GetType(Verlofregistratie.DAL.EntityClasses.VestigingEntity)
        '
        'AfdelingLookUpEdit
        '
        Me.AfdelingLookUpEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "AfdelingId", True))
        Me.AfdelingLookUpEdit.Location = New System.Drawing.Point(99, 232)
        Me.AfdelingLookUpEdit.Name = "AfdelingLookUpEdit"
        Me.AfdelingLookUpEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AfdelingLookUpEdit.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Id", "Id", 29, DevExpress.Utils.FormatType.Numeric, "", False, DevExpress.Utils.HorzAlignment.Far), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Naam", "Naam", 33, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.AfdelingLookUpEdit.Properties.DataSource = Me.AfdelingenBindingSource
        Me.AfdelingLookUpEdit.Properties.DisplayMember = "Naam"
        Me.AfdelingLookUpEdit.Properties.ImmediatePopup = True
        Me.AfdelingLookUpEdit.Properties.NullText = "Verplichte keuze"
        Me.AfdelingLookUpEdit.Properties.ShowHeader = False
        Me.AfdelingLookUpEdit.Properties.SortColumnIndex = 1
        Me.AfdelingLookUpEdit.Properties.ValueMember = "Id"
        Me.AfdelingLookUpEdit.Size = New System.Drawing.Size(507, 20)
        Me.AfdelingLookUpEdit.StyleController = Me.DataLayoutControl1
        Me.AfdelingLookUpEdit.TabIndex = 12
        '
        'AfdelingenBindingSource
        '
        Me.AfdelingenBindingSource.DataSource = GetType(Verlofregistratie.DAL.EntityClasses.AfdelingEntity)
        '
        'TextEdit6
        '
        Me.TextEdit6.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenMaandag", True))
        Me.TextEdit6.Location = New System.Drawing.Point(24, 316)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit6.Properties.Mask.EditMask = "n2"
        Me.TextEdit6.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit6.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit6.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit6.StyleController = Me.DataLayoutControl1
        Me.TextEdit6.TabIndex = 13
        '
        'TextEdit7
        '
        Me.TextEdit7.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenDinsdag", True))
        Me.TextEdit7.Location = New System.Drawing.Point(99, 316)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit7.Properties.Mask.EditMask = "n2"
        Me.TextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit7.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit7.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit7.StyleController = Me.DataLayoutControl1
        Me.TextEdit7.TabIndex = 14
        '
        'TextEdit8
        '
        Me.TextEdit8.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenWoensdag", True))
        Me.TextEdit8.Location = New System.Drawing.Point(174, 316)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit8.Properties.Mask.EditMask = "n2"
        Me.TextEdit8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit8.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit8.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit8.StyleController = Me.DataLayoutControl1
        Me.TextEdit8.TabIndex = 15
        '
        'TextEdit9
        '
        Me.TextEdit9.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenDonderdag", True))
        Me.TextEdit9.Location = New System.Drawing.Point(249, 316)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit9.Properties.Mask.EditMask = "n2"
        Me.TextEdit9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit9.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit9.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit9.StyleController = Me.DataLayoutControl1
        Me.TextEdit9.TabIndex = 16
        '
        'TextEdit10
        '
        Me.TextEdit10.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenVrijdag", True))
        Me.TextEdit10.Location = New System.Drawing.Point(324, 316)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit10.Properties.Mask.EditMask = "n2"
        Me.TextEdit10.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit10.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit10.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit10.StyleController = Me.DataLayoutControl1
        Me.TextEdit10.TabIndex = 17
        '
        'TextEdit11
        '
        Me.TextEdit11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenZaterdag", True))
        Me.TextEdit11.Location = New System.Drawing.Point(399, 316)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit11.Properties.Mask.EditMask = "n2"
        Me.TextEdit11.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit11.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit11.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit11.StyleController = Me.DataLayoutControl1
        Me.TextEdit11.TabIndex = 18
        '
        'TextEdit12
        '
        Me.TextEdit12.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "UrenZondag", True))
        Me.TextEdit12.Location = New System.Drawing.Point(474, 316)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit12.Properties.Mask.EditMask = "n2"
        Me.TextEdit12.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit12.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.TextEdit12.Size = New System.Drawing.Size(71, 20)
        Me.TextEdit12.StyleController = Me.DataLayoutControl1
        Me.TextEdit12.TabIndex = 19
        '
        'CheckEdit1
        '
        Me.CheckEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "NietActief", True))
        Me.CheckEdit1.Location = New System.Drawing.Point(424, 184)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = "Niet actief"
        Me.CheckEdit1.Size = New System.Drawing.Size(79, 19)
        Me.CheckEdit1.StyleController = Me.DataLayoutControl1
        Me.CheckEdit1.TabIndex = 22
        '
        'DatumInDienstDateEdit
        '
        Me.DatumInDienstDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "DatumInDienst", True))
        Me.DatumInDienstDateEdit.EditValue = Nothing
        Me.DatumInDienstDateEdit.Location = New System.Drawing.Point(99, 184)
        Me.DatumInDienstDateEdit.Name = "DatumInDienstDateEdit"
        Me.DatumInDienstDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatumInDienstDateEdit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DatumInDienstDateEdit.Size = New System.Drawing.Size(121, 20)
        Me.DatumInDienstDateEdit.StyleController = Me.DataLayoutControl1
        Me.DatumInDienstDateEdit.TabIndex = 23
        '
        'DatumUitDienstDateEdit
        '
        Me.DatumUitDienstDateEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "DatumUitDienst", True))
        Me.DatumUitDienstDateEdit.EditValue = Nothing
        Me.DatumUitDienstDateEdit.Location = New System.Drawing.Point(299, 184)
        Me.DatumUitDienstDateEdit.Name = "DatumUitDienstDateEdit"
        Me.DatumUitDienstDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DatumUitDienstDateEdit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DatumUitDienstDateEdit.Size = New System.Drawing.Size(121, 20)
        Me.DatumUitDienstDateEdit.StyleController = Me.DataLayoutControl1
        Me.DatumUitDienstDateEdit.TabIndex = 24
        '
        'TextEdit16
        '
        Me.TextEdit16.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "VolledigeNaam", True))
        Me.TextEdit16.Location = New System.Drawing.Point(99, 116)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.ReadOnly = True
        Me.TextEdit16.Size = New System.Drawing.Size(507, 20)
        Me.TextEdit16.StyleController = Me.DataLayoutControl1
        Me.TextEdit16.TabIndex = 26
        Me.TextEdit16.TabStop = False
        '
        'TextEdit17
        '
        Me.TextEdit17.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "AchternaamVoorlettersVoornaam", True))
        Me.TextEdit17.Location = New System.Drawing.Point(0, 0)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Size = New System.Drawing.Size(0, 20)
        Me.TextEdit17.StyleController = Me.DataLayoutControl1
        Me.TextEdit17.TabIndex = 27
        '
        'MemoEdit1
        '
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "Memo", True))
        Me.MemoEdit1.Location = New System.Drawing.Point(24, 478)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(582, 32)
        Me.MemoEdit1.StyleController = Me.DataLayoutControl1
        Me.MemoEdit1.TabIndex = 28
        '
        'StandaardUrenPerJaarCalcEdit
        '
        Me.StandaardUrenPerJaarCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "VrijeUrenStandaard", True))
        Me.StandaardUrenPerJaarCalcEdit.Location = New System.Drawing.Point(24, 405)
        Me.StandaardUrenPerJaarCalcEdit.Name = "StandaardUrenPerJaarCalcEdit"
        Me.StandaardUrenPerJaarCalcEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.StandaardUrenPerJaarCalcEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.StandaardUrenPerJaarCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StandaardUrenPerJaarCalcEdit.Properties.Mask.EditMask = "n2"
        Me.StandaardUrenPerJaarCalcEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.StandaardUrenPerJaarCalcEdit.Size = New System.Drawing.Size(86, 20)
        Me.StandaardUrenPerJaarCalcEdit.StyleController = Me.DataLayoutControl1
        Me.StandaardUrenPerJaarCalcEdit.TabIndex = 29
        '
        'ExtraUrenPerJaarCalcEdit
        '
        Me.ExtraUrenPerJaarCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "VrijeUrenExtra", True))
        Me.ExtraUrenPerJaarCalcEdit.Location = New System.Drawing.Point(114, 405)
        Me.ExtraUrenPerJaarCalcEdit.Name = "ExtraUrenPerJaarCalcEdit"
        Me.ExtraUrenPerJaarCalcEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.ExtraUrenPerJaarCalcEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ExtraUrenPerJaarCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ExtraUrenPerJaarCalcEdit.Properties.Mask.EditMask = "n2"
        Me.ExtraUrenPerJaarCalcEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ExtraUrenPerJaarCalcEdit.Size = New System.Drawing.Size(86, 20)
        Me.ExtraUrenPerJaarCalcEdit.StyleController = Me.DataLayoutControl1
        Me.ExtraUrenPerJaarCalcEdit.TabIndex = 30
        '
        'AdvUrenPerJaarCalcEdit
        '
        Me.AdvUrenPerJaarCalcEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.WerknemerBindingSource, "AdvUren", True))
        Me.AdvUrenPerJaarCalcEdit.Location = New System.Drawing.Point(204, 405)
        Me.AdvUrenPerJaarCalcEdit.Name = "AdvUrenPerJaarCalcEdit"
        Me.AdvUrenPerJaarCalcEdit.Properties.Appearance.Options.UseTextOptions = True
        Me.AdvUrenPerJaarCalcEdit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.AdvUrenPerJaarCalcEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.AdvUrenPerJaarCalcEdit.Properties.Mask.EditMask = "n2"
        Me.AdvUrenPerJaarCalcEdit.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.AdvUrenPerJaarCalcEdit.Size = New System.Drawing.Size(86, 20)
        Me.AdvUrenPerJaarCalcEdit.StyleController = Me.DataLayoutControl1
        Me.AdvUrenPerJaarCalcEdit.TabIndex = 30
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SpinEdit1
        Me.LayoutControlItem1.CustomizationFormText = "Id"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.Text = "Id"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(50, 20)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.TextEdit17
        Me.LayoutControlItem24.CustomizationFormText = "AchternaamVoorlettersVoornaam"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.Text = "AchternaamVoorlettersVoornaam"
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(50, 20)
        Me.LayoutControlItem24.TextToControlDistance = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup4, Me.LayoutControlGroup5, Me.LayoutControlGroup6})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(630, 534)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Naam"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.LayoutControlItem4, Me.LayoutControlItem7, Me.LayoutControlItem5, Me.LayoutControlItem23, Me.LayoutControlItem3, Me.EmptySpaceItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(610, 140)
        Me.LayoutControlGroup2.Text = "Naam"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.AchternaamTextEdit
        Me.LayoutControlItem6.CustomizationFormText = "Achternaam"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(586, 24)
        Me.LayoutControlItem6.Text = "Achternaam"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.VoorlettersTextEdit
        Me.LayoutControlItem4.CustomizationFormText = "Voorletters"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(147, 24)
        Me.LayoutControlItem4.Text = "Voorletters"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.TextEdit5
        Me.LayoutControlItem7.CustomizationFormText = "Voornaam"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(147, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(227, 24)
        Me.LayoutControlItem7.Text = "Voornaam"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.TextEdit3
        Me.LayoutControlItem5.CustomizationFormText = "Tussenvoegsel"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(374, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem5.Text = "Tussenvoegsel"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.TextEdit16
        Me.LayoutControlItem23.CustomizationFormText = "Volledige naam"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(586, 24)
        Me.LayoutControlItem23.Text = "Volledige naam"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.CodeTextEdit
        Me.LayoutControlItem3.CustomizationFormText = "Code"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(137, 24)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(147, 24)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.Text = "Code"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(147, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(439, 24)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Uren per week"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.EmptySpaceItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 256)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(610, 89)
        Me.LayoutControlGroup3.Text = "Uren per week"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.TextEdit6
        Me.LayoutControlItem10.CustomizationFormText = "Maandag"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.Text = "Maandag"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.TextEdit7
        Me.LayoutControlItem11.CustomizationFormText = "Dinsdag"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(75, 0)
        Me.LayoutControlItem11.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem11.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem11.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem11.Text = "Dinsdag"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.TextEdit8
        Me.LayoutControlItem12.CustomizationFormText = "Woensdag"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(150, 0)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.Text = "Woensdag"
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.TextEdit9
        Me.LayoutControlItem13.CustomizationFormText = "Donderdag"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(225, 0)
        Me.LayoutControlItem13.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem13.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem13.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem13.Text = "Donderdag"
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.TextEdit10
        Me.LayoutControlItem14.CustomizationFormText = "Vrijdag"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(300, 0)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "Vrijdag"
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.TextEdit11
        Me.LayoutControlItem15.CustomizationFormText = "Zaterdag"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(375, 0)
        Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "Zaterdag"
        Me.LayoutControlItem15.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.TextEdit12
        Me.LayoutControlItem16.CustomizationFormText = "Zondag"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(450, 0)
        Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem16.MinSize = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(75, 45)
        Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem16.Text = "Zondag"
        Me.LayoutControlItem16.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(525, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(61, 45)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Uren per jaar"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17, Me.LayoutControlItem18, Me.EmptySpaceItem2, Me.LayoutControlItem26})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 345)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(610, 89)
        Me.LayoutControlGroup4.Text = "Uren per jaar"
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.StandaardUrenPerJaarCalcEdit
        Me.LayoutControlItem17.CustomizationFormText = "Menubalk"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem17.MinSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem17.Text = "Standaard uren"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.ExtraUrenPerJaarCalcEdit
        Me.LayoutControlItem18.CustomizationFormText = "Extra uren"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.Text = "Extra uren"
        Me.LayoutControlItem18.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(270, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(316, 45)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.AdvUrenPerJaarCalcEdit
        Me.LayoutControlItem26.CustomizationFormText = "ADV uren"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(180, 0)
        Me.LayoutControlItem26.MaxSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem26.MinSize = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(90, 45)
        Me.LayoutControlItem26.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem26.Text = "ADV uren"
        Me.LayoutControlItem26.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "Dienstverband"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem19, Me.LayoutControlItem9, Me.EmptySpaceItem3, Me.LayoutControlItem8})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 140)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(610, 116)
        Me.LayoutControlGroup5.Text = "Dienstverband"
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.DatumInDienstDateEdit
        Me.LayoutControlItem20.CustomizationFormText = "Datum in dienst"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem20.MaxSize = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem20.MinSize = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem20.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem20.Text = "Datum in dienst"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.DatumUitDienstDateEdit
        Me.LayoutControlItem21.CustomizationFormText = "Datum uit dienst"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(200, 0)
        Me.LayoutControlItem21.MaxSize = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem21.MinSize = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(200, 24)
        Me.LayoutControlItem21.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem21.Text = "Datum uit dienst"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.CheckEdit1
        Me.LayoutControlItem19.CustomizationFormText = "NietActief"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(400, 0)
        Me.LayoutControlItem19.MaxSize = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem19.MinSize = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem19.Text = "NietActief"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.AfdelingLookUpEdit
        Me.LayoutControlItem9.CustomizationFormText = "Afdeling"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(586, 24)
        Me.LayoutControlItem9.Text = "Afdeling"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(71, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(483, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(103, 24)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.VestigingLookUpEdit
        Me.LayoutControlItem8.CustomizationFormText = "Vestiging"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(586, 24)
        Me.LayoutControlItem8.Text = "Vestiging"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(71, 13)
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.CustomizationFormText = "Opmerkingen"
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem22})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(0, 434)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(610, 80)
        Me.LayoutControlGroup6.Text = "Opmerkingen"
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.MemoEdit1
        Me.LayoutControlItem22.CustomizationFormText = "Opmerkingen"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(586, 36)
        Me.LayoutControlItem22.Text = "Opmerkingen"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem22.TextToControlDistance = 0
        Me.LayoutControlItem22.TextVisible = False
        '
        'FilterActiefCheckButton
        '
        Me.FilterActiefCheckButton.AllowFocus = False
        Me.FilterActiefCheckButton.Location = New System.Drawing.Point(12, 500)
        Me.FilterActiefCheckButton.Name = "FilterActiefCheckButton"
        Me.FilterActiefCheckButton.Size = New System.Drawing.Size(226, 22)
        Me.FilterActiefCheckButton.StyleController = Me.SelectLayoutControl
        Me.FilterActiefCheckButton.TabIndex = 31
        Me.FilterActiefCheckButton.Text = "Filter actief"
        '
        'SelectLayoutControl
        '
        Me.SelectLayoutControl.Controls.Add(Me.SelectGridControl)
        Me.SelectLayoutControl.Controls.Add(Me.FilterActiefCheckButton)
        Me.SelectLayoutControl.Dock = System.Windows.Forms.DockStyle.Left
        Me.SelectLayoutControl.Location = New System.Drawing.Point(0, 26)
        Me.SelectLayoutControl.Name = "SelectLayoutControl"
        Me.SelectLayoutControl.Root = Me.SelectLayoutControlGroup
        Me.SelectLayoutControl.Size = New System.Drawing.Size(250, 534)
        Me.SelectLayoutControl.TabIndex = 21
        Me.SelectLayoutControl.Text = "LayoutControl2"
        '
        'SelectLayoutControlGroup
        '
        Me.SelectLayoutControlGroup.CustomizationFormText = "LayoutControlGroup3"
        Me.SelectLayoutControlGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem25})
        Me.SelectLayoutControlGroup.Location = New System.Drawing.Point(0, 0)
        Me.SelectLayoutControlGroup.Name = "LayoutControlGroup3"
        Me.SelectLayoutControlGroup.Size = New System.Drawing.Size(250, 534)
        Me.SelectLayoutControlGroup.Text = "LayoutControlGroup3"
        Me.SelectLayoutControlGroup.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SelectGridControl
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(230, 488)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.FilterActiefCheckButton
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem25"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 488)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(230, 26)
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextToControlDistance = 0
        Me.LayoutControlItem25.TextVisible = False
        '
        'WerknemerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 560)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.Controls.Add(Me.SelectLayoutControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "WerknemerForm"
        Me.Text = "Werknemers"
        CType(Me.SelectGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WerknemerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchButtonEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValidationProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoorlettersTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AchternaamTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VestigingLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VestigingenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfdelingLookUpEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AfdelingenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumInDienstDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumInDienstDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumUitDienstDateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatumUitDienstDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandaardUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExtraUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvUrenPerJaarCalcEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectLayoutControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelectLayoutControl.ResumeLayout(False)
        CType(Me.SelectLayoutControlGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SelectGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents WerknemerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAchternaamVoorlettersVoornaam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNietActief As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents StandaardBar As DevExpress.XtraBars.Bar
    Friend WithEvents FindBarEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SearchButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents NewBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DeleteBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CancelBarButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ErrorProvider As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents ValidationProvider As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AchternaamTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VoorlettersTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents VestigingLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents VestigingenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AfdelingLookUpEdit As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents AfdelingenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DatumInDienstDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DatumUitDienstDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents StandaardUrenPerJaarCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents AdvUrenPerJaarCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ExtraUrenPerJaarCalcEdit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FilterActiefCheckButton As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SelectLayoutControl As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SelectLayoutControlGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
End Class
