' Replacement for the DevExpress WinForms suite (DevExpress.XtraGrid), which can't be had here.
' GridControl is a read-only DataGridView that shows the visible columns of its main GridView for each item of
' its DataSource (a DataTable, a BindingSource or another list). The rows are not sorted, so a row handle is the
' item's index in the list. Each cell's text is the item's field value, passed through the view's
' CustomColumnDisplayText event; the grid follows the list's changes when the list reports them.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits DataGridView

        Public Const InvalidRowHandle As Integer = -999997

        Private mMainView As BaseView
        Private mDataSource As Object
        Private mBoundList As IBindingList
        Private mFocusedRow As Integer

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            ' The grid is always read-only here, whatever the view's OptionsBehavior.Editable
            ' says. DevExpress's GridView lets cells be edited while Editable is True, which is
            ' its default.
            [ReadOnly] = True
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ColumnHeadersDefaultCellStyle.WrapMode = DataGridViewTriState.True
            RowHeadersWidth = 24
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
            BackgroundColor = SystemColors.Window
        End Sub

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Property MainView As BaseView
            Get
                Return mMainView
            End Get
            Set(ByVal value As BaseView)
                mMainView = value
                If value IsNot Nothing Then value.GridControl = Me
                RebuildColumns()
            End Set
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                If mBoundList IsNot Nothing Then RemoveHandler mBoundList.ListChanged, AddressOf OnListChanged
                mDataSource = value
                mBoundList = TryCast(List, IBindingList)
                If mBoundList IsNot Nothing Then AddHandler mBoundList.ListChanged, AddressOf OnListChanged
                SyncRows()
            End Set
        End Property

        ''' <summary>The items shown: a DataTable's default view, or the list itself.</summary>
        Friend ReadOnly Property List As IList
            Get
                If TypeOf mDataSource Is IListSource Then Return DirectCast(mDataSource, IListSource).GetList()
                Return TryCast(mDataSource, IList)
            End Get
        End Property

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            SyncRows()
        End Sub

        ''' <summary>Keeps one (empty) grid row per list item; the cells' text is supplied when they are drawn.</summary>
        Private Sub SyncRows()
            Dim count As Integer = If(List Is Nothing, 0, List.Count)
            If ColumnCount = 0 Then count = 0
            While RowCount > count
                Rows.RemoveAt(RowCount - 1)
            End While
            If RowCount < count Then Rows.Add(count - RowCount)
            Invalidate()
        End Sub

        ''' <summary>Shows the view's visible columns in VisibleIndex order, widths shared in their proportion.</summary>
        Friend Sub RebuildColumns()
            Dim focused As Integer = FocusedRowHandle
            Columns.Clear()
            Dim view As GridView = TryCast(mMainView, GridView)
            If view Is Nothing Then Return
            Dim shown As New List(Of GridColumn)
            For Each col As GridColumn In view.Columns
                If col.Visible Then shown.Add(col)
            Next
            shown.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            Dim lines As Integer = 1
            For Each col As GridColumn In shown
                ' Columns are never sortable here, so header clicks do nothing and
                ' OptionsCustomization.AllowSort is ignored. In DevExpress, clicking a header
                ' sorts by that column unless sorting is turned off, and row handles then follow
                ' the sorted order rather than the list order.
                Columns.Add(New DataGridViewTextBoxColumn With {.Name = col.Name, .HeaderText = col.Caption, .Tag = col,
                    .FillWeight = Math.Max(col.Width, 1), .SortMode = DataGridViewColumnSortMode.NotSortable})
                lines = Math.Max(lines, col.Caption.Split(ChrW(10)).Length)
            Next
            ColumnHeadersHeight = Math.Max(view.ColumnPanelRowHeight, lines * Font.Height + 9)
            SyncRows()
            If focused >= 0 Then FocusedRowHandle = focused
        End Sub

        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            Dim col As GridColumn = TryCast(Columns(e.ColumnIndex).Tag, GridColumn)
            If col IsNot Nothing AndAlso e.RowIndex >= 0 Then
                e.Value = col.View.GetDisplayText(e.RowIndex, col)
                e.FormattingApplied = True
            End If
            MyBase.OnCellFormatting(e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
            If CurrentCell IsNot Nothing Then mFocusedRow = CurrentCell.RowIndex
            MyBase.OnCurrentCellChanged(e)
        End Sub

        ''' <summary>The focused row; InvalidRowHandle when there are no rows.</summary>
        Friend Property FocusedRowHandle As Integer
            Get
                If RowCount = 0 Then Return InvalidRowHandle
                If CurrentCell IsNot Nothing Then Return CurrentCell.RowIndex
                Return Math.Min(mFocusedRow, RowCount - 1)
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= RowCount Then Return
                mFocusedRow = value
                If ColumnCount > 0 Then CurrentCell = Rows(value).Cells(0)
            End Set
        End Property

        ''' <summary>The list item of a row handle, or Nothing.</summary>
        Friend Function GetRow(ByVal rowHandle As Integer) As Object
            Dim items As IList = List
            If items Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= items.Count Then Return Nothing
            Return items(rowHandle)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Private mCaption As String = ""
        Private mVisible As Boolean
        Private mVisibleIndex As Integer = -1
        Private mWidth As Integer = 75
        Private mFieldName As String = ""

        Friend View As GridView

        Public Property Name As String = ""
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn

        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return mFieldName
            End Get
            Set(ByVal value As String)
                mFieldName = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                Changed()
            End Set
        End Property

        ''' <summary>
        ''' Visible and VisibleIndex are independent here: a column is shown only while Visible is
        ''' True, whatever its index. In DevExpress, a VisibleIndex of -1 hides the column, and a
        ''' non-negative one shows it.
        ''' </summary>
        Public Property VisibleIndex As Integer
            Get
                Return mVisibleIndex
            End Get
            Set(ByVal value As Integer)
                mVisibleIndex = value
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing AndAlso View.GridControl IsNot Nothing Then View.GridControl.RebuildColumns()
        End Sub
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    ''' <summary>A view's columns; adding one shows it in the grid.</summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly mView As GridView

        Public Sub New(ByVal view As GridView)
            mView = view
        End Sub

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each col As GridColumn In columns
                Add(col)
            Next
        End Sub

        ''' <summary>
        ''' Only inserts rebuild the grid here. Removing or clearing columns leaves the grid showing
        ''' them until some other change rebuilds it, while DevExpress takes a removed column out of
        ''' the view at once.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = mView
            If mView.GridControl IsNot Nothing Then mView.GridControl.RebuildColumns()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        Never
    End Enum

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property GridControl As XtraGrid.GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowHandle As Integer, ByVal column As GridColumn, ByVal value As Object, ByVal displayText As String)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String

        ''' <summary>The item's index in the data source; rows are not sorted, so it equals RowHandle.</summary>
        Public ReadOnly Property ListSourceRowIndex As Integer
            Get
                Return RowHandle
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        CellFocus
        RowFocus
    End Enum

    Public Class GridView
        Inherits BaseView

        Public Event CustomColumnDisplayText As EventHandler(Of CustomColumnDisplayTextEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsView As New GridOptionsView
        Private mColumnPanelRowHeight As Integer = -1
        Public Property FocusRectStyle As DrawFocusRectStyle

        ''' <summary>The height of the column headers; at least enough for the lines of the captions.</summary>
        Public Property ColumnPanelRowHeight As Integer
            Get
                Return mColumnPanelRowHeight
            End Get
            Set(ByVal value As Integer)
                mColumnPanelRowHeight = value
                If GridControl IsNot Nothing Then GridControl.RebuildColumns()
            End Set
        End Property

        Public Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing Then Return XtraGrid.GridControl.InvalidRowHandle
                Return GridControl.FocusedRowHandle
            End Get
            Set(ByVal value As Integer)
                If GridControl IsNot Nothing Then GridControl.FocusedRowHandle = value
            End Set
        End Property

        Public Sub MoveLast()
            If GridControl IsNot Nothing Then FocusedRowHandle = GridControl.RowCount - 1
        End Sub

        ''' <summary>The value of a row's field, read from the list item whether or not the column is shown.</summary>
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            If GridControl Is Nothing Then Return Nothing
            Dim item As Object = GridControl.GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(fieldName, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(item))
        End Function

        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            If GridControl Is Nothing Then Return Nothing
            Dim item As DataRowView = TryCast(GridControl.GetRow(FocusedRowHandle), DataRowView)
            Return If(item Is Nothing, Nothing, item.Row)
        End Function

        ''' <summary>Removes the row's item from the data source.</summary>
        Public Sub DeleteRow(ByVal rowHandle As Integer)
            If GridControl Is Nothing OrElse GridControl.GetRow(rowHandle) Is Nothing Then Return
            GridControl.List.RemoveAt(rowHandle)
        End Sub

        ''' <summary>Where a point of the grid control falls.</summary>
        Public Function CalcHitInfo(ByVal pt As Point) As GridHitInfo
            Dim hit As DataGridView.HitTestInfo = GridControl.HitTest(pt.X, pt.Y)
            Return New GridHitInfo(hit.Type = DataGridViewHitTestType.Cell OrElse hit.Type = DataGridViewHitTestType.RowHeader)
        End Function

        ''' <summary>The text of a cell: the value's text, as CustomColumnDisplayText handlers change it.</summary>
        Friend Function GetDisplayText(ByVal rowHandle As Integer, ByVal column As GridColumn) As String
            Dim value As Object = GetRowCellValue(rowHandle, column.FieldName)
            Dim text As String = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
            Dim e As New CustomColumnDisplayTextEventArgs(rowHandle, column, value, text)
            RaiseEvent CustomColumnDisplayText(Me, e)
            Return e.DisplayText
        End Function
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsView
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        ''' <summary>
        ''' Ignored here, since this grid never groups rows. In DevExpress, the group panel above
        ''' the column headers is shown while this is True, which is its default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Class GridHitInfo
        Public Sub New(ByVal inRow As Boolean)
            Me.InRow = inRow
        End Sub

        Public ReadOnly Property InRow As Boolean
    End Class

End Namespace
