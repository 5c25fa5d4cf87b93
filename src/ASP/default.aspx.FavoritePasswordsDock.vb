Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Builds the checked-out tooltip. It attaches on the client to the control whose ID is
        ''' "CheckedOutImage" and opens centred below that element. HideEvent LeaveToolTip keeps it
        ''' open while the pointer moves from the target into the tooltip, and closes it only when
        ''' the pointer leaves the tooltip itself. ApplyStyleSheetSkin runs before the explicit
        ''' assignments, so the values set here take precedence over any stylesheet-theme skin.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control485() As RadToolTip
            Dim toolTip As New RadToolTip()
            toolTip.ApplyStyleSheetSkin(Me)
            toolTip.ID = "CheckedOutToolTip"
            toolTip.TargetControlID = "CheckedOutImage"
            toolTip.CssClass = "NotesRadToolTip"
            toolTip.RelativeTo = ToolTipRelativeDisplay.Element
            toolTip.Position = ToolTipPosition.BottomCenter
            toolTip.Skin = "Silk"
            toolTip.HideEvent = ToolTipHideEvent.LeaveToolTip
            __PageInspector_SetTraceData(New Object() {toolTip, Nothing, 127862, 222, False})
            Return toolTip
        End Function

        ''' <summary>
        ''' This literal holds only a CRLF and indentation. It affects the HTML source layout, not
        ''' what the page displays.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control486() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(72))
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 128084, 74, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the "PasswordCheckedOut" div. Children are appended in a fixed sequence:
        ''' whitespace, image button, whitespace, tooltip, whitespace. AddParsedSubObject appends to
        ''' the div's Controls collection, so this sequence is also the render order. The tooltip
        ''' therefore renders after the control it targets, within the same parent.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control481() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordCheckedOut"
            Dim leadingLiteral As LiteralControl = __BuildControl__control482()
            Dim checkedOutButton As System.Web.UI.WebControls.ImageButton
            Dim middleLiteral As LiteralControl
            Dim checkedOutToolTip As RadToolTip
            Dim trailingLiteral As LiteralControl
            ' Children are added through IParserAccessor, the same entry point the page parser
            ' uses for markup. For an HtmlGenericControl this appends each child to its Controls
            ' collection.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            checkedOutButton = __BuildControl__control483()
            parser.AddParsedSubObject(checkedOutButton)
            middleLiteral = __BuildControl__control484()
            parser.AddParsedSubObject(middleLiteral)
            checkedOutToolTip = __BuildControl__control485()
            parser.AddParsedSubObject(checkedOutToolTip)
            trailingLiteral = __BuildControl__control486()
            parser.AddParsedSubObject(trailingLiteral)
            __PageInspector_SetTraceData(New Object() {div, Nothing, 127479, 685, False})
            Return div
        End Function

        ''' <summary>
        ''' Whitespace only, with two line breaks. It separates the checked-out div from the
        ''' requires-checkout div in the rendered source.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control487() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(44) & vbCrLf & Space(72))
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 128164, 120, True})
            Return literal
        End Function

        ''' <summary>
        ''' This static text is the only visible content of the PasswordRequiresCheckOut div.
        ''' Surrounding whitespace keeps the source indented.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control489() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(76) & "Requires Checkout" & vbCrLf & Space(72))
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 128334, 169, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds a div whose only child is the fixed "Requires Checkout" text. Nothing in this
        ''' builder sets its Visible property, so as built it renders in every row that instantiates
        ''' the template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control488() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordRequiresCheckOut"
            Dim textLiteral As LiteralControl = __BuildControl__control489()
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(textLiteral)
            __PageInspector_SetTraceData(New Object() {div, Nothing, 128284, 225, False})
            Return div
        End Function

        ''' <summary>
        ''' Trailing whitespace literal that closes out the Password column's item template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control490() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(68))
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 128509, 70, True})
            Return literal
        End Function

        ''' <summary>
        ''' Item-template method for the Password column. The grid calls it once per row, with that
        ''' row's cell as container, so every row gets its own fresh set of controls. It alternates
        ''' whitespace literals with four divs in this render order: the one from control461, then
        ''' control476, then PasswordCheckedOut, then PasswordRequiresCheckOut. Child IDs repeat in
        ''' every row, but GridItem is a naming container, so rendered client IDs stay distinct per
        ''' row.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control459(container As Control)
            Dim literal1 As LiteralControl = __BuildControl__control460()
            Dim canBeViewedDiv As HtmlGenericControl
            Dim literal2 As LiteralControl
            Dim toBeHiddenDiv As HtmlGenericControl
            Dim literal3 As LiteralControl
            Dim checkedOutDiv As HtmlGenericControl
            Dim literal4 As LiteralControl
            Dim requiresCheckOutDiv As HtmlGenericControl
            Dim literal5 As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(literal1)
            canBeViewedDiv = __BuildControl__control461()
            parser.AddParsedSubObject(canBeViewedDiv)
            literal2 = __BuildControl__control475()
            parser.AddParsedSubObject(literal2)
            toBeHiddenDiv = __BuildControl__control476()
            parser.AddParsedSubObject(toBeHiddenDiv)
            literal3 = __BuildControl__control480()
            parser.AddParsedSubObject(literal3)
            checkedOutDiv = __BuildControl__control481()
            parser.AddParsedSubObject(checkedOutDiv)
            literal4 = __BuildControl__control487()
            parser.AddParsedSubObject(literal4)
            requiresCheckOutDiv = __BuildControl__control488()
            parser.AddParsedSubObject(requiresCheckOutDiv)
            literal5 = __BuildControl__control490()
            parser.AddParsedSubObject(literal5)
        End Sub

        ''' <summary>
        ''' Password column. Its ItemTemplate wraps control459 in CompiledBindableTemplateBuilder
        ''' with a Nothing extract delegate, so no values are read back out of the template.
        ''' DataField "Password" and the Contains filter make the filter box match rows whose
        ''' Password contains the typed text. AutoPostBackOnFilter posts back as soon as the filter
        ''' text changes. UniqueName "Password2" is the key for locating the column, and it differs
        ''' from the DataField.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control458() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf __BuildControl__control459, Nothing)
            column.HeaderText = "Password"
            column.UniqueName = "Password2"
            column.DataField = "Password"
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

        ''' <summary>
        ''' Leading whitespace for the strength template cell.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control493() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(72))
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 128969, 74, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds the password-strength image. Its border and vertical alignment are fixed here.
        ''' ImageUrl stays unset until the row's DataBinding event runs __DataBinding__control494.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control494() As System.Web.UI.WebControls.Image
            Dim strengthImage As New System.Web.UI.WebControls.Image()
            strengthImage.TemplateControl = Me
            strengthImage.ApplyStyleSheetSkin(Me)
            strengthImage.ID = "PasswordStrengthImage"
            strengthImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
            CType(strengthImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler strengthImage.DataBinding, AddressOf __DataBinding__control494
            __PageInspector_SetTraceData(New Object() {strengthImage, Nothing, 129043, 524, False})
            Return strengthImage
        End Function

        ''' <summary>
        ''' Runs once per row during data binding. Page Eval reads from the current binding context,
        ''' which is this row's data item. The password and seven policy fields are passed as
        ''' strings to GetPasswordStrengthImage, and the returned value becomes the ImageUrl. The
        ''' password uses ToString, so a DBNull password becomes an empty string. The policy fields
        ''' go through CStr, which throws on DBNull, so each of those seven fields must hold a value
        ''' for the row to bind.
        ''' </summary>
        Public Sub __DataBinding__control494(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim strengthImage As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
            container = CType(strengthImage.BindingContainer, GridItem)
            strengthImage.ImageUrl = Convert.ToString(GetPasswordStrengthImage(Eval("Password").ToString(), CStr(Eval("MinimumLowerCaseCharacters")), CStr(Eval("MinimumNumericCharacters")), CStr(Eval("MinimumSymbolCharacters")), CStr(Eval("MinimumUpperCaseCharacters")), CStr(Eval("PreferredPasswordLength")), CStr(Eval("RequiresUpperAndLowerCase")), CStr(Eval("CalculationWeightings"))), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Trailing whitespace for the strength template cell.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control495() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(68))
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 129567, 70, True})
            Return literal
        End Function

        ''' <summary>
        ''' Item-template method for the strength column. It adds whitespace, the strength image and
        ''' whitespace, in that render order, to each row's cell.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control492(container As Control)
            Dim leadingLiteral As LiteralControl = __BuildControl__control493()
            Dim strengthImage As System.Web.UI.WebControls.Image
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(leadingLiteral)
            strengthImage = __BuildControl__control494()
            parser.AddParsedSubObject(strengthImage)
            trailingLiteral = __BuildControl__control495()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        ''' <summary>
        ''' Password Strength column. It is built with Visible False and filtering disabled. It
        ''' appears only if code turns it on, and users can never filter by it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control491() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(AddressOf __BuildControl__control492, Nothing)
            column.HeaderText = "Password Strength"
            column.UniqueName = "PasswordStrength"
            column.AllowFiltering = False
            column.Visible = False
            Return column
        End Function

        ''' <summary>
        ''' Expiry column, bound to "ExpiryDate" and sorted by the same field. DataType DateTime
        ''' makes the filter treat its input as dates rather than text. Header and cells are both
        ''' 130 px, with a 100 px filter box. The column starts hidden but stays filterable once
        ''' shown.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control496() As GridDateTimeColumn
            Dim column As New GridDateTimeColumn()
            column.DataField = "ExpiryDate"
            column.HeaderText = "Expiry Date"
            column.SortExpression = "ExpiryDate"
            column.UniqueName = "ExpiryDate"
            column.DataType = GetType(DateTime)
            column.ItemStyle.Width = New Unit(130.0, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(130.0, UnitType.Pixel)
            column.FilterControlWidth = New Unit(100.0, UnitType.Pixel)
            column.AllowFiltering = True
            column.Visible = False
            Return column
        End Function

        ''' <summary>
        ''' Fills the master table's columns. The sequence of Add calls is the left-to-right column
        ''' order: Actions first, then title, tree path, user name, description, account type, two
        ''' URL columns, Password, Password Strength and Expiry Date last. Moving an Add call moves
        ''' that column on screen.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control380(columns As GridColumnCollection)
            Dim actionsColumn As GridTemplateColumn = __BuildControl__control381()
            columns.Add(actionsColumn)
            Dim strengthColumn As GridTemplateColumn
            Dim expiryColumn As GridDateTimeColumn
            Dim titleColumn As GridTemplateColumn = __BuildControl__control404()
            columns.Add(titleColumn)
            Dim treePathColumn As GridTemplateColumn = __BuildControl__control424()
            columns.Add(treePathColumn)
            Dim userNameColumn As GridTemplateColumn = __BuildControl__control431()
            columns.Add(userNameColumn)
            Dim descriptionColumn As GridTemplateColumn = __BuildControl__control440()
            columns.Add(descriptionColumn)
            Dim accountTypeColumn As GridTemplateColumn = __BuildControl__control444()
            columns.Add(accountTypeColumn)
            Dim urlColumn As GridTemplateColumn = __BuildControl__control448()
            columns.Add(urlColumn)
            Dim url2Column As GridTemplateColumn = __BuildControl__control455()
            columns.Add(url2Column)
            Dim passwordColumn As GridTemplateColumn = __BuildControl__control458()
            columns.Add(passwordColumn)
            strengthColumn = __BuildControl__control491()
            columns.Add(strengthColumn)
            expiryColumn = __BuildControl__control496()
            columns.Add(expiryColumn)
        End Sub

        ''' <summary>
        ''' Configures the master table view. NoRecordsTemplate comes from control378 and is shown
        ''' when the bound data has no rows. DataKeyNames lists the fields the grid retains per row,
        ''' so server code handling a row command can read them back from the row's data keys after
        ''' postback without re-querying. Each listed name is expected to exist in the bound data.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control377(tableView As GridTableView)
            tableView.NoRecordsTemplate = New CompiledTemplateBuilder(AddressOf __BuildControl__control378)
            tableView.DataKeyNames = New String() {
                "PasswordID",
                "PasswordListID",
                "PasswordList",
                "Title",
                "Description",
                "Permissions",
                "FavoritePasswordID",
                "PasswordACLID",
                "DocumentID",
                "LinkID",
                "PrivatePasswordList",
                "UserName",
                "ProvideAccessReason",
                "PasswordResetEnabled",
                "ScriptID",
                "AccountType",
                "CheckInAt",
                "RequiresCheckOut",
                "CheckOutUserID",
                "CheckOutUserName",
                "ChangeOnCheckin",
                "PropagatePermissions",
                "Notes",
                "HidePasswords",
                "HostID",
                "PasswordListResetEnabled",
                "ProvideAccessReason",
                "SessionRecording"}
            ' Columns are built only after the keys and the no-records template are set on this
            ' table view.
            __BuildControl__control380(tableView.Columns)
        End Sub

        ''' <summary>
        ''' Case-insensitive grouping puts values that differ only in letter case, such as "Admin"
        ''' and "admin", into one group.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control497(settings As GridGroupingSettings)
            settings.CaseSensitive = False
        End Sub

        ''' <summary>
        ''' Row selection is off, so clicking a row does not mark it selected.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control499(selecting As GridSelecting)
            selecting.AllowRowSelect = False
        End Sub

        ''' <summary>
        ''' Column resizing and resize-to-fit are allowed, while row resizing is not.
        ''' ResizeGridOnColumnResize False keeps the overall grid width fixed as a column changes.
        ''' Realtime resize is off, so the new width applies when the drag ends rather than during
        ''' it. Cell content is not clipped to the new width.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control500(resizing As GridResizing)
            resizing.AllowResizeToFit = True
            resizing.AllowColumnResize = True
            resizing.AllowRowResize = False
            resizing.ResizeGridOnColumnResize = False
            resizing.ClipCellContentOnResize = False
            resizing.EnableRealTimeResize = False
        End Sub

        ''' <summary>
        ''' Client behaviour settings. Users cannot drag columns into a new order, and hovering
        ''' highlights a row. The nested selecting and resizing settings are then applied through
        ''' their own builders.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control498(settings As GridClientSettings)
            settings.AllowColumnsReorder = False
            settings.EnableRowHoverStyle = True
            __BuildControl__control499(settings.Selecting)
            __BuildControl__control500(settings.Resizing)
        End Sub

        ''' <summary>
        ''' The filter menu collapses with an OutQuint easing over 200 ms.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control502(animation As AnimationSettings)
            animation.Type = AnimationType.OutQuint
            animation.Duration = 200
        End Sub

        ''' <summary>
        ''' Gives the filter menu the same Metro skin as the grid.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control501(filterMenu As GridFilterMenu)
            filterMenu.Skin = "Metro"
            filterMenu.EnableTheming = True
            __BuildControl__control502(filterMenu.CollapseAnimation)
        End Sub

        ''' <summary>
        ''' Builds the favorites grid and stores it in FavoritePasswordsGrid first, so page code
        ''' refers to this same instance. "AllowColumnResize" is written as a plain HTML attribute
        ''' through IAttributeAccessor. The actual resize behaviour comes from the ClientSettings
        ''' builder below. Paging is 10 rows with next/previous and numeric links, so 25 favorites
        ''' give pages of 10, 10 and 5. EnableLinqExpressions False makes the grid build filter
        ''' expressions in string form rather than as LINQ expressions.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlFavoritePasswordsGrid() As RadGrid
            Dim grid As New RadGrid()
            FavoritePasswordsGrid = grid
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "FavoritePasswordsGrid"
            grid.AllowPaging = True
            grid.AllowSorting = True
            grid.Skin = "Metro"
            grid.HeaderStyle.Wrap = False
            grid.AutoGenerateColumns = False
            CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
            grid.ShowStatusBar = True
            grid.EnableLinqExpressions = False
            grid.PageSize = 10
            grid.PagerStyle.Mode = GridPagerMode.NextPrevAndNumeric
            CType(grid, IAttributeAccessor).SetAttribute("style", "margin-top: -5px;")
            ' Nested settings objects are configured after the grid's own properties.
            ' MasterTableView receives the data keys and every column.
            __BuildControl__control377(grid.MasterTableView)
            __BuildControl__control497(grid.GroupingSettings)
            __BuildControl__control498(grid.ClientSettings)
            __BuildControl__control501(grid.FilterMenu)
            __PageInspector_SetTraceData(New Object() {grid, Nothing, 100159, 31195, False})
            Return grid
        End Function

        ''' <summary>
        ''' Whitespace placed after the grid inside the AJAX panel.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control503() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(48))
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 131354, 50, True})
            Return literal
        End Function

        ''' <summary>
        ''' Wraps the grid in a RadAjaxPanel stored in FavoritesPanel. Postbacks raised from inside
        ''' it, such as paging, sorting, filtering and menu clicks, refresh only the panel's content
        ''' through AJAX. The panel's children render as leading whitespace, then the grid, then
        ''' trailing whitespace.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlFavoritesPanel() As RadAjaxPanel
            Dim panel As New RadAjaxPanel()
            FavoritesPanel = panel
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "FavoritesPanel"
            Dim leadingLiteral As LiteralControl = __BuildControl__control376()
            Dim grid As RadGrid
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = panel
            parser.AddParsedSubObject(leadingLiteral)
            grid = __BuildControlFavoritePasswordsGrid()
            parser.AddParsedSubObject(grid)
            trailingLiteral = __BuildControl__control503()
            parser.AddParsedSubObject(trailingLiteral)
            __PageInspector_SetTraceData(New Object() {panel, Nothing, 100048, 31379, False})
            Return panel
        End Function

        ''' <summary>
        ''' Whitespace placed after the panel inside Favorites_Div.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control504() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(44))
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 131427, 46, True})
            Return literal
        End Function

        ''' <summary>
        ''' Builds Favorites_Div and stores it in its field. "word-break: break-all" lets long
        ''' unbroken values such as URLs or passwords wrap inside the dock instead of widening it.
        ''' Children are added in order: whitespace, the Image7 image, whitespace, the AJAX panel,
        ''' whitespace.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlFavorites_Div() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            Favorites_Div = div
            div.TemplateControl = Me
            div.ID = "Favorites_Div"
            CType(div, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
            Dim literal1 As LiteralControl = __BuildControl__control374()
            Dim favoritesImage As System.Web.UI.WebControls.Image
            Dim literal2 As LiteralControl
            Dim panel As RadAjaxPanel
            Dim literal3 As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal1)
            favoritesImage = __BuildControlImage7()
            parser.AddParsedSubObject(favoritesImage)
            literal2 = __BuildControl__control375()
            parser.AddParsedSubObject(literal2)
            panel = __BuildControlFavoritesPanel()
            parser.AddParsedSubObject(panel)
            literal3 = __BuildControl__control504()
            parser.AddParsedSubObject(literal3)
            __PageInspector_SetTraceData(New Object() {div, Nothing, 99391, 32088, False})
            Return div
        End Function

        ''' <summary>
        ''' Trailing whitespace for the dock's content template.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control505() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(40))
            literal.TemplateControl = Me
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 131479, 44, True})
            Return literal
        End Function

        ''' <summary>
        ''' Content-template method for the dock. RadDock calls it when instantiating
        ''' ContentTemplate, placing Favorites_Div between two whitespace literals inside the dock's
        ''' content container.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control372(container As Control)
            Dim leadingLiteral As LiteralControl = __BuildControl__control373()
            Dim favoritesDiv As HtmlGenericControl
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = container
            parser.AddParsedSubObject(leadingLiteral)
            favoritesDiv = __BuildControlFavorites_Div()
            parser.AddParsedSubObject(favoritesDiv)
            trailingLiteral = __BuildControl__control505()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        ''' <summary>
        ''' Builds the "Favorite Passwords" dock and stores it in FavoritePasswordsDock. It is full
        ''' width and permanently docked. With no drag handle and no default commands, users cannot
        ''' move, close or collapse it through the dock's own UI. AllowedZones names four zone IDs
        ''' the dock may occupy. It renders with the rdDisabled class and no border.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlFavoritePasswordsDock() As RadDock
            Dim dock As New RadDock()
            FavoritePasswordsDock = dock
            dock.ApplyStyleSheetSkin(Me)
            dock.ContentTemplate = New CompiledTemplateBuilder(AddressOf __BuildControl__control372)
            dock.ID = "FavoritePasswordsDock"
            dock.Title = "Favorite Passwords"
            dock.Width = New Unit(100.0, UnitType.Percentage)
            dock.DockMode = DockMode.Docked
            dock.DockHandle = DockHandle.None
            dock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
            dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
            dock.CssClass = "rdDisabled"
            CType(dock, IAttributeAccessor).SetAttribute("style", "border: 0px;")
            __PageInspector_SetTraceData(New Object() {dock, Nothing, 99044, 32553, False})
            Return dock
        End Function

        ''' <summary>
        ''' The dock becomes the sole child of Zone2, added through the zone's Controls collection.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control371(controls As ControlCollection)
            Dim dock As RadDock = __BuildControlFavoritePasswordsDock()
            controls.Add(dock)
        End Sub

        ''' <summary>
        ''' Builds Zone2 and stores it in its field. It stacks docks vertically and has no border.
        ''' EnableAnimation is written as a raw HTML attribute. The "z-index: 20 !important" style
        ''' keeps the zone above positioned siblings with lower stacking, such as the row menus that
        ''' use z-index 10.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlZone2() As RadDockZone
            Dim zone As New RadDockZone()
            Zone2 = zone
            zone.ApplyStyleSheetSkin(Me)
            zone.ID = "Zone2"
            zone.Orientation = System.Web.UI.WebControls.Orientation.Vertical
            CType(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
            zone.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            CType(zone, IAttributeAccessor).SetAttribute("style", "z-index: 20 !important;")
            __BuildControl__control371(zone.Controls)
            __PageInspector_SetTraceData(New Object() {zone, Nothing, 98766, 32887, False})
            Return zone
        End Function

        ''' <summary>
        ''' Whitespace after the zone: a line break, a line holding a single space, then
        ''' indentation.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control506() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & " " & vbCrLf & Space(32))
            __PageInspector_SetTraceData(New Object() {literal, Nothing, 131653, 37, True})
            Return literal
        End Function

    End Class
End Namespace
