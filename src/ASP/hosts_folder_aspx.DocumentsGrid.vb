Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control112(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        ' Runs when the literal in a Modified By cell data-binds. The sender is that literal, and
        ' its BindingContainer is the grid row (GridItem), whose DataItem is the record shown in
        ' that row.
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The cell gets the HTML-encoded ModifiedBy text, or "&nbsp;" when that text is empty so
        ' the cell still renders content. DBNull.Value.ToString() returns an empty string, so a
        ' DBNull field also yields "&nbsp;", while a value such as a<b is written as a&lt;b. IIf
        ' evaluates all of its arguments before choosing, so the Eval call in the last argument
        ' runs even when the placeholder is chosen.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"ModifiedBy").ToString()) Is System.DBNull.Value) _
                        Or (System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"ModifiedBy").ToString()) = "")),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("ModifiedBy"))),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control111(ByVal __ctrl As System.Web.UI.Control)

        ' A new literal is built on every call, so each row that instantiates the item template
        ' gets its own control, bound to that row's DataItem.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control112

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        ' Adding through IParserAccessor places the literal in the cell container the template is
        ' instantiated into, as though it had been parsed from markup.
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the Modified By column, whose cell content comes from the item template rather
        ' than from the column's own rendering.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        ' The template calls __BuildControl__control111 once per row. The Nothing argument
        ' supplies no extraction method, so the column gives no two-way binding of cell values
        ' back to the data item.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control111), Nothing)

        ' DataField, UniqueName and SortExpression all name ModifiedBy. UniqueName is how the
        ' column is found in the Columns collection, SortExpression is what a header click sorts
        ' by, and DataField is the field that filtering applies to. Renaming the data field means
        ' changing all three together, along with the Eval strings in __DataBind__control112.
        __ctrl.DataField = "ModifiedBy"

        __ctrl.UniqueName = "ModifiedBy"

        __ctrl.SortExpression = "ModifiedBy"

        __ctrl.HeaderText = "Modified By"

        ' With the type declared as String, the filter compares this column as text.
        __ctrl.DataType = System.Type.GetType("System.String")

        ' With AutoPostBackOnFilter, leaving the filter box or pressing Enter posts back and
        ' applies the filter directly, without the user opening the filter menu.
        __ctrl.AutoPostBackOnFilter = true

        ' Contains matches anywhere in the value. Because GroupingSettings.CaseSensitive is set
        ' false in __BuildControl__control116, filtering on smi keeps a row whose value is Smith.
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As System.Web.UI.DataBoundLiteralControl

        ' The arguments (2,1) give two static strings and one data-bound string, rendered as
        ' static 0, then data 0, then static 1. A FileSize of 2048 therefore appears as a line
        ' break and indent, then 2048, then another line break and indent.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(2,1)

        __ctrl.TemplateControl = Me

        __ctrl.SetStaticString(0, vbCrLf & "                                                                    ")

        __ctrl.SetStaticString(1, vbCrLf & "                                                                ")

        ' The handler fills the data-bound slot when the literal data-binds, which happens as its
        ' grid row is bound. Without it the cell would render only the two whitespace strings.
        AddHandler __ctrl.DataBinding , New System.EventHandler(AddressOf Me.__DataBind__control115)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 34670, 233, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control115(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Unlike the Modified By binding, this one tests only for an empty string. A DBNull
        ' FileSize still gives "&nbsp;" because its ToString() is empty. A number such as 1024 is
        ' turned into the string 1024 and then HTML-encoded, which leaves it unchanged.
        target.SetDataBoundString(0, System.Convert.ToString(IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"FileSize").ToString()) = ""),"&nbsp;",System.Web.HttpUtility.HtmlEncode(Eval("FileSize").ToString())),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As System.Web.UI.Control)

        ' A fresh literal is built for each row, as with the Modified By template.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control115

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        ' The literal becomes the only child added to the cell container.
        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As Telerik.Web.UI.GridTemplateColumn

        ' Builds the File Size column, wired the same way as Modified By but bound to FileSize.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        ' The item template calls __BuildControl__control114 per row and has no extraction method,
        ' so cell values are display only.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control114), Nothing)

        ' All three names must stay equal to the field read by the Eval calls in
        ' __DataBind__control115.
        __ctrl.DataField = "FileSize"

        __ctrl.UniqueName = "FileSize"

        __ctrl.SortExpression = "FileSize"

        __ctrl.HeaderText = "File Size"

        ' FileSize is declared as String, so filtering is textual. With Contains, a filter of 10
        ' matches 10, 100 and 2100 alike, not only sizes equal to ten.
        __ctrl.DataType = System.Type.GetType("System.String")

        __ctrl.AutoPostBackOnFilter = true

        ' As with Modified By, the filter applies on leaving the box or pressing Enter and uses
        ' Contains, with case ignored.
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control81(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

        ' Columns are added in display order. This sequence therefore fixes their starting
        ' left-to-right positions and their indexes in the collection: the fifth is a
        ' GridDateTimeColumn, the sixth is Modified By and the seventh is File Size.
        Dim __ctrl1 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control82()

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control94()

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control98()

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control106()

        __ctrl.Add(__ctrl4)

        ' This is the only column added here that is not a GridTemplateColumn.
        Dim __ctrl5 As Telerik.Web.UI.GridDateTimeColumn = Me.__BuildControl__control109()

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control110()

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control113()

        __ctrl.Add(__ctrl7)

    End Sub

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control80(ByVal __ctrl As Telerik.Web.UI.GridTableView)

        ' DataKeyNames keeps DocumentID, DocumentName and HostID for each row on the server, where
        ' they can be read back from the row's DataKeyValues. ClientDataKeyNames exposes the same
        ' three values to client-side script. All six entries are read from the bound data items.
        __ctrl.DataKeyNames = New String() {"DocumentID","DocumentName","HostID"}

        __ctrl.ClientDataKeyNames = New String() {"DocumentID","DocumentName","HostID"}

        ' The NextPrev pager offers only previous and next buttons, not page numbers. With a
        ' PageSize of 10, 25 records give pages of 10, 10 and 5 rows.
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev

        ' Fills the master table's column collection in the fixed order set by
        ' __BuildControl__control81.
        Me.__BuildControl__control81(__ctrl.Columns)

    End Sub

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

        ' In RadGrid this flag also governs text filtering, so filter values match regardless of
        ' case.
        __ctrl.CaseSensitive = false

    End Sub

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control118(ByVal __ctrl As Telerik.Web.UI.GridSelecting)

        ' Rows cannot be selected by clicking them on the client.
        __ctrl.AllowRowSelect = false

    End Sub

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As Telerik.Web.UI.GridResizing)

        ' Column widths can be changed by dragging header borders, and double-clicking a border
        ' fits the column to its content. Row heights stay fixed.
        __ctrl.AllowResizeToFit = true

        __ctrl.AllowColumnResize = true

        __ctrl.AllowRowResize = false

        ' The grid keeps its overall width when a column is resized, and cell content is not
        ' clipped to a narrowed column.
        __ctrl.ResizeGridOnColumnResize = false

        __ctrl.ClipCellContentOnResize = false

        ' With real-time resize off, the new width is applied when the drag ends, not continuously
        ' during it.
        __ctrl.EnableRealTimeResize = false

    End Sub

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control117(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

        ' Headers can be dragged to reorder columns. Because ReorderColumnsOnClient is false, each
        ' drop posts back and the server performs the reorder.
        __ctrl.AllowColumnsReorder = true

        __ctrl.ReorderColumnsOnClient = false

        ' Reorder shifts the columns in between rather than exchanging two columns. Dragging A
        ' onto D in A,B,C,D gives B,C,D,A, whereas Swap would give D,B,C,A.
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder

        __ctrl.EnableRowHoverStyle = true

        ' Applies the row-selection and resizing sub-settings to this grid's client settings.
        Me.__BuildControl__control118(__ctrl.Selecting)

        Me.__BuildControl__control119(__ctrl.Resizing)

    End Sub

    '''<summary>
    '''__BuildControl__control121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control121(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)

        ' The filter menu collapses with an OutQuint easing over 200 milliseconds.
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint

        __ctrl.Duration = 200

    End Sub

    '''<summary>
    '''__BuildControl__control120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control120(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)

        ' The filter menu uses the same Metro skin as the grid and combo box.
        __ctrl.Skin = "Metro"

        __ctrl.EnableTheming = true

        Me.__BuildControl__control121(__ctrl.CollapseAnimation)

    End Sub

    '''<summary>
    '''__BuildControlRadGrid1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid

        Dim __ctrl As New Telerik.Web.UI.RadGrid

        ' The page field is set before any configuration, so RadGrid1 refers to this instance from
        ' the moment it exists.
        Me.RadGrid1 = __ctrl

        ' The stylesheet skin is applied before the explicit settings below, so values set here
        ' override any values coming from the theme.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadGrid1"

        __ctrl.AllowPaging = true

        __ctrl.AllowSorting = true

        __ctrl.Skin = "Metro"

        ' Columns are not generated from the data. Only the seven columns added by
        ' __BuildControl__control81 are shown.
        __ctrl.AutoGenerateColumns = false

        ' This value is stored as a plain attribute through IAttributeAccessor. It is separate
        ' from ClientSettings.Resizing.AllowColumnResize, which __BuildControl__control119 sets.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")

        __ctrl.PageSize = 10

        __ctrl.ShowStatusBar = true

        ' With LINQ expressions off, the grid builds its filter expressions as strings. This
        ' matters to any code that reads or sets the filter expression.
        __ctrl.EnableLinqExpressions = false

        ' Configures the master table, filter case handling, client behaviour and filter menu
        ' through the helper methods, each receiving the sub-object it sets up.
        Me.__BuildControl__control80(__ctrl.MasterTableView)

        Me.__BuildControl__control116(__ctrl.GroupingSettings)

        Me.__BuildControl__control117(__ctrl.ClientSettings)

        Me.__BuildControl__control120(__ctrl.FilterMenu)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26832, 9499, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As System.Web.UI.LiteralControl

        ' Whitespace rendered after the grid, inside the AJAX panel.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36331, 100, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDocumentsPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsPanel() As Telerik.Web.UI.RadAjaxPanel

        ' Postbacks raised from inside a RadAjaxPanel are sent by AJAX, and only the panel's
        ' contents are refreshed. The grid's paging, sorting, filtering and column reordering
        ' therefore update just this area.
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel

        Me.DocumentsPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DocumentsPanel"

        ' The panel's children render in the order they are added: a leading literal, the grid,
        ' then whitespace.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control79

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control122

        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26722, 9732, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As System.Web.UI.LiteralControl

        ' This literal opens a div with vertical margins. The "</div>" in
        ' __BuildControl__control137 closes it, so everything added to Documents_Div between the
        ' two literals (the Add Document link, a spacer and GridActions) renders inside that div.
        ' The two literals must stay paired.
        Dim __ctrl As New System.Web.UI.LiteralControl("     " & vbCrLf & "                                               " & vbCrLf & "                                                <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36454, 209, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As System.Web.UI.LiteralControl

        ' The link's visible text is supplied as a child literal rather than through a Text
        ' property.
        Dim __ctrl As New System.Web.UI.LiteralControl("Add Document")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36800, 12, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlAddButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        Me.AddButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AddButton"

        __ctrl.CssClass = "stLink"

        ' Clicking the link runs no validators.
        __ctrl.CausesValidation = false

        ' The click calls the page script AddNewDocument and then returns false. The false cancels
        ' the link's own postback, so a normal click never reaches a server-side Click handler.
        __ctrl.OnClientClick = "AddNewDocument(); return false;"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control124

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        ' The Add Document text is the link's only child.
        __parser.AddParsedSubObject(__ctrl1)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36663, 166, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36829, 54, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As System.Web.UI.LiteralControl

        ' Leading whitespace inside the GridActions div, before the combo box.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36944, 58, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As Telerik.Web.UI.RadComboBoxItem

        ' Added first and given no Value, this italic entry acts as the prompt at the top of the
        ' list.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Grid Layout Actions..."

        __ctrl.Font.Italic = true
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37302, 76, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Save Grid Layout"

        ' The Value strings are what a selection carries, while Text is only the label shown.
        __ctrl.Value = "Save"

        __ctrl.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37444, 101, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 10 Records"

        ' The page-size entries carry their counts as text, from 10 through 50.
        __ctrl.Value = "10"

        __ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37611, 105, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 20 Records"

        __ctrl.Value = "20"

        __ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37782, 105, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 30 Records"

        __ctrl.Value = "30"

        __ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37953, 105, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control133() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 40 Records"

        __ctrl.Value = "40"

        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38124, 105, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to 50 Records"

        __ctrl.Value = "50"

        __ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38295, 105, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.Text = "Reset to All Records"

        ' The All Records entry carries 0, not a count of records.
        __ctrl.Value = "0"

        __ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38466, 106, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control127(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' Items are added in list order, so the prompt has index 0, Save has index 1 and the reset
        ' entries follow at indexes 2 to 7.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control128

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control129

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control130

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control131

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control132

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control133

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control134

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control135

        __ctrl.Add(__ctrl8)

    End Sub

    '''<summary>
    '''__BuildControlGridActionsComboBox control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As New Telerik.Web.UI.RadComboBox

        ' The page field is set first, so GridActionsComboBox refers to this instance while its
        ' items are added.
        Me.GridActionsComboBox = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "GridActionsComboBox"

        __ctrl.Skin = "Metro"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(160.0,System.Web.UI.WebControls.UnitType.Pixel)

        ' The client function GridActionsIndexChanging runs before the selection changes and can
        ' cancel it.
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"

        ' Any selection change that is not cancelled on the client posts back, carrying the chosen
        ' item.
        __ctrl.AutoPostBack = true

        ' Fills the list with the eight entries built above.
        Me.__BuildControl__control127(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 37002, 1720, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38722, 54, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlGridActions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGridActions() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' A div created on the server that holds the grid actions combo box between two whitespace
        ' literals.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.GridActions = __ctrl

        __ctrl.ID = "GridActions"

        ' Displayed inline so the combo box sits on the same line as the Add Document link rather
        ' than below it.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control126

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlGridActionsComboBox

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control136

        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 36883, 1899, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As System.Web.UI.LiteralControl

        ' Closes the div opened by the literal in __BuildControl__control123.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38782, 102, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlDocuments_Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDocuments_Div() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' The outer container for the documents area. It is assigned to Documents_Div and gets its
        ' children in render order.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.Documents_Div = __ctrl

        __ctrl.TemplateControl = Me

        __ctrl.ID = "Documents_Div"

        ' With break-all, long unbroken text such as a file name wraps at any character instead of
        ' widening the layout.
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control77

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image = Me.__BuildControlImage2

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control78

        __parser.AddParsedSubObject(__ctrl3)

        ' The AJAX panel holding the grid sits after the leading literals and image, and before
        ' the margin div that holds the action controls.
        Dim __ctrl4 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlDocumentsPanel

        __parser.AddParsedSubObject(__ctrl4)

        ' From here through __BuildControl__control137 the children form the margin div, so their
        ' order must keep the opening and closing literals around the Add link and GridActions.
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control123

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlAddButton

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control125

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlGridActions

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control137

        __parser.AddParsedSubObject(__ctrl9)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 26060, 12830, False)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 38890, 42, True)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control75(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the given container with a leading literal, the whole Documents_Div subtree and
        ' trailing whitespace, in that order. The container must implement IParserAccessor, which
        ' every Control does.
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control76

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl,System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlDocuments_Div

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control138

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

End Class
End Namespace
