' Stand-in for the DevExpress XtraGrid control (DevExpress.XtraGrid, .Columns, .Views.Base): a GridControl that
' binds a DataTable or list, with the column and view members the program calls. The display is a Windows Forms
' DataGridView filled by the main view (see GridViews.vb); the data itself is always read and written in the bound list.
Imports System.ComponentModel
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Dgv As DataGridView = New GridDataView(Me)
        Private _source As Object
        Private _list As IList
        Private _mainView As BaseView
        Private _dirty As Boolean
        Private _posted As Boolean

        Public Sub New()
            Dgv.Dock = DockStyle.Fill
            Dgv.BorderStyle = BorderStyle.None
            Dgv.AllowUserToAddRows = False
            Dgv.AllowUserToDeleteRows = False
            Dgv.AllowUserToResizeRows = False
            ' Users cannot drag columns here by their headers, while XtraGrid lets them move
            ' columns this way unless the view's customization options turn it off.
            Dgv.AllowUserToOrderColumns = False
            Dgv.EnableHeadersVisualStyles = False
            Dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            Controls.Add(Dgv)
            AddHandler Dgv.CurrentCellChanged, Sub(s, e) View?.OnCurrentCellChanged()
            AddHandler Dgv.CellBeginEdit, Sub(s, e) View?.OnCellBeginEdit(e)
            AddHandler Dgv.CellValueChanged, Sub(s, e) View?.OnCellValueChanged(e)
            AddHandler Dgv.CellFormatting, Sub(s, e) View?.OnCellFormatting(e)
            AddHandler Dgv.RowPostPaint, Sub(s, e) View?.OnRowPostPaint(e)
            AddHandler Dgv.KeyDown, Sub(s, e) View?.OnKeyDown(e)
            AddHandler Dgv.DataError, Sub(s, e) e.Cancel = True
            AddHandler Dgv.EditingControlShowing, Sub(s, e)
                                                      RemoveHandler e.Control.KeyDown, AddressOf EditorKeyDown
                                                      AddHandler e.Control.KeyDown, AddressOf EditorKeyDown
                                                  End Sub
            AddHandler Dgv.Click, Sub(s, e) OnClick(e)
        End Sub

        ''' <summary>
        ''' The DataGridView moves its current cell to the first cell when its window is made or its binding context
        ''' changes: that is not the user's, so the view's focus is put back.
        ''' </summary>
        Private Class GridDataView
            Inherits DataGridView
            Private ReadOnly _owner As GridControl

            Public Sub New(owner As GridControl)
                _owner = owner
            End Sub

            Protected Overrides Sub OnHandleCreated(e As EventArgs)
                Quietly(Sub() MyBase.OnHandleCreated(e))
            End Sub

            Protected Overrides Sub OnBindingContextChanged(e As EventArgs)
                Quietly(Sub() MyBase.OnBindingContextChanged(e))
            End Sub

            Private Sub Quietly(action As Action)
                Dim v = _owner.View
                If v Is Nothing Then
                    action()
                    Return
                End If
                v.Filling = True
                Try
                    action()
                Finally
                    v.Filling = False
                End Try
                v.ShowFocus()
            End Sub
        End Class

        ''' <summary>Enter ends the edit (mono's DataGridView leaves it open).</summary>
        Private Sub EditorKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter Then Return
            Dgv.EndEdit()
            e.Handled = True
        End Sub

        Public Property AllowRestoreSelectionAndFocusedRow As DefaultBoolean
        Public ReadOnly Property EmbeddedNavigator As New GridNavigator
        ''' <summary>
        ''' The stub only stores these nodes and never reads them; XtraGrid builds master-detail
        ''' levels from them.
        ''' </summary>
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        ''' <summary>The bound DataTable (shown through its DefaultView) or list.</summary>
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                Dim old = TryCast(_list, IBindingList)
                If old IsNot Nothing Then RemoveHandler old.ListChanged, AddressOf ListChanged
                _source = value
                _list = If(value Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(value), IList))
                Dim bl = TryCast(_list, IBindingList)
                If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf ListChanged
                View?.OnDataSourceChanged()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                Dim v = TryCast(value, ColumnView)
                If v IsNot Nothing AndAlso v.GridControl IsNot Me Then v.GridControl = Me
                RequestFill()
            End Set
        End Property

        Friend ReadOnly Property View As ColumnView
            Get
                Return TryCast(_mainView, ColumnView)
            End Get
        End Property

        Friend ReadOnly Property List As IList
            Get
                Return _list
            End Get
        End Property

        Friend Function Fields() As PropertyDescriptorCollection
            If _list Is Nothing Then Return PropertyDescriptorCollection.Empty
            Return ListBindingHelper.GetListItemProperties(_list)
        End Function

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            View?.OnListChanged(e)
        End Sub

        ''' <summary>True while the DataGridView still shows an older state than the data and the columns.</summary>
        Friend ReadOnly Property Dirty As Boolean
            Get
                Return _dirty
            End Get
        End Property

        ''' <summary>The display is rebuilt once, after the changes of the current message are all made.</summary>
        Friend Sub RequestFill()
            _dirty = True
            If IsHandleCreated AndAlso Not _posted Then
                _posted = True
                BeginInvoke(New MethodInvoker(AddressOf FillNow))
            End If
        End Sub

        Friend Sub FillNow()
            _posted = False
            If Not _dirty OrElse View Is Nothing Then Return
            _dirty = False
            View.Rebuild()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            FillNow()
        End Sub

        Public Overrides Sub Refresh()
            FillNow()
            MyBase.Refresh()
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub. In XtraGrid they bracket designer
        ''' initialization so the grid holds back its updates until EndInit; here, changes made
        ''' between the two take effect as they are made.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Dim bl = TryCast(_list, IBindingList)
            If disposing AndAlso bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf ListChanged
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The grid's record navigator: the designers only set its look.</summary>
    Public Class GridNavigator
        Public Property Margin As Padding
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ButtonStyle As XtraEditors.Controls.BorderStyles
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Friend View As ColumnView
        Private _caption As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75

        Public ReadOnly Property AppearanceCell As New AppearanceObjectEx
        Public ReadOnly Property AppearanceHeader As New AppearanceObjectEx
        Public Property FieldName As String = ""
        Public Property MaxWidth As Integer
        Public Property MinWidth As Integer = 20
        Public Property Name As String
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public Property UnboundType As Data.UnboundColumnType

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                View?.RequestFill()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                View?.RequestFill()
            End Set
        End Property

        ''' <summary>The place among the visible columns; a visible column without one comes last.</summary>
        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                View?.RequestFill()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                View?.RequestFill()
            End Set
        End Property

        Friend ReadOnly Property DisplayCaption As String
            Get
                Return If(String.IsNullOrEmpty(_caption), FieldName, _caption)
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = _view
            MyBase.InsertItem(index, item)
            _view.RequestFill()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _view.RequestFill()
        End Sub
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property AllowGroup As DefaultBoolean
        Public Property AllowMerge As DefaultBoolean
        Public Property AllowMove As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowSort As DefaultBoolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowCaption As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>
        ''' These are empty here as well. XtraGrid views also hold back their updates between the
        ''' two calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' What grid and card views share: columns, the rows of the bound list (a row handle is the row's index in the
    ''' list), the focused row and the events. Each view fills the DataGridView its own way and maps its cells back.
    ''' </summary>
    Public MustInherit Class ColumnView
        Inherits BaseView

        Private Const InvalidHandle As Integer = Integer.MinValue
        Private _grid As GridControl
        Private _focused As Integer = InvalidHandle
        Private _focusedItem As Object
        Private _count As Integer
        Private _pushing As Boolean
        ''' <summary>The column of the cell last focused by the user.</summary>
        Friend FocusedColumn As GridColumn
        ''' <summary>True while the view itself changes the DataGridView, whose events are then not the user's.</summary>
        Friend Filling As Boolean

        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event RowCountChanged As EventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event KeyDown As KeyEventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public Property Name As String
        Public Property ActiveFilterEnabled As Boolean = True
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Friend MustOverride ReadOnly Property Behavior As ColumnViewOptionsBehavior

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me
                RequestFill()
            End Set
        End Property

        Private ReadOnly Property List As IList
            Get
                If _grid Is Nothing OrElse _grid.View IsNot Me Then Return Nothing
                Return _grid.List
            End Get
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Dim l = List
                Return If(l Is Nothing, 0, l.Count)
            End Get
        End Property

        ''' <summary>
        ''' DataRowCount always equals RowCount here, because this stub neither groups nor filters
        ''' rows. In XtraGrid the two differ once group rows are shown.
        ''' </summary>
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return TryCast(List(rowHandle), DataRowView)?.Row
        End Function

        ''' <summary>Creates one visible column per field of the bound data, in the data's order.</summary>
        Public Sub PopulateColumns()
            Columns.Clear()
            If _grid Is Nothing Then Return
            For Each pd As PropertyDescriptor In _grid.Fields
                Columns.Add(New GridColumn With {.FieldName = pd.Name, .Name = "col" & pd.Name, .Visible = True, .VisibleIndex = Columns.Count})
            Next
        End Sub

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < RowCount Then MoveFocus(value, True)
            End Set
        End Property

        Public ReadOnly Property FocusedValue As Object
            Get
                Return CellValue(_focused, FocusedColumn)
            End Get
        End Property

        Public Sub DeleteRow(rowHandle As Integer)
            If rowHandle >= 0 AndAlso rowHandle < RowCount Then List.RemoveAt(rowHandle)
        End Sub

        Public Overridable Sub DeleteSelectedRows()
            DeleteRow(_focused)
        End Sub

        ''' <summary>Ends the edit in progress and writes its value into the bound row.</summary>
        Public Sub CloseEditor()
            If _grid IsNot Nothing AndAlso _grid.Dgv.IsCurrentCellInEditMode Then _grid.Dgv.EndEdit()
        End Sub

        Friend Function CellValue(rowHandle As Integer, col As GridColumn) As Object
            Dim pd = Field(col)
            If pd Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return pd.GetValue(List(rowHandle))
        End Function

        Friend Function FieldType(col As GridColumn) As Type
            Return Field(col)?.PropertyType
        End Function

        Private Function Field(col As GridColumn) As PropertyDescriptor
            If col Is Nothing OrElse _grid Is Nothing Then Return Nothing
            Return _grid.Fields.Find(col.FieldName, True)
        End Function

        Friend Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.VisibleIndex < 0, Integer.MaxValue, c.VisibleIndex)).ToList()
        End Function

        Friend Function CanEdit(col As GridColumn) As Boolean
            Return col IsNot Nothing AndAlso Behavior.Editable AndAlso Not Behavior.ReadOnly AndAlso
                col.OptionsColumn.AllowEdit AndAlso Not col.OptionsColumn.ReadOnly
        End Function

        Friend Sub RequestFill()
            _grid?.RequestFill()
        End Sub

        ' ---- focus and data changes ----

        Private Function ItemAt(rowHandle As Integer) As Object
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Dim item = List(rowHandle)
            Return If(TypeOf item Is DataRowView, DirectCast(item, DataRowView).Row, item)
        End Function

        ''' <summary>Focuses a row; FocusedRowChanged is raised when the handle or the row under it changes.</summary>
        Private Sub MoveFocus(rowHandle As Integer, showIt As Boolean)
            Dim prev = _focused
            Dim prevItem = _focusedItem
            _focused = rowHandle
            _focusedItem = ItemAt(rowHandle)
            If showIt Then ShowFocus() Else _grid?.Dgv.Invalidate()
            If prev <> rowHandle OrElse prevItem IsNot _focusedItem Then
                RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs())
            End If
        End Sub

        ''' <summary>After a change of the data: keeps the focus in range and reports a new row count.</summary>
        Private Sub Settle(target As Integer)
            Dim count = RowCount
            If count = 0 Then
                target = InvalidHandle
            ElseIf target < 0 Then
                target = 0
            ElseIf target >= count Then
                target = count - 1
            End If
            MoveFocus(target, True)
            If count <> _count Then
                _count = count
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Friend Sub OnDataSourceChanged()
            If Columns.Count = 0 Then PopulateColumns()
            RequestFill()
            _focusedItem = Nothing
            Settle(0)
        End Sub

        ''' <summary>Follows the bound list: the focused row stays on the same data row while others come and go.</summary>
        Friend Sub OnListChanged(e As ListChangedEventArgs)
            Dim target = _focused
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If Not _pushing Then RequestFill()
                    Return
                Case ListChangedType.ItemAdded
                    If _focused >= 0 AndAlso e.NewIndex <= _focused Then target += 1
                Case ListChangedType.ItemDeleted
                    If _focused >= 0 AndAlso e.NewIndex < _focused Then target -= 1
                Case Else
                    For i = 0 To RowCount - 1
                        If _focusedItem IsNot Nothing AndAlso ItemAt(i) Is _focusedItem Then target = i
                    Next
            End Select
            If Not _pushing Then RequestFill()
            Settle(target)
        End Sub

        ''' <summary>Puts the DataGridView's current cell on the focused row.</summary>
        Friend Sub ShowFocus()
            If _grid Is Nothing OrElse _grid.Dirty Then Return
            Dim cell = FocusCell(_grid.Dgv, _focused)
            Filling = True
            Try
                If cell IsNot _grid.Dgv.CurrentCell Then _grid.Dgv.CurrentCell = cell
            Catch ex As InvalidOperationException
                ' the DataGridView refuses while inside one of its own events; its highlight then lags one step
            Finally
                Filling = False
            End Try
            _grid.Dgv.Invalidate()
        End Sub

        ' ---- the display ----

        ''' <summary>Rebuilds the DataGridView from the columns and the rows.</summary>
        Friend Sub Rebuild()
            Dim dgv = _grid.Dgv
            If dgv.IsCurrentCellInEditMode Then dgv.EndEdit()
            Filling = True
            Try
                dgv.Rows.Clear()
                dgv.Columns.Clear()
                Fill(dgv)
            Finally
                Filling = False
            End Try
            ShowFocus()
        End Sub

        Friend MustOverride Sub Fill(dgv As DataGridView)
        Friend MustOverride Function FocusCell(dgv As DataGridView, rowHandle As Integer) As DataGridViewCell
        ''' <summary>The row handle and column of a DataGridView cell; False where the cell shows no row.</summary>
        Friend MustOverride Function HitCell(row As Integer, column As Integer, ByRef rowHandle As Integer, ByRef col As GridColumn) As Boolean

        Friend Overridable Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
        End Sub

        Friend Overridable Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
        End Sub

        ' ---- the user's actions in the DataGridView ----

        Friend Sub OnCurrentCellChanged()
            Dim cell = _grid.Dgv.CurrentCell
            If Filling OrElse _grid.Dirty OrElse cell Is Nothing Then Return
            Dim h As Integer, col As GridColumn = Nothing
            If Not HitCell(cell.RowIndex, cell.ColumnIndex, h, col) OrElse h >= RowCount Then Return
            If col IsNot Nothing Then FocusedColumn = col
            MoveFocus(h, False)
        End Sub

        Friend Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If Filling Then Return
            Dim h As Integer, col As GridColumn = Nothing
            If Not HitCell(e.RowIndex, e.ColumnIndex, h, col) OrElse Not CanEdit(col) Then
                e.Cancel = True
                Return
            End If
            FocusedColumn = col
            Dim ce As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, ce)
            e.Cancel = ce.Cancel
        End Sub

        ''' <summary>An edited cell is written into its row; an edit in the new-item row adds a row to the table.</summary>
        Friend Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            Dim h As Integer, col As GridColumn = Nothing
            If Filling OrElse e.RowIndex < 0 OrElse Not HitCell(e.RowIndex, e.ColumnIndex, h, col) OrElse col Is Nothing Then Return
            Dim value = If(_grid.Dgv(e.ColumnIndex, e.RowIndex).Value, DBNull.Value)
            _pushing = True
            Try
                ' A handle at or past RowCount stands for the new-item row in this stub. XtraGrid
                ' gives that row the negative GridControl.NewItemRowHandle instead.
                If h >= RowCount Then
                    Dim table = TryCast(List, DataView)?.Table
                    If table Is Nothing Then Return
                    Dim row = table.NewRow()
                    row(col.FieldName) = value
                    table.Rows.Add(row)
                    FocusedColumn = col
                    RequestFill()
                    MoveFocus(RowCount - 1, False)
                Else
                    Field(col).SetValue(List(h), value)
                End If
            Finally
                _pushing = False
            End Try
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs())
        End Sub

        Friend Sub OnKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
    End Class

    ''' <summary>Options shared by the views' OptionsBehavior.</summary>
    Public Class ColumnViewOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property Editable As Boolean = True
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    ''' <summary>
    ''' The stub only stores these filter options, since it has no filter editor, auto-filter row or
    ''' filter popups to apply them to.
    ''' </summary>
    Public Class ColumnViewOptionsFilter
        Public Property AllowAutoFilterConditionChange As DefaultBoolean
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowFilterIncrementalSearch As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowMultiSelectInCheckedFilterPopup As Boolean = True
    End Class

    ''' <summary>
    ''' AllowFindPanel lets the user open XtraGrid's find panel. This stub draws no find panel, so
    ''' these settings are only stored.
    ''' </summary>
    Public Class ColumnViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property HighlightFindResults As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
    End Class

    ''' <summary>
    ''' Unlike XtraGrid's args, which carry the previous and the new focused row handles, these
    ''' carry nothing. Handlers must read FocusedRowHandle from the view.
    ''' </summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Unlike XtraGrid's args, which give the row handle, column and new value, these carry
    ''' nothing. Handlers must read the view instead.
    ''' </summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' XtraGrid's custom-draw args also give the row handle, column, graphics, bounds and a Handled
    ''' flag for custom painting. This stub passes only the value and an appearance whose colours
    ''' the handler may change.
    ''' </summary>
    Public Class RowCellCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(cellValue As Object, appearance As AppearanceObject)
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property CellValue As Object
    End Class

    Public Enum GridAnimationType
        AnimateAllContent
        AnimateFocusedItem
    End Enum

    Public Enum ScrollVisibility
        Auto
        Always
        Never
    End Enum

    Public Enum ShowButtonModeEnum
        ShowOnlyInEditor
    End Enum

    Public Enum ShowFilterPanelMode
        Never
    End Enum

    ''' <summary>Colours and alignment read from the designers' appearance objects.</summary>
    Friend Module AppearanceUse
        ''' <summary>The first colour that is set.</summary>
        Function Pick(ParamArray colors As Color()) As Color
            For Each c In colors
                If Not c.IsEmpty Then Return c
            Next
            Return Color.Empty
        End Function

        Function Align(app As AppearanceObject, fallback As DataGridViewContentAlignment) As DataGridViewContentAlignment
            If app.Options Is Nothing OrElse Not app.Options.UseTextOptions OrElse app.TextOptions Is Nothing Then Return fallback
            Select Case app.TextOptions.HAlignment
                Case HorzAlignment.Center
                    Return DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Far
                    Return DataGridViewContentAlignment.MiddleRight
                Case Else
                    Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        Function FontOf(app As AppearanceObject, fallback As Font) As Font
            If app.Options IsNot Nothing AndAlso app.Options.UseFont AndAlso app.Font IsNot Nothing Then Return app.Font
            Return fallback
        End Function
    End Module

End Namespace
