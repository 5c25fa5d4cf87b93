Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''Control __control233.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control233(__ctrl As Global.Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = true
        ' The existing CollapseAnimation object is handed to a helper Sub, which sets it up in
        ' place. Nothing new is assigned back to the property.
        Me.__BuildControl__control234(__ctrl.CollapseAnimation)

    End Sub

    '''<summary>
    '''Control SearchPasswordsGrid.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSearchPasswordsGrid() As Global.Telerik.Web.UI.RadGrid

        ' Builds the search results grid, stores it in the page field, and fills in its nested
        ' settings objects through helper Subs. The caller then adds the returned grid into
        ' PasswordsPanel.
        Dim __ctrl As Global.Telerik.Web.UI.RadGrid

        __ctrl = New Global.Telerik.Web.UI.RadGrid

        ' The page field is assigned right after construction. Code elsewhere on the page that
        ' reads SearchPasswordsGrid therefore gets this same instance, whether or not the rest of
        ' the setup below has run yet.
        Me.SearchPasswordsGrid = __ctrl
        ' Stylesheet-theme skin values are applied before any explicit property is set. That way
        ' the explicit values on the following lines override the skin instead of being
        ' overwritten by it. Moving this call later would reverse that priority.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID must match the field name used in the page's markup, so that lookups by ID and
        ' client-side IDs resolve to this grid. Renaming it breaks anything that finds the grid by
        ' its ID string.
        __ctrl.ID = "SearchPasswordsGrid"
        __ctrl.AllowPaging = true
        __ctrl.AllowSorting = true
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = false
        __ctrl.AutoGenerateColumns = false
        ' This goes into the Attributes collection, so it is written out as a plain markup
        ' attribute on the rendered element. It does not set any typed grid property.
        __ctrl.Attributes("AllowColumnResize") = "True"
        ' Filtering is told not to build LINQ expressions. Any filter or sort expression handling
        ' elsewhere has to work with the non-LINQ form.
        __ctrl.EnableLinqExpressions = false
        __ctrl.PageSize = 10
        __ctrl.ShowStatusBar = true
        ' The pager shows next/previous buttons, numeric page links and the advanced controls
        ' together. This gives users several ways to move through the pages of size 10 set above.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevNumericAndAdvanced
        ' The negative top margin pulls the rendered grid 5 pixels up toward the content above it.
        __ctrl.Attributes("style") = "margin-top: -5px;"
        ' Each of these helpers receives an existing sub-object owned by the grid and configures
        ' it in place. The grid must already exist before they run, which is why they come after
        ' construction and the simple property settings.
        Me.__BuildControl__control109(__ctrl.MasterTableView)
        Me.__BuildControl__control229(__ctrl.GroupingSettings)
        Me.__BuildControl__control230(__ctrl.ClientSettings)
        Me.__BuildControl__control233(__ctrl.FilterMenu)

        ' Registers the finished grid with the page inspector trace hook, together with a fixed
        ' set of values. This does not change how the grid behaves.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 36081, 31220, False})

        __BuildControlSearchPasswordsGrid = __ctrl

    End Function

    '''<summary>
    '''Control __control235.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A literal holding a carriage return, a line feed and indentation spaces. It keeps the
        ' whitespace between neighbouring controls in the rendered output.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67301, 50, True})

        __BuildControl__control235 = __ctrl

    End Function

    '''<summary>
    '''Control PasswordsPanel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlPasswordsPanel() As Global.Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel

        ' Builds the panel that wraps the grid and fills its children in the order they should
        ' render.
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel

        Me.PasswordsPanel = __ctrl
        ' Skin values are applied before ID and children are set, matching the order used for the
        ' grid.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordsPanel"

        ' The panel is reached through IParserAccessor so that AddParsedSubObject can append
        ' children the same way parsed markup would.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Children are appended in render order: a literal, then the grid, then a trailing
        ' whitespace literal. Changing the order here changes where the grid appears inside the
        ' panel's output.
        parser.AddParsedSubObject(Me.__BuildControl__control108)
        parser.AddParsedSubObject(Me.__BuildControlSearchPasswordsGrid)
        parser.AddParsedSubObject(Me.__BuildControl__control235)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 35970, 31404, False})

        __BuildControlPasswordsPanel = __ctrl

    End Function

    '''<summary>
    '''Control __control236.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control236() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' Another whitespace literal: CR, LF and indentation. It is placed after PasswordsPanel
        ' inside the results div.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67374, 46, True})

        __BuildControl__control236 = __ctrl

    End Function

    '''<summary>
    '''Control SearchResults_Div.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSearchResults_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' The "div" argument makes this generic control render as a div element. Its attributes
        ' and children are added below.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.SearchResults_Div = __ctrl
        ' Links the div to this page as its owning template control. Relative paths and template
        ' lookups for it then resolve against the page.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "SearchResults_Div"
        ' word-break: break-all lets long unbroken text, such as long values in the results, wrap
        ' at any character instead of overflowing the div.
        __ctrl.Attributes("style") = "word-break: break-all;"

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Children are added in strict render order. Whitespace literals alternate with the combo
        ' box, the loading animation, the search and erase buttons, Img1 and finally
        ' PasswordsPanel. Each builder call creates a fresh control, so inserting or moving a line
        ' shifts the rendered layout.
        parser.AddParsedSubObject(Me.__BuildControl__control102)
        parser.AddParsedSubObject(Me.__BuildControlRadComboBox1)
        parser.AddParsedSubObject(Me.__BuildControl__control103)
        parser.AddParsedSubObject(Me.__BuildControlLoadingAnimation)
        parser.AddParsedSubObject(Me.__BuildControl__control104)
        parser.AddParsedSubObject(Me.__BuildControlSearchButton)
        parser.AddParsedSubObject(Me.__BuildControl__control105)
        parser.AddParsedSubObject(Me.__BuildControlEraseButton)
        parser.AddParsedSubObject(Me.__BuildControl__control106)
        parser.AddParsedSubObject(Me.__BuildControlImg1)
        parser.AddParsedSubObject(Me.__BuildControl__control107)
        parser.AddParsedSubObject(Me.__BuildControlPasswordsPanel)
        parser.AddParsedSubObject(Me.__BuildControl__control236)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33394, 34032, False})

        __BuildControlSearchResults_Div = __ctrl

    End Function

    '''<summary>
    '''Control __control237.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control237() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67426, 42, True})

        __BuildControl__control237 = __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control100(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control101)
        parser.AddParsedSubObject(Me.__BuildControlSearchResults_Div)
        parser.AddParsedSubObject(Me.__BuildControl__control237)

    End Sub

    '''<summary>
    '''Control SearchPasswordsDock.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlSearchPasswordsDock() As Global.Telerik.Web.UI.RadDock

        Dim __ctrl As Global.Telerik.Web.UI.RadDock

        ' Builds the docking container whose content is supplied later through a compiled
        ' template, rather than by adding children directly.
        __ctrl = New Global.Telerik.Web.UI.RadDock

        Me.SearchPasswordsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control100)
        __ctrl.ID = "SearchPasswordsDock"
        __ctrl.Title = "Search Passwords"
        ' 100.0! is a Single literal. With UnitType.Percentage, the dock fills the full width of
        ' its zone.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0!, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode keeps the dock inside a zone rather than floating.
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        ' With no dock handle and no default commands on the next line, no drag handle or command
        ' buttons are set up for users to move or manipulate the dock.
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        ' Adds the "rdDisabled" CSS class to the dock's rendered element, together with the
        ' zero-border inline style below.
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes("style") = "border: 0px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 33053, 34489, False})

        __BuildControlSearchPasswordsDock = __ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control99(ByVal __ctrl As Global.System.Web.UI.ControlCollection)

        __ctrl.Add(Me.__BuildControlSearchPasswordsDock)

    End Sub

    '''<summary>
    '''Control Zone1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone1() As Global.Telerik.Web.UI.RadDockZone

        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone

        ' Builds the vertical dock zone and places the search dock inside it.
        __ctrl = New Global.Telerik.Web.UI.RadDockZone

        Me.Zone1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone1"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is set through Attributes, so it is rendered as a markup attribute
        ' rather than assigned to a typed property.
        __ctrl.Attributes("EnableAnimation") = "true"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ' The inline z-index of 20 with !important keeps the zone stacked above sibling content
        ' that has a lower z-index.
        __ctrl.Attributes("style") = "z-index: 20 !important;"
        ' The zone's Controls collection is filled only after its own properties are set. The dock
        ' built here therefore becomes its only child in this code.
        Me.__BuildControl__control99(__ctrl.Controls)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32775, 34823, False})

        __BuildControlZone1 = __ctrl

    End Function

    '''<summary>
    '''Control __control238.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control238() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' This literal has two CR/LF pairs with indentation, which keeps a blank line between the
        ' surrounding elements in the output.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67598, 68, True})

        __BuildControl__control238 = __ctrl

    End Function

    '''<summary>
    '''Control __control241.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ' The whitespace literal is tied to the page as its template owner, in the same way as the
        ' other literals added directly by a template method.
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68239, 46, True})

        __BuildControl__control241 = __ctrl

    End Function

    '''<summary>
    '''Control __control242.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control242() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""homePageTitle"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""HomePageHeader"" s" &
            "tyle=""height: 22px !important; padding-top: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "
            )

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68361, 264, True})

        __BuildControl__control242 = __ctrl

    End Function

    '''<summary>
    '''Control Image2.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        Me.Image2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image2"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        ' Baseline alignment lines the 16-pixel icon up with the header text that follows it.
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        __ctrl.Attributes("style") = "padding-left: 3px;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68625, 130, False})

        __BuildControlImage2 = __ctrl

    End Function

    '''<summary>
    '''Control __control243.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control243() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Recent Passwords" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            "
            )

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68755, 186, True})

        __BuildControl__control243 = __ctrl

    End Function

    '''<summary>
    '''Control __control244.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69004, 54, True})

        __BuildControl__control244 = __ctrl

    End Function

    '''<summary>
    '''Control __control247.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                <div>You have made no recent cha" &
            "nges to passwords.</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            "
            )
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69925, 184, True})

        __BuildControl__control247 = __ctrl

    End Function

    ''' <summary>
    ''' Acts as a template method: it receives a container and adds one literal to it. Every
    ''' instantiation produces a new literal, so no shared state is kept between uses.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control246(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        parser.AddParsedSubObject(Me.__BuildControl__control247)

    End Sub

    '''<summary>
    '''Control __control251.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

        ' A whitespace literal tied to the page, like the other literals created directly under
        ' template methods.
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70563, 74, True})

        __BuildControl__control251 = __ctrl

    End Function

    '''<summary>
    '''Control __control256.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control256() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        ' Builds one context-menu entry. No ID or Value is set, so Text is the only distinguishing
        ' value assigned to each of these items.
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        ' Every menu item here uses the "BaseColor" class when focused, so focused entries share
        ' one style.
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Check-In Password"
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        ' The pointer cursor is applied through an inline style on each item, so entries look
        ' clickable.
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 71791, 142, False})

        __BuildControl__control256 = __ctrl

    End Function

    '''<summary>
    '''Control __control257.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control257() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Same pattern as the item above: skin first, then focus class, label, 16-pixel icon and
        ' pointer cursor.
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72023, 159, False})

        __BuildControl__control257 = __ctrl

    End Function

    '''<summary>
    '''Control __control258.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control258() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' An icon path under ~/images with the "-16" suffix, consistent with the other 16-pixel
        ' menu icons.
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72272, 161, False})

        __BuildControl__control258 = __ctrl

    End Function

    '''<summary>
    '''Control __control259.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' The shortest label in the set; it shares the same focus class and cursor style as the
        ' others.
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72523, 130, False})

        __BuildControl__control259 = __ctrl

    End Function

    '''<summary>
    '''Control __control260.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control260() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Follows the same property order as the other entries. Only Text and ImageUrl differ from
        ' one item to the next.
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72743, 145, False})

        __BuildControl__control260 = __ctrl

    End Function

    '''<summary>
    '''Control __control261.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control261() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Same structure as the surrounding items, with a longer label; header wrapping is not
        ' involved because this is a menu entry.
        __ctrl.Text = "Remote Session Launcher with these Credentials"
        __ctrl.ImageUrl = "~/images/black-launcher-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 72978, 172, False})

        __BuildControl__control261 = __ctrl

    End Function

    '''<summary>
    '''Control __control262.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control262() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Another visible entry using the shared focus class and cursor style.
        __ctrl.Text = "Send Self Destruct Message"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73240, 157, False})

        __BuildControl__control262 = __ctrl

    End Function

    '''<summary>
    '''Control __control263.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control263() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Visible by default, like every entry except the three whose Visible is set false.
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73487, 148, False})

        __BuildControl__control263 = __ctrl

    End Function

    '''<summary>
    '''Control __control264.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control264() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73725, 158, False})

        __BuildControl__control264 = __ctrl

    End Function

    '''<summary>
    '''Control __control265.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control265() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Identical setup to the other visible entries apart from its label and icon.
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 73973, 145, False})

        __BuildControl__control265 = __ctrl

    End Function

    '''<summary>
    '''Control __control266.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control266() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Visible entry; its icon path uses the same 16-pixel naming pattern.
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74208, 167, False})

        __BuildControl__control266 = __ctrl

    End Function

    '''<summary>
    '''Control __control267.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control267() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' This item starts hidden. An invisible control is not rendered, so it appears only if
        ' Visible is set true before rendering.
        __ctrl.Visible = false
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74465, 159, False})

        __BuildControl__control267 = __ctrl

    End Function

    '''<summary>
    '''Control __control268.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Visible by default, unlike the linked-password entries next to it, which start hidden.
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74714, 157, False})

        __BuildControl__control268 = __ctrl

    End Function

    '''<summary>
    '''Control __control269.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control269() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        __ctrl.Visible = false
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 74961, 164, False})

        __BuildControl__control269 = __ctrl

    End Function

    '''<summary>
    '''Control __control270.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control270() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' The third item that starts hidden. It uses the same icon as the entry above, so the two
        ' are told apart only by their Text.
        __ctrl.Visible = false
        __ctrl.Attributes("style") = "cursor: pointer;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 75215, 155, False})

        __BuildControl__control270 = __ctrl

    End Function

End Class
End Namespace
