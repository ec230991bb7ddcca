' Stand-in for the DevExpress TreeList (not served by any registry): a grid that shows the columns
' and the nodes, with an editable tick in the column whose editor is a check edit.

Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListColumn
        Inherits DataGridViewColumn
        Private _ColumnEdit As XtraEditors.Repository.RepositoryItem
        Sub New()
            MyBase.New(New DataGridViewTextBoxCell)
            [ReadOnly] = True
        End Sub
        Public Property Caption As String
            Get
                Return HeaderText
            End Get
            Set(value As String)
                HeaderText = value
            End Set
        End Property
        ''' <summary>The name under which a node's value in this column is set and read.</summary>
        Public Property FieldName As String
        Public ReadOnly Property OptionsColumn As New DevExpress.Utils.BaseOptions
        Public Property RowIndex As Integer
        ''' <summary>A check edit makes the column a column of ticks that the user can change.</summary>
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
            Get
                Return _ColumnEdit
            End Get
            Set(value As XtraEditors.Repository.RepositoryItem)
                _ColumnEdit = value
                If TypeOf value Is XtraEditors.Repository.RepositoryItemCheckEdit Then
                    CellTemplate = New DataGridViewCheckBoxCell
                    [ReadOnly] = False
                End If
            End Set
        End Property
    End Class

    Public Class TreeListBand
        Inherits Component
        Public ReadOnly Property Columns As New List(Of TreeListColumn)
        Public ReadOnly Property OptionsBand As New DevExpress.Utils.BaseOptions
    End Class
End Namespace

Namespace DevExpress.XtraTreeList.Nodes
    ''' <summary>One row of the tree list; a value is set and read by column, column index or field name.</summary>
    Public Class TreeListNode
        Private ReadOnly _row As DataGridViewRow
        Friend Sub New(ByVal row As DataGridViewRow)
            _row = row
        End Sub
        Public Function GetValue(ByVal columnID As Object) As Object
            Return _row.Cells(ColumnIndex(columnID)).Value
        End Function
        Public Sub SetValue(ByVal columnID As Object, ByVal value As Object)
            _row.Cells(ColumnIndex(columnID)).Value = value
        End Sub
        Private Function ColumnIndex(ByVal columnID As Object) As Integer
            If TypeOf columnID Is DataGridViewColumn Then Return CType(columnID, DataGridViewColumn).Index
            If TypeOf columnID Is String Then Return _row.DataGridView.Columns.OfType(Of Columns.TreeListColumn)().First(Function(c) c.FieldName = CStr(columnID)).Index
            Return CInt(columnID)
        End Function
    End Class

    Public Class TreeListNodes
        Private ReadOnly _owner As TreeList
        Friend Sub New(ByVal owner As TreeList)
            _owner = owner
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Integer) As TreeListNode
            Get
                Return New TreeListNode(_owner.Rows(index))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _owner.Rows.Count
            End Get
        End Property
        Public Sub Clear()
            _owner.Rows.Clear()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraTreeList
    Public Class TreeList
        Inherits DataGridView
        Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            Nodes = New Nodes.TreeListNodes(Me)
        End Sub
        Public ReadOnly Property Nodes As Nodes.TreeListNodes
        Public ReadOnly Property Appearance As New TreeListAppearance
        Public ReadOnly Property Bands As New List(Of Columns.TreeListBand)
        Public ReadOnly Property OptionsCustomization As New DevExpress.Utils.BaseOptions
        Public ReadOnly Property OptionsFilter As New DevExpress.Utils.BaseOptions
        Public ReadOnly Property OptionsMenu As New DevExpress.Utils.BaseOptions
        Public ReadOnly Property OptionsView As New DevExpress.Utils.BaseOptions
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)

        ''' <summary>Adds a node holding nodeData's values in column order (none when it is Nothing).</summary>
        Public Function AppendNode(ByVal nodeData As Object, ByVal parentNode As Nodes.TreeListNode) As Nodes.TreeListNode
            Dim values As Object() = If(TryCast(nodeData, Object()), New Object() {})
            Dim index As Integer = Rows.Add()
            For i As Integer = 0 To values.Length - 1
                Rows(index).Cells(i).Value = values(i)
            Next
            Return Nodes(index)
        End Function

        ''' <summary>A ticked box counts at once, not only when the cell is left.</summary>
        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty Then CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub
    End Class

    Public Class TreeListAppearance
        Public ReadOnly Property EvenRow As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderPanel As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property OddRow As New DevExpress.Utils.AppearanceObject
    End Class
End Namespace
