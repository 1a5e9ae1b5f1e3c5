' Stand-in for Infragistics' UltraGrid (Infragistics.Win.UltraWinGrid), which no registry serves
' here: a WinForms DataGridView that binds the same data source and shows the bands' columns.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinGrid
    Public Enum AutoFitStyle
        None
        ResizeAllColumns
    End Enum

    Public Enum ViewStyle
        MultiBand
        SingleBand
    End Enum

    Public Enum ColumnStyle
        [Default]
        Button
    End Enum

    Public Enum ButtonDisplayStyle
        OnMouseEnter
        Always
    End Enum

    Public Class ColumnHeader
        Public Property Caption As String
        Public Property VisiblePosition As Integer
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New ColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property Style As ColumnStyle
        Public Property ButtonDisplayStyle As ButtonDisplayStyle
        Public Property CellButtonAppearance As Appearance

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        ''' <summary>An unbound column, placed at the given position.</summary>
        Public Sub New(key As String, visiblePosition As Integer)
            Me.New(key)
            Header.VisiblePosition = visiblePosition
        End Sub
    End Class

    Public Class ColumnsCollection
        Inherits List(Of UltraGridColumn)

        Public Overloads Sub AddRange(columns As Object())
            MyBase.AddRange(columns.Cast(Of UltraGridColumn)())
        End Sub
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New ColumnsCollection

        Public Sub New(key As String, parentIndex As Integer)
            ' parentIndex is ignored, so no band here has a parent. The real band takes it as the
            ' index of its parent band.
            Me.Key = key
        End Sub
    End Class

    Public Class UltraGridOverride
        Public Property HeaderAppearance As Appearance
    End Class

    Public Class BandsSerializer
        Inherits List(Of UltraGridBand)
    End Class

    ''' <summary>
    ''' Of this layout only BandsSerializer is read. The appearances, AutoFitStyle, CaptionVisible,
    ''' MaxBandDepth, ViewStyle and the override's header appearance have no effect here, whereas
    ''' the real grid applies them.
    ''' </summary>
    Public Class UltraGridLayout
        Public ReadOnly Property BandsSerializer As New BandsSerializer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property Appearance As Appearance
        Public Property CaptionAppearance As Appearance
        Public Property AutoFitStyle As AutoFitStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxBandDepth As Integer
        Public Property ViewStyle As ViewStyle
    End Class

    Public Class UltraGridCell
        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property Column As UltraGridColumn

        Friend Sub New(row As UltraGridRow, column As UltraGridColumn)
            Me.Row = row
            Me.Column = column
        End Sub

        ''' <summary>The data of a bound column; an unbound column holds none.</summary>
        Public ReadOnly Property Value As Object
            Get
                ' Value can only be read here, while the real cell's Value can also be set.
                Dim data As DataRowView = TryCast(Row.ListObject, DataRowView)
                If data Is Nothing OrElse Not data.Row.Table.Columns.Contains(Column.Key) Then Return Nothing
                Return data(Column.Key)
            End Get
        End Property
    End Class

    Public Class UltraGridRow
        Private ReadOnly grid As UltraGrid
        Private ReadOnly view As DataGridViewRow

        Friend Sub New(grid As UltraGrid, view As DataGridViewRow)
            Me.grid = grid
            Me.view = view
        End Sub

        Public ReadOnly Property ListObject As Object
            Get
                Return view.DataBoundItem
            End Get
        End Property

        Public ReadOnly Property IsDataRow As Boolean
            Get
                Return ListObject IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property Cells(key As String) As UltraGridCell
            Get
                Return New UltraGridCell(Me, grid.Column(key))
            End Get
        End Property

        Public Property Selected As Boolean
            Get
                Return view.Selected
            End Get
            Set(value As Boolean)
                view.Selected = value
            End Set
        End Property

        Public Sub Activate()
            Dim cell As DataGridViewCell = view.Cells.Cast(Of DataGridViewCell)().FirstOrDefault(Function(c) c.Visible)
            If cell IsNot Nothing Then view.DataGridView.CurrentCell = cell
        End Sub

        ''' <summary>Deletes the row's data, asking first unless BeforeRowsDeleted says not to.</summary>
        Public Function Delete() As Boolean
            Return grid.DeleteRow(Me)
        End Function
    End Class

    Public Class SelectedRows
        Private ReadOnly grid As DataGridView

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        Public ReadOnly Property Rows As List(Of UltraGridRow)
            Get
                Dim owner As UltraGrid = CType(grid.Parent, UltraGrid)
                Return grid.SelectedRows.Cast(Of DataGridViewRow)().OrderBy(Function(r) r.Index).Select(Function(r) New UltraGridRow(owner, r)).ToList()
            End Get
        End Property
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell

        Public Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    Public Class BeforeRowsDeletedEventArgs
        Inherits CancelEventArgs
        Public Property DisplayPromptMsg As Boolean = True
    End Class

    ''' <summary>The grid of cells, whose cell buttons a caller can press.</summary>
    Public Class GridView
        Inherits DataGridView

        Public Sub PerformCellButtonClick(rowIndex As Integer, columnName As String)
            OnCellContentClick(New DataGridViewCellEventArgs(Columns(columnName).Index, rowIndex))
        End Sub
    End Class

    Public Class UltraGrid
        Inherits Panel
        Implements ISupportInitialize
        Private mDataSource As Object
        Private mDataMember As String = ""
        Private binding As Boolean
        ''' <summary>
        ''' The view is read-only, with single full-row selection and no rows added or deleted by
        ''' the user, whatever the layout says. The real grid lets cells be edited by default.
        ''' </summary>
        Private ReadOnly grid As New GridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                                                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .RowHeadersVisible = False}
        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public ReadOnly Property Selected As New SelectedRows(grid)
        Public Property UseOsThemes As DefaultableBoolean

        Public Event AfterSelectChange(sender As Object, e As AfterSelectChangeEventArgs)
        Public Event ClickCellButton(sender As Object, e As CellEventArgs)
        Public Event BeforeRowsDeleted(sender As Object, e As BeforeRowsDeletedEventArgs)
        Public Event AfterRowsDeleted(sender As Object, e As EventArgs)

        Public Sub New()
            Controls.Add(grid)
            AddHandler grid.SelectionChanged, Sub()
                                                 If Not binding Then RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
                                             End Sub
            AddHandler grid.CellContentClick, Sub(sender As Object, e As DataGridViewCellEventArgs)
                                                  If e.RowIndex >= 0 AndAlso TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
                                                      RaiseEvent ClickCellButton(Me, New CellEventArgs(New UltraGridCell(New UltraGridRow(Me, grid.Rows(e.RowIndex)), Column(grid.Columns(e.ColumnIndex).Name))))
                                                  End If
                                              End Sub
        End Sub

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                DataBind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return mDataMember
            End Get
            Set(value As String)
                mDataMember = If(value, "")
                DataBind()
            End Set
        End Property

        Public ReadOnly Property Rows As List(Of UltraGridRow)
            Get
                ' Each read wraps the rows in new UltraGridRow objects, so two reads never return
                ' the same object for one row, unlike the real grid's rows.
                Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) New UltraGridRow(Me, r)).ToList()
            End Get
        End Property

        ''' <summary>The band of the bound list: the one named by the data member or the bound table.</summary>
        Private Function Band() As UltraGridBand
            Dim source As BindingSource = TryCast(mDataSource, BindingSource)
            Dim key As String = If(source Is Nothing, mDataMember, source.DataMember)
            Return DisplayLayout.BandsSerializer.FirstOrDefault(Function(b) b.Key = key)
        End Function

        ''' <summary>The band's column of that key, or a plain one.</summary>
        Friend Function Column(key As String) As UltraGridColumn
            Dim b As UltraGridBand = Band()
            Dim found As UltraGridColumn = If(b Is Nothing, Nothing, b.Columns.Find(Function(c) c.Key = key))
            Return If(found, New UltraGridColumn(key))
        End Function

        ''' <summary>Binds the data source anew and shows the band's columns in their order: hidden ones
        ''' hidden, captions as headers, button columns as buttons.</summary>
        Public Sub DataBind()
            binding = True
            Try
                Bind()
            Finally
                binding = False
            End Try
        End Sub

        ''' <summary>Binding selects no row.</summary>
        Private Sub Bind()
            grid.AutoGenerateColumns = False
            grid.DataSource = Nothing
            grid.Columns.Clear()
            If mDataSource Is Nothing Then Return
            Dim list As Object = If(TypeOf mDataSource Is BindingSource, mDataSource, ListBindingHelper.GetList(mDataSource, mDataMember))
            Dim properties As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(list)
            Dim columns As New List(Of Tuple(Of UltraGridColumn, DataGridViewColumn))
            For Each p As PropertyDescriptor In properties
                ' Child lists are skipped, so related tables never appear as child bands. The real
                ' grid shows them in MultiBand view.
                If GetType(IBindingList).IsAssignableFrom(p.PropertyType) Then Continue For
                Dim c As UltraGridColumn = Column(p.Name)
                columns.Add(Tuple.Create(Of UltraGridColumn, DataGridViewColumn)(c, New DataGridViewTextBoxColumn With {.Name = p.Name, .DataPropertyName = p.Name, .HeaderText = If(c.Header.Caption, p.Name), .Visible = Not c.Hidden}))
            Next
            Dim b As UltraGridBand = Band()
            If b IsNot Nothing Then
                For Each c As UltraGridColumn In b.Columns.Where(Function(x) x.Style = ColumnStyle.Button AndAlso properties.Find(x.Key, False) Is Nothing)
                    ' Only unbound Button-style columns get buttons, each labelled X and always
                    ' visible. A bound column of that style stays text, and ButtonDisplayStyle is
                    ' ignored, whereas the real grid shows OnMouseEnter buttons only under the
                    ' mouse.
                    columns.Add(Tuple.Create(Of UltraGridColumn, DataGridViewColumn)(c, New DataGridViewButtonColumn With {.Name = c.Key, .HeaderText = If(c.Header.Caption, ""), .Text = "X", .UseColumnTextForButtonValue = True, .Width = Math.Max(c.Width, 24)}))
                Next
            End If
            grid.Columns.AddRange(columns.OrderBy(Function(x) x.Item1.Header.VisiblePosition).Select(Function(x) x.Item2).ToArray())
            grid.DataSource = list
            grid.ClearSelection()
        End Sub

        Friend Function DeleteRow(row As UltraGridRow) As Boolean
            Dim e As New BeforeRowsDeletedEventArgs
            RaiseEvent BeforeRowsDeleted(Me, e)
            If e.Cancel Then Return False
            If e.DisplayPromptMsg AndAlso MessageBox.Show("Delete the selected row?", "Delete", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Return False
            CType(row.ListObject, DataRowView).Delete()
            RaiseEvent AfterRowsDeleted(Me, EventArgs.Empty)
            Return True
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Binds again once the designer has added the bands.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            DataBind()
        End Sub
    End Class
End Namespace
