Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control122() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the "Copy or Move to Different Password List" entry, which lands at index 2 of
        ' the root item's children. The item builders up to __BuildControl__control134 share one
        ' pattern: apply the skin, set FocusedCssClass "BaseColor", set Text and an icon, and
        ' force a pointer cursor. None of them sets Value, so Text and position are the only
        ' things here that tell one entry from another.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        ' The skin is applied before the explicit property assignments, so the values set after it
        ' override whatever the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Copy or Move to Different Password List"
        __ctrl.ImageUrl = "~/images/black-copy-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,39366,161,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control123() As Global.Telerik.Web.UI.RadMenuItem
        ' "Delete" entry, at index 3 of the root item's children. It is built with the same
        ' pattern as the entry above.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Delete"
        __ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,39617,130,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control124() As Global.Telerik.Web.UI.RadMenuItem
        ' "Expire Password Now" entry, at index 4, shown on every row because Visible is left at
        ' its default.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Expire Password Now"
        __ctrl.ImageUrl = "~/images/black-calendar-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,39837,145,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control125() As Global.Telerik.Web.UI.RadMenuItem
        ' "Remote Session Launcher with these Credentials" entry, at index 5. It has the longest
        ' Text in the group, which the drop-down's width must accommodate.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Remote Session Launcher with these Credentials"
        __ctrl.ImageUrl = "~/images/black-launcher-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,40072,172,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control126() As Global.Telerik.Web.UI.RadMenuItem
        ' "Send Self Destruct Message" entry, at index 6 of the root's children.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Send Self Destruct Message"
        __ctrl.ImageUrl = "~/images/black-self-destruct-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,40334,157,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control127() As Global.Telerik.Web.UI.RadMenuItem
        ' "Toggle Favorite Status" entry, at index 7. The same item serves both directions of the
        ' toggle, since its Text is fixed here.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Toggle Favorite Status"
        __ctrl.ImageUrl = "~/images/black-favorite-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,40581,148,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control128() As Global.Telerik.Web.UI.RadMenuItem
        ' "View & Compare History of Changes" entry, at index 8. The ampersand is part of the
        ' literal Text.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View & Compare History of Changes"
        __ctrl.ImageUrl = "~/images/black-history-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,40819,158,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control129 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control129() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Documents" entry, at index 9 of the root's children.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Documents"
        __ctrl.ImageUrl = "~/images/black-view-document-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,41067,145,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control130 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control130() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Individual Password Permissions" entry, at index 10 of the root's children.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Individual Password Permissions"
        __ctrl.ImageUrl = "~/images/black-user-accounts-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,41302,167,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control131() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Linked Passwords" entry, at index 11, and the first of the entries that start
        ' hidden.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Linked Passwords"
        __ctrl.ImageUrl = "~/images/black-link-16.png"
        ' Visible = false keeps the entry out of the rendered drop-down but leaves it in Items.
        ' The positions counted in __BuildControl__control119 therefore still include it, and
        ' index 12 follows it whether or not it shows.
        __ctrl.Visible = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,41559,159,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control132() As Global.Telerik.Web.UI.RadMenuItem
        ' "View Password Reset Dependencies" entry, at index 12. It is visible by default and sits
        ' between hidden neighbors at 11 and 13.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "View Password Reset Dependencies"
        __ctrl.ImageUrl = "~/images/black-upgrade-16.png"
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,41808,157,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control133() As Global.Telerik.Web.UI.RadMenuItem
        ' "Unlink & Delete Password" entry, at index 13. It uses the same icon as index 14, so
        ' only Text distinguishes the two unlink entries.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink & Delete Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Starts hidden like index 11, and it still keeps its place in Items.
        __ctrl.Visible = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,42055,164,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control134() As Global.Telerik.Web.UI.RadMenuItem
        ' "Unlink Password" entry, at index 14 and last in the group. It shares its icon with
        ' index 13.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        __ctrl.Text = "Unlink Password"
        __ctrl.ImageUrl = "~/images/black-unlink-16.png"
        ' Hidden at build time; it renders only if its Visible is set to true before the menu
        ' renders.
        __ctrl.Visible = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,42309,155,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        ' Fills the root item's child collection. Add appends in call order, so the sequence below
        ' fixes both the drop-down order and each entry's Index: 0 for __BuildControl__control120
        ' through 14 for __BuildControl__control134, fifteen entries in all. The target is a
        ' RadMenuItemCollection, not a Control, so items go in with Add rather than
        ' AddParsedSubObject.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control120

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl2 = Me.__BuildControl__control121

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl3 = Me.__BuildControl__control122

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl4 = Me.__BuildControl__control123

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl5 = Me.__BuildControl__control124

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl6 = Me.__BuildControl__control125

        __ctrl.Add(__ctrl6)

        Dim __ctrl7 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl7 = Me.__BuildControl__control126

        __ctrl.Add(__ctrl7)

        Dim __ctrl8 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl8 = Me.__BuildControl__control127

        __ctrl.Add(__ctrl8)

        Dim __ctrl9 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl9 = Me.__BuildControl__control128

        __ctrl.Add(__ctrl9)

        Dim __ctrl10 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl10 = Me.__BuildControl__control129

        __ctrl.Add(__ctrl10)

        Dim __ctrl11 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl11 = Me.__BuildControl__control130

        __ctrl.Add(__ctrl11)

        Dim __ctrl12 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl12 = Me.__BuildControl__control131

        __ctrl.Add(__ctrl12)

        Dim __ctrl13 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl13 = Me.__BuildControl__control132

        __ctrl.Add(__ctrl13)

        Dim __ctrl14 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl14 = Me.__BuildControl__control133

        __ctrl.Add(__ctrl14)

        Dim __ctrl15 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl15 = Me.__BuildControl__control134

        __ctrl.Add(__ctrl15)

    End Sub

    '''<summary>
    '''__BuildControl__control118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control118() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the root item shown as each row's action icon, with separate images for normal,
        ' hovered and expanded states. PostBack = false means clicking the root makes no round
        ' trip. The child entries keep RadMenuItem's default PostBack, so their clicks can reach
        ' the server unless the client handler cancels them. The group offsets place the drop-down
        ' 2 px lower and 1 px further right than its default position. "RootMenu" is the only
        ' Value set anywhere in this menu.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenuItem

        __parser = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.GroupSettings.OffsetY = 2
        __ctrl.GroupSettings.OffsetX = 1
        __ctrl.PostBack = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        __ctrl.ImageUrl = "~/images/action3.png"
        __ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        __ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        __ctrl.Value = "RootMenu"
        ' The fifteen children are built into Items before the method returns, so callers always
        ' receive a fully populated root.
        Me.__BuildControl__control119(__ctrl.Items)
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,38412,4250,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control117(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)

        ' Top-level list of the menu. It holds only the root item, so each row shows a single icon
        ' and every action lives in that item's group.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As Global.Telerik.Web.UI.RadMenuItem
        __ctrl1 = Me.__BuildControl__control118

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control116() As Global.Telerik.Web.UI.RadMenu
        ' Builds the per-row action menu. Each row's template instance creates its own RadMenu,
        ' and the fixed ID "SearchPasswordsRadMenu" stays unique because each grid item is its own
        ' naming container. A click goes first to the client function onGridMenuClicked, which can
        ' cancel it, then to SearchPasswordsRadMenu_ItemClick on the server for entries that post
        ' back. Screen boundary detection is off, so the group always opens downward; 1 ms
        ' animations make opening and closing effectively instant.
        Dim __ctrl As Global.Telerik.Web.UI.RadMenu

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.RadMenu

        __parser = __ctrl

        ' Tying the menu to this page lets its "~/" image paths resolve relative to the page.
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchPasswordsRadMenu"
        __ctrl.Skin = "Metro"
        __ctrl.DefaultGroupSettings.ExpandDirection = Global.Telerik.Web.UI.ExpandDirection.Down
        __ctrl.EnableScreenBoundaryDetection = false
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 15px; z-index: 10;")
        __ctrl.OnClientItemClicking = "onGridMenuClicked"
        ' Transparent border, back and fore colors let the row's own background show through the
        ' menu bar.
        __ctrl.BorderColor = System.Drawing.Color.Transparent
        __ctrl.BackColor = System.Drawing.Color.Transparent
        __ctrl.ForeColor = System.Drawing.Color.Transparent
        __ctrl.ClickToOpen = true
        __ctrl.ExpandAnimation.Duration = 1
        __ctrl.CollapseAnimation.Duration = 1
        Me.__BuildControl__control117(__ctrl.Items)
        AddHandler __ctrl.ItemClick, AddressOf Me.SearchPasswordsRadMenu_ItemClick
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,37731,5109,false)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control135() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,42840,70,true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control114(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Item template body for the Actions column. It adds a leading literal, the menu and a
        ' trailing literal, in that order, to the row's cell. Because the template runs once per
        ' row, every row builds its own complete fifteen-entry menu.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control115

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.Telerik.Web.UI.RadMenu
        __ctrl2 = Me.__BuildControl__control116

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control135

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control113() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Actions column at a fixed 60 px for both header and cells, with a centered
        ' header and left-aligned cell content. Filtering is disabled, and no DataField or
        ' SortExpression is set, so the column takes part in neither filtering nor sorting.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn

        __parser = __ctrl

        ' __BuildControl__control114 runs once for each item the grid instantiates, not once for
        ' the column. The Nothing argument supplies no two-way extraction.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control114),Nothing)
        __ctrl.UniqueName = "ActionsColumn"
        __ctrl.HeaderText = "Actions"
        __ctrl.AllowFiltering = false
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control138() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,43431,74,true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As Global.System.Web.UI.WebControls.Image
        ' Builds the password-list icon at the start of the title cell. ImageUrl and ToolTip are
        ' left unset here and come from the row at bind time.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __parser = __ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PasswordListImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle; padding-right: 8px; padding-left: 3px;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control139
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,43505,603,false)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control139(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender,System.Web.UI.WebControls.Image)

        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' Falls back to "~/images/bullet_key.png" when PL_ImageFileName renders empty (DBNull
        ' included). Otherwise the HTML-encoded file name is appended to "~/images/lookupimages/";
        ' for example, "safe.png" gives "~/images/lookupimages/safe.png". Encoding leaves plain
        ' file names unchanged but would turn characters such as & into entities inside the path.
        __ctrl.ImageUrl = System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"PL_ImageFileName").ToString()) = "", "~/images/bullet_key.png", "~/images/lookupimages/" & HttpUtility.HtmlEncode(Eval("PL_ImageFileName").ToString())),System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is "Tree Path = " followed by the result of ReturnFullTreePath. Both of its
        ' arguments, TreePath and PasswordList, are HTML-encoded before the call.
        __ctrl.ToolTip = System.Convert.ToString("Tree Path = " & ReturnFullTreePath(HttpUtility.HtmlEncode(Eval("TreePath")), HttpUtility.HtmlEncode(Eval("PasswordList"))),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,44108,76,true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control142() As Global.System.Web.UI.DataBoundLiteralControl
        ' Title text for the edit link. With (1, 1) and no static string set, only the bound value
        ' is written.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control142
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,44453,43,false)

        Return __ctrl
    End Function

    Public Sub __DataBind__control142(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender,System.Web.UI.DataBoundLiteralControl)

        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' The title is HTML-encoded because this literal writes its text straight into the page. A
        ' DBNull title renders as nothing.
        __ctrl.SetDataBoundString(0, System.Convert.ToString(HttpUtility.HtmlEncode(Eval("Title")),System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the edit link around the row title. CommandName "EditPassword" makes a click
        ' raise a Command event that bubbles up to the grid as an item command, carrying the
        ' CommandArgument set at bind time. Its only child is the title literal from
        ' __BuildControl__control142.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        __parser = __ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        __ctrl.CommandName = "EditPassword"

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control142

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control141
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,44184,329,false)

        Return __ctrl
    End Function

    Public Sub __DataBinding__control141(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender,System.Web.UI.WebControls.LinkButton)

        Container = CType(__ctrl.BindingContainer,Telerik.Web.UI.GridItem)

        ' Packs four ¿-separated values: PasswordID, PasswordListID, HTML-encoded PasswordList,
        ' Permissions. For example, ids 42 and 7, list "Ops & Infra" and permissions P give
        ' "42¿7¿Ops &amp; Infra¿P". Whatever splits this argument therefore receives the list name
        ' in encoded form.
        __ctrl.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control143() As Global.System.Web.UI.LiteralControl
        ' Opens a right-floated div after two line breaks and leaves it open for the content that
        ' follows.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                         <div style=""float: right;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,44513,182,true)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As Global.System.Web.UI.WebControls.Image
        ' Builds the notes icon, fixed at 14 by 14 px with no border. ImageUrl is not set here;
        ' __DataBinding__control144 assigns its row-dependent properties when the row binds.
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __parser = __ctrl

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "NotesImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control144
        Me.__PageInspector_SetTraceData(__ctrl,Nothing,44695,739,false)

        Return __ctrl
    End Function

End Class
End Namespace
