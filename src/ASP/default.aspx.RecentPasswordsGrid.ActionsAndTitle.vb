Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control255 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control255(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        
        ' Each of the fifteen child items is built by its own method and appended in turn, so the
        ' order of these calls is the order the items appear in the drop-down under the root image
        ' item.
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control256
        __ctrl.Add(__ctrl1)
        
        Dim __ctrl2 As Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control257
        __ctrl.Add(__ctrl2)
        
        Dim __ctrl3 As Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control258
        __ctrl.Add(__ctrl3)
        
        Dim __ctrl4 As Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control259
        __ctrl.Add(__ctrl4)
        
        Dim __ctrl5 As Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control260
        __ctrl.Add(__ctrl5)
        
        Dim __ctrl6 As Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control261
        __ctrl.Add(__ctrl6)
        
        Dim __ctrl7 As Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control262
        __ctrl.Add(__ctrl7)
        
        Dim __ctrl8 As Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control263
        __ctrl.Add(__ctrl8)
        
        Dim __ctrl9 As Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control264
        __ctrl.Add(__ctrl9)
        
        Dim __ctrl10 As Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control265
        __ctrl.Add(__ctrl10)
        
        Dim __ctrl11 As Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control266
        __ctrl.Add(__ctrl11)
        
        Dim __ctrl12 As Telerik.Web.UI.RadMenuItem
        __ctrl12 = Me.__BuildControl__control267
        __ctrl.Add(__ctrl12)
        
        Dim __ctrl13 As Telerik.Web.UI.RadMenuItem
        __ctrl13 = Me.__BuildControl__control268
        __ctrl.Add(__ctrl13)
        
        Dim __ctrl14 As Telerik.Web.UI.RadMenuItem
        __ctrl14 = Me.__BuildControl__control269
        __ctrl.Add(__ctrl14)
        
        Dim __ctrl15 As Telerik.Web.UI.RadMenuItem
        __ctrl15 = Me.__BuildControl__control270
        __ctrl.Add(__ctrl15)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control254 builds the instance of Telerik.Web.UI.RadMenuItem type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control254() As Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Telerik.Web.UI.RadMenuItem
        ' A new root item is created for every call; the grid template runs once per row, so each
        ' row gets its own menu item and its own set of children.
        __ctrl = New Telerik.Web.UI.RadMenuItem
        ' Applying the stylesheet skin first lets the explicit settings below win over any theme
        ' values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Offsets nudge the drop-down group 1 pixel right and 2 pixels down from the root item.
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        ' With postback off, clicking the root image only opens the child group and does not send
        ' a request; the menu's client and server click handlers set up by the menu-building
        ' method still see the click.
        __ctrl.PostBack = false
        ' The attribute accessor writes the inline style straight into the rendered markup; the
        ' negative top margin lifts the 18-pixel image to line up with the row text.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ' Three image URLs give the root its normal, hover and open states; "~/" paths resolve
        ' against the application root.
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' The value "RootMenu" marks the top-level item, so click handling can tell it apart from
        ' the child items.
        __ctrl.Value = "RootMenu"
        ' Children are added to this item's own Items collection, so they form the drop-down that
        ' opens under the action image.
        Me.__BuildControl__control255(__ctrl.Items)
        ' The built item is registered with the page inspector trace hook together with fixed
        ' position data before being returned.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71318, 4250, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control253 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control253(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        
        Dim __ctrl1 As Telerik.Web.UI.RadMenuItem
        ' The menu holds exactly one top-level entry, the action image item, and all actions hang
        ' beneath it.
        __ctrl1 = Me.__BuildControl__control254
        __ctrl.Add(__ctrl1)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control252 builds the instance of Telerik.Web.UI.RadMenu type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control252() As Telerik.Web.UI.RadMenu
        Dim __ctrl As Telerik.Web.UI.RadMenu
        __ctrl = New Telerik.Web.UI.RadMenu
        ' Setting the template control makes relative URLs and data-binding calls resolve against
        ' this page.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID repeats in every row; the grid row's naming container keeps the rendered client
        ' IDs distinct.
        __ctrl.ID = "RecentPasswordsRadMenu"
        __ctrl.Skin = "Metro"
        ' Child groups open downward from the root item.
        __ctrl.DefaultGroupSettings.ExpandDirection = Telerik.Web.UI.ExpandDirection.Down
        ' With boundary detection off, the drop-down keeps opening downward even near the window
        ' edge.
        __ctrl.EnableScreenBoundaryDetection = false
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        ' The client function onGridMenuClicked runs in the browser before a click is processed
        ' and can act on it there.
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        ' Transparent border, background and fore colours leave only the item images visible, so
        ' the menu looks like a plain icon in the cell.
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        ' ClickToOpen means the drop-down appears only on click, not on hover.
        __ctrl.ClickToOpen = true
        ' Animation durations are in milliseconds, so 1 makes opening and closing effectively
        ' instant.
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        ' Items are added before the server click handler is attached; both are set up before the
        ' menu is returned into the row.
        Me.__BuildControl__control253(__ctrl.Items)
        ' Item clicks that post back reach RecentPasswordsRadMenu_ItemClick on the server, with
        ' the clicked item available in the event arguments.
        AddHandler __ctrl.ItemClick, New Telerik.Web.UI.RadMenuEventHandler(AddressOf Me.RecentPasswordsRadMenu_ItemClick)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70637, 5109, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control271 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control271() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' The text is only a line break plus indentation copied from the page markup, keeping the
        ' rendered HTML layout.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75746, 70, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control250 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control250(ByVal __ctrl As System.Web.UI.Control)
        
        ' Children are added through the parser interface, the same path the page parser uses, so
        ' they join the cell's control tree in markup order.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control251
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As Telerik.Web.UI.RadMenu
        ' The menu is added between two whitespace literals, making it the only visible content of
        ' the Actions cell.
        __ctrl2 = Me.__BuildControl__control252
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control271
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control249 builds the instance of Telerik.Web.UI.GridTemplateColumn type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control249() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The template builder calls the cell-building method once per grid row, passing that
        ' row's cell as the container, so every row gets fresh controls.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control250), Nothing)
        ' "ActionsColumn" is the unique name code uses to find this column or its cells in the
        ' grid.
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        ' Filtering is turned off because the column shows a menu rather than a data field.
        __ctrl.AllowFiltering = false
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and item widths are both fixed at 60 pixels so the heading and the menu cells
        ' line up.
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control274 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control274() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Whitespace only, placed before the list image at the start of the Title cell.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76337, 74, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlPasswordListImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control275() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        ' Skin first, then the ID, border and style, so those explicit values override the theme.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        ' The image URL and tooltip are left empty here and filled per row when the row is data
        ' bound.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control275
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 76411, 625, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__DataBinding__control275 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control275(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim __ctrl As System.Web.UI.WebControls.Image
        ' The sender is the image that raised DataBinding, so one handler serves the image in
        ' every row.
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        ' The binding container is the grid row; its DataItem is that row's record.
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' IIf evaluates both arms, so Me.Eval runs even for an empty name; a name such as
        ' "server.png" gives "~/images/lookupimages/server.png", while an empty or DBNull value
        ' (DBNull.ToString gives "") gives "~/images/bullet_key.png".
        __ctrl.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"PL_ImageFileName").ToString) <> ""),"~/images/lookupimages/"+System.Web.HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString()),"~/images/bullet_key.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is "Tree Path = " followed by whatever ReturnFullTreePath builds from the
        ' HTML-encoded TreePath and PasswordList values of the current row.
        __ctrl.ToolTip = System.Convert.ToString(("Tree Path = "+ReturnFullTreePath(System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath").ToString()), System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()))), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control276 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control276() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Two line breaks and indentation separate the list image from the title link in the
        ' markup.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77036, 76, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control278 builds the instance of System.Web.UI.DataBoundLiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control278() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The arguments give one static part and one bound part; index 0 of the bound strings
        ' below holds the row title.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)
        ' The title text is set only when the literal data binds, so it stays empty until the grid
        ' binds the row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control278
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77375, 54, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__DataBind__control278 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control278(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' The title is HTML-encoded before becoming link text, so characters such as "<" and "&"
        ' show as text rather than markup.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    '''<summary>
    '''__BuildControl__control277 builds the instance of System.Web.UI.WebControls.LinkButton type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control277() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        ' Skin first, then the ID, CSS class and command name, so those explicit values take
        ' precedence.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        ' The grid raises its item command with the name "EditPassword", letting one server
        ' handler serve every row's title link.
        __ctrl.CommandName = "EditPassword"
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control278
        ' The bound title literal is the link's only child, so the link text is the title.
        __parser.AddParsedSubObject(__ctrl1)
        
        ' The command argument is filled per row at binding time, after the title literal has been
        ' added.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control277
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77112, 334, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__DataBinding__control277 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control277(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Four slots split by "¿" with the last left empty, so PasswordID 12, PasswordListID 3 and
        ' list "Web & Mail" give "12¿3¿Web &amp; Mail¿"; the handler must read the parts in this
        ' order.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}",Me.Eval("PasswordID"),Me.Eval("PasswordListID"),System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()),""), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
    
    '''<summary>
    '''__BuildControl__control279 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control279() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Besides whitespace, this literal opens a right-floated div; the notes image, its tooltip
        ' and the linked-password button that follow all sit in it until the closing literal.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <div style=""float: right;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77446, 181, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlNotesImage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control280() As System.Web.UI.WebControls.Image
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' A fixed 14 by 14 pixel size matches the linked-password button beside it.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' Image and visibility depend on the row's Notes value, so they are set during data
        ' binding, not here.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control280
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 77627, 739, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__DataBinding__control280 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control280(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty or DBNull Notes value (DBNull.ToString gives "") picks "~/images/spacer.gif";
        ' any other text picks "~/images/black-alert-16.png".
        __ctrl.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf(((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString) Is System.DBNull.Value) _
                        Or (System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString) = "")),"~/images/spacer.gif","~/images/black-alert-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The image is hidden when Notes is empty or the session value "Notes_Visible" equals
        ' "False"; a missing session value compares as an empty string and does not hide it; the
        ' string "false" or "true" is then converted to Boolean.
        __ctrl.Visible = CType(Microsoft.VisualBasic.IIf(((System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString) Is System.DBNull.Value) _
                            Or (System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString) = "")) Or (Session("Notes_Visible") = "False"),"false","true"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control281 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control281() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Whitespace only, between the notes image and its tooltip.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78366, 78, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlRadToolTip1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control282() As Telerik.Web.UI.RadToolTip
        Dim __ctrl As Telerik.Web.UI.RadToolTip
        __ctrl = New Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        ' The target ID names the notes image; both are added to the same row container below, so
        ' each row's tooltip attaches to that row's image.
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        ' The tooltip is positioned against the target element and shown centred below it.
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        ' With LeaveToolTip the tooltip stays open until the pointer leaves the tooltip itself, so
        ' its content can be reached with the mouse.
        __ctrl.HideEvent = Telerik.Web.UI.ToolTipHideEvent.LeaveToolTip
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78444, 211, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control283 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control283() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Whitespace only, separating the tooltip from the linked-password button.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                                                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78655, 232, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControlLinkedPasswordButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control284() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' Clicks raise the grid item command "LinkedPasswords", handled on the server together
        ' with the other row commands.
        __ctrl.CommandName = "LinkedPasswords"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' A plain title attribute gives the browser's hover text for the icon.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' Image, visibility, command argument and hiddenValues all come from the row's LinkID and
        ' related fields at binding time.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control284
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 78887, 939, False})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__DataBinding__control284 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control284(ByVal sender As Object, ByVal e As System.EventArgs)
        
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = CType(sender,System.Web.UI.WebControls.ImageButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)
        ' Six "¿"-separated slots: PasswordID, PasswordListID, Title, PasswordList, LinkID and a
        ' trailing empty slot, so 12, 3, "Mail", "Web", 7 give "12¿3¿Mail¿Web¿7¿"; here Title and
        ' PasswordList are not HTML-encoded.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",Me.Eval("PasswordID"),Me.Eval("PasswordListID"),Me.Eval("Title"),Me.Eval("PasswordList"),Me.Eval("LinkID"),""), System.Globalization.CultureInfo.CurrentCulture)
        ' An empty or DBNull LinkID gives the spacer image; any link ID gives the link icon.
        __ctrl.ImageUrl = System.Convert.ToString(Microsoft.VisualBasic.IIf((System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString() = ""),"~/images/spacer.gif","~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)
        ' The hiddenValues attribute is rendered on the button element for client-side script; its
        ' order differs from the command argument: PasswordID, encoded Title, PasswordListID,
        ' LinkID, so 12, "A&B", 3, 7 give "12¿A&amp;B¿3¿7".
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}",Me.Eval("PasswordID"),System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")),Me.Eval("PasswordListID"),Me.Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture))
        ' The button shows only when LinkID has text; an empty or DBNull LinkID sets Visible
        ' False, so the spacer URL above applies only to buttons this line hides.
        __ctrl.Visible = CType(Microsoft.VisualBasic.IIf(((System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString() Is System.DBNull.Value) _
                        Or (System.Web.UI.DataBinder.Eval(Container.DataItem,"LinkID").ToString() = "")),"false","true"),Boolean)
    End Sub
    
    '''<summary>
    '''__BuildControl__control285 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control285() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' This literal closes the right-floated div opened before the notes image, then adds
        ' trailing whitespace for the end of the cell.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                                                                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 79826, 304, True})
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control273 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control273(ByVal __ctrl As System.Web.UI.Control)
        
        ' Children are added through the parser interface in markup order, and that order decides
        ' the rendered layout of the Title cell.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control274
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control275
        ' The list image comes first, left of the title link.
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control276
        __parser.AddParsedSubObject(__ctrl3)
        
        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton
        __ctrl4 = Me.__BuildControl__control277
        ' The title link follows the list image, and the EditPassword command comes from it.
        __parser.AddParsedSubObject(__ctrl4)
        
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control279
        ' This literal opens the right-floated div, so every control from here to the closing
        ' literal floats right in the cell.
        __parser.AddParsedSubObject(__ctrl5)
        
        Dim __ctrl6 As System.Web.UI.WebControls.Image
        __ctrl6 = Me.__BuildControl__control280
        __parser.AddParsedSubObject(__ctrl6)
        
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control281
        __parser.AddParsedSubObject(__ctrl7)
        
        Dim __ctrl8 As Telerik.Web.UI.RadToolTip
        __ctrl8 = Me.__BuildControl__control282
        ' The tooltip is added after the notes image it targets, within the same container.
        __parser.AddParsedSubObject(__ctrl8)
        
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control283
        __parser.AddParsedSubObject(__ctrl9)
        
        Dim __ctrl10 As System.Web.UI.WebControls.ImageButton
        __ctrl10 = Me.__BuildControl__control284
        ' The linked-password button is the last control inside the floated div.
        __parser.AddParsedSubObject(__ctrl10)
        
        Dim __ctrl11 As System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control285
        ' The closing literal ends the floated div; removing it or reordering it would leave the
        ' div unclosed in the rendered cell.
        __parser.AddParsedSubObject(__ctrl11)
        
    End Sub
    
    '''<summary>
    '''__BuildControl__control272 builds the instance of Telerik.Web.UI.GridTemplateColumn type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control272() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' As with the Actions column, the template builder fills each row's Title cell through the
        ' cell-building method, once per row.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control273), Nothing)
        __ctrl.UniqueName = "Title"
        ' DataField, SortExpression and the filter all use "Title", so sorting and filtering work
        ' on the title even though the cell shows a template.
        __ctrl.DataField = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        ' Declaring the column as String lets the grid apply text filter functions such as
        ' Contains.
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter on, typing in the filter box and leaving it posts back at
        ' once, using the Contains function set on the next line.
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        Return __ctrl
        
    End Function
    
    '''<summary>
    '''__BuildControl__control288 builds the instance of System.Web.UI.LiteralControl type.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control288() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl
        __ctrl.TemplateControl = Me
        ' Whitespace only: a line break and indentation taken from the markup.
        __ctrl.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 80598, 74, True})
        Return __ctrl
        
    End Function
    
End Class
End Namespace
