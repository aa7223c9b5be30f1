' Stand-in for DevExpress XtraNavBar: the control lists its groups with their item links and raises LinkClicked.
Namespace DevExpress.XtraNavBar
    Public Enum NavBarGroupStyle
        [Default]
        LargeIconsText
    End Enum

    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
    End Enum

    Public Class NavBarLinkEventArgs
        Inherits EventArgs
        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub
        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarItem
        Inherits Component

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Property Caption As String = ""
        Public Property Hint As String = ""
        Public Property Name As String
        Public Property SmallImageIndex As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceHotTracked As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearancePressed As New DevExpress.Utils.AppearanceObject()

        ''' <summary>Raises LinkClicked, as a click on its link does.</summary>
        Public Sub PerformClick()
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(New NavBarItemLink(Me)))
        End Sub
    End Class

    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
    End Class

    Public Class NavBarGroup
        Inherits Component
        Public Property Caption As String = ""
        Public Property Expanded As Boolean
        Public Property GroupStyle As NavBarGroupStyle
        Public Property Name As String
        Public ReadOnly Property ItemLinks As New DevExpress.Utils.ItemCollection(Of NavBarItemLink)()
    End Class

    Public Class OptionsNavPane
        Public Property ExpandedWidth As Integer
    End Class

    Public Class NavBarControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Public Sub New()
            FlowDirection = System.Windows.Forms.FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public ReadOnly Property Groups As New DevExpress.Utils.ItemCollection(Of NavBarGroup)()
        Public ReadOnly Property Items As New DevExpress.Utils.ItemCollection(Of NavBarItem)()
        Public Property ActiveGroup As NavBarGroup
        Public Property ContentButtonHint As String
        Public ReadOnly Property OptionsNavPane As New OptionsNavPane()
        Public Property PaintStyleKind As NavBarViewKind
        Public Property SmallImages As Object

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Shows each group's caption with a link per item.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' All links of every group are shown here whatever Expanded, ActiveGroup or
            ' PaintStyleKind say, unlike DevExpress, where a collapsed group hides its links.
            Dim tips As New ToolTip()
            For Each group In Groups
                Controls.Add(New Label With {.Text = group.Caption, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold), .Margin = New Padding(4, 10, 4, 2)})
                For Each link In group.ItemLinks
                    Dim item = link.Item
                    Dim label As New LinkLabel With {.Text = item.Caption, .AutoSize = True, .Margin = New Padding(12, 2, 4, 2)}
                    tips.SetToolTip(label, item.Hint)
                    AddHandler label.LinkClicked, Sub() item.PerformClick()
                    Controls.Add(label)
                Next
            Next
        End Sub
    End Class
End Namespace
