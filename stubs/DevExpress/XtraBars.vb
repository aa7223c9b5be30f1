' Stand-in for DevExpress XtraBars: a BarManager puts each Bar's item links as clickable items on a ToolStrip
' in the bar's dock control and raises ItemClick.
Imports DevExpress.XtraEditors

Namespace DevExpress.XtraBars
    Public Enum BarCanDockStyle
        Top
        Bottom
        Standalone
    End Enum

    Public Enum BarDockStyle
        Top
        Bottom
        Standalone
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarItemPaintStyle
        [Standard]
        Caption
        CaptionGlyph
        CaptionInMenu
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        PaintStyle = 1
        Width = 2
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        Private m_caption As String = ""
        Private m_visibility As BarItemVisibility
        Private m_enabled As Boolean = True
        Friend ToolItem As ToolStripItem

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = value
                If ToolItem IsNot Nothing Then ToolItem.Text = value
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return m_visibility
            End Get
            Set(value As BarItemVisibility)
                m_visibility = value
                ' Only Never hides the item; DevExpress has further visibility values, which this
                ' enum lacks.
                If ToolItem IsNot Nothing Then ToolItem.Visible = value <> BarItemVisibility.Never
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                If ToolItem IsNot Nothing Then ToolItem.Enabled = value
            End Set
        End Property
        Public Property Id As Integer
        Public Property Name As String
        Public Property Glyph As Image
        Public ReadOnly Property ImageOptions As New BarItemImageOptions()
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Alignment As BarItemLinkAlignment

        ''' <summary>Raises ItemClick, as a click on its link does.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Overridable Function CreateToolItem() As ToolStripItem
            Dim button As New ToolStripButton(Caption, If(ImageOptions.Image, Glyph))
            button.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            AddHandler button.Click, Sub() PerformClick()
            Return button
        End Function
    End Class

    Public Class BarItemImageOptions
        Public Property Image As Image
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        Friend Overrides Function CreateToolItem() As ToolStripItem
            Return New ToolStripLabel(Caption)
        End Function
    End Class

    ''' <summary>A bar item that hosts an editor made from its Edit repository item.</summary>
    Public Class BarEditItem
        Inherits BarItem

        Private m_value As Object
        Private m_editor As Control
        Public Event EditValueChanged As EventHandler
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Width As Integer = 100

        Public Property EditValue As Object
            Get
                Return m_value
            End Get
            Set(value As Object)
                If Equals(m_value, value) Then Return
                m_value = value
                If m_editor IsNot Nothing Then CallByName(m_editor, "EditValue", CallType.Let, value)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateToolItem() As ToolStripItem
            m_editor = CreateEditor()
            m_editor.Width = Width
            CallByName(m_editor, "EditValue", CallType.Let, m_value)
            m_editor.GetType().GetEvent("EditValueChanged").AddEventHandler(m_editor, New EventHandler(Sub() EditValue = CallByName(m_editor, "EditValue", CallType.Get)))
            Dim panel As New FlowLayoutPanel With {.AutoSize = True, .WrapContents = False, .BackColor = Color.Transparent}
            panel.Controls.Add(New Label With {.Text = Caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
            panel.Controls.Add(m_editor)
            Return New ToolStripControlHost(panel)
        End Function

        Private Function CreateEditor() As Control
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit Then
                Dim lookup As New LookUpEdit()
                Dim source = CType(Edit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit)
                lookup.Properties.DisplayMember = source.DisplayMember
                lookup.Properties.ValueMember = source.ValueMember
                lookup.Properties.DataSource = source.DataSource
                lookup.Properties.Columns.AddRange(source.Columns)
                Return lookup
            End If
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox Then Return New ImageComboBoxEdit(CType(Edit, DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox))
            If TypeOf Edit Is DevExpress.XtraEditors.Repository.RepositoryItemDateEdit Then Return New DateEdit()
            ' Any other repository item gets a plain text editor here, whereas DevExpress creates
            ' the editor that its repository item describes, such as a check box for a check edit.
            Return New TextEdit()
        End Function
    End Class

    ''' <summary>The editor of a BarEditItem whose Edit is an image combo box: a drop-down list of its items' descriptions.</summary>
    Friend Class ImageComboBoxEdit
        Inherits ComboBox
        Public Event EditValueChanged As EventHandler
        Public Sub New(properties As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox)
            DropDownStyle = ComboBoxStyle.DropDownList
            Items.AddRange(properties.Items.ToArray())
        End Sub
        Public Property EditValue As Object
            Get
                Return If(SelectedItem Is Nothing, Nothing, CType(SelectedItem, DevExpress.XtraEditors.Controls.ImageComboBoxItem).Value)
            End Get
            Set(value As Object)
                SelectedItem = Items.Cast(Of DevExpress.XtraEditors.Controls.ImageComboBoxItem)().FirstOrDefault(Function(i) Equals(i.Value, value))
            End Set
        End Property
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        ''' <summary>
        ''' beginGroup is ignored here, so no separator comes before the item, unlike DevExpress,
        ''' which starts a new group at such a link.
        ''' </summary>
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.New(item)
        End Sub
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.New(item)
        End Sub
        ''' <summary>
        ''' Only the item is kept here: the user caption, visibility, width, glyph and paint style
        ''' are ignored, whereas DevExpress applies them to the link.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, userCaption As String, beginGroup As Boolean, visible As Boolean, userVisible As Boolean, userWidth As Integer, userGlyph As Image, paintStyle As BarItemPaintStyle)
            Me.New(item)
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property DisableClose As Boolean
        Public Property DisableCustomization As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property CanDockStyle As BarCanDockStyle
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public Property Text As String
        Public Property StandaloneBarDockControl As StandaloneBarDockControl
        Public ReadOnly Property LinksPersistInfo As New DevExpress.Utils.ItemCollection(Of LinkPersistInfo)()
        Public ReadOnly Property OptionsBar As New BarOptions()
    End Class

    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class StandaloneBarDockControl
        Inherits BarDockControl
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New DevExpress.Utils.ItemCollection(Of Bar)()
        Public ReadOnly Property DockControls As New DevExpress.Utils.ItemCollection(Of BarDockControl)()
        Public ReadOnly Property Items As New DevExpress.Utils.ItemCollection(Of BarItem)()
        Public ReadOnly Property RepositoryItems As New DevExpress.Utils.ItemCollection(Of DevExpress.XtraEditors.Repository.RepositoryItem)()
        Public Property Form As Control
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        Public Property AllowCustomization As Boolean
        Public Property AllowMoveBarOnToolbar As Boolean
        Public Property AllowQuickCustomization As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Builds a ToolStrip per bar in the dock control of its dock style.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Toolbars are built only here, once; bars or links added after EndInit never appear,
            ' unlike DevExpress, where a change to a bar shows at once.
            For Each bar In Bars
                Dim host As BarDockControl = bar.StandaloneBarDockControl
                If host Is Nothing Then host = DockControls.FirstOrDefault(Function(d) d.Dock = If(bar.DockStyle = BarDockStyle.Bottom, DockStyle.Bottom, DockStyle.Top))
                If host Is Nothing Then Continue For
                Dim strip As New ToolStrip() With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = System.Windows.Forms.DockStyle.Fill, .Stretch = True}
                For Each link In bar.LinksPersistInfo
                    Dim tool = link.Item.CreateToolItem()
                    link.Item.ToolItem = tool
                    tool.Visible = link.Item.Visibility <> BarItemVisibility.Never
                    tool.Enabled = link.Item.Enabled
                    ' Only right alignment is carried over here; the other link settings of
                    ' DevExpress have no effect on the ToolStrip.
                    If link.Item.Alignment = BarItemLinkAlignment.Right Then tool.Alignment = ToolStripItemAlignment.Right
                    strip.Items.Add(tool)
                Next
                host.Controls.Add(strip)
                host.Height = Math.Max(host.Height, strip.PreferredSize.Height)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>
        ''' Manages no dock panels here, and the TopZIndexControls names are stored but never
        ''' applied, unlike the DevExpress dock manager.
        ''' </summary>
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Form As Control
        Public Property MenuManager As Object
        Public ReadOnly Property TopZIndexControls As New DevExpress.Utils.ItemCollection(Of String)()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
