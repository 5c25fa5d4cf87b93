Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control399 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control399() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Linked Passwords" item. It is built with Visible false, so it is left out of the
        ' rendered menu unless its Visible property is set to true after construction. The pointer
        ' cursor is forced through an inline style.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        __ctrl.Visible = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105629, 159, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control400 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Password Reset Dependencies" item. Unlike 399, 401 and 402, it leaves Visible at
        ' its default, so it shows in every row's menu as built.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105878, 157, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control401 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control401() As Global.Telerik.Web.UI.RadMenuItem
        ' "Unlink & Delete Password" item. It is hidden as built and shares the unlink icon with
        ' control402.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        __ctrl.Visible = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106125, 164, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control402 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control402() As Global.Telerik.Web.UI.RadMenuItem
        ' "Unlink Password" item, hidden as built. Only its text differs from control401, so the
        ' two can be told apart only by Text when a click is handled.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        __ctrl.Visible = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106379, 155, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the root item's dropdown with fifteen items: control388 through control398, then the
    ''' four items above. The sequence of Add calls is the order the entries appear when the menu
    ''' expands.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control387(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control388
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control389
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control390
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control391
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control392
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control393
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control394
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control395
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control396
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control397
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control398
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl12 = Me.__BuildControl__control399
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl13 = Me.__BuildControl__control400
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl14 = Me.__BuildControl__control401
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl15 = Me.__BuildControl__control402
        __ctrl.Add(__ctrl15)
    End Sub

    '''<summary>
    '''__BuildControl__control386 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control386() As Global.Telerik.Web.UI.RadMenuItem
        ' Root menu item. It shows only an icon, with separate images for normal, hovered and
        ' expanded states, and sets no text. PostBack false means clicking it only opens the
        ' dropdown and does not post back. Value "RootMenu" lets click handlers distinguish the
        ' root from its child items. GroupSettings offsets the dropdown 1 px right and 2 px down
        ' from the root.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = CType(2, Short)
        __ctrl.GroupSettings.OffsetX = CType(1, Short)
        __ctrl.PostBack = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        __ctrl.Value = "RootMenu"
        Me.__BuildControl__control387(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102482, 4250, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the menu a single top-level entry: the root action icon built by control386.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control385(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control386
        __ctrl.Add(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control384 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control384() As Global.Telerik.Web.UI.RadMenu
        ' Builds the per-row actions menu. Every row gets an instance with the ID
        ' "FavoritePasswordsRadMenu", and the row's naming container keeps client IDs unique.
        ' ClickToOpen opens it on click rather than hover. Boundary detection is off, so it always
        ' expands downward. The 1 ms animations make expanding and collapsing effectively instant.
        ' The transparent colours let only the icon show. Before any item posts back, the client
        ' function onGridMenuClicked runs through OnClientItemClicking. Server-side clicks reach
        ' FavoritePasswordsRadMenu_ItemClick, which is wired after the items are built.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenu
        __ctrl = New Global.Telerik.Web.UI.RadMenu
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "FavoritePasswordsRadMenu"
        __ctrl.Skin = "Metro"
        __ctrl.DefaultGroupSettings.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Down
        __ctrl.EnableScreenBoundaryDetection = false
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        __ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        __ctrl.BackColor = Global.System.Drawing.Color.Transparent
        __ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        __ctrl.ClickToOpen = true
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control385(__ctrl.Items)
        AddHandler __ctrl.ItemClick, AddressOf Me.FavoritePasswordsRadMenu_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101797, 5113, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control403 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control403() As Global.System.Web.UI.LiteralControl
        ' Trailing whitespace for the actions template cell.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106910, 70, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Item-template method for the Actions column. It adds whitespace, the row menu and
    ''' whitespace, in render order, to each row's cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control382(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control383
        __parser.AddParsedSubObject(__ctrl1)
        
        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenu
        __ctrl2 = Me.__BuildControl__control384
        __parser.AddParsedSubObject(__ctrl2)
        
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control403
        __parser.AddParsedSubObject(__ctrl3)
        
    End Sub

    '''<summary>
    '''__BuildControl__control381 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control381() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Actions column, the leftmost column in the grid. Its template comes from control382,
        ' with no extract delegate. Filtering is off, so no filter box appears. The header is
        ' centred while cells are left-aligned, and both are fixed at 60 px.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control382),Nothing)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        __ctrl.AllowFiltering = false
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control406 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control406() As Global.System.Web.UI.LiteralControl
        ' Leading whitespace inside the title cell.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107501, 74, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control407 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control407() As Global.System.Web.UI.WebControls.Image
        ' Builds the password-list icon for the title cell. Size and padding are fixed here. Its
        ' URL and hover tooltip are filled per row by __DataBinding__control407.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control407
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107575, 603, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Picks the list icon for the row. If the HTML-encoded PL_ImageFileName is non-empty, the URL
    ''' is "~/images/lookupimages/" plus that encoded name; a value of "server.png" gives
    ''' "~/images/lookupimages/server.png". An empty value, or a DBNull that ToString turns into "",
    ''' falls back to "~/images/bullet_key.png". IIf evaluates both branches, so the second Eval and
    ''' its ToString run in every row, whichever branch is chosen.
    ''' </summary>
    Public Sub __DataBinding__control407(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Not (Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"PL_ImageFileName").ToString()) = ""), "~/images/lookupimages/" & Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PL_ImageFileName").ToString()), "~/images/bullet_key.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip text is "Tree Path = " followed by whatever ReturnFullTreePath returns when
        ' given the HTML-encoded TreePath and PasswordList values of the row.
        target.ToolTip = Global.System.Convert.ToString("Tree Path = " & Me.ReturnFullTreePath(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("TreePath")), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList"))), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control408 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control408() As Global.System.Web.UI.LiteralControl
        ' Whitespace, including two line breaks, between the icon and the title link.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108178, 76, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control410 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control410() As Global.System.Web.UI.DataBoundLiteralControl
        ' Creates a data-bound literal with one static slot and one data-bound slot. No static
        ' text is set here, so the data-bound slot filled by __DataBind__control410 supplies the
        ' content.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1,1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control410
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108523, 43, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the row's HTML-encoded Title into data-bound slot 0. A title of "A&lt;b&gt;" is shown
    ''' as literal text rather than being parsed as markup.
    ''' </summary>
    Public Sub __DataBind__control410(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender,Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control409 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control409() As Global.System.Web.UI.WebControls.LinkButton
        ' Title link. Its content is the data-bound title literal. Clicking it posts back with
        ' CommandName "EditPassword", which the grid raises as an item command for this row. The
        ' row-specific CommandArgument is set when the link binds.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditPassword"
        
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control410
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control409
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108254, 329, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Packs four row values into CommandArgument, separated by "¿", in this order: PasswordID,
    ''' PasswordListID, HTML-encoded PasswordList, Permissions. IDs 12 and 3 with list "Web &amp;
    ''' DB" produce "12¿3¿Web &amp;amp; DB¿" followed by the Permissions value. The handler must
    ''' split on "¿" in this same order and decode the list name if it needs the raw text.
    ''' </summary>
    Public Sub __DataBinding__control409(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.LinkButton
        
        target = CType(sender,Global.System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Me.Eval("PasswordID"), Me.Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control411 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control411() As Global.System.Web.UI.LiteralControl
        ' This literal emits an opening div with "float: right;" after the title. The icons built
        ' after it render inside that div, so they sit at the right edge of the cell.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        <div style=""float: right;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108583, 181, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control412 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control412() As Global.System.Web.UI.WebControls.Image
        ' Builds the 14 px notes icon. Its image and visibility are chosen per row by
        ' __DataBinding__control412.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control412
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108764, 739, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Chooses the notes icon from the row's Notes value. Empty notes give the spacer image, and
    ''' any text gives the alert icon. Visible comes from CBool applied to the string "false" or
    ''' "true". The icon is hidden when the notes are empty or when Session("Notes_Visible") equals
    ''' "False". A row with notes "Rotate quarterly" and that session value "True" shows the alert
    ''' icon. "Or" evaluates every operand, so the session value is read for every row.
    ''' </summary>
    Public Sub __DataBinding__control412(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(CObj(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString())) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "", "~/images/spacer.gif", "~/images/black-alert-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(Global.Microsoft.VisualBasic.Interaction.IIf(CObj(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString())) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "" Or Session("Notes_Visible") = "False", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control413 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control413() As Global.System.Web.UI.LiteralControl
        ' Whitespace between the notes icon and its tooltip.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109503, 78, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control414 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control414() As Global.Telerik.Web.UI.RadToolTip
        ' Tooltip for the notes icon, with the same placement and hide rule as the checked-out
        ' tooltip. Its content is not set in this builder. When NotesImage is hidden it does not
        ' render, so the tooltip has no element on the page to attach to.
        Dim __ctrl As Global.Telerik.Web.UI.RadToolTip
        __ctrl = New Global.Telerik.Web.UI.RadToolTip
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadToolTip1"
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        __ctrl.HideEvent = Global.Telerik.Web.UI.ToolTipHideEvent.LeaveToolTip
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109581, 211, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control415 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control415() As Global.System.Web.UI.LiteralControl
        ' Whitespace, including two line breaks, before the favorite icon.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109792, 80, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control416 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control416() As Global.System.Web.UI.WebControls.Image
        ' Builds the 14 px favorite icon. The static title attribute gives the browser hover text
        ' "Favorite Password". Its image and visibility are decided per row.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Favorite Password")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control416
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109872, 502, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' An empty FavoritePasswordID, including a DBNull that ToString makes "", gives the spacer
    ''' image and hides the icon. Any non-empty ID shows the favorite icon, so only rows with a
    ''' favorite record display it.
    ''' </summary>
    Public Sub __DataBinding__control416(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image
        
        target = CType(sender,Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Global.Telerik.Web.UI.GridItem)
        target.ImageUrl = Global.System.Convert.ToString(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = "", "~/images/spacer.gif", "~/images/black-favorite-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = CBool(Global.Microsoft.VisualBasic.Interaction.IIf(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control417 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control417() As Global.System.Web.UI.LiteralControl
        ' Whitespace, including two line breaks, before the document button.
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                           ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110374, 79, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control418() As Global.System.Web.UI.WebControls.ImageButton
        ' Builds the 14 px documents button. Clicking it posts back with CommandName
        ' "ViewDocuments", which the grid raises as an item command for this row. Its title
        ' attribute supplies the hover hint, and per-row settings come from
        ' __DataBinding__control418.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "ViewDocuments"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view documents")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control418
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110453, 717, False})
        Return __ctrl
    End Function

End Class
End Namespace
