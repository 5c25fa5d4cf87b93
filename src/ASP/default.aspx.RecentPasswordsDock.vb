Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Builds the recent-passwords grid and returns it to the panel builder, which adds it as the
    ''' panel's second child. The instance is stored in the page field first, so page code can read
    ''' it once the tree exists. Child objects such as the master table, grouping, client settings
    ''' and filter menu are set up in place through their own builder methods rather than replaced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRecentPasswordsGrid() As Global.Telerik.Web.UI.RadGrid
        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid
        Me.RecentPasswordsGrid = __ctrl
        ' The page's stylesheet skin is applied before any property is set, so each explicit value
        ' below overrides whatever the theme supplies for this control.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentPasswordsGrid"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.HeaderStyle.Wrap = False
        ' With auto-generation off, the grid shows only the columns that the column builder adds
        ' to the master table; fields in the bound data that have no column are not shown.
        __ctrl.AutoGenerateColumns = False
        ' This only writes an HTML attribute named AllowColumnResize into the rendered markup. The
        ' grid's own column resizing comes from the Resizing settings configured through the
        ' client settings builder.
        __ctrl.Attributes("AllowColumnResize") = "True"
        __ctrl.ShowStatusBar = True
        ' With LINQ expressions off, the grid's paging, sorting and filtering do not build LINQ
        ' expressions over the data source.
        __ctrl.EnableLinqExpressions = False
        ' Ten rows per page; for example, 35 records give four pages, the last holding five rows,
        ' and the pager below offers previous/next links plus page numbers.
        __ctrl.PageSize = 10
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrevAndNumeric
        __ctrl.Attributes("style") = "margin-top: -5px;"
        ' These four calls configure sub-objects the grid already owns, so their order only
        ' matters if one setting depends on another; none of the shown ones do.
        Me.__BuildControl__control245(__ctrl.MasterTableView)
        Me.__BuildControl__control359(__ctrl.GroupingSettings)
        Me.__BuildControl__control360(__ctrl.ClientSettings)
        Me.__BuildControl__control363(__ctrl.FilterMenu)
        ' The control is handed to the page inspector trace hook together with fixed values, just
        ' before it is returned; every builder in this class does the same.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69058, 29147, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Configures the grid's master table: its empty-data template, the per-row key fields and its
    ''' column collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control245(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)
        ' CompiledTemplateBuilder wraps the builder method as a template. The method runs only
        ' when the grid instantiates the template, which happens when the bound data has no rows.
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control246)
        ' The grid keeps these field values for each row, so server code can read, for example,
        ' the PasswordID or CheckOutUserID of the row that raised a command without querying the
        ' data again.
        __ctrl.DataKeyNames = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes", "HidePasswords", "HostID", "PasswordListResetEnabled", "ProvideAccessReason", "SessionRecording"}
        Me.__BuildControl__control248(__ctrl.Columns)
    End Sub

    ''' <summary>
    ''' Grouping compares values case-insensitively, so "Admin" and "admin" fall into one group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control359(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Row selection is turned off on the client; clicking a row does not mark it selected.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control361(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Client-side column resizing settings for the grid; row resizing stays off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control362(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        ' With this off, widening one column does not change the grid's overall width.
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        ' Real-time resizing is off, so a column takes its new width when the user releases the
        ' drag rather than while dragging.
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Client behaviour: columns keep their order, rows highlight under the mouse, and the
    ''' selection and resizing settings are filled in by the two nested builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control360(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)
        __ctrl.AllowColumnsReorder = False
        __ctrl.EnableRowHoverStyle = True
        Me.__BuildControl__control361(__ctrl.Selecting)
        Me.__BuildControl__control362(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' Sets the filter menu's collapse animation; Duration is in milliseconds, so the menu closes
    ''' in 200 ms with an OutQuint easing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control364(ByVal __ctrl As Global.Telerik.Web.UI.AnimationSettings)
        __ctrl.Type = Global.Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    ''' <summary>
    ''' Gives the filter menu the same Metro skin as the grid and lets theming apply to it, then
    ''' sets its collapse animation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control363(ByVal __ctrl As Global.Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        Me.__BuildControl__control364(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Literal whitespace that follows the grid inside the panel, kept so the rendered HTML matches
    ''' the markup layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control365() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98205, 50, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the AJAX panel that wraps the grid. Postbacks raised inside it, such as paging or
    ''' sorting, are handled as partial updates that refresh only the panel's contents.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRecentPasswordsPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel
        Me.RecentPasswordsPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentPasswordsPanel"

        ' Children are added through IParserAccessor in the same order they appear in the markup,
        ' and they render in that order: leading content, then the grid, then trailing whitespace.
        Dim builder0 As Global.System.Web.UI.IParserAccessor = __ctrl

        builder0.AddParsedSubObject(Me.__BuildControl__control244())
        builder0.AddParsedSubObject(Me.__BuildControlRecentPasswordsGrid())
        builder0.AddParsedSubObject(Me.__BuildControl__control365())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68941, 29337, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal placed after the AJAX panel inside the recent-passwords div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control366() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                        "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98278, 42, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the server-side div that holds the dock's heading content and the AJAX panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRecentPasswords_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.RecentPasswords_Div = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "RecentPasswords_Div"
        ' break-all lets long unbroken values, such as titles or user names, wrap anywhere instead
        ' of stretching the dock past its width.
        __ctrl.Attributes("style") = "word-break: break-all;"

        Dim builder0 As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The image and its surrounding content come first, then the panel holding the grid;
        ' changing this order changes what renders above the grid.
        builder0.AddParsedSubObject(Me.__BuildControl__control242())
        builder0.AddParsedSubObject(Me.__BuildControlImage2())
        builder0.AddParsedSubObject(Me.__BuildControl__control243())
        builder0.AddParsedSubObject(Me.__BuildControlRecentPasswordsPanel())
        builder0.AddParsedSubObject(Me.__BuildControl__control366())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68285, 30041, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Trailing whitespace for the dock's content template. TemplateControl is set to the page
    ''' because this literal is created by the template builder rather than from the page's main
    ''' markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control367() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf & "                                        "
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98326, 44, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Template body for the dock's content. The dock calls it through the CompiledTemplateBuilder
    ''' when it instantiates its content, passing the container that receives these three children
    ''' in order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control240(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim builder0 As Global.System.Web.UI.IParserAccessor = __ctrl

        builder0.AddParsedSubObject(Me.__BuildControl__control241())
        builder0.AddParsedSubObject(Me.__BuildControlRecentPasswords_Div())
        builder0.AddParsedSubObject(Me.__BuildControl__control367())
    End Sub

    ''' <summary>
    ''' Builds the Recent Passwords dock, which zone 3 then holds. Its content is not built here but
    ''' supplied as a template, so the grid is only created when the dock instantiates that
    ''' template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRecentPasswordsDock() As Global.Telerik.Web.UI.RadDock
        Dim __ctrl As Global.Telerik.Web.UI.RadDock
        __ctrl = New Global.Telerik.Web.UI.RadDock
        Me.RecentPasswordsDock = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The template is assigned before the other properties, but it is not run until the dock
        ' instantiates it, so nothing inside it exists yet at this point.
        __ctrl.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control240)
        __ctrl.ID = "RecentPasswordsDock"
        __ctrl.Title = "Recent Passwords"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0, Global.System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode keeps the dock inside a zone rather than floating, and with no drag handle
        ' users cannot pick it up and move it.
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        ' No default title-bar commands are shown, so the dock offers no built-in collapse or
        ' close buttons.
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ' Limits which zone IDs this dock may be placed in; zone 3, where it is added, is one of
        ' the four listed.
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        __ctrl.CssClass = "rdDisabled"
        __ctrl.Attributes("style") = "border: 0px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67944, 30500, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills zone 3's control collection. The dock is added directly with Controls.Add, not through
    ''' AddParsedSubObject as the HTML containers do.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control239(ByVal __ctrl As Global.System.Web.UI.ControlCollection)
        __ctrl.Add(Me.__BuildControlRecentPasswordsDock())
    End Sub

    ''' <summary>
    ''' Builds zone 3, a vertical dock zone whose only child is the recent-passwords dock.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlZone3() As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone
        __ctrl = New Global.Telerik.Web.UI.RadDockZone
        Me.Zone3 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone3"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation goes into the Attributes collection, so it is written as a plain HTML
        ' attribute with the string "true" rather than set as a zone property.
        __ctrl.Attributes("EnableAnimation") = "true"
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        __ctrl.Attributes("style") = "z-index: 10 !important;"
        ' The dock is built as part of building the zone, so the dock and its template are ready
        ' before the zone is returned to the column.
        Me.__BuildControl__control239(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67666, 30834, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal that closes out the first column's contents after zone 3.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control368() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "                                                               " & vbCrLf & "                                " & vbCrLf & "                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98500, 127, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first table cell, which holds zone 1 and zone 3 in that order, each preceded by
    ''' markup literals; vertical-align: top keeps both zones pinned to the top of the cell when a
    ''' neighbouring column is taller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRadDockColumn1() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.RadDockColumn1 = __ctrl
        __ctrl.ID = "RadDockColumn1"
        __ctrl.Attributes("style") = "vertical-align: top;"

        Dim builder0 As Global.System.Web.UI.IParserAccessor = __ctrl

        ' Zone 1 is added before zone 3, so it renders above it in the same column.
        builder0.AddParsedSubObject(Me.__BuildControl__control98())
        builder0.AddParsedSubObject(Me.__BuildControlZone1())
        builder0.AddParsedSubObject(Me.__BuildControl__control238())
        builder0.AddParsedSubObject(Me.__BuildControlZone3())
        builder0.AddParsedSubObject(Me.__BuildControl__control368())

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 32673, 65959, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal of two line breaks and indentation from the markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control369() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf & "                            "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98632, 32, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Single line break and indentation literal from the markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control370() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98732, 34, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Whitespace literal built for template content; like the other template literals it sets
    ''' TemplateControl to the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control373() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & vbCrLf & "                                            "
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99343, 48, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Opening markup for the Favorite Passwords heading. The two divs opened here stay open; the
    ''' image built next sits inside them and the following literal supplies the heading text and
    ''' both closing tags, so all three must stay together and in this order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control374() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        ' The string is joined with & only to split a long line; the rendered text is one
        ' continuous run of HTML.
        __ctrl.Text = vbCrLf & "                                                <div class=""homePageTitle"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" st" &
            "yle=""height: 22px !important; padding-top: 5px;"">" & vbCrLf & "                                                    "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99461, 264, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading icon for the Favorite Passwords section; it is placed between the literal that opens
    ''' the heading divs and the one that closes them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlImage7() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image
        Me.Image7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Image7"
        ' The leading ~ is resolved against the application root, so the image path still works
        ' when the page lives in a subfolder.
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        __ctrl.Attributes("style") = "padding-left: 3px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99725, 131, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Heading text followed by the closing tags for the two divs opened by the earlier heading
    ''' literal. Removing either literal without the other leaves unbalanced HTML.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control375() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = "&nbsp;Favorite Passwords" & vbCrLf & "                                                    </div>" & vbCrLf & "                                                </div>" & vbCrLf & vbCrLf & "                                                "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99856, 192, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Indentation literal from the markup that follows the favorites heading.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control376() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                    "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100105, 54, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Message shown when there are no favorite passwords. It is created inside a template, so
    ''' TemplateControl is set to the page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control379() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                                <div>You have no Passwords tagg" &
            "ed as favorites.</div>" & vbCrLf & "                                                            "
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101088, 181, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Template body that puts the no-favorites message into whatever container instantiates it. It
    ''' adds one literal and nothing else, so the empty state is static text only.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControl__control378(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim builder0 As Global.System.Web.UI.IParserAccessor = __ctrl

        builder0.AddParsedSubObject(Me.__BuildControl__control379())
    End Sub

    ''' <summary>
    ''' Deeply indented whitespace literal built for template content, tied to the page through
    ''' TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control383() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl
        __ctrl.Text = vbCrLf & "                                                                        "
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101723, 74, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for checking a password back in. Each of the menu item builders below sets the
    ''' same focused style class, icon and pointer cursor, and differs only in text and image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control388() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Check-In Password"
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102955, 142, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item whose text offers copying or emailing a link to the password.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control389() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103187, 159, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item whose text offers copying or moving the password to another list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control390() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103436, 161, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item labelled Delete.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control391() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103687, 130, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item labelled Expire Password Now.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control392() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103907, 145, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for starting a remote session with the password's credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control393() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Remote Session Launcher with these Credentials"
        __ctrl.ImageUrl = "~/images/black-launcher-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104142, 172, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for sending a self-destruct message.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control394() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Send Self Destruct Message"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104404, 157, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item that toggles favorite status. It reuses the same star icon as the Favorite
    ''' Passwords heading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control395() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104651, 148, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for viewing and comparing the change history. The &amp; in the text is a literal
    ''' character in the Text property here, not a VB operator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control396() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104889, 158, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item labelled View Documents.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control397() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105137, 145, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Menu item for viewing the permissions on an individual password.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control398() As Global.Telerik.Web.UI.RadMenuItem
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        __ctrl.Attributes("style") = "cursor: pointer;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 105372, 167, False})
        Return __ctrl
    End Function

End Class
End Namespace
