<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
		components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
		DefaultBarManager = New DevExpress.XtraBars.BarManager(components)
		StandardBar = New DevExpress.XtraBars.Bar()
		DemoBarStaticItem = New DevExpress.XtraBars.BarStaticItem()
		LicenseOwnerBarStaticItem = New DevExpress.XtraBars.BarStaticItem()
		InfoBarStaticItem = New DevExpress.XtraBars.BarStaticItem()
		StatusBar = New DevExpress.XtraBars.Bar()
		barDockControlTop = New DevExpress.XtraBars.BarDockControl()
		barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
		barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
		barDockControlRight = New DevExpress.XtraBars.BarDockControl()
		DockManager1 = New DevExpress.XtraBars.Docking.DockManager(components)
		SkinRepositoryItemLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
		NavigatieBarControl = New DevExpress.XtraNavBar.NavBarControl()
		VerlofregistratieNavBarGroup = New DevExpress.XtraNavBar.NavBarGroup()
		RegistratieNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		JaaropbouwNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		RapportageNavBarGroup = New DevExpress.XtraNavBar.NavBarGroup()
		TotaaloverzichtVakantiedagenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		RapportageVerlofkaartenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		RapportageVakantieplannerNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		RapportageDiversenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		BasisgegevensNavBarGroup = New DevExpress.XtraNavBar.NavBarGroup()
		WerknemersNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		VestigingenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		AfdelingenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		InstellingenNavBarGroup = New DevExpress.XtraNavBar.NavBarGroup()
		AdministratieInstellingenNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		LicentieNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		DatabaseNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		DbVoorbeeldNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		DbLiveNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		HelpNavBarItem = New DevExpress.XtraNavBar.NavBarItem()
		ImageCollection1 = New DevExpress.Utils.ImageCollection(components)
		TabbedMdiManager = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(components)
		CType(DefaultBarManager, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(SkinRepositoryItemLookUpEdit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(NavigatieBarControl, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(TabbedMdiManager, System.ComponentModel.ISupportInitialize).BeginInit()
		SuspendLayout()
		'
		'DefaultBarManager
		'
		DefaultBarManager.Bars.AddRange(New DevExpress.XtraBars.Bar() {StandardBar, StatusBar})
		DefaultBarManager.DockControls.Add(barDockControlTop)
		DefaultBarManager.DockControls.Add(barDockControlBottom)
		DefaultBarManager.DockControls.Add(barDockControlLeft)
		DefaultBarManager.DockControls.Add(barDockControlRight)
		DefaultBarManager.DockManager = DockManager1
		DefaultBarManager.Form = Me
		DefaultBarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {LicenseOwnerBarStaticItem, DemoBarStaticItem, InfoBarStaticItem})
		DefaultBarManager.MaxItemId = 8
		DefaultBarManager.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {SkinRepositoryItemLookUpEdit})
		DefaultBarManager.StatusBar = StatusBar
		'
		'StandardBar
		'
		StandardBar.BarName = "Tools"
		StandardBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
		StandardBar.DockCol = 0
		StandardBar.DockRow = 0
		StandardBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
		StandardBar.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DemoBarStaticItem, True), New DevExpress.XtraBars.LinkPersistInfo(LicenseOwnerBarStaticItem), New DevExpress.XtraBars.LinkPersistInfo(InfoBarStaticItem)})
		StandardBar.OptionsBar.AllowQuickCustomization = False
		StandardBar.OptionsBar.DrawDragBorder = False
		StandardBar.OptionsBar.UseWholeRow = True
		StandardBar.Text = "Tools"
		'
		'DemoBarStaticItem
		'
		DemoBarStaticItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		DemoBarStaticItem.Caption = "Demo niet beschikbaar"
		DemoBarStaticItem.Id = 6
		DemoBarStaticItem.Name = "DemoBarStaticItem"
		DemoBarStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
		DemoBarStaticItem.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
		'
		'LicenseOwnerBarStaticItem
		'
		LicenseOwnerBarStaticItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		LicenseOwnerBarStaticItem.Caption = "Licentie voor: [Documenten]"
		LicenseOwnerBarStaticItem.Id = 5
		LicenseOwnerBarStaticItem.Name = "LicenseOwnerBarStaticItem"
		LicenseOwnerBarStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
		'
		'InfoBarStaticItem
		'
		InfoBarStaticItem.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
		InfoBarStaticItem.Caption = "Informatie"
		InfoBarStaticItem.Id = 7
		InfoBarStaticItem.Name = "InfoBarStaticItem"
		InfoBarStaticItem.TextAlignment = System.Drawing.StringAlignment.Near
		'
		'StatusBar
		'
		StatusBar.BarName = "Statusbar"
		StatusBar.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
		StatusBar.DockCol = 0
		StatusBar.DockRow = 0
		StatusBar.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
		StatusBar.OptionsBar.AllowQuickCustomization = False
		StatusBar.OptionsBar.DrawDragBorder = False
		StatusBar.OptionsBar.UseWholeRow = True
		StatusBar.Text = "Statusbar"
		'
		'barDockControlTop
		'
		barDockControlTop.CausesValidation = False
		barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
		barDockControlTop.Location = New System.Drawing.Point(0, 0)
		barDockControlTop.Size = New System.Drawing.Size(1016, 29)
		'
		'barDockControlBottom
		'
		barDockControlBottom.CausesValidation = False
		barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
		barDockControlBottom.Location = New System.Drawing.Point(0, 718)
		barDockControlBottom.Size = New System.Drawing.Size(1016, 23)
		'
		'barDockControlLeft
		'
		barDockControlLeft.CausesValidation = False
		barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
		barDockControlLeft.Location = New System.Drawing.Point(0, 29)
		barDockControlLeft.Size = New System.Drawing.Size(0, 689)
		'
		'barDockControlRight
		'
		barDockControlRight.CausesValidation = False
		barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
		barDockControlRight.Location = New System.Drawing.Point(1016, 29)
		barDockControlRight.Size = New System.Drawing.Size(0, 689)
		'
		'DockManager1
		'
		DockManager1.Form = Me
		DockManager1.MenuManager = DefaultBarManager
		DockManager1.TopZIndexControls.AddRange(New String() {"System.Windows.Forms.MonthCalendar", "System.Windows.Forms.DateTimePicker", "System.Windows.Forms.NumericUpDown", "DevExpress.XtraEditors.DateEdit"})
		'
		'SkinRepositoryItemLookUpEdit
		'
		SkinRepositoryItemLookUpEdit.AutoHeight = False
		SkinRepositoryItemLookUpEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		SkinRepositoryItemLookUpEdit.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LookUpColumn1", "", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("LookUpColumn2", "LookUpColumn2")})
		SkinRepositoryItemLookUpEdit.DisplayMember = "LookUpColumn2"
		SkinRepositoryItemLookUpEdit.DropDownRows = 11
		SkinRepositoryItemLookUpEdit.Name = "SkinRepositoryItemLookUpEdit"
		SkinRepositoryItemLookUpEdit.PopupSizeable = False
		SkinRepositoryItemLookUpEdit.PopupWidth = 100
		SkinRepositoryItemLookUpEdit.ShowFooter = False
		SkinRepositoryItemLookUpEdit.ShowHeader = False
		SkinRepositoryItemLookUpEdit.ValueMember = "LookUpColumn1"
		'
		'NavigatieBarControl
		'
		NavigatieBarControl.ActiveGroup = VerlofregistratieNavBarGroup
		NavigatieBarControl.ContentButtonHint = Nothing
		NavigatieBarControl.Dock = System.Windows.Forms.DockStyle.Left
		NavigatieBarControl.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {VerlofregistratieNavBarGroup, RapportageNavBarGroup, BasisgegevensNavBarGroup, InstellingenNavBarGroup})
		NavigatieBarControl.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {VestigingenNavBarItem, AfdelingenNavBarItem, AdministratieInstellingenNavBarItem, WerknemersNavBarItem, RegistratieNavBarItem, RapportageVerlofkaartenNavBarItem, TotaaloverzichtVakantiedagenNavBarItem, RapportageVakantieplannerNavBarItem, LicentieNavBarItem, DatabaseNavBarItem, DbVoorbeeldNavBarItem, DbLiveNavBarItem, JaaropbouwNavBarItem, RapportageDiversenNavBarItem, HelpNavBarItem})
		NavigatieBarControl.Location = New System.Drawing.Point(0, 29)
		NavigatieBarControl.Name = "NavigatieBarControl"
		NavigatieBarControl.OptionsNavPane.ExpandedWidth = 140
		NavigatieBarControl.PaintStyleKind = DevExpress.XtraNavBar.NavBarViewKind.ExplorerBar
		NavigatieBarControl.Size = New System.Drawing.Size(140, 689)
		NavigatieBarControl.SmallImages = ImageCollection1
		NavigatieBarControl.TabIndex = 4
		'
		'VerlofregistratieNavBarGroup
		'
		VerlofregistratieNavBarGroup.Caption = "Verlofregistratie"
		VerlofregistratieNavBarGroup.Expanded = True
		VerlofregistratieNavBarGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(RegistratieNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(JaaropbouwNavBarItem)})
		VerlofregistratieNavBarGroup.Name = "VerlofregistratieNavBarGroup"
		'
		'RegistratieNavBarItem
		'
		RegistratieNavBarItem.Caption = "Vakantie-instellingen"
		RegistratieNavBarItem.Hint = "Verlof registreren"
		RegistratieNavBarItem.Name = "RegistratieNavBarItem"
		RegistratieNavBarItem.SmallImageIndex = 0
		'
		'JaaropbouwNavBarItem
		'
		JaaropbouwNavBarItem.Appearance.Options.UseTextOptions = True
		JaaropbouwNavBarItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		JaaropbouwNavBarItem.AppearanceDisabled.Options.UseTextOptions = True
		JaaropbouwNavBarItem.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		JaaropbouwNavBarItem.AppearanceHotTracked.Options.UseTextOptions = True
		JaaropbouwNavBarItem.AppearanceHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		JaaropbouwNavBarItem.AppearancePressed.Options.UseTextOptions = True
		JaaropbouwNavBarItem.AppearancePressed.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		JaaropbouwNavBarItem.Caption = "Jaaropbouw"
		JaaropbouwNavBarItem.Hint = "Opbouw van verlof per jaar"
		JaaropbouwNavBarItem.Name = "JaaropbouwNavBarItem"
		JaaropbouwNavBarItem.SmallImageIndex = 12
		'
		'RapportageNavBarGroup
		'
		RapportageNavBarGroup.Caption = "Rapportage"
		RapportageNavBarGroup.Expanded = True
		RapportageNavBarGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(TotaaloverzichtVakantiedagenNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(RapportageVerlofkaartenNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(RapportageVakantieplannerNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(RapportageDiversenNavBarItem)})
		RapportageNavBarGroup.Name = "RapportageNavBarGroup"
		'
		'TotaaloverzichtVakantiedagenNavBarItem
		'
		TotaaloverzichtVakantiedagenNavBarItem.Appearance.Options.UseTextOptions = True
		TotaaloverzichtVakantiedagenNavBarItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		TotaaloverzichtVakantiedagenNavBarItem.Caption = "Totaaloverzicht vakantiedagen"
		TotaaloverzichtVakantiedagenNavBarItem.Hint = "Totaaloverzicht van de vakantiedagen"
		TotaaloverzichtVakantiedagenNavBarItem.Name = "TotaaloverzichtVakantiedagenNavBarItem"
		TotaaloverzichtVakantiedagenNavBarItem.SmallImageIndex = 1
		'
		'RapportageVerlofkaartenNavBarItem
		'
		RapportageVerlofkaartenNavBarItem.Caption = "Rapportage vakantiekaarten"
		RapportageVerlofkaartenNavBarItem.Hint = "Verlofkaarten afdrukken"
		RapportageVerlofkaartenNavBarItem.Name = "RapportageVerlofkaartenNavBarItem"
		RapportageVerlofkaartenNavBarItem.SmallImageIndex = 2
		'
		'RapportageVakantieplannerNavBarItem
		'
		RapportageVakantieplannerNavBarItem.Caption = "Rapportage verlofplanner"
		RapportageVakantieplannerNavBarItem.Hint = "Verlofplanner afdrukken"
		RapportageVakantieplannerNavBarItem.Name = "RapportageVakantieplannerNavBarItem"
		RapportageVakantieplannerNavBarItem.SmallImageIndex = 3
		'
		'RapportageDiversenNavBarItem
		'
		RapportageDiversenNavBarItem.Caption = "Rapportage generiek"
		RapportageDiversenNavBarItem.Name = "RapportageDiversenNavBarItem"
		RapportageDiversenNavBarItem.SmallImageIndex = 13
		'
		'BasisgegevensNavBarGroup
		'
		BasisgegevensNavBarGroup.Caption = "Diversen"
		BasisgegevensNavBarGroup.Expanded = True
		BasisgegevensNavBarGroup.GroupStyle = DevExpress.XtraNavBar.NavBarGroupStyle.LargeIconsText
		BasisgegevensNavBarGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(WerknemersNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(VestigingenNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(AfdelingenNavBarItem)})
		BasisgegevensNavBarGroup.Name = "BasisgegevensNavBarGroup"
		'
		'WerknemersNavBarItem
		'
		WerknemersNavBarItem.Caption = "Werknemers"
		WerknemersNavBarItem.Hint = "Werknemers beheren"
		WerknemersNavBarItem.Name = "WerknemersNavBarItem"
		WerknemersNavBarItem.SmallImageIndex = 4
		'
		'VestigingenNavBarItem
		'
		VestigingenNavBarItem.Caption = "Vestigingen"
		VestigingenNavBarItem.Hint = "Vestigingen beheren"
		VestigingenNavBarItem.Name = "VestigingenNavBarItem"
		VestigingenNavBarItem.SmallImageIndex = 5
		'
		'AfdelingenNavBarItem
		'
		AfdelingenNavBarItem.Caption = "Afdelingen"
		AfdelingenNavBarItem.Hint = "Afdelingen beheren"
		AfdelingenNavBarItem.Name = "AfdelingenNavBarItem"
		AfdelingenNavBarItem.SmallImageIndex = 6
		'
		'InstellingenNavBarGroup
		'
		InstellingenNavBarGroup.Caption = "Systeem instellingen"
		InstellingenNavBarGroup.Expanded = True
		InstellingenNavBarGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(AdministratieInstellingenNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(LicentieNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(DatabaseNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(DbVoorbeeldNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(DbLiveNavBarItem), New DevExpress.XtraNavBar.NavBarItemLink(HelpNavBarItem)})
		InstellingenNavBarGroup.Name = "InstellingenNavBarGroup"
		'
		'AdministratieInstellingenNavBarItem
		'
		AdministratieInstellingenNavBarItem.Appearance.Options.UseTextOptions = True
		AdministratieInstellingenNavBarItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		AdministratieInstellingenNavBarItem.Caption = "Administratie instellingen"
		AdministratieInstellingenNavBarItem.Hint = "Instellingen van de administratie"
		AdministratieInstellingenNavBarItem.Name = "AdministratieInstellingenNavBarItem"
		AdministratieInstellingenNavBarItem.SmallImageIndex = 7
		'
		'LicentieNavBarItem
		'
		LicentieNavBarItem.Caption = "Licentie"
		LicentieNavBarItem.Hint = "Licentiegegevens"
		LicentieNavBarItem.Name = "LicentieNavBarItem"
		LicentieNavBarItem.SmallImageIndex = 8
		'
		'DatabaseNavBarItem
		'
		DatabaseNavBarItem.Caption = "Database"
		DatabaseNavBarItem.Hint = "Database instellingen"
		DatabaseNavBarItem.Name = "DatabaseNavBarItem"
		DatabaseNavBarItem.SmallImageIndex = 9
		'
		'DbVoorbeeldNavBarItem
		'
		DbVoorbeeldNavBarItem.Appearance.Options.UseTextOptions = True
		DbVoorbeeldNavBarItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		DbVoorbeeldNavBarItem.Caption = "DB voorbeeld"
		DbVoorbeeldNavBarItem.Hint = "Voorbeelddatabase gebruiken"
		DbVoorbeeldNavBarItem.Name = "DbVoorbeeldNavBarItem"
		DbVoorbeeldNavBarItem.SmallImageIndex = 10
		'
		'DbLiveNavBarItem
		'
		DbLiveNavBarItem.Appearance.Options.UseTextOptions = True
		DbLiveNavBarItem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
		DbLiveNavBarItem.Caption = "DB live"
		DbLiveNavBarItem.Hint = "Live database gebruiken"
		DbLiveNavBarItem.Name = "DbLiveNavBarItem"
		DbLiveNavBarItem.SmallImageIndex = 11
		'
		'HelpNavBarItem
		'
		HelpNavBarItem.Caption = "Help"
		HelpNavBarItem.Name = "HelpNavBarItem"
		HelpNavBarItem.SmallImageIndex = 14
		'
		'ImageCollection1
		'
		ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
		ImageCollection1.Images.SetKeyName(0, "CheckList.ico")
		ImageCollection1.Images.SetKeyName(1, "UserGroup.ico")
		ImageCollection1.Images.SetKeyName(2, "User.ico")
		ImageCollection1.Images.SetKeyName(3, "Department.ico")
		ImageCollection1.Images.SetKeyName(4, "Vacation.ico")
		ImageCollection1.Images.SetKeyName(5, "Graphic.ico")
		ImageCollection1.Images.SetKeyName(6, "Export.ico")
		ImageCollection1.Images.SetKeyName(7, "AddresBook.ico")
		ImageCollection1.Images.SetKeyName(8, "Help.ico")
		ImageCollection1.Images.SetKeyName(9, "AGMSmileys16x16.ico")
		ImageCollection1.Images.SetKeyName(10, "VertaaldeGroep.ico")
		ImageCollection1.Images.SetKeyName(11, "Options.ico")
		ImageCollection1.Images.SetKeyName(12, "BuildChange_16x16.gif")
		ImageCollection1.Images.SetKeyName(13, "Feedback_16x16.gif")
		ImageCollection1.Images.SetKeyName(14, "Image14")
		'
		'TabbedMdiManager
		'
		TabbedMdiManager.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
		TabbedMdiManager.Images = ImageCollection1
		TabbedMdiManager.MdiParent = Me
		'
		'MainForm
		'
		AutoScaleDimensions = New System.Drawing.SizeF(6.0F, 13.0F)
		AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		ClientSize = New System.Drawing.Size(1016, 741)
		Controls.Add(NavigatieBarControl)
		Controls.Add(barDockControlLeft)
		Controls.Add(barDockControlRight)
		Controls.Add(barDockControlBottom)
		Controls.Add(barDockControlTop)
		Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		IsMdiContainer = True
		KeyPreview = True
		Name = "MainForm"
		Text = "Verlofregistratie"
		WindowState = System.Windows.Forms.FormWindowState.Maximized
		CType(DefaultBarManager, System.ComponentModel.ISupportInitialize).EndInit()
		CType(DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(SkinRepositoryItemLookUpEdit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(NavigatieBarControl, System.ComponentModel.ISupportInitialize).EndInit()
		CType(ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(TabbedMdiManager, System.ComponentModel.ISupportInitialize).EndInit()
		ResumeLayout(False)

	End Sub
	Friend WithEvents DefaultBarManager As DevExpress.XtraBars.BarManager
	Friend WithEvents StandardBar As DevExpress.XtraBars.Bar
	Friend WithEvents DemoBarStaticItem As DevExpress.XtraBars.BarStaticItem
	Friend WithEvents LicenseOwnerBarStaticItem As DevExpress.XtraBars.BarStaticItem
	Friend WithEvents InfoBarStaticItem As DevExpress.XtraBars.BarStaticItem
	Friend WithEvents StatusBar As DevExpress.XtraBars.Bar
	Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
	Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
	Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
	Friend WithEvents SkinRepositoryItemLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
	Friend WithEvents NavigatieBarControl As DevExpress.XtraNavBar.NavBarControl
	Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
	Friend WithEvents TabbedMdiManager As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
End Class
