' Stand-in for DevExpress WinForms layout (not served by any registry): a LayoutControl that places
' each item's control at the item's Location and Size inside its groups, captions them, draws the
' bordered groups and shows each tabbed group as a tab control.

Namespace DevExpress.XtraLayout.Utils
    Public Class Padding
        Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Bottom As Integer
    End Class
End Namespace

Namespace DevExpress.XtraLayout
    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As Utils.Padding
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property AllowHotTrack As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Public Property Control As Control
        Public Property MaxSize As Size
        Public Property MinSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property TextLocation As DevExpress.Utils.Locations
        Public Property TextAlignMode As TextAlignModeItem
        Public Property TextToControlDistance As Integer = 5
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    ''' <summary>
    ''' Place handles no SimpleSeparator, so none is drawn, unlike DevExpress, where it shows as a
    ''' thin line.
    ''' </summary>
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New List(Of BaseLayoutItem)
        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceItemCaption As New DevExpress.Utils.AppearanceObject
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean
        Public Property GroupBordersVisible As Boolean = True
    End Class

    Public Class TabbedControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property TabPages As New List(Of BaseLayoutItem)
        Public ReadOnly Property AppearanceTabPage As New PageAppearance
        Public Property SelectedTabPage As LayoutControlGroup
        Public Property SelectedTabPageIndex As Integer
    End Class

    Public Class PageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderDisabled As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Public Property AllowCustomization As Boolean = True
        Public ReadOnly Property HiddenItems As New List(Of BaseLayoutItem)
        Public ReadOnly Property OptionsCustomizationForm As New DevExpress.Utils.BaseOptions
        Public ReadOnly Property OptionsView As New DevExpress.Utils.BaseOptions
        Public Property Root As LayoutControlGroup

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Once every setting is in, the control takes the root's size and places the items.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Placement happens only here, once. Resizing the control or changing Root or its
            ' items afterwards moves nothing, whereas DevExpress's LayoutControl keeps arranging
            ' its items as its size changes.
            If Root Is Nothing Then Return
            Size = Root.Size
            Place(Root, Me, Point.Empty)
        End Sub

        ''' <summary>
        ''' Places an item at its Location inside the client area that starts at origin in host. A
        ''' bordered group is a group box whose items start below its caption; a tabbed group is a tab
        ''' control with a page for each of its groups.
        ''' </summary>
        Private Sub Place(ByVal item As BaseLayoutItem, ByVal host As Control, ByVal origin As Point)
            Dim r As New Rectangle(origin.X + item.Location.X, origin.Y + item.Location.Y, item.Size.Width, item.Size.Height)
            If TypeOf item Is LayoutControlGroup Then
                Dim group As LayoutControlGroup = CType(item, LayoutControlGroup)
                Dim inner As Point = r.Location
                If group.GroupBordersVisible Then
                    Dim box As New GroupBox With {.Text = group.Text, .Bounds = r}
                    host.Controls.Add(box)
                    box.SendToBack()
                    inner.Offset(4, 24)
                ElseIf group.Padding IsNot Nothing Then
                    inner.Offset(group.Padding.Left, group.Padding.Top)
                End If
                For Each child As BaseLayoutItem In group.Items
                    Place(child, host, inner)
                Next
            ElseIf TypeOf item Is TabbedControlGroup Then
                Dim tabbed As TabbedControlGroup = CType(item, TabbedControlGroup)
                Dim tabs As New TabControl With {.Bounds = r}
                host.Controls.Add(tabs)
                For Each page As LayoutControlGroup In tabbed.TabPages
                    Dim tab As New TabPage(page.Text)
                    tabs.TabPages.Add(tab)
                    For Each child As BaseLayoutItem In page.Items
                        Place(child, tab, Point.Empty)
                    Next
                Next
                ' Only SelectedTabPageIndex picks the tab shown; SelectedTabPage is ignored here,
                ' while in DevExpress setting either one selects the page.
                tabs.SelectedIndex = tabbed.SelectedTabPageIndex
            ElseIf TypeOf item Is LayoutControlItem Then
                Dim layoutItem As LayoutControlItem = CType(item, LayoutControlItem)
                If layoutItem.Control Is Nothing Then Return
                r.Inflate(-2, -2)
                If layoutItem.TextVisible Then
                    Dim caption As New Label With {.Text = layoutItem.Text, .TextAlign = ContentAlignment.MiddleLeft}
                    ' Only Bottom gets its own placement; Top, Right and Default all put the
                    ' caption on the left, unlike DevExpress, which places it on the side named.
                    If layoutItem.TextLocation = DevExpress.Utils.Locations.Bottom Then
                        caption.Bounds = New Rectangle(r.X, r.Bottom - layoutItem.TextSize.Height, r.Width, layoutItem.TextSize.Height)
                        caption.TextAlign = ContentAlignment.TopCenter
                        r.Height -= layoutItem.TextSize.Height
                    Else
                        caption.Bounds = New Rectangle(r.X, r.Y, layoutItem.TextSize.Width, r.Height)
                        r = Rectangle.FromLTRB(r.X + layoutItem.TextSize.Width + layoutItem.TextToControlDistance, r.Y, r.Right, r.Bottom)
                    End If
                    host.Controls.Add(caption)
                    caption.BringToFront()
                End If
                host.Controls.Add(layoutItem.Control)
                layoutItem.Control.Bounds = r
                layoutItem.Control.BringToFront()
            End If
        End Sub
    End Class
End Namespace
