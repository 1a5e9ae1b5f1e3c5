' Stand-in for Infragistics' UltraExplorerBar (Infragistics.Win.UltraWinExplorerBar), which no
' registry serves here: a panel that shows each group's header with its items below it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinExplorerBar
    Public Enum ItemDragStyle
        None
        WithinGroup
    End Enum

    Public Enum UltraExplorerBarStyle
        ExplorerBar
        Toolbox
    End Enum

    Public Enum UltraExplorerBarViewStyle
        [Default]
        Office2007
    End Enum

    Public Class ItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As UltraExplorerBarItem

        Public Sub New(item As UltraExplorerBarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class GroupEventArgs
        Inherits EventArgs
        Public ReadOnly Property Group As UltraExplorerBarGroup

        Public Sub New(group As UltraExplorerBarGroup)
            Me.Group = group
        End Sub
    End Class

    ''' <summary>The image area of an item.</summary>
    Public Class ItemImageAreaUIElement
        Inherits UIElement
    End Class

    Public Class AppearancesSmall
        Public Property Appearance As Appearance
        Public Property ActiveAppearance As Appearance
        Public Property HotTrackAppearance As Appearance
        Public Property SelectedHeaderAppearance As Appearance
    End Class

    ''' <summary>
    ''' These group settings are only stored and nothing in this stub reads them. So groups here
    ''' cannot be dragged, edited or take dropped items, and no header look is applied, whereas the
    ''' real control acts on them.
    ''' </summary>
    Public Class GroupSettings
        Public Property AllowDrag As DefaultableBoolean
        Public Property AllowEdit As DefaultableBoolean
        Public Property AllowItemDrop As DefaultableBoolean
        Public Property AllowItemUncheck As DefaultableBoolean
        Public ReadOnly Property AppearancesSmall As New AppearancesSmall
    End Class

    ''' <summary>
    ''' Only AppearancesSmall is read here. The drag, edit and tooltip settings have no effect,
    ''' unlike in the real control.
    ''' </summary>
    Public Class ItemSettings
        Public Property AllowDragCopy As ItemDragStyle
        Public Property AllowDragMove As ItemDragStyle
        Public Property AllowEdit As DefaultableBoolean
        Public Property ShowToolTips As DefaultableBoolean
        Public ReadOnly Property AppearancesSmall As New AppearancesSmall
    End Class

    ''' <summary>A list that is also found by key, and that tells its owner when it changes.</summary>
    Public Class KeyedItems(Of T As Class)
        Inherits Collection(Of T)
        Private ReadOnly keyOf As Func(Of T, String)
        Private ReadOnly added As Action(Of T)

        Friend Sub New(keyOf As Func(Of T, String), added As Action(Of T))
            Me.keyOf = keyOf
            Me.added = added
        End Sub

        Default Public Overloads ReadOnly Property Item(key As String) As T
            Get
                Return Me.FirstOrDefault(Function(x) keyOf(x) = key)
            End Get
        End Property

        Public Sub AddRange(items As T())
            For Each x As T In items
                Add(x)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, x As T)
            MyBase.InsertItem(index, x)
            added(x)
        End Sub
    End Class

    Public Class UltraExplorerBarItem
        Public Property Key As String
        Public Property Text As String
        Public Property ToolTipText As String
        Public Property Checked As Boolean
        Public Property Group As UltraExplorerBarGroup

        ''' <summary>Making an item active makes it the bar's active item.</summary>
        Public Property Active As Boolean
            Get
                Return Group IsNot Nothing AndAlso Group.Bar IsNot Nothing AndAlso Group.Bar.ActiveItem Is Me
            End Get
            Set(value As Boolean)
                If value Then Group.Bar.ActiveItem = Me
            End Set
        End Property
    End Class

    Public Class UltraExplorerBarGroup
        Private mExpanded As Boolean = True
        Public Property Key As String
        Public Property Text As String
        Public Property Bar As UltraExplorerBar
        Public ReadOnly Property Items As KeyedItems(Of UltraExplorerBarItem)

        Public Sub New()
            Items = New KeyedItems(Of UltraExplorerBarItem)(Function(i) i.Key, Sub(i)
                                                                                   i.Group = Me
                                                                                   If Bar IsNot Nothing Then Bar.ShowGroups()
                                                                               End Sub)
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return Bar.Groups.IndexOf(Me)
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return mExpanded
            End Get
            Set(value As Boolean)
                mExpanded = value
                If Bar IsNot Nothing Then Bar.ShowGroups()
            End Set
        End Property

        ''' <summary>Selecting a group makes it the bar's selected group and opens it.</summary>
        Public Property Selected As Boolean
            Get
                Return Bar IsNot Nothing AndAlso Bar.SelectedGroup Is Me
            End Get
            Set(value As Boolean)
                If value Then Bar.SelectedGroup = Me
            End Set
        End Property

        Public Property Active As Boolean
            Get
                Return Selected
            End Get
            Set(value As Boolean)
                Selected = value
            End Set
        End Property
    End Class

    Public Class UltraExplorerBar
        Inherits Panel
        Implements ISupportInitialize
        Private mSelectedGroup As UltraExplorerBarGroup
        Private mActiveItem As UltraExplorerBarItem

        Public ReadOnly Property Groups As KeyedItems(Of UltraExplorerBarGroup)
        Public ReadOnly Property GroupSettings As New GroupSettings
        Public ReadOnly Property ItemSettings As New ItemSettings
        Public Property Appearance As Appearance
        Public Property NavigationOverflowButtonAreaVisible As Boolean
        ''' <summary>
        ''' Style and ViewStyle are stored but ignored by the layout, so every bar looks the same,
        ''' while the real control draws these styles differently.
        ''' </summary>
        Public Property Style As UltraExplorerBarStyle
        Public Property ViewStyle As UltraExplorerBarViewStyle

        Public Event ActiveItemChanged(sender As Object, e As ItemEventArgs)
        Public Event GroupClick(sender As Object, e As GroupEventArgs)
        Public Event SelectedGroupChanged(sender As Object, e As GroupEventArgs)
        Public Event MouseEnterElement(sender As Object, e As UIElementEventArgs)
        Public Event MouseLeaveElement(sender As Object, e As UIElementEventArgs)

        Public Sub New()
            AutoScroll = True
            Groups = New KeyedItems(Of UltraExplorerBarGroup)(Function(g) g.Key, Sub(g)
                                                                                     g.Bar = Me
                                                                                     ShowGroups()
                                                                                 End Sub)
        End Sub

        Public Property SelectedGroup As UltraExplorerBarGroup
            Get
                Return mSelectedGroup
            End Get
            Set(value As UltraExplorerBarGroup)
                If value Is mSelectedGroup Then Return
                mSelectedGroup = value
                If value IsNot Nothing Then value.Expanded = True
                ShowGroups()
                RaiseEvent SelectedGroupChanged(Me, New GroupEventArgs(value))
            End Set
        End Property

        ''' <summary>The item last clicked or made active; its group becomes the selected group.</summary>
        Public Property ActiveItem As UltraExplorerBarItem
            Get
                Return mActiveItem
            End Get
            Set(value As UltraExplorerBarItem)
                If value Is mActiveItem Then Return
                mActiveItem = value
                If value IsNot Nothing Then SelectedGroup = value.Group
                ShowGroups()
                If value IsNot Nothing Then RaiseEvent ActiveItemChanged(Me, New ItemEventArgs(value))
            End Set
        End Property

        Private layoutPending As Boolean

        ''' <summary>Lays the groups out anew, once the click that changed them is done.</summary>
        Friend Sub ShowGroups()
            If IsHandleCreated AndAlso Not layoutPending Then
                layoutPending = True
                BeginInvoke(New MethodInvoker(AddressOf LayOutGroups))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            LayOutGroups()
        End Sub

        ''' <summary>A header button for each group, and the items of an open group below it.</summary>
        Private Sub LayOutGroups()
            layoutPending = False
            SuspendLayout()
            ' Each layout disposes all child controls and builds new buttons, labels and pictures,
            ' so nothing from an earlier layout carries over. The real UltraExplorerBar paints its
            ' groups and items as UI elements, not as child controls.
            For Each old As Control In Controls.Cast(Of Control)().ToList()
                old.Dispose()
            Next
            Dim y As Integer = 0
            For Each g As UltraExplorerBarGroup In Groups
                Dim group As UltraExplorerBarGroup = g
                Dim header As New Button With {.Text = group.Text, .Name = "group_" & group.Key, .Bounds = New Rectangle(0, y, Width - 4, 24)}
                AddHandler header.Click, Sub()
                                             Dim wasSelected As Boolean = group.Selected
                                             SelectedGroup = group
                                             If wasSelected Then group.Expanded = Not group.Expanded
                                             RaiseEvent GroupClick(Me, New GroupEventArgs(group))
                                         End Sub
                Controls.Add(header)
                y += 26
                If Not group.Expanded Then Continue For
                For Each i As UltraExplorerBarItem In group.Items
                    y = ShowItem(i, y)
                Next
            Next
            ResumeLayout()
        End Sub

        Private Function ShowItem(item As UltraExplorerBarItem, y As Integer) As Integer
            Dim label As New Label With {.Text = item.Text, .Name = "item_" & item.Key, .Bounds = New Rectangle(8, y, Width - 40, 20), .TextAlign = ContentAlignment.MiddleLeft}
            Dim look As AppearancesSmall = ItemSettings.AppearancesSmall
            If item.Active AndAlso look.ActiveAppearance IsNot Nothing Then look.ActiveAppearance.ApplyTo(label)
            AddHandler label.Click, Sub()
                                        item.Checked = True
                                        ActiveItem = item
                                    End Sub
            Controls.Add(label)
            ' Every item shows the one image of the bar-wide item appearance. Items here have no
            ' appearance of their own, unlike real items, which carry their own settings.
            Dim image As Image = If(look.Appearance Is Nothing, Nothing, TryCast(look.Appearance.Image, Image))
            If image IsNot Nothing Then
                Dim picture As New PictureBox With {.Image = image, .Name = "image_" & item.Key, .Bounds = New Rectangle(Width - 30, y + 2, 16, 16), .SizeMode = PictureBoxSizeMode.Zoom}
                Dim area As New ItemImageAreaUIElement With {.ClipRect = picture.Bounds, .SelectableItem = item}
                ' Mouse enter and leave are raised only for an item's image area. The real bar
                ' raises them for each UI element the mouse crosses.
                AddHandler picture.MouseEnter, Sub() RaiseEvent MouseEnterElement(Me, New UIElementEventArgs(area))
                AddHandler picture.MouseLeave, Sub() RaiseEvent MouseLeaveElement(Me, New UIElementEventArgs(area))
                Controls.Add(picture)
            End If
            Return y + 22
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Appearance IsNot Nothing Then Appearance.ApplyTo(Me)
        End Sub
    End Class
End Namespace
