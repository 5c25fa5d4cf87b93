Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Whitespace literal that closes FavoritePasswordListsPanel's children; it is added after the
    ''' grid, so it renders after the grid markup.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control546() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        ' Passes the literal and its trace values to the page-inspector hook before returning it;
        ' every builder here ends this way, and the call does not change the control.
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139182, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that holds the favorite-lists grid, with three children in fixed
    ''' order: leading whitespace, the grid from __BuildControlFavoritePasswordListsGrid, then the
    ''' literal from __BuildControl__control546.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlFavoritePasswordListsPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        ' Stores the panel in the page field before its children are built, so page code can reach
        ' this instance through FavoritePasswordListsPanel.
        FavoritePasswordListsPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "FavoritePasswordListsPanel"
        Dim openingLiteral As LiteralControl = __BuildControl__control512()
        Dim grid As RadGrid
        Dim closingLiteral As LiteralControl
        ' AddParsedSubObject appends each child to the panel's Controls in call order, and that
        ' order is the render order, so reordering these calls reorders the HTML.
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(openingLiteral)
        grid = __BuildControlFavoritePasswordListsGrid()
        parser.AddParsedSubObject(grid)
        closingLiteral = __BuildControl__control546()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 132973, 6278, False})
        Return panel
    End Function

    ''' <summary>
    ''' Whitespace literal added as the last child of FavoritePasswordLists_Div, after the AJAX
    ''' panel.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control547() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139251, 46, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the div that wraps the favorite-lists header image and panel; its children render in
    ''' this order: opening literal, Image4, a literal, FavoritePasswordListsPanel, and the literal
    ''' from __BuildControl__control547.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlFavoritePasswordLists_Div() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        FavoritePasswordLists_Div = div
        ' Binds the div to this page as its template control, because the div is created inside
        ' the dock's content template rather than directly under the page.
        div.TemplateControl = Me
        div.ID = "FavoritePasswordLists_Div"
        ' break-all lets long unbroken text, such as list names with no spaces, wrap at any
        ' character instead of widening the dock.
        CType(div, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim openingLiteral As LiteralControl = __BuildControl__control510()
        Dim image As WebControls.Image
        Dim imageLiteral As LiteralControl
        Dim panel As RadAjaxPanel
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        image = __BuildControlImage4()
        parser.AddParsedSubObject(image)
        imageLiteral = __BuildControl__control511()
        parser.AddParsedSubObject(imageLiteral)
        panel = __BuildControlFavoritePasswordListsPanel()
        parser.AddParsedSubObject(panel)
        closingLiteral = __BuildControl__control547()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 132323, 6980, False})
        Return div
    End Function

    ''' <summary>
    ''' Trailing whitespace for the dock's content template; like the div, it gets this page as its
    ''' template control because it is built inside the template.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control548() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139303, 42, True})
        Return literal
    End Function

    ''' <summary>
    ''' Content-template body for FavoritePasswordListsDock: the dock passes in its content
    ''' container and this method adds three children to it: whitespace, FavoritePasswordLists_Div,
    ''' then the literal from __BuildControl__control548. Each time the template is instantiated,
    ''' the builders run again and the page fields are reassigned to the new instances.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control508(__ctrl As Control)
        Dim openingLiteral As LiteralControl = __BuildControl__control509()
        Dim div As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        ' Uses the parser interface of whatever container the dock supplies, so the children are
        ' added the same way as in markup, in call order.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(openingLiteral)
        div = __BuildControlFavoritePasswordLists_Div()
        parser.AddParsedSubObject(div)
        closingLiteral = __BuildControl__control548()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    ''' <summary>
    ''' Builds the favorite-lists dock; its content is built only when the dock instantiates its
    ''' template, while every property below is set at construction.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlFavoritePasswordListsDock() As RadDock
        Dim dock As New RadDock()
        FavoritePasswordListsDock = dock
        dock.ApplyStyleSheetSkin(Me)
        ' Wraps __BuildControl__control508 as a compiled template; RadDock calls it with its
        ' content container when it builds its content.
        dock.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control508))
        dock.ID = "FavoritePasswordListsDock"
        dock.Title = "Favorite Password Lists"
        ' 100% of its zone's width, so the dock fills Zone4 horizontally.
        dock.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        ' Docked mode with no drag handle and no default commands leaves the dock with no
        ' title-bar buttons and no handle to drag it by.
        dock.DockMode = DockMode.Docked
        dock.DockHandle = DockHandle.None
        dock.DefaultCommands = Dock.DefaultCommands.None
        ' The dock may only be placed in zones with these IDs; Zone2 and Zone4, both built in
        ' RadDockColumn2, are among them.
        dock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        ' The rdDisabled class and the zero border give the dock a fixed, frameless look instead
        ' of the skin's default dock chrome.
        dock.CssClass = "rdDisabled"
        CType(dock, IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {dock, Nothing, 131969, 7450, False})
        Return dock
    End Function

    ''' <summary>
    ''' Adds the favorite-lists dock straight into the zone's Controls collection, not through
    ''' AddParsedSubObject, so the dock is the zone's only child here.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control507(__ctrl As ControlCollection)
        Dim dock As RadDock = __BuildControlFavoritePasswordListsDock()
        __ctrl.Add(dock)
    End Sub

    ''' <summary>
    ''' Builds Zone4, the lower zone of the right column; it holds FavoritePasswordListsDock.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlZone4() As RadDockZone
        Dim zone As New RadDockZone()
        Zone4 = zone
        zone.ApplyStyleSheetSkin(Me)
        zone.ID = "Zone4"
        zone.Orientation = WebControls.Orientation.Vertical
        ' EnableAnimation goes into the attribute collection as the string "true", not through a
        ' typed property.
        CType(zone, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        zone.BorderStyle = WebControls.BorderStyle.None
        ' z-index 10 is higher than the z-index 1 on Statistics_Div and the chart elements, so
        ' where these overlap as positioned elements, the zone is drawn above the chart.
        CType(zone, IAttributeAccessor).SetAttribute("style", " z-index: 10 !important;")
        ' The dock is added before the trace call, so the zone is complete with its dock when
        ' returned.
        __BuildControl__control507(zone.Controls)
        Me.__PageInspector_SetTraceData(New Object() {zone, Nothing, 131690, 7785, False})
        Return zone
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control549() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139475, 30, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the right-hand layout column: a td holding Zone2 above Zone4, with literals between
    ''' them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadDockColumn2() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        RadDockColumn2 = cell
        cell.ID = "RadDockColumn2"
        ' Top alignment keeps both zones at the top of the cell even when the other column is
        ' taller.
        CType(cell, IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim openingLiteral As LiteralControl = __BuildControl__control370()
        Dim firstZone As RadDockZone
        Dim middleLiteral As LiteralControl
        Dim secondZone As RadDockZone
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(openingLiteral)
        firstZone = __BuildControlZone2()
        parser.AddParsedSubObject(firstZone)
        middleLiteral = __BuildControl__control506()
        parser.AddParsedSubObject(middleLiteral)
        secondZone = __BuildControlZone4()
        parser.AddParsedSubObject(secondZone)
        closingLiteral = __BuildControl__control549()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {cell, Nothing, 98664, 40846, False})
        Return cell
    End Function

    ''' <summary>
    ''' Emits the closing &lt;/tr&gt; and &lt;/table&gt; tags, so it must stay the layout's last
    ''' child, after both column cells.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control550() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139510, 79, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the dock layout for the two columns, in order: opening literal, RadDockColumn1, a
    ''' literal, RadDockColumn2, then the closing literal from __BuildControl__control550.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadDockLayout1() As RadDockLayout
        Dim layout As New RadDockLayout()
        RadDockLayout1 = layout
        layout.ID = "RadDockLayout1"
        ' The skin and render mode are set directly, and unlike the other controls here the layout
        ' does not call ApplyStyleSheetSkin, so no theme stylesheet skin is applied to it.
        layout.Skin = "Metro"
        layout.RenderingMode = RenderMode.Mobile
        Dim openingLiteral As LiteralControl = __BuildControl__control97()
        Dim firstColumn As HtmlTableCell
        Dim middleLiteral As LiteralControl
        Dim secondColumn As HtmlTableCell
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = layout
        parser.AddParsedSubObject(openingLiteral)
        firstColumn = __BuildControlRadDockColumn1()
        parser.AddParsedSubObject(firstColumn)
        middleLiteral = __BuildControl__control369()
        parser.AddParsedSubObject(middleLiteral)
        secondColumn = __BuildControlRadDockColumn2()
        parser.AddParsedSubObject(secondColumn)
        closingLiteral = __BuildControl__control550()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {layout, Nothing, 32464, 107149, False})
        Return layout
    End Function

    ''' <summary>
    ''' Whitespace and a line break that separate the dock layout from the statistics section inside
    ''' MainPanel.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control551() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "   " & vbCrLf & "            <br />" & vbCrLf & "             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139613, 40, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control552() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "             ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139779, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens two divs, homePageTitle and the inner HomePageHeader; they stay open until the literal
    ''' from __BuildControl__control555 begins with two closing div tags, so the image, spacer and
    ''' label added between them render inside the header.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control553() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                  <div class=""homePageTitle"">" & vbCrLf & "                        <div class=""HomePageHeader"" style=""height: 30px !important; padding-left: 3px;"">" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 139877, 179, True})
        Return literal
    End Function

    ''' <summary>
    ''' Icon shown before the statistics title.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlImage3() As WebControls.Image
        Dim image As New WebControls.Image()
        Image3 = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "Image3"
        ' The "~" path is resolved against the application root when the image renders, so it
        ' works from any page depth.
        image.ImageUrl = "~/images/black-reporting-16.png"
        image.ImageAlign = WebControls.ImageAlign.Baseline
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 140056, 104, False})
        Return image
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control554() As LiteralControl
        ' Two non-breaking spaces put a fixed gap between the icon and the label that HTML
        ' whitespace collapsing cannot remove.
        Dim literal As New LiteralControl("&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140160, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlStatisticsLabel() As WebControls.Label
        Dim label As New WebControls.Label()
        StatisticsLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StatisticsLabel"
        label.Text = "Password Statistics"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 140172, 86, False})
        Return label
    End Function

    ''' <summary>
    ''' Closes the two header divs, then emits the chart wrapper: an empty 400px-high div with id
    ''' "chart" and a hidden overlay whose message is also hidden; both are static HTML with no
    ''' server-side control behind them.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control555() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                    </div>" & vbCrLf & "                <div class=""chart-wrapper"" style=""z-index: 1 !important; margin-top: -5px;"">" & vbCrLf & "                    <div id=""chart"" style=""z-index: 1 !important; overflow: visible !important; height: 400px;""></div>" & vbCrLf & "                    <div id=""myOverlay"" class=""custom-overlay"" style=""display: none; z-index: 1000;""><p id=""message"" style=""display: none; z-index: 1000;"">Waiting for 30 days worth of auditing data</p></div>" & vbCrLf & "                </div>" & vbCrLf & vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140258, 523, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the statistics AJAX panel: header markup, Image3, spacer, StatisticsLabel, then the
    ''' chart markup, in that order.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlChartPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        ChartPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ChartPanel"
        Dim headerLiteral As LiteralControl
        Dim image As WebControls.Image
        Dim spacerLiteral As LiteralControl
        Dim label As WebControls.Label
        Dim chartLiteral As LiteralControl
        Dim parser As IParserAccessor
        panel.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        ' Scrolling is set as the attribute string "None" through IAttributeAccessor, not as a
        ' typed property.
        CType(panel, IAttributeAccessor).SetAttribute("Scrolling", "None")
        headerLiteral = __BuildControl__control553()
        parser = panel
        parser.AddParsedSubObject(headerLiteral)
        image = __BuildControlImage3()
        parser.AddParsedSubObject(image)
        spacerLiteral = __BuildControl__control554()
        parser.AddParsedSubObject(spacerLiteral)
        label = __BuildControlStatisticsLabel()
        parser.AddParsedSubObject(label)
        chartLiteral = __BuildControl__control555()
        parser.AddParsedSubObject(chartLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 139794, 1010, False})
        Return panel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control556() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140804, 14, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the statistics container div, which holds ChartPanel between two whitespace literals.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlStatistics_Div() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        Statistics_Div = div
        div.ID = "Statistics_Div"
        ' A width of 99% with a left float, plus z-index 1 and visible overflow, so chart content
        ' can extend past the div; its z-index sits below Zone4's 10.
        CType(div, IAttributeAccessor).SetAttribute("style", "width: 99%; float: left; z-index: 1 !important; overflow: visible !important;")
        Dim openingLiteral As LiteralControl = __BuildControl__control552()
        Dim panel As RadAjaxPanel
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(openingLiteral)
        panel = __BuildControlChartPanel()
        parser.AddParsedSubObject(panel)
        closingLiteral = __BuildControl__control556()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 139653, 1171, False})
        Return div
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control557() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        </div>       " & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140824, 53, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the page's outer AJAX panel; its children render in this order: opening literal,
    ''' TitleLabel, a literal, ScreenOptionsButton, a literal, RadDockLayout1, a spacer,
    ''' Statistics_Div, then the closing literal from __BuildControl__control557. So the docks
    ''' render above the statistics chart.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlMainPanel() As RadAjaxPanel
        Dim panel As New RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim openingLiteral As LiteralControl
        Dim titleLabel As WebControls.Label
        Dim titleLiteral As LiteralControl
        Dim optionsButton As LinkButton
        Dim optionsLiteral As LiteralControl
        Dim layout As RadDockLayout
        Dim layoutLiteral As LiteralControl
        Dim statisticsDiv As HtmlGenericControl
        Dim closingLiteral As LiteralControl
        Dim parser As IParserAccessor
        ' Sized to 100% of its container in both directions, with the mainPanel CSS class for
        ' further styling.
        panel.Width = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        panel.Height = New WebControls.Unit(100.0, WebControls.UnitType.Percentage)
        panel.CssClass = "mainPanel"
        openingLiteral = __BuildControl__control93()
        parser = panel
        parser.AddParsedSubObject(openingLiteral)
        titleLabel = __BuildControlTitleLabel()
        parser.AddParsedSubObject(titleLabel)
        titleLiteral = __BuildControl__control94()
        parser.AddParsedSubObject(titleLiteral)
        optionsButton = __BuildControlScreenOptionsButton()
        parser.AddParsedSubObject(optionsButton)
        optionsLiteral = __BuildControl__control96()
        parser.AddParsedSubObject(optionsLiteral)
        layout = __BuildControlRadDockLayout1()
        parser.AddParsedSubObject(layout)
        layoutLiteral = __BuildControl__control551()
        parser.AddParsedSubObject(layoutLiteral)
        statisticsDiv = __BuildControlStatistics_Div()
        parser.AddParsedSubObject(statisticsDiv)
        closingLiteral = __BuildControl__control557()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 31226, 109674, False})
        Return panel
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control558() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 140900, 12, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the code block that emits the page's inline script; its output comes from
    ''' __RenderRadCodeBlock4 rather than from child controls.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadCodeBlock4() As RadCodeBlock
        Dim codeBlock As New RadCodeBlock()
        RadCodeBlock4 = codeBlock
        codeBlock.ID = "RadCodeBlock4"
        ' Makes the block render through __RenderRadCodeBlock4; the block has no parsed children,
        ' so this delegate supplies its whole output.
        codeBlock.SetRenderMethodDelegate(New RenderMethod(AddressOf __RenderRadCodeBlock4))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 140912, 3869, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes a script element that declares UserID, PasswordListID and WebCharts from Session,
    ''' followed by the rest of the script from a stored resource. Each BeginRenderTracing call is
    ''' paired with an EndRenderTracing call around a single write.
    ''' </summary>
    Private Sub __RenderRadCodeBlock4(__w As HtmlTextWriter, parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 140968, 71, True})
        ' Opens the script and leaves an open single quote; each Session value is written between
        ' the quote opened by one literal write and the quote closed by the next, so the writes
        ' must stay in this order.
        __w.Write(vbCrLf & "        <script type=""text/javascript"">" & vbCrLf & vbCrLf & "            var UserID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141039, 41, False})
        ' JavaScriptStringEncode escapes quotes, backslashes and control characters in the user
        ' ID, so the value cannot end the surrounding string literal.
        __w.Write(HttpUtility.JavaScriptStringEncode(Session("UserID")))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141080, 38, True})
        __w.Write("';" & vbCrLf & "            var PasswordListID = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141118, 30, False})
        __w.Write(Session("PasswordListID"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141148, 33, True})
        __w.Write("';" & vbCrLf & "            var WebCharts = '")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141181, 25, False})
        __w.Write(Session("WebCharts"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 141206, 3552, True})
        ' Writes the remaining script text from the page's stored UTF-8 resource instead of a
        ' string literal; the offset and length select that text within the resource.
        Me.WriteUTF8ResourceString(__w, 20265, 3552, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Emits an HTML comment, which is sent to the browser as part of the page.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control559() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "        <!-- HiddenPasswordField is assigned a value whenever a user hovers the mouse over 'div class=""multiple""', and AddAuditLink is used to add an Audit record to the database when the user clicks on the clipboard graphic -->" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 144781, 242, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the graphType text box, which is hidden only by CSS.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlgraphType() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        graphType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "graphType"
        ' display:none hides the box but still renders it as an input, so a value set in the
        ' browser still posts back with the form.
        CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 145023, 80, False})
        Return textBox
    End Function

End Class
End Namespace
