Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Returns the whitespace literal that begins the favorites section; together with the next
    ''' three builders it produces the section header (two nested divs holding a star icon and the
    ''' caption) that sits above the grid.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        literal.TemplateControl = Me
        ' Each builder here passes its control to __PageInspector_SetTraceData before returning
        ' it, so the page inspector can tie the rendered control back to its place in the markup.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132277, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As LiteralControl
        ' The markup is split across this literal, the Image4 image and the next literal. The
        ' header divs are opened here and closed in __BuildControl__control511, so the three
        ' pieces must be added in that order for the HTML to nest correctly.
        Dim literal As New LiteralControl(vbCrLf & "                                            <div class=""homePageTitle"">" & vbCrLf & "                                                <div class=""HomePageHeader"" style=""height: 22px !important; padding-top: 5px;"">" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132405, 252, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage4() As Image
        Dim img As New Image()
        ' The image is stored in the page field Image4 before any other setup, so page code can
        ' reach the header icon by that field. Controls built inside grid row templates get no
        ' such field because a new copy is made for every row.
        Me.Image4 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image4"
        img.ImageUrl = "~/images/black-favorite-16.png"
        img.ImageAlign = ImageAlign.Baseline
        ' Inline style is written through IAttributeAccessor because Image exposes no Style
        ' property setter for a raw CSS string; the string is rendered unchanged.
        CType(img, IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 132657, 131, False})
        Return img
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As LiteralControl
        ' The &nbsp; separates the caption from the star icon, and the two closing div tags end
        ' the header opened in __BuildControl__control510.
        Dim literal As New LiteralControl("&nbsp;Favorite Password Lists" & vbCrLf & "                                                </div>" & vbCrLf & "                                            </div>" & vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 132788, 185, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 133042, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As DataBoundLiteralControl
        ' A DataBoundLiteralControl with one static slot and one data-bound slot; the static
        ' whitespace is fixed here, and the bound slot is filled later by __DataBind__control517
        ' during row data binding.
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        ' Binding happens per grid row: when the row data-binds, this handler runs with the
        ' literal as sender and writes that row's PasswordListID.
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control517
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134000, 85, False})
        Return literal
    End Function

    Public Sub __DataBind__control517(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Eval resolves against the data item of the row currently being bound. The ID is
        ' converted with the current culture and written without HTML encoding; for example, an ID
        ' of 42 renders as the text 42.
        target.SetDataBoundString(0, System.Convert.ToString(Eval("PasswordListID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control516(ByVal __ctrl As Control)
        ' Builds the item template of the hidden ID column: the template's only child is the bound
        ' literal, added to the row cell through IParserAccessor so the cell owns it.
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control517()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Empty hook that receives the ID column's ItemStyle; it changes nothing, so that style keeps
    ''' the grid's defaults.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control518(ByVal __ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control515() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' CompiledBindableTemplateBuilder calls __BuildControl__control516 once for each grid row,
        ' so every row gets its own literal instance.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control516), Nothing)
        column.DataField = "PasswordListID"
        column.UniqueName = "PasswordListID"
        column.SortExpression = "PasswordListID"
        column.HeaderText = "PasswordListID"
        column.DataType = GetType(Integer)
        ' The column is hidden but still bound, so each row still carries its PasswordListID.
        ' DataType Integer makes sorting on this column numeric rather than textual.
        column.Visible = False
        Me.__BuildControl__control518(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 134587, 54, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As Telerik.Web.UI.RadMenuItem
        ' Child entry of the per-row actions menu. It sets no PostBack value, so it keeps the
        ' control's default, unlike the root item, which turns postback off explicitly.
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        item.FocusedCssClass = "BaseColor"
        item.Text = "Toggle Favorite Status"
        item.ImageUrl = "~/images/black-favorite-16.png"
        CType(item, IAttributeAccessor).SetAttribute("Style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 135617, 148, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control525(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control526()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As Telerik.Web.UI.RadMenuItem
        ' Root item of the actions menu, drawn only as an icon with separate images for the
        ' normal, hovered and expanded states. Its single child is the Toggle Favorite Status
        ' entry.
        Dim item As New Telerik.Web.UI.RadMenuItem()
        item.ApplyStyleSheetSkin(Me)
        ' The offsets move the drop-down group 1 px right and 2 px down from the root icon.
        item.GroupSettings.OffsetY = 2
        item.GroupSettings.OffsetX = 1
        ' PostBack False means clicking the root icon only opens its drop-down (together with
        ' ClickToOpen on the menu) and does not send a round trip to the server.
        item.PostBack = False
        CType(item, IAttributeAccessor).SetAttribute("style", "height:18px; margin-top: -2px; cursor: pointer;")
        item.ImageUrl = "~/images/action3.png"
        item.HoveredImageUrl = "~/images/action3_hover.png"
        item.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' The value "RootMenu" marks this item as the menu's root. The child item is given no
        ' Value here.
        item.Value = "RootMenu"
        Me.__BuildControl__control525(item.Items)
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 135177, 754, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control523(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim item As Telerik.Web.UI.RadMenuItem = Me.__BuildControl__control524()
        __ctrl.Add(item)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As Telerik.Web.UI.RadMenu
        ' Builds the actions menu placed in each grid row. Its root icon opens a downward
        ' drop-down, and clicks on its items are routed to FavoritePasswordListsMenu_ItemClick.
        Dim menu As New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        ' This ID repeats in every row; the grid row acts as the naming container, so each copy
        ' still gets a distinct client ID. Code that needs a given row's menu has to look it up
        ' within that row.
        menu.ID = "FavoritePasswordListsRadMenu"
        menu.Skin = "Metro"
        menu.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        ' With boundary detection off, the drop-down always opens downward, even near the edge of
        ' the window.
        menu.EnableScreenBoundaryDetection = False
        CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' Transparent border, back and fore colors let the menu blend into the grid cell so that
        ' only the root icon shows.
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        ' Durations of 1 make the expand and collapse animations effectively instant.
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        Me.__BuildControl__control523(menu.Items)
        ' The handler is attached to every per-row menu instance, so one server method receives
        ' clicks from all rows. It runs only for items that post back.
        AddHandler menu.ItemClick, AddressOf Me.FavoritePasswordListsMenu_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 134641, 1436, False})
        Return menu
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                                ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136077, 66, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control520(ByVal __ctrl As Control)
        ' Template for the Actions column: whitespace, the menu, then whitespace.
        ' AddParsedSubObject appends in call order, and that order sets the render order inside
        ' the cell.
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control521()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        menu = Me.__BuildControl__control522()
        parser.AddParsedSubObject(menu)
        trailingLiteral = Me.__BuildControl__control527()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' Builds the Actions column; its rows are filled by __BuildControl__control520, and it
        ' binds no DataField.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control520), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        ' Filtering is turned off here because the column has no data field to filter on.
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' Header and item widths are both set to 60 px so the header cell and the row cells line
        ' up at the same fixed width.
        column.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                       ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 136580, 57, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control531() As Image
        ' Row icon shown before each list name. Its URL is unknown until the row binds, so it is
        ' set in __DataBinding__control531 instead of here.
        Dim img As New Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "PasswordListImage"
        img.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler img.DataBinding, AddressOf Me.__DataBinding__control531
        Me.__PageInspector_SetTraceData(New Object() {img, Nothing, 136637, 379, False})
        Return img
    End Function

    Public Sub __DataBinding__control531(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As Image = CType(sender, Image)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' If ImageFileName, once HTML-encoded, is non-empty, the URL becomes the lookup images
        ' folder plus the encoded name; for example, lock.png gives
        ' ~/images/lookupimages/lock.png. Otherwise the default bullet_key.png is used. Because
        ' IIf evaluates both branches, the Eval in the true branch runs even when the name is
        ' empty.
        target.ImageUrl = System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) <> "", "~/images/lookupimages/" & System.Web.HttpUtility.HtmlEncode(Eval("ImageFileName").ToString()), "~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control532() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137016, 60, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control534() As DataBoundLiteralControl
        ' Bound literal that forms the link text of LinkButton1; it has one data-bound slot and is
        ' filled by __DataBind__control534.
        Dim literal As New DataBoundLiteralControl(1, 1)
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control534
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137285, 50, False})
        Return literal
    End Function

    Public Sub __DataBind__control534(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The list name is HTML-encoded before being written as link text, so any markup
        ' characters in a name appear as literal text and are not parsed as HTML.
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("PasswordList")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control533() As LinkButton
        ' Clickable list name for each row. Because it sits inside a grid row, its Command event
        ' bubbles up to the grid's item command handling, carrying the command name and argument
        ' set below.
        Dim link As New LinkButton()
        link.TemplateControl = Me
        link.ApplyStyleSheetSkin(Me)
        link.ID = "LinkButton1"
        link.CssClass = "GridHyperlink"
        ' Command name the grid's command handling can match to recognise a click on a list name.
        link.CommandName = "NavFavoritePasswordList"
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control534()
        Dim parser As IParserAccessor = link
        parser.AddParsedSubObject(literal)
        ' CommandArgument depends on row data, so it is set during DataBinding, which runs before
        ' the link's child literal is rendered.
        AddHandler link.DataBinding, AddressOf Me.__DataBinding__control533
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 137076, 276, False})
        Return link
    End Function

    Public Sub __DataBinding__control533(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As LinkButton = CType(sender, LinkButton)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The argument is built as the ID, the ¿ character, and the ID again; for example,
        ' PasswordListID 42 produces "42¿42". Any code that reads the argument must split on ¿.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordListID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control535() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137352, 60, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control529(ByVal __ctrl As Control)
        ' Template for the Password List column: whitespace, icon, whitespace, link, whitespace.
        ' The icon has to be added before the link so it renders to the left of the name.
        Dim leadingLiteral As LiteralControl = Me.__BuildControl__control530()
        Dim img As Image
        Dim middleLiteral As LiteralControl
        Dim link As LinkButton
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        img = Me.__BuildControl__control531()
        parser.AddParsedSubObject(img)
        middleLiteral = Me.__BuildControl__control532()
        parser.AddParsedSubObject(middleLiteral)
        link = Me.__BuildControl__control533()
        parser.AddParsedSubObject(link)
        trailingLiteral = Me.__BuildControl__control535()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As Telerik.Web.UI.GridTemplateColumn
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        ' DataField and SortExpression PasswordList let the column sort by list name, even though
        ' the cell content comes entirely from the template.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control529), Nothing)
        column.UniqueName = "PasswordList"
        column.DataField = "PasswordList"
        column.SortExpression = "PasswordList"
        column.HeaderText = "Password List"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control538() As DataBoundLiteralControl
        ' Bound literal for the Tree Path column, with one data-bound slot filled per row by
        ' __DataBind__control538.
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.TemplateControl = Me
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control538
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 137801, 45, False})
        Return literal
    End Function

    Public Sub __DataBind__control538(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' TreePath is HTML-encoded for the same reason as the list name: stored text is shown as
        ' text and never interpreted as markup.
        target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("TreePath")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control537(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = Me.__BuildControl__control538()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control539(ByVal __ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control536() As Telerik.Web.UI.GridTemplateColumn
        ' Tree Path column, sortable by TreePath and typed as String so sorting compares the
        ' values as text.
        Dim column As New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control537), Nothing)
        column.DataField = "TreePath"
        column.UniqueName = "TreePath"
        column.SortExpression = "TreePath"
        column.HeaderText = "Tree Path"
        column.DataType = GetType(String)
        Me.__BuildControl__control539(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control514(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        ' Columns are added in display order: the hidden ID column, Actions, Password List, then
        ' Tree Path. Client column reordering can change this order later.
        Dim idColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control515()
        __ctrl.Add(idColumn)
        Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control519()
        __ctrl.Add(actionsColumn)
        Dim listColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control528()
        __ctrl.Add(listColumn)
        Dim treePathColumn As Telerik.Web.UI.GridTemplateColumn = Me.__BuildControl__control536()
        __ctrl.Add(treePathColumn)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control513(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        ' Both key fields are kept for every row, so server code can read a row's PasswordListID
        ' and PasswordList without hunting for them in the cells.
        __ctrl.DataKeyNames = New String() {"PasswordListID", "PasswordList"}
        ' The same two keys are exposed to client-side grid script for each row.
        __ctrl.ClientDataKeyNames = New String() {"PasswordListID", "PasswordList"}
        __ctrl.AllowFilteringByColumn = False
        ' The Advanced pager mode shows the grid's extended paging controls; it works with
        ' AllowPaging and the page size of 10 set on the grid.
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.Advanced
        __ctrl.ShowHeadersWhenNoRecords = True
        Me.__BuildControl__control514(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control540(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        ' Grouping settings are set to ignore case, so the grid treats strings that differ only in
        ' letter case as equal in these comparisons.
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control542(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        ' Row selection is turned off, so clicking a row does not select it; row actions go
        ' through the link and the menu instead.
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control543(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        ' Users may drag column widths and use resize-to-fit, but rows cannot be resized. Resizing
        ' a column does not change the overall grid width or clip cell content, and widths update
        ' when the drag ends rather than continuously.
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control541(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        ' Columns can be dragged into a new order, but with client-side reordering off, the new
        ' order is applied by the server rather than in the browser.
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control542(__ctrl.Selecting)
        Me.__BuildControl__control543(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control545(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        ' The filter menu closes with an OutQuint easing animation lasting 200.
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control544(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control545(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlFavoritePasswordListsGrid() As Telerik.Web.UI.RadGrid
        ' Builds the favorite password lists grid and stores it in the FavoritePasswordListsGrid
        ' field, so page code can bind data to it and handle its events.
        Dim grid As New Telerik.Web.UI.RadGrid()
        Me.FavoritePasswordListsGrid = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "FavoritePasswordListsGrid"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.HeaderStyle.Wrap = False
        ' Automatic column generation is off, so only the four columns declared in
        ' __BuildControl__control514 appear, whatever fields the data source supplies.
        grid.AutoGenerateColumns = False
        ' AllowColumnResize is written as a plain HTML attribute. Actual column resizing is
        ' configured in the client settings' Resizing section.
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        ' With paging on, at most 10 rows are shown per page.
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        CType(grid, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
        ' The master table view is configured first, with its keys, pager and columns. Grouping,
        ' client behavior and the filter menu are configured after it, each through its own
        ' builder.
        Me.__BuildControl__control513(grid.MasterTableView)
        Me.__BuildControl__control540(grid.GroupingSettings)
        Me.__BuildControl__control541(grid.ClientSettings)
        Me.__BuildControl__control544(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 133088, 6094, False})
        Return grid
    End Function
End Class
End Namespace
