' Stand-in for the DevExpress XtraGrid views (DevExpress.XtraGrid.Views.Grid and .Views.Card): the table view and
' the card view, with the members and options the program uses, each showing the bound rows in the GridControl's
' DataGridView.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>A table: one line per row, one cell per visible column.</summary>
    Public Class GridView
        Inherits ColumnView

        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsLayout As New OptionsLayoutGrid
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Property DetailHeight As Integer
        Public Property FixedLineWidth As Integer
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupFormat As String
        Public Property HorzScrollVisibility As ScrollVisibility
        Public Property ScrollStyle As ScrollStyleFlags

        Friend Overrides ReadOnly Property Behavior As ColumnViewOptionsBehavior
            Get
                Return OptionsBehavior
            End Get
        End Property

        ''' <summary>Sizes each visible column to its widest text (caption or value).</summary>
        Public Sub BestFitColumns()
            If GridControl Is Nothing Then Return
            Dim cellFont = GridControl.Font
            Dim headFont = FontOf(Appearance.HeaderPanel, cellFont)
            For Each col In VisibleColumns()
                Dim w = TextRenderer.MeasureText(col.DisplayCaption, headFont).Width
                For h = 0 To RowCount - 1
                    w = Math.Max(w, TextRenderer.MeasureText(Convert.ToString(CellValue(h, col)), cellFont).Width)
                Next
                col.Width = Math.Max(w + 12, col.MinWidth)
            Next
        End Sub

        ''' <summary>With MultiSelect the selected lines, else the focused row.</summary>
        Public Overrides Sub DeleteSelectedRows()
            Dim picked As New List(Of Integer)
            If OptionsSelection.MultiSelect AndAlso GridControl IsNot Nothing AndAlso Not GridControl.Dirty Then
                For Each r As DataGridViewRow In GridControl.Dgv.SelectedRows
                    If r.Index < RowCount Then picked.Add(r.Index)
                Next
            End If
            If picked.Count = 0 Then picked.Add(FocusedRowHandle)
            For Each h In picked.OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub

        Friend Overrides Sub Fill(dgv As DataGridView)
            Dim back = Pick(Appearance.Row.BackColor, Color.White)
            Dim fore = Pick(Appearance.Row.ForeColor, Color.Black)
            dgv.BackgroundColor = Pick(Appearance.Empty.BackColor, Color.White)
            dgv.BorderStyle = If(BorderStyle = XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            dgv.CellBorderStyle = DataGridViewCellBorderStyle.Single
            dgv.ColumnHeadersVisible = True
            dgv.RowHeadersVisible = OptionsView.ShowIndicator
            dgv.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgv.MultiSelect = OptionsSelection.MultiSelect
            dgv.ScrollBars = If(HorzScrollVisibility = ScrollVisibility.Never, ScrollBars.Vertical, ScrollBars.Both)
            With dgv.DefaultCellStyle
                .BackColor = back
                .ForeColor = fore
                .Alignment = Align(Appearance.Row, DataGridViewContentAlignment.MiddleLeft)
                .SelectionBackColor = If(OptionsSelection.EnableAppearanceFocusedRow, Pick(Appearance.FocusedRow.BackColor, SystemColors.Highlight), back)
                .SelectionForeColor = If(OptionsSelection.EnableAppearanceFocusedRow, Pick(Appearance.FocusedRow.ForeColor, SystemColors.HighlightText), fore)
            End With
            With dgv.ColumnHeadersDefaultCellStyle
                .BackColor = Pick(Appearance.HeaderPanel.BackColor, SystemColors.Control)
                .ForeColor = Pick(Appearance.HeaderPanel.ForeColor, SystemColors.ControlText)
                .Font = FontOf(Appearance.HeaderPanel, dgv.Font)
                .Alignment = Align(Appearance.HeaderPanel, DataGridViewContentAlignment.MiddleLeft)
            End With
            Dim cols = VisibleColumns()
            For Each col In cols
                ' Columns are never sortable here. XtraGrid sorts on a header click unless the
                ' view's or the column's AllowSort option forbids it.
                Dim c As New DataGridViewTextBoxColumn With {.HeaderText = col.DisplayCaption, .Tag = col, .ValueType = FieldType(col),
                    .SortMode = DataGridViewColumnSortMode.NotSortable, .FillWeight = Math.Max(col.Width, 1), .MinimumWidth = Math.Max(col.MinWidth, 2)}
                c.DefaultCellStyle.BackColor = col.AppearanceCell.BackColor
                c.DefaultCellStyle.ForeColor = col.AppearanceCell.ForeColor
                If Not OptionsSelection.EnableAppearanceFocusedRow Then c.DefaultCellStyle.SelectionBackColor = col.AppearanceCell.BackColor
                If col.AppearanceCell.FontStyleDelta <> FontStyle.Regular Then c.DefaultCellStyle.Font = New Font(dgv.Font, col.AppearanceCell.FontStyleDelta)
                c.HeaderCell.Style.BackColor = col.AppearanceHeader.BackColor
                c.ReadOnly = Not CanEdit(col)
                dgv.Columns.Add(c)
            Next
            If cols.Count = 0 Then Return
            For h = 0 To RowCount - 1
                Dim row = h
                dgv.Rows.Add(cols.Select(Function(col) CellValue(row, col)).ToArray())
            Next
            ' The new-item row: a blank line after the rows; a value typed into it adds a row to the table.
            If OptionsView.NewItemRowPosition = NewItemRowPosition.Bottom AndAlso Behavior.Editable AndAlso Not Behavior.ReadOnly Then
                dgv.Rows.Add()
            End If
        End Sub

        Friend Overrides Function FocusCell(dgv As DataGridView, rowHandle As Integer) As DataGridViewCell
            If rowHandle < 0 OrElse rowHandle >= dgv.Rows.Count OrElse dgv.Columns.Count = 0 Then Return Nothing
            Dim c = dgv.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is FocusedColumn)
            Return dgv(If(c Is Nothing, 0, c.Index), rowHandle)
        End Function

        Friend Overrides Function HitCell(row As Integer, column As Integer, ByRef rowHandle As Integer, ByRef col As GridColumn) As Boolean
            If row < 0 OrElse column < 0 Then Return False
            rowHandle = row
            col = TryCast(GridControl.Dgv.Columns(column).Tag, GridColumn)
            Return True
        End Function
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Inherits ColumnViewOptionsBehavior
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean
        Public Property AllowFixedGroups As DefaultBoolean
        Public Property AllowGroupExpandAnimation As DefaultBoolean
        Public Property AllowPartialGroups As DefaultBoolean
    End Class

    ''' <summary>
    ''' The stub only stores these options, so headers neither move, sort, group nor filter.
    ''' XtraGrid enables each of these by default.
    ''' </summary>
    Public Class GridOptionsCustomization
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowSort As Boolean = True
    End Class

    Public Class OptionsLayoutGrid
        Public ReadOnly Property Columns As New OptionsColumnLayout
    End Class

    Public Class OptionsColumnLayout
        Public Property AddNewColumns As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property ShowAddNewSummaryItem As DefaultBoolean
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property MultiSelect As Boolean
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean
        Public Property ShowCheckBoxSelectorInPrintExport As DefaultBoolean
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    ''' <summary>
    ''' Of these options, only ShowIndicator and NewItemRowPosition are read here. XtraGrid also
    ''' shows a group panel above the headers by default and draws groups and detail buttons as
    ''' these options say.
    ''' </summary>
    Public Class GridOptionsView
        Public Property AllowGlyphSkinning As Boolean
        Public Property AnimationType As GridAnimationType
        Public Property BestFitMode As GridBestFitMode
        Public Property ColumnHeaderAutoHeight As DefaultBoolean
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowErrorPanel As DefaultBoolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowHorizontalLines As DefaultBoolean
        Public Property ShowIndicator As Boolean = True
    End Class

    Public Enum DrawFocusRectStyle
        None
    End Enum

    Public Enum GridBestFitMode
        Full
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
    End Enum

    Public Enum NewItemRowPosition
        None
        Bottom
    End Enum

    Public Enum ScrollStyleFlags
        LiveVertScroll
    End Enum

End Namespace

Namespace DevExpress.XtraGrid.Views.Card

    ''' <summary>
    ''' Cards stacked in one column: each card is a caption line (CardCaptionFormat) and a line per visible field;
    ''' a click anywhere in a card focuses its row.
    ''' </summary>
    Public Class CardView
        Inherits ColumnView

        Private Enum LineKind
            Caption
            Field
            Spacer
        End Enum

        Private Structure CardLine
            Public Kind As LineKind
            Public Handle As Integer
            Public Column As GridColumn
        End Structure

        Private ReadOnly _lines As New List(Of CardLine)
        Private ReadOnly _firstLine As New List(Of Integer)

        Public Event CustomDrawCardCaption As EventHandler(Of CardCaptionCustomDrawEventArgs)
        Public Event CustomDrawCardFieldValue As EventHandler(Of RowCellCustomDrawEventArgs)

        Public ReadOnly Property Appearance As New CardViewAppearances
        Public ReadOnly Property OptionsBehavior As New CardOptionsBehavior
        Public ReadOnly Property OptionsView As New CardOptionsView
        ''' <summary>{0} is the card's number from 1, {1}, {2}... the values of Columns(0), Columns(1)...</summary>
        Public Property CardCaptionFormat As String = ""
        Public Property CardInterval As Integer = 10
        Public Property CardScrollButtonBorderStyle As XtraEditors.Controls.BorderStyles
        Public Property CardWidth As Integer = 200
        ''' <summary>
        ''' The stub only stores these card options: it stacks every card in one column as wide as
        ''' the control. XtraGrid's CardView instead lays cards out CardWidth wide side by side, in
        ''' up to MaximumCardColumns columns.
        ''' </summary>
        Public Property MaximumCardColumns As Integer = -1
        Public Property PaintStyleName As String
        Public Property VertScrollVisibility As ScrollVisibility

        Friend Overrides ReadOnly Property Behavior As ColumnViewOptionsBehavior
            Get
                Return OptionsBehavior
            End Get
        End Property

        Private Function CaptionText(rowHandle As Integer) As String
            Dim args As New List(Of Object) From {rowHandle + 1}
            For Each col In Columns
                args.Add(Convert.ToString(CellValue(rowHandle, col)))
            Next
            Return String.Format(If(String.IsNullOrEmpty(CardCaptionFormat), "{0}", CardCaptionFormat), args.ToArray())
        End Function

        Friend Overrides Sub Fill(dgv As DataGridView)
            _lines.Clear()
            _firstLine.Clear()
            dgv.BackgroundColor = Pick(Appearance.EmptySpace.BackColor, Color.White)
            dgv.BorderStyle = If(BorderStyle = XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            dgv.CellBorderStyle = DataGridViewCellBorderStyle.None
            dgv.ColumnHeadersVisible = False
            dgv.RowHeadersVisible = False
            dgv.SelectionMode = DataGridViewSelectionMode.CellSelect
            dgv.MultiSelect = False
            dgv.ScrollBars = If(VertScrollVisibility = ScrollVisibility.Never, ScrollBars.None, ScrollBars.Vertical)
            If OptionsView.ShowFieldCaptions Then
                dgv.Columns.Add(New DataGridViewTextBoxColumn With {.ReadOnly = True, .FillWeight = 40, .SortMode = DataGridViewColumnSortMode.NotSortable})
            End If
            dgv.Columns.Add(New DataGridViewTextBoxColumn With {.FillWeight = 60, .SortMode = DataGridViewColumnSortMode.NotSortable})
            Dim valueColumn = dgv.Columns.Count - 1
            Dim cols = VisibleColumns()
            For h = 0 To RowCount - 1
                _firstLine.Add(_lines.Count)
                AddLine(dgv, LineKind.Caption, h, Nothing, CaptionText(h))
                For Each col In cols
                    Dim v = CellValue(h, col)
                    If Not OptionsView.ShowEmptyFields AndAlso String.IsNullOrEmpty(Convert.ToString(v)) Then Continue For
                    Dim r = AddLine(dgv, LineKind.Field, h, col, v)
                    r.Cells(valueColumn).ValueType = FieldType(col)
                    r.Cells(valueColumn).ReadOnly = Not CanEdit(col)
                    If valueColumn > 0 AndAlso col.OptionsColumn.ShowCaption Then r.Cells(0).Value = col.DisplayCaption
                Next
                If CardInterval > 0 AndAlso h < RowCount - 1 Then
                    Dim r = AddLine(dgv, LineKind.Spacer, h, Nothing, Nothing)
                    r.MinimumHeight = 2
                    r.Height = Math.Max(CardInterval, 2)
                End If
            Next
        End Sub

        Private Function AddLine(dgv As DataGridView, kind As LineKind, rowHandle As Integer, col As GridColumn, value As Object) As DataGridViewRow
            _lines.Add(New CardLine With {.Kind = kind, .Handle = rowHandle, .Column = col})
            Dim r = dgv.Rows(dgv.Rows.Add())
            r.Cells(dgv.Columns.Count - 1).Value = value
            If kind <> LineKind.Field Then r.ReadOnly = True
            Return r
        End Function

        Friend Overrides Function FocusCell(dgv As DataGridView, rowHandle As Integer) As DataGridViewCell
            If rowHandle < 0 OrElse rowHandle >= _firstLine.Count Then Return Nothing
            Dim line = _firstLine(rowHandle)
            For i = line To _lines.Count - 1
                If _lines(i).Handle <> rowHandle Then Exit For
                If _lines(i).Column IsNot Nothing AndAlso _lines(i).Column Is FocusedColumn Then line = i
            Next
            Return dgv(dgv.Columns.Count - 1, line)
        End Function

        Friend Overrides Function HitCell(row As Integer, column As Integer, ByRef rowHandle As Integer, ByRef col As GridColumn) As Boolean
            If row < 0 OrElse row >= _lines.Count Then Return False
            rowHandle = _lines(row).Handle
            col = If(column = GridControl.Dgv.Columns.Count - 1, _lines(row).Column, Nothing)
            Return True
        End Function

        ''' <summary>Field lines take the card's colours, then the program's CustomDrawCardFieldValue.</summary>
        Friend Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= _lines.Count Then Return
            Dim line = _lines(e.RowIndex)
            Dim app As New AppearanceObject With {.BackColor = Pick(Appearance.Card.BackColor, Color.White)}
            If line.Kind = LineKind.Spacer Then
                app.BackColor = GridControl.Dgv.BackgroundColor
            ElseIf line.Kind = LineKind.Field AndAlso e.ColumnIndex < GridControl.Dgv.Columns.Count - 1 Then
                app.BackColor = Pick(Appearance.FieldCaption.BackColor, app.BackColor)
                app.ForeColor = Pick(Appearance.FieldCaption.ForeColor, Appearance.Card.ForeColor, Color.Black)
                e.CellStyle.Font = FontOf(Appearance.FieldCaption, e.CellStyle.Font)
            ElseIf line.Kind = LineKind.Field Then
                app.ForeColor = Pick(line.Column.AppearanceCell.ForeColor, Appearance.FieldValue.ForeColor, Appearance.Card.ForeColor, Color.Black)
                e.CellStyle.Alignment = Align(Appearance.FieldValue, DataGridViewContentAlignment.MiddleLeft)
                RaiseEvent CustomDrawCardFieldValue(Me, New RowCellCustomDrawEventArgs(e.Value, app))
            End If
            e.CellStyle.BackColor = app.BackColor
            e.CellStyle.SelectionBackColor = app.BackColor
            e.CellStyle.ForeColor = app.ForeColor
            e.CellStyle.SelectionForeColor = app.ForeColor
        End Sub

        ''' <summary>Caption lines are painted across the card in the (focused) caption colours, then the program's CustomDrawCardCaption.</summary>
        Friend Overrides Sub OnRowPostPaint(e As DataGridViewRowPostPaintEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= _lines.Count OrElse _lines(e.RowIndex).Kind <> LineKind.Caption Then Return
            Dim h = _lines(e.RowIndex).Handle
            Dim focused = h = FocusedRowHandle
            Dim src = If(focused, Appearance.FocusedCardCaption, Appearance.CardCaption)
            Dim app As New AppearanceObject With {
                .BackColor = Pick(src.BackColor, If(focused, SystemColors.Highlight, Color.Gainsboro)),
                .ForeColor = Pick(src.ForeColor, If(focused, SystemColors.HighlightText, Color.Black)),
                .BorderColor = Pick(src.BorderColor, src.BackColor, Color.Gray)}
            RaiseEvent CustomDrawCardCaption(Me, New CardCaptionCustomDrawEventArgs(h, app))
            Dim dgv = GridControl.Dgv
            Dim r As New Rectangle(e.RowBounds.X, e.RowBounds.Y, Math.Min(e.RowBounds.Width, dgv.Columns.Cast(Of DataGridViewColumn).Sum(Function(c) c.Width)) - 1, e.RowBounds.Height - 1)
            Using b As New SolidBrush(app.BackColor), p As New Pen(app.BorderColor), f As New Font(dgv.Font, FontStyle.Bold)
                e.Graphics.FillRectangle(b, r)
                e.Graphics.DrawRectangle(p, r)
                TextRenderer.DrawText(e.Graphics, Convert.ToString(dgv(dgv.Columns.Count - 1, e.RowIndex).Value), FontOf(Appearance.CardCaption, f), r, app.ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End Using
        End Sub
    End Class

    Public Class CardViewAppearances
        Public ReadOnly Property Card As New AppearanceObject
        Public ReadOnly Property CardCaption As New AppearanceObject
        Public ReadOnly Property CardExpandButton As New AppearanceObject
        Public ReadOnly Property EmptySpace As New AppearanceObject
        Public ReadOnly Property FieldCaption As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
        Public ReadOnly Property FocusedCardCaption As New AppearanceObject
        Public ReadOnly Property HideSelectionCardCaption As New AppearanceObject
        Public ReadOnly Property SelectedCardCaption As New AppearanceObject
        Public ReadOnly Property SeparatorLine As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
    End Class

    Public Class CardOptionsBehavior
        Inherits ColumnViewOptionsBehavior
        Public Property FieldAutoHeight As Boolean
        Public Property FocusLeaveOnTab As Boolean
        Public Property Sizeable As Boolean = True
    End Class

    ''' <summary>
    ''' Only ShowEmptyFields and ShowFieldCaptions are read here. The stub draws no expand button on
    ''' its cards, unlike XtraGrid.
    ''' </summary>
    Public Class CardOptionsView
        Public Property AnimationType As GridAnimationType
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowEmptyFields As Boolean = True
        Public Property ShowFieldCaptions As Boolean = True
        Public Property ShowFieldHints As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzScrollBar As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property ShowQuickCustomizeButton As Boolean = True
    End Class

    ''' <summary>
    ''' These args have no Handled flag, graphics or bounds, so a handler can only change the
    ''' colours. The caption is always painted by the stub after the event, whereas XtraGrid lets a
    ''' handler paint the caption itself.
    ''' </summary>
    Public Class CardCaptionCustomDrawEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property RowHandle As Integer
    End Class

End Namespace
