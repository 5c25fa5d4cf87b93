Option Strict On
Option Explicit On

Imports System.Web


Namespace ASP

    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        '''<summary>
        '''RadScriptManager1 control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            ' Creates the page's script manager. Partial postbacks and the AJAX settings below
            ' depend on it. The new instance is both stored in the RadScriptManager1 field and
            ' returned, so the field and the caller's reference are the same object.
            Dim ctrl As Telerik.Web.UI.RadScriptManager

            ctrl = New Telerik.Web.UI.RadScriptManager
            ' The field is assigned before any property is set, so code elsewhere in the class
            ' that reads RadScriptManager1 sees this exact instance with the values set below.
            Me.RadScriptManager1 = ctrl

            ctrl.ID = "RadScriptManager1"
            ' AsyncPostBackTimeout is measured in seconds. 3600 lets one partial postback run for
            ' up to 60 minutes before it times out. A value such as 90 would cut the same request
            ' off after a minute and a half.
            ctrl.AsyncPostBackTimeout = 3600

            ' Passes the control, a Nothing and a fixed set of values to
            ' __PageInspector_SetTraceData. The values are taken as they stand. The trailing False
            ' matches the other named control here, while both literal builders pass True.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23853, 119, False})

            ' The caller adds the returned manager to the control tree. Building it does not place
            ' it anywhere by itself.
            Return ctrl
        End Function

        '''<summary>
        '''Literal control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control12() As System.Web.UI.LiteralControl
            ' Literal builders such as this one set no ID and assign no field. The only reference
            ' to the literal is the one returned.
            Dim ctrl As System.Web.UI.LiteralControl

            ' The text is a line break followed by eight spaces, written to the response as-is.
            ' Changing it alters the layout of the page source, not any control's behavior.
            ctrl = New System.Web.UI.LiteralControl(vbCrLf + "        ")

            ' Same trace call as the named controls. The final True here differs from the False
            ' passed for RadScriptManager1 and RadFilter1.
            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23972, 10, True})

            Return ctrl
        End Function

        '''<summary>
        '''RadFilter1 control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControlRadFilter1() As Telerik.Web.UI.RadFilter
            ' Builds the filter control, stores it in the RadFilter1 field and returns it. The
            ' order of the property assignments below matters because of the skin call.
            Dim ctrl As Telerik.Web.UI.RadFilter

            ctrl = New Telerik.Web.UI.RadFilter
            Me.RadFilter1 = ctrl

            ' ApplyStyleSheetSkin(Me) runs before the ID and the other properties are set. Any
            ' value the page's stylesheet theme skin supplies for RadFilter is therefore
            ' overridden by the assignments that follow.
            ctrl.ApplyStyleSheetSkin(Me)
            ctrl.ID = "RadFilter1"
            ' FilterContainerID ties this filter to the control whose ID is "SearchPasswordsGrid",
            ' matched by string. That grid ID also appears as a target in several AJAX settings
            ' below, so renaming the grid means changing every one of those strings.
            ctrl.FilterContainerID = "SearchPasswordsGrid"
            ' With Visible False the filter renders no markup of its own. It is still built,
            ' stored in RadFilter1 and configured with its container ID.
            ctrl.Visible = False

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23982, 108, False})

            Return ctrl
        End Function

        '''<summary>
        '''Literal control.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control13() As System.Web.UI.LiteralControl
            ' Second whitespace literal, built the same way as control12 and likewise kept only
            ' through the returned reference.
            Dim ctrl As System.Web.UI.LiteralControl

            ' Same line break plus eight spaces as control12. The two literals are separate
            ' instances with equal text.
            ctrl = New System.Web.UI.LiteralControl(vbCrLf + "        ")

            Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24090, 10, True})

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxUpdatedControl
            ' Each AjaxUpdatedControl builder creates a fresh object that carries only a target
            ' ID, and sometimes a render mode. Nothing is cached, so calling a builder twice gives
            ' two independent objects.
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' Targets are found by ID string at run time. "graphType" appears again in control23
            ' as a separate instance, so editing one setting's target does not touch the other.
            ctrl.ControlID = "graphType"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control18() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' "graphStacked" is also listed for RefreshChartButton through control24. Both
            ' settings refresh it.
            ctrl.ControlID = "graphStacked"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "graphStyle"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' RadDockLayout1 is the one target in this group with no counterpart in the
            ' RefreshChartButton setting, which lists MainPanel in its place.
            ctrl.ControlID = "RadDockLayout1"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control16 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control16(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            ' Fills the collection it is given instead of returning a new one. The collection
            ' belongs to the AjaxSetting built in control15, which passes its own UpdatedControls.
            ' Targets are added in the order graphType, graphStacked, graphStyle, RadDockLayout1.
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control17
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control18
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control19
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control20
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' AjaxControlID names the control whose asynchronous postback activates this setting.
            ' Here the initiator is the manager "RadAjaxManager1" itself, so requests raised
            ' through the manager refresh the four targets added by control16.
            ctrl.AjaxControlID = "RadAjaxManager1"

            ' UpdatedControls is filled after the initiator ID is set and before the setting is
            ' returned. The caller therefore always receives an initiator together with its
            ' complete target list.
            Me.__BuildControl__control16(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' Duplicate of the graphType target in control17. Keeping separate objects lets each
            ' setting own its own entry.
            ctrl.ControlID = "graphType"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "graphStacked"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "graphStyle"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' MainPanel is the only target in the RefreshChartButton group that sets a render
            ' mode.
            ctrl.ControlID = "MainPanel"
            ' Inline mode makes the update panel wrapped around MainPanel render as a span rather
            ' than a div. This avoids adding a block break around the panel when it is replaced.
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control22 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control22(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Adds the targets in the order graphType, graphStacked, graphStyle, MainPanel. Three
            ' of these match the manager setting. The fourth differs: MainPanel here,
            ' RadDockLayout1 there.
            ctrl = Me.__BuildControl__control23
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control24
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control25
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control26
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control21() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' A postback from RefreshChartButton refreshes the three graph option controls and
            ' MainPanel. It shares no object with the manager setting even where the IDs match.
            ctrl.AjaxControlID = "RefreshChartButton"

            Me.__BuildControl__control22(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' PasswordsPanel is both the initiator of control27 and one of its targets, so a
            ' postback it starts re-renders the panel itself.
            ctrl.ControlID = "PasswordsPanel"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritesPanel"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control28 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control28(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Two targets, both panels. The same pair is built again, as new objects, for the
            ' FavoritesPanel and "multiple" settings.
            ctrl = Me.__BuildControl__control29
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control30
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' Postbacks started inside PasswordsPanel refresh PasswordsPanel and FavoritesPanel.
            ' Content in either panel therefore stays consistent after a change in this one.
            ctrl.AjaxControlID = "PasswordsPanel"

            Me.__BuildControl__control28(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "PasswordsPanel"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritesPanel"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control32 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control33
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control34
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' The mirror of the PasswordsPanel setting with the initiator swapped. FavoritesPanel
            ' updates itself and PasswordsPanel.
            ctrl.AjaxControlID = "FavoritesPanel"

            Me.__BuildControl__control32(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' SearchPasswordsGrid is the grid the hidden RadFilter1 points at through
            ' FilterContainerID. It is the most repeated target in this class.
            ctrl.ControlID = "SearchPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritePasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control36 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control36(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Adds the search grid, then the favorites grid. RecentPasswordsGrid is not in this
            ' list.
            ctrl = Me.__BuildControl__control37
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control38
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' OneTimeAccessButton refreshes only the search and favorite grids. Unlike the
            ' grid-initiated settings below, it leaves RecentPasswordsGrid as rendered.
            ctrl.AjaxControlID = "OneTimeAccessButton"

            Me.__BuildControl__control36(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritePasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' RecentPasswordsGrid joins the two other grids here. This three-grid target list is
            ' repeated for each grid that starts a postback.
            ctrl.ControlID = "RecentPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control40 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Adds search, favorite, then recent grid. The collection comes from the setting built
            ' in control39.
            ctrl = Me.__BuildControl__control41
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control42
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control43
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' Each of the three grids (search, favorite, recent) has a setting that refreshes all
            ' three, itself included. An action in any one grid re-renders the other two as well.
            ctrl.AjaxControlID = "SearchPasswordsGrid"

            Me.__BuildControl__control40(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control46() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control47() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritePasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control48() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "RecentPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control45 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control45(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control46
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control47
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control48
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' Same three targets as the SearchPasswordsGrid setting, built as new objects by
            ' control46 to control48.
            ctrl.AjaxControlID = "FavoritePasswordsGrid"

            Me.__BuildControl__control45(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control51() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control52() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritePasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control53() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "RecentPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control50 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control50(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control51
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control52
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control53
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control49() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' Third and last of the grid settings. Its targets again cover all three grids,
            ' including RecentPasswordsGrid itself.
            ctrl.AjaxControlID = "RecentPasswordsGrid"

            Me.__BuildControl__control50(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control56() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control57() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' Favorite grid target for AddAuditLink. This setting has no recent-grid entry.
            ctrl.ControlID = "FavoritePasswordsGrid"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control55 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control55(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control56
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control57
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control54() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' AddAuditLink refreshes the search and favorite grids only, the same pair as
            ' OneTimeAccessButton.
            ctrl.AjaxControlID = "AddAuditLink"

            Me.__BuildControl__control55(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control60() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "PasswordsPanel"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control61() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "FavoritesPanel"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control59 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control59(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Adds PasswordsPanel then FavoritesPanel, the same pair the two panel settings
            ' update.
            ctrl = Me.__BuildControl__control60
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control61
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control58() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' The initiator ID "multiple" is used as it stands. A postback from a control with
            ' that ID refreshes both password panels.
            ctrl.AjaxControlID = "multiple"

            Me.__BuildControl__control59(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control64() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' TheValue appears only in this setting's targets, so only a GetValueButton postback
            ' refreshes it through these settings.
            ctrl.ControlID = "TheValue"

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control65() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' hiddenPasswordField is refreshed together with TheValue, so both are re-rendered by
            ' the same response.
            ctrl.ControlID = "hiddenPasswordField"

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control63 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control63(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ctrl = Me.__BuildControl__control64
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control65
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control62() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' GetValueButton is the only initiator here whose targets are TheValue and
            ' hiddenPasswordField. Any other postback leaves those two as last rendered.
            ctrl.AjaxControlID = "GetValueButton"

            Me.__BuildControl__control63(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control68() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"
            ' The search grid's update panel renders inline for this setting. In the
            ' grid-initiated settings above, the same grid ID has no render mode set.
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control69() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' EraseButton is refreshed inline together with the grid, so its rendered state
            ' follows the search result.
            ctrl.ControlID = "EraseButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control70() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' SearchButton lists itself as a target. After its own postback the button re-renders
            ' inline in place along with the grid and EraseButton.
            ctrl.ControlID = "SearchButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control67 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control67(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Adds grid, erase button, then search button, all in inline mode. The order decides
            ' their position in the UpdatedControls collection of the setting from control66.
            ctrl = Me.__BuildControl__control68
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control69
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control70
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control66() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' A SearchButton postback refreshes SearchPasswordsGrid, EraseButton and the button
            ' itself.
            ctrl.AjaxControlID = "SearchButton"

            Me.__BuildControl__control67(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control73() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "SearchPasswordsGrid"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control74() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ctrl.ControlID = "EraseButton"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control75() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' RadComboBox1 is both the initiator of control71 and its own target. A selection
            ' change re-renders the combo box inline next to the grid and EraseButton.
            ctrl.ControlID = "RadComboBox1"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control72 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control72(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Same pattern as control67, with RadComboBox1 taking the third place where
            ' SearchButton stood.
            ctrl = Me.__BuildControl__control73
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control74
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control75
            __ctrl.Add(ctrl)

        End Sub

        '''<summary>
        '''AjaxSetting element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control71() As Telerik.Web.UI.AjaxSetting
            Dim ctrl As Telerik.Web.UI.AjaxSetting

            ctrl = New Telerik.Web.UI.AjaxSetting
            ' A postback from RadComboBox1 refreshes the search grid, EraseButton and the combo
            ' box itself, each rendered inline.
            ctrl.AjaxControlID = "RadComboBox1"

            Me.__BuildControl__control72(ctrl.UpdatedControls)

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control78() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' SearchHostsGrid is the host-search counterpart of SearchPasswordsGrid and is
            ' likewise rendered inline.
            ctrl.ControlID = "SearchHostsGrid"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control79() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' EraseButton2 pairs with the host grid the way EraseButton pairs with the password
            ' grid.
            ctrl.ControlID = "EraseButton2"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''AjaxUpdatedControl element.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control80() As Telerik.Web.UI.AjaxUpdatedControl
            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl

            ctrl = New Telerik.Web.UI.AjaxUpdatedControl
            ' The host search text box is a target too, so its rendered value is refreshed with
            ' the grid rather than left as typed.
            ctrl.ControlID = "SearchHostsTextbox"
            ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline

            Return ctrl
        End Function

        '''<summary>
        '''__BuildControl__control77 builder method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control77(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)

            Dim ctrl As Telerik.Web.UI.AjaxUpdatedControl
            ' Fills the given collection with the host-search targets: grid, erase button, then
            ' text box, all inline. It has the same shape as the other fillers, which receive an
            ' AjaxSetting's UpdatedControls.
            ctrl = Me.__BuildControl__control78
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control79
            __ctrl.Add(ctrl)
            ctrl = Me.__BuildControl__control80
            __ctrl.Add(ctrl)

        End Sub
    End Class
End Namespace
