' Stand-in for Telerik's RadGrid: asks the page for its rows (NeedDataSource), sorts and pages
' them, makes a row (GridItem) for each and instantiates each column's template in it, then
' binds it, so that the page's data-binding code runs with Container.DataItem.
Imports System.ComponentModel

Namespace Telerik.Web.UI
    Public Enum GridKnownFunction
        NoFilter
        Contains
        EqualTo
    End Enum

    Public Enum GridPagerMode
        NextPrev
        NumericPages
        NextPrevAndNumeric
        NextPrevNumericAndAdvanced
        Advanced
    End Enum

    Public Class GridPagerStyle
        Inherits TableItemStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum
        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property EnableRowHoverStyle As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    Public MustInherit Class GridColumn
        Implements IParserAccessor
        Public Property UniqueName As String
        Public Property HeaderText As String
        Public Property DataField As String
        Public Property SortExpression As String
        Public Property DataType As Type
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property AllowFiltering As Boolean = True
        Public Property FilterControlWidth As Unit
        Public Property Visible As Boolean = True
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property ItemStyle As New TableItemStyle

        ' Markup inside a column's tag holds nothing that it keeps.
        Public Sub AddParsedSubObject(ByVal obj As Object) Implements IParserAccessor.AddParsedSubObject
        End Sub

        ' Fills a row's cell for this column before the row is bound.
        Friend MustOverride Sub InitializeCell(ByVal cell As TableCell)

        ' Sets what the cell shows once the row's data item is known.
        Friend Overridable Sub BindCell(ByVal cell As TableCell, ByVal dataItem As Object)
        End Sub
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn
        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(ByVal cell As TableCell)
            If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridDateTimeColumn
        Inherits GridColumn
        Public Property DataFormatString As String = "{0:d}"

        Friend Overrides Sub InitializeCell(ByVal cell As TableCell)
        End Sub

        Friend Overrides Sub BindCell(ByVal cell As TableCell, ByVal dataItem As Object)
            Dim value As Object = DataBinder.Eval(dataItem, DataField)
            cell.Text = If(IsDBNull(value) OrElse value Is Nothing, "&nbsp;", HttpUtility.HtmlEncode(String.Format(DataFormatString, value)))
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)
    End Class

    Public Class GridTableView
        Public Property NoRecordsTemplate As ITemplate
        Public Property DataKeyNames As String()
        Public Property ClientDataKeyNames As String()
        Public Property AllowFilteringByColumn As Boolean
        Public Property ShowHeadersWhenNoRecords As Boolean = True
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
    End Class

    ' One row of a grid; the binding container of its cells' controls.
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Private ReadOnly _dataItem As Object
        Private ReadOnly _index As Integer

        Public Sub New(ByVal dataItem As Object, ByVal index As Integer)
            _dataItem = dataItem
            _index = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
            Get
                Return _dataItem
            End Get
        End Property

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return _index
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return _index
            End Get
        End Property
    End Class

    Public Class GridItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As GridItem
        Public Sub New(ByVal item As GridItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub GridItemEventHandler(ByVal sender As Object, ByVal e As GridItemEventArgs)
    Public Delegate Sub GridNeedDataSourceEventHandler(ByVal sender As Object, ByVal e As EventArgs)

    Public Class RadGrid
        Inherits RadWebControl
        Implements INamingContainer, IPostBackEventHandler

        Private _rowCount As Integer

        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property PageSize As Integer = 10
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property DataSource As Object
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        ''' <summary>
        ''' None of these client settings has any effect here: rows cannot be selected, hovered,
        ''' resized or reordered in the browser, unlike Telerik's grid, which does these on the
        ''' client.
        ''' </summary>
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu

        Public Event NeedDataSource As GridNeedDataSourceEventHandler
        Public Event ItemDataBound As GridItemEventHandler

        Public Property SortExpression As String
            Get
                Return CStr(ViewState("SortExpression"))
            End Get
            Set(ByVal value As String)
                ViewState("SortExpression") = value
            End Set
        End Property

        Public Property SortDescending As Boolean
            Get
                Return CBool(If(ViewState("SortDescending"), False))
            End Get
            Set(ByVal value As Boolean)
                ViewState("SortDescending") = value
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return CInt(If(ViewState("CurrentPageIndex"), 0))
            End Get
            Set(ByVal value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return If(AllowPaging, Math.Max(1, CInt(Math.Ceiling(_rowCount / PageSize))), 1)
            End Get
        End Property

        ''' <summary>
        ''' This stub raises NeedDataSource on every load, postbacks included, and again after a
        ''' sort or page postback; Telerik's RadGrid raises it only when it needs data, such as on
        ''' first load, after Rebind, or on paging, sorting or filtering.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            Rebind()
        End Sub

        ' Asks for the rows again and rebuilds the grid from them.
        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, EventArgs.Empty)
            DataBind()
        End Sub

        ''' <summary>
        ''' No filtering happens here: AllowFilteringByColumn, CurrentFilterFunction and
        ''' AutoPostBackOnFilter change nothing, DataKeyNames is not read, and columns are never
        ''' generated from the data even when AutoGenerateColumns is set, all unlike Telerik's grid.
        ''' </summary>
        Public Overrides Sub DataBind()
            Controls.Clear()
            Dim data As List(Of Object) = Records()
            If Not String.IsNullOrEmpty(SortExpression) Then
                Dim key As Func(Of Object, Object) = Function(row) DataBinder.Eval(row, SortExpression)
                data = If(SortDescending, data.OrderByDescending(key, New ValueComparer), data.OrderBy(key, New ValueComparer)).ToList()
            End If
            _rowCount = data.Count
            CurrentPageIndex = Math.Min(CurrentPageIndex, PageCount - 1)
            If AllowPaging Then data = data.Skip(CurrentPageIndex * PageSize).Take(PageSize).ToList()
            If data.Count = 0 AndAlso MasterTableView.NoRecordsTemplate IsNot Nothing Then
                Dim empty As New TableRow
                Dim cell As New TableCell With {.ColumnSpan = VisibleColumns.Count}
                empty.Cells.Add(cell)
                MasterTableView.NoRecordsTemplate.InstantiateIn(cell)
                Controls.Add(empty)
            End If
            For index As Integer = 0 To data.Count - 1
                Dim item As New GridItem(data(index), index) With {.ID = "i" & index, .EnableViewState = False}
                item.CssClass = If(index Mod 2 = 0, "rgRow", "rgAltRow")
                For Each column As GridColumn In MasterTableView.Columns
                    Dim cell As New TableCell With {.Visible = column.Visible}
                    cell.MergeStyle(column.ItemStyle)
                    column.InitializeCell(cell)
                    item.Cells.Add(cell)
                Next
                Controls.Add(item)
                item.DataBind()
                For i As Integer = 0 To MasterTableView.Columns.Count - 1
                    MasterTableView.Columns(i).BindCell(item.Cells(i), item.DataItem)
                Next
                RaiseEvent ItemDataBound(Me, New GridItemEventArgs(item))
            Next
        End Sub

        Private Function Records() As List(Of Object)
            Dim source As Object = DataSource
            If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
            If source Is Nothing Then Return New List(Of Object)
            Return DirectCast(source, IEnumerable).Cast(Of Object)().ToList()
        End Function

        Private ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return MasterTableView.Columns.Where(Function(c) c.Visible).ToList()
            End Get
        End Property

        ' "Sort$UniqueName" sorts by that column (again: the other way); "Page$N" shows page N.
        Public Sub RaisePostBackEvent(ByVal eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim parts As String() = eventArgument.Split("$"c)
            If parts(0) = "Sort" Then
                Dim expression As String = MasterTableView.Columns.First(Function(c) c.UniqueName = parts(1)).SortExpression
                ' Repeated clicks on one column only flip between ascending and descending here;
                ' Telerik's grid by default also returns to unsorted on a third click.
                SortDescending = (expression = SortExpression) AndAlso Not SortDescending
                SortExpression = expression
            Else
                CurrentPageIndex = Integer.Parse(parts(1))
            End If
            Rebind()
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadGrid RadGrid_" & Skin)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            ' The header row is written even when there are no rows and ShowHeadersWhenNoRecords
            ' is False, unlike Telerik's grid, which then hides it.
            writer.Write("<table class=""rgMasterTable"" style=""width: 100%;""><thead><tr>")
            For Each column As GridColumn In VisibleColumns
                writer.Write("<th class=""rgHeader"">")
                If AllowSorting AndAlso Not String.IsNullOrEmpty(column.SortExpression) Then
                    writer.Write("<a href=""" & HttpUtility.HtmlAttributeEncode(Page.ClientScript.GetPostBackClientHyperlink(Me, "Sort$" & column.UniqueName)) & """>")
                    writer.WriteEncodedText(column.HeaderText)
                    writer.Write("</a>")
                Else
                    writer.WriteEncodedText(column.HeaderText)
                End If
                writer.Write("</th>")
            Next
            writer.Write("</tr></thead><tbody>")
            RenderChildren(writer)
            writer.Write("</tbody></table>")
            ' Only numbered page links are rendered, whatever PagerStyle.Mode says; Telerik draws
            ' next and previous buttons or the advanced pager according to the mode.
            If AllowPaging AndAlso PageCount > 1 Then
                writer.Write("<div class=""rgPager"">")
                For page As Integer = 0 To PageCount - 1
                    If page = CurrentPageIndex Then
                        writer.Write("<span class=""rgCurrentPage"">" & (page + 1) & "</span> ")
                    Else
                        writer.Write("<a href=""" & HttpUtility.HtmlAttributeEncode(Me.Page.ClientScript.GetPostBackClientHyperlink(Me, "Page$" & page)) & """>" & (page + 1) & "</a> ")
                    End If
                Next
                writer.Write("</div>")
            End If
        End Sub

        ' Orders values of a column: empty ones first, text case aside.
        Private Class ValueComparer
            Implements IComparer(Of Object)
            Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer(Of Object).Compare
                Dim xEmpty As Boolean = x Is Nothing OrElse IsDBNull(x), yEmpty As Boolean = y Is Nothing OrElse IsDBNull(y)
                If xEmpty OrElse yEmpty Then Return yEmpty.CompareTo(xEmpty)
                If TypeOf x Is String Then Return String.Compare(CStr(x), CStr(y), StringComparison.CurrentCultureIgnoreCase)
                Return Comparer.Default.Compare(x, y)
            End Function
        End Class
    End Class
End Namespace
