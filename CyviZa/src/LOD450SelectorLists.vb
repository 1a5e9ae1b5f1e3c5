''' <summary>
''' The lists of a selector panel. Each list narrows the panel's table by one column and holds the
''' distinct values of that column under the choices made in the lists before it, in the panel's
''' helper table of that column. A list with a single value chooses it and leads on to the next; the
''' row is chosen once every list holds a choice.
''' </summary>
Public Class LOD450SelectorLists
    Private ReadOnly source As BindingSource
    Private ReadOnly lists As ListBox()
    Private ReadOnly columns As String()
    Private ReadOnly tables As DataTable()
    Private ReadOnly formats As String()

    Public Property MainType As String = ""

    ''' <summary>The row chosen by the lists, or Nothing while no single choice is made.</summary>
    Public Property Selected As DataRow

    Public Sub New(source As BindingSource, lists As ListBox(), columns As String(), tables As DataTable(), formats As String())
        Me.source = source
        Me.lists = lists
        Me.columns = columns
        Me.tables = tables
        Me.formats = formats
    End Sub

    Private ReadOnly Property Table As DataTable
        Get
            Return CType(source.List, DataView).Table
        End Get
    End Property

    ''' <summary>Rows of the main type without errors, with the choices of the first lists.</summary>
    Private Function Filter(count As Integer) As String
        Dim sFilter As String = String.Format("Err = 0 And MainType = '{0}'", MainType.Replace("'", "''"))
        For i As Integer = 0 To count - 1
            Dim sValue As String = Convert.ToString(lists(i).SelectedValue, Globalization.CultureInfo.InvariantCulture)
            If Table.Columns(columns(i)).DataType Is GetType(String) Then sValue = String.Format("'{0}'", sValue.Replace("'", "''"))
            sFilter &= String.Format(" And {0} = {1}", columns(i), sValue)
        Next
        Return sFilter
    End Function

    Private Sub Bind(index As Integer)
        lists(index).DisplayMember = "DisplayValue"
        lists(index).ValueMember = "Value"
        lists(index).DataSource = tables(index)
        lists(index).ClearSelected()
        If tables(index).Rows.Count = 1 Then lists(index).SetSelected(0, True)
    End Sub

    Private Sub AddValue(index As Integer, value As Object)
        tables(index).Rows.Add(value, String.Format(formats(index), value))
    End Sub

    ''' <summary>Fills the list at index from the choices before it, and the lists after it as far as
    ''' single values lead.</summary>
    Public Sub FillFrom(index As Integer)
        source.Filter = Filter(index)
        Selected = Nothing
        For i As Integer = index To lists.Length - 1
            tables(i).Clear()
        Next
        If source.Count = 0 Then Return
        If index = lists.Length Then
            Selected = CType(source.Current, DataRowView).Row
            Return
        End If
        Dim values = source.Cast(Of DataRowView)().Select(Function(r) r(columns(index))).Where(Function(v) v IsNot DBNull.Value).Distinct().OrderBy(Function(v) v)
        For Each value As Object In values
            AddValue(index, value)
        Next
        Bind(index)
        If tables(index).Rows.Count = 1 Then FillFrom(index + 1)
    End Sub

    ''' <summary>A value picked in a list leads on to the next list.</summary>
    Public Sub Pick(list As ListBox)
        FillFrom(Array.IndexOf(lists, list) + 1)
    End Sub

    ''' <summary>Shows just the row of the material number, each list holding its one value, and
    ''' chooses it; an unknown number changes nothing.</summary>
    Public Function ShowMatNr(MatNr As String) As Boolean
        Dim rows() As DataRow = Table.Select(String.Format("MatNr='{0}'", MatNr))
        If rows.Length = 0 Then Return False
        Dim row As DataRow = rows(0)
        MainType = CStr(row("MainType"))
        source.Filter = String.Format("MatNr='{0}'", MatNr)
        For i As Integer = 0 To lists.Length - 1
            tables(i).Clear()
            If Not row.IsNull(columns(i)) Then AddValue(i, row(columns(i)))
            Bind(i)
        Next
        Selected = row
        Return True
    End Function

    ''' <summary>Shows whether the chosen row can be selected: one with Err 1 or 2 cannot.</summary>
    Public Sub ShowSelection(lblError As Label, btnSelect As Button)
        If Selected IsNot Nothing AndAlso (Selected("Err") = Globals.UserDataErrorEnum.err_MissingRFA Or Selected("Err") = Globals.UserDataErrorEnum.err_MatNr) Then
            lblError.Text = "Type data not available yet..."
            btnSelect.Enabled = False
        Else
            lblError.Text = ""
            btnSelect.Enabled = Selected IsNot Nothing
        End If
    End Sub

    ''' <summary>What the panel reports for the chosen row; Nothing without a row or a material number.</summary>
    Public Function SelectionData() As SelectionEventData
        If Selected Is Nothing OrElse Selected.IsNull("MatNr") Then Return Nothing
        Dim selData As New SelectionEventData
        selData.MatNumber = Selected("MatNr")
        selData.IKType = Selected("Type")
        selData.RFALibrary = Selected("RFAFile")
        If Not Selected.IsNull("ImageFile") Then selData.ImageFile = Selected("ImageFile")
        Return selData
    End Function
End Class
