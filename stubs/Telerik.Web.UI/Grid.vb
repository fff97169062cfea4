' Stand-in for Telerik.Web.UI, written from the page's calls: the documents and external-links grids.
' Sorting, filtering and grouping are not rebuilt; their settings are plain properties.
Namespace Telerik.Web.UI

    Public Enum GridItemType
        NestedView
    End Enum

    Public Enum GridKnownFunction
        Contains
    End Enum

    Public Enum GridPagerMode
        NextPrev
    End Enum

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class GridItemEventArgs
        Inherits EventArgs

        Public Sub New(item As GridItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As GridItem
    End Class

    ' An HTML table of MasterTableView's columns: a header row, one row per item of the page shown, a line when
    ' there are no records, and a pager that posts back __doPostBack('<UniqueID>', 'Next' or 'Prev').
    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer, IPostBackEventHandler

        Private _bound As Boolean
        Private _pageCount As Integer

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Table)
        End Sub

        Public Property Skin As String
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property DataSource As Object
        Public ReadOnly Property MasterTableView As New GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu

        Public Event NeedDataSource(source As Object, e As GridNeedDataSourceEventArgs)
        Public Event ItemDataBound(sender As Object, e As GridItemEventArgs)

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return MasterTableView.Columns
            End Get
        End Property

        Public Property AllowPaging As Boolean
            Get
                Return If(ViewState("AllowPaging"), False)
            End Get
            Set(value As Boolean)
                ViewState("AllowPaging") = value
            End Set
        End Property

        Public Property PageSize As Integer
            Get
                Return If(ViewState("PageSize"), 10)
            End Get
            Set(value As Integer)
                ViewState("PageSize") = value
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return If(ViewState("CurrentPageIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        ' Binds when first shown and, on a postback, before the postback events: the controls in the rows
        ' must exist again to receive them.
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not _bound Then Rebind()
        End Sub

        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            _bound = True
            Controls.Clear()
            MasterTableView.Items.Clear()
            MasterTableView.DataKeyValues.Clear()

            Dim source = DataSource
            If TypeOf source Is ComponentModel.IListSource Then source = CType(source, ComponentModel.IListSource).GetList()
            Dim rows = If(source Is Nothing, New List(Of Object), CType(source, IEnumerable).Cast(Of Object)().ToList())
            Dim size = If(AllowPaging, PageSize, Math.Max(rows.Count, 1))
            _pageCount = Math.Max(1, CInt(Math.Ceiling(rows.Count / size)))
            CurrentPageIndex = Math.Max(0, Math.Min(CurrentPageIndex, _pageCount - 1))

            ' Rows are made again from the data on every request, so they keep no view state.
            Dim header As New TableRow With {.EnableViewState = False}
            Controls.Add(header)
            For Each column In Columns
                Dim cell As New TableHeaderCell With {.Text = column.HeaderText}
                cell.ApplyStyle(column.HeaderStyle)
                header.Cells.Add(cell)
            Next

            For Each dataItem In rows.Skip(CurrentPageIndex * size).Take(size)
                Dim index = MasterTableView.Items.Count
                Dim item As New GridDataItem With {.ID = "i" & index, .ItemIndex = index, .OwnerTableView = MasterTableView, .DataItem = dataItem, .EnableViewState = False}
                For Each column In Columns
                    Dim cell As New TableCell
                    cell.ApplyStyle(column.ItemStyle)
                    item.Cells.Add(cell)
                    column.InitializeCell(cell, dataItem)
                Next
                Dim keys As New Hashtable
                For Each name In MasterTableView.DataKeyNames
                    keys(name) = DataBinder.Eval(dataItem, name)
                Next
                MasterTableView.DataKeyValues.Add(keys)
                MasterTableView.Items.Add(item)
                Controls.Add(item)
                item.DataBind()
                ' This stub raises ItemDataBound only for data rows. Telerik's RadGrid also raises
                ' it for header, footer and pager items, so handlers that test the item type never
                ' see those types here.
                RaiseEvent ItemDataBound(Me, New GridItemEventArgs(item))
            Next
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each row As TableRow In Controls
                For i = 0 To Columns.Count - 1
                    row.Cells(i).Visible = Columns(i).Visible
                Next
                row.RenderControl(writer)
            Next
            If MasterTableView.Items.Count = 0 Then writer.Write("<tr><td colspan=""{0}"">No records to display.</td></tr>", Columns.Count)
            If AllowPaging AndAlso _pageCount > 1 Then
                writer.Write("<tr><td colspan=""{0}"">", Columns.Count)
                If CurrentPageIndex > 0 Then writer.Write("<a href=""{0}"">&lt; Prev</a> ", Page.ClientScript.GetPostBackClientHyperlink(Me, "Prev"))
                writer.Write("Page {0} of {1}", CurrentPageIndex + 1, _pageCount)
                If CurrentPageIndex < _pageCount - 1 Then writer.Write(" <a href=""{0}"">Next &gt;</a>", Page.ClientScript.GetPostBackClientHyperlink(Me, "Next"))
                writer.Write("</td></tr>")
            End If
        End Sub

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            CurrentPageIndex += If(eventArgument = "Next", 1, -1)
            Rebind()
        End Sub
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String() = {}
        Public Property ClientDataKeyNames As String()
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property SortExpressions As New List(Of String)
        Public ReadOnly Property GroupByExpressions As New List(Of String)
        ' By ItemIndex: that row's value for each of DataKeyNames.
        Public ReadOnly Property DataKeyValues As New List(Of Hashtable)
        Friend ReadOnly Property Items As New List(Of GridItem)

        ' NestedView is the only type asked for.
        Public Function GetItems(itemType As GridItemType) As GridItem()
            ' This stub ignores itemType and returns only GridNestedViewItem rows. Rebind makes
            ' only GridDataItem rows, so the stub always gives an empty array. Telerik's RadGrid
            ' returns the items of the type asked for.
            Return Items.OfType(Of GridNestedViewItem)().ToArray()
        End Function

        Public Function GetColumn(uniqueName As String) As GridColumn
            Return Columns.FindByUniqueName(uniqueName)
        End Function
    End Class

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        Public Function FindByUniqueName(uniqueName As String) As GridColumn
            Return Find(Function(column) column.UniqueName = uniqueName)
        End Function
    End Class

    Public Class GridColumn
        Public Property UniqueName As String
        Public Property HeaderText As String
        Public Property SortExpression As String
        Public Property DataField As String
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public Property AllowFiltering As Boolean
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property FilterControlWidth As Unit
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property ItemStyle As New TableItemStyle

        Friend Overridable Sub InitializeCell(cell As TableCell, dataItem As Object)
        End Sub
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn

        Public Property ItemTemplate As ITemplate

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            ItemTemplate?.InstantiateIn(cell)
        End Sub
    End Class

    Public Class GridBoundColumn
        Inherits GridColumn

        Public Property DataFormatString As String = "{0}"

        Friend Overrides Sub InitializeCell(cell As TableCell, dataItem As Object)
            cell.Text = String.Format(DataFormatString, DataBinder.Eval(dataItem, DataField))
        End Sub
    End Class

    Public Class GridDateTimeColumn
        Inherits GridBoundColumn
    End Class

    ' A row: the naming and binding container of the controls that its columns' templates make (Eval reads DataItem).
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer

        Public Property ItemIndex As Integer
        Public Property OwnerTableView As GridTableView
        Public Property DataItem As Object
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Default Public ReadOnly Property Item(columnUniqueName As String) As TableCell
            Get
                Return Cells(OwnerTableView.Columns.IndexOf(OwnerTableView.GetColumn(columnUniqueName)))
            End Get
        End Property
    End Class

    Public Class GridNestedViewItem
        Inherits GridItem

        Public Property ParentItem As GridDataItem
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property EnableRowHoverStyle As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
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

    Public Class GridFilterMenu
        Inherits RadMenu
    End Class

End Namespace
