' Builds part of the server control tree for a password search page: an Ajax manager whose
' settings list which controls refresh when a given control posts back, the header markup with a
' title label and a Screen Options link, and a search box with loading, search, erase and help
' icons, plus two menu items. Each builder creates one control, applies the page skin when it
' calls ApplyStyleSheetSkin, sets its properties and returns it. Controls with an ID are also
' stored in the page field of that name. The caller adds the result to a parent collection or
' parsed-object list, so the order of Add and AddParsedSubObject calls sets both render order and
' setting order. Literal controls carry the static HTML between server controls. Their tags open
' in one literal and close in a later one, so editing one fragment means checking its partners;
' for example, the table opened in __BuildControl__control93 closes in __BuildControl__control96.
Namespace ASP
Partial Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControlRadAjaxManager1 builds the control RadAjaxManager1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadAjaxManager1() As Global.Telerik.Web.UI.RadAjaxManager

        ' Creates the Ajax manager, exposes it through the RadAjaxManager1 field, fills its
        ' AjaxSettings through __BuildControl__control14 and returns it to whoever places it in
        ' the tree.
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxManager

#If Not SupportsVB14 Then
        ' Both branches construct the same object. SupportsVB14 only chooses whether the
        ' constructor call is written with empty parentheses, so any change to construction must
        ' be made in both branches.
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManager
#Else
        __ctrl = New Global.Telerik.Web.UI.RadAjaxManager()
#End If
        ' The field is assigned before any property is set, so other page code reading
        ' RadAjaxManager1 sees this exact instance, including settings added afterwards.
        Me.RadAjaxManager1 = __ctrl
        ' The skin is applied before the explicit assignments that follow. Any property set below
        ' therefore overrides a value the skin gave for the same property.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Ajax settings refer to controls by ID strings, not by object. The IDs used here and in
        ' the settings, such as "EraseButton" and "RadComboBox1", must keep matching the IDs their
        ' builders set, or a setting would point at no control.
        __ctrl.ID = "RadAjaxManager1"
        ' AsyncPostBackTimeout goes in as the text "3600" through the generic attribute interface
        ' rather than a typed property. The name and value are therefore not checked when
        ' compiling, and the control must interpret the string itself.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
        ' The settings collection is filled after the ID is set. The manager is returned fully
        ' configured, so callers never see it without its settings.
        Me.__BuildControl__control14(__ctrl.AjaxSettings)

        ' The trace call comes after every property and child is in place and before the return,
        ' so it receives the finished control.
        __PageInspector_SetTraceData(__ctrl, Nothing, 24100, 6960, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control14 builds the control __control14.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As Global.Telerik.Web.UI.AjaxSettingsCollection)

        ' Adds sixteen AjaxSetting objects to the collection passed in, in a fixed sequence. Each
        ' builder call returns one setting that names a triggering control and its updated
        ' controls. Reordering these pairs changes only the order of the collection, not which
        ' controls each setting covers.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control15
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control21
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control27
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control31
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control35
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control39
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control44
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control49
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control54
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control58
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control62
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control66
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control71
        __ctrl.Add(__ctrl13)
        ' This setting, from __BuildControl__control76, has SearchHostsTextbox as its trigger.
        Dim __ctrl14 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control76
        __ctrl.Add(__ctrl14)
        ' This setting, from __BuildControl__control81, has EraseButton as its trigger and
        ' refreshes the password search box, the button itself and SearchPasswordsGrid.
        Dim __ctrl15 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control81
        __ctrl.Add(__ctrl15)
        ' The last setting, from __BuildControl__control86, mirrors the EraseButton one for the
        ' hosts search: EraseButton2 refreshes SearchHostsTextbox, itself and SearchHostsGrid.
        Dim __ctrl16 As Global.Telerik.Web.UI.AjaxSetting = Me.__BuildControl__control86
        __ctrl.Add(__ctrl16)
    End Sub

    '''<summary>
    '''__BuildControl__control76 builds the control __control76.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
#End If
        ' AjaxControlID names the control whose postback triggers this setting. The match is by ID
        ' string, so renaming the textbox's ID means updating this value too.
        __ctrl.AjaxControlID = "SearchHostsTextbox"
        ' The updated-controls list for this trigger is filled by __BuildControl__control77, which
        ' adds entries into the collection the setting already owns.
        Me.__BuildControl__control77(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control81 builds the control __control81.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control81() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
#End If
        ' EraseButton is the trigger here. It is the same ID that __BuildControlEraseButton
        ' assigns to the clear-search image button.
        __ctrl.AjaxControlID = "EraseButton"
        ' Fills the list of controls refreshed when EraseButton posts back.
        ' __BuildControl__control82 adds three entries into this collection.
        Me.__BuildControl__control82(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control82 builds the control __control82.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control82(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Adds three refresh targets in order: the search textbox RadComboBox1, EraseButton itself
        ' and SearchPasswordsGrid. After a clear, the emptied box, the button and the result grid
        ' are all re-rendered from the same partial postback.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control83
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control84
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control85
        __ctrl.Add(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control83 builds the control __control83.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' RadComboBox1 is the ID of the RadTextBox built by __BuildControlRadComboBox1. Despite
        ' the name, the target here is a text box.
        __ctrl.ControlID = "RadComboBox1"
        ' Inline render mode makes the wrapper around the updated control render as a span rather
        ' than a div. The control can then stay inside table cells and lines of text without
        ' forcing a block break.
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 builds the control __control84.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' The trigger lists itself as an updated control, so EraseButton is re-rendered by the
        ' same partial postback it starts.
        __ctrl.ControlID = "EraseButton"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control85 builds the control __control85.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' Including the grid lets the cleared search show its new, unfiltered or empty result
        ' without a full page reload.
        __ctrl.ControlID = "SearchPasswordsGrid"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 builds the control __control86.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As Global.Telerik.Web.UI.AjaxSetting

        Dim __ctrl As Global.Telerik.Web.UI.AjaxSetting

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxSetting()
#End If
        ' EraseButton2 is the trigger for the hosts-search counterpart of the EraseButton setting.
        __ctrl.AjaxControlID = "EraseButton2"
        Me.__BuildControl__control87(__ctrl.UpdatedControls)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control87 builds the control __control87.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control87(ByVal __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControlsCollection)

        ' Adds the same three kinds of targets as __BuildControl__control82, but for the hosts
        ' search: its textbox, the erase button itself and its grid, in that order.
        Dim __ctrl1 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control88
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control89
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Global.Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control90
        __ctrl.Add(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control88 builds the control __control88.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control88() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' SearchHostsTextbox is both the trigger of __BuildControl__control76 and a target here.
        ' Clearing through EraseButton2 therefore refreshes the box that other setting watches.
        __ctrl.ControlID = "SearchHostsTextbox"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 builds the control __control89.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' EraseButton2 refreshes itself, matching how EraseButton is handled in
        ' __BuildControl__control84.
        __ctrl.ControlID = "EraseButton2"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 builds the control __control90.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.AjaxUpdatedControl

        Dim __ctrl As Global.Telerik.Web.UI.AjaxUpdatedControl

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl
#Else
        __ctrl = New Global.Telerik.Web.UI.AjaxUpdatedControl()
#End If
        ' SearchHostsGrid is the result grid re-rendered after the hosts search box is cleared.
        __ctrl.ControlID = "SearchHostsGrid"
        __ctrl.UpdatePanelRenderMode = Global.System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 builds the control __control91.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Emits an empty div with the fixed id d_clip_container3. The id is plain HTML, not a
        ' server ID, so anything locating it by id depends on this exact text.
        __ctrl.Text = vbCrLf & "        <div id=""d_clip_container3""></div>" & vbCrLf & "    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 31060, 50, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 builds the control __control92.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Whitespace-only literal that keeps the markup indentation between neighbouring controls;
        ' removing it changes only the rendered whitespace.
        __ctrl.Text = vbCrLf & "        "

        __PageInspector_SetTraceData(__ctrl, Nothing, 31216, 10, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 builds the control __control93.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Opens the innerPageContainer and paddingContainer divs, a table, a row, a cell and a
        ' homePageTitle div, and leaves them all open. TitleLabel renders next, inside that div.
        ' __BuildControl__control94 closes the div and the cell, __BuildControl__control96 closes
        ' the table, and both outer divs stay open past this file's literals.
        __ctrl.Text = vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & vbCrLf & "            <table style=""border: 0px;"">" & vbCrLf & "                <tr>" & vbCrLf & "                    <td><div class=""homePageTitle"" style=""padding-right: 15px;"">"

        __PageInspector_SetTraceData(__ctrl, Nothing, 31326, 307, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlTitleLabel builds the control TitleLabel.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTitleLabel() As Global.System.Web.UI.WebControls.Label

        Dim __ctrl As Global.System.Web.UI.WebControls.Label

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.Label
#Else
        __ctrl = New Global.System.Web.UI.WebControls.Label()
#End If
        ' Publishing the label through the TitleLabel field lets other page code set its text. No
        ' text is given here, so it renders empty unless something assigns one.
        Me.TitleLabel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TitleLabel"
        ' The label carries the same homePageTitle class as the div wrapped around it in
        ' __BuildControl__control93.
        __ctrl.CssClass = "homePageTitle"

        __PageInspector_SetTraceData(__ctrl, Nothing, 31633, 79, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control94 builds the control __control94.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Closes the title div and its cell from __BuildControl__control93, then opens the second
        ' cell that holds the Screen Options link.
        __ctrl.Text = "</div></td>" & vbCrLf & "                    <td>" & vbCrLf & "                        "

        __PageInspector_SetTraceData(__ctrl, Nothing, 31712, 63, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlScreenOptionsIcon builds the control ScreenOptionsIcon.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScreenOptionsIcon() As Global.System.Web.UI.HtmlControls.HtmlImage

        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage
#Else
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage()
#End If
        ' Unlike the web controls in this file, this HtmlImage gets no ApplyStyleSheetSkin call.
        ' Its look comes only from the attributes set here.
        Me.ScreenOptionsIcon = __ctrl
        __ctrl.ID = "ScreenOptionsIcon"
        ' Src starts with a slash, not "~", so the path is site-root relative and is not rebased
        ' to the application path.
        __ctrl.Src = "/images/black-screen-options-16.png"
        __ctrl.Alt = ""
        ' The style string is split across two source lines. "margin-bottom: -1" and "px;" join
        ' into "margin-bottom: -1px;", so edits must keep the two pieces together.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 14px; height: 14px; border-style: none; padding-right: 3px; margin-bottom: -1" & _
            "px;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 31955, 190, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control95 builds the control __control95.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control95() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Visible link text, rendered after the icon inside the Screen Options link.
        __ctrl.Text = vbCrLf & "                            Screen Options" & vbCrLf & "                        "

        __PageInspector_SetTraceData(__ctrl, Nothing, 32145, 70, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlScreenOptionsButton builds the control ScreenOptionsButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlScreenOptionsButton() As Global.System.Web.UI.WebControls.LinkButton

        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton
#Else
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
#End If
        Me.ScreenOptionsButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ScreenOptionsButton"
        ' stLink is the CSS class for the link. The skin applied just above can be overridden by
        ' this explicit value.
        __ctrl.CssClass = "stLink"
        ' Turning off validation means a click never runs page validators. That matters only if a
        ' postback happens, which OnClientClick below prevents.
        __ctrl.CausesValidation = False
        ' The client handler calls OpenScreenOptions and then returns false, which cancels the
        ' link's postback. The button acts only in the browser unless that script changes the
        ' flow.
        __ctrl.OnClientClick = "OpenScreenOptions(); return false;"
        ' The icon is added before the text literal, so the image renders to the left of "Screen
        ' Options". Swapping these two adds would swap their order on screen.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        Dim screenOptionsIcon As Global.System.Web.UI.HtmlControls.HtmlImage = Me.__BuildControlScreenOptionsIcon
        __parser.AddParsedSubObject(screenOptionsIcon)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control95
        __parser.AddParsedSubObject(__ctrl1)

        __PageInspector_SetTraceData(__ctrl, Nothing, 31775, 457, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 builds the control __control96.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Closes the cell, the row and the table opened in __BuildControl__control93, then draws a
        ' full-width line div pulled up 5px. The innerPageContainer and paddingContainer divs
        ' remain open.
        __ctrl.Text = vbCrLf & "                    </td>" & vbCrLf & "                </tr>" & vbCrLf & "            </table>" & vbCrLf & "           " & vbCrLf & "            <div class=""line"" style=""width: 100%; margin-top: -5px; padding-bottom: 10px;""></div> " & vbCrLf & "                           " & vbCrLf & "                "

        __PageInspector_SetTraceData(__ctrl, Nothing, 32232, 232, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control97 builds the control __control97.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control97() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Opens a full-width table and its first row. Later literals nest the search header inside
        ' it.
        __ctrl.Text = vbCrLf & "                    <table style=""width: 100%;"">" & vbCrLf & "                        <tr>" & vbCrLf & "                            "

        __PageInspector_SetTraceData(__ctrl, Nothing, 32563, 110, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control98 builds the control __control98.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Indentation-only literal placed between the row opening and the next controls.
        __ctrl.Text = vbCrLf & "                                "

        __PageInspector_SetTraceData(__ctrl, Nothing, 32741, 34, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 builds the control __control101.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Whitespace literal that also sets TemplateControl to this page, as
        ' __BuildControl__control111 and __BuildControl__control115 do and the other literals here
        ' do not.
        __ctrl.Text = vbCrLf & "                                            "
        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 33348, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control102 builds the control __control102.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Opens the homePageTitle and HomePageHeader divs, a table, a row and a cell with
        ' position: relative. That positioned cell is the reference box for the absolutely placed
        ' loading, search and erase images that follow. __BuildControl__control106 closes this
        ' cell.
        __ctrl.Text = vbCrLf & "                                                <div class=""homePageTitle"">" & vbCrLf & "                                                    <div class=""HomePageHeader"">" & vbCrLf & "                                                        <table style=""border: 0px; padding-top: 1px;"">" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td style=""vertical-align: top; position: relative;"">" & vbCrLf & "                                                                    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 33468, 518, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlRadComboBox1 builds the control RadComboBox1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadComboBox1() As Global.Telerik.Web.UI.RadTextBox

        Dim __ctrl As Global.Telerik.Web.UI.RadTextBox

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.RadTextBox
#Else
        __ctrl = New Global.Telerik.Web.UI.RadTextBox()
#End If
        ' The text box is stored in the RadComboBox1 field. The Ajax setting in
        ' __BuildControl__control83 finds it by the matching ID string.
        Me.RadComboBox1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadComboBox1"
        ' The 260px width leaves room inside the box for the icons placed at its right edge (right
        ' 3px and right 23px).
        __ctrl.Width = New System.Web.UI.WebControls.Unit(260, System.Web.UI.WebControls.UnitType.Pixel)
        ' Filter is set as a raw "Contains" attribute, not a typed property, so it is not checked
        ' when compiling.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Filter", "Contains")
        __ctrl.Skin = "Metro"
        ' AutoPostBack makes a value change post the page back. Together with the client handler
        ' below, each edit both runs showHideLoadingAnimation in the browser and reaches the
        ' server.
        __ctrl.AutoPostBack = True
        ' showHideLoadingAnimation is named as a string. It must exist as a client function on the
        ' page, or the value-changed event has nothing to call.
        __ctrl.ClientEvents.OnValueChanged = "showHideLoadingAnimation"
        __ctrl.Height = New System.Web.UI.WebControls.Unit(24, System.Web.UI.WebControls.UnitType.Pixel)
        ' TabIndex 0 is cast to Short because the property is typed Short, and the literal 0 would
        ' otherwise be an Integer.
        __ctrl.TabIndex = CType(0, Short)

        __PageInspector_SetTraceData(__ctrl, Nothing, 33986, 219, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control103 builds the control __control103.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        __ctrl.Text = vbCrLf & "                                                                    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 34205, 70, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlLoadingAnimation builds the control LoadingAnimation.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlLoadingAnimation() As Global.System.Web.UI.WebControls.Image

        Dim __ctrl As Global.System.Web.UI.WebControls.Image

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.Image
#Else
        __ctrl = New Global.System.Web.UI.WebControls.Image()
#End If
        Me.LoadingAnimation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LoadingAnimation"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Static client ID mode makes the rendered id exactly "LoadingAnimation", with no
        ' container prefix, so client script can find it by that fixed id.
        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static
        __ctrl.ImageUrl = "~/images/loading.gif"
        ' Right 3px and top 5px are the same offsets SearchButton uses, so the two images occupy
        ' the same spot inside the relatively positioned cell. Which one is visible at a time is
        ' left to other code.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 34275, 189, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 builds the control __control104.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        __ctrl.Text = vbCrLf & "                                                                    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 34464, 70, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlSearchButton builds the control SearchButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlSearchButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
#Else
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
#End If
        Me.SearchButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SearchButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Static client ID mode keeps the rendered id as "SearchButton" for client script, just as
        ' for LoadingAnimation.
        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static
        __ctrl.ImageUrl = "~/images/black-search-16.png"
        ' Shares LoadingAnimation's position at the box's right edge.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 3px; top: 5px;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 34534, 199, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control105 builds the control __control105.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        __ctrl.Text = " " & vbCrLf & "                                                                    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 34733, 71, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlEraseButton builds the control EraseButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlEraseButton() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
#Else
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
#End If
        Me.EraseButton = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "EraseButton"
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The rendered id is fixed as "EraseButton", the same string the Ajax settings use as
        ' trigger and target.
        __ctrl.ClientIDMode = System.Web.UI.ClientIDMode.Static
        __ctrl.ImageUrl = "~/images/black-clean-16.png"
        ' The tooltip is the only visible hint of what this icon does, since the image has no
        ' text.
        __ctrl.ToolTip = "Click to clear the search textbox"
        ' Right 23px puts this icon 20px left of the search and loading icons at right 3px. For a
        ' 16px image that leaves a 4px gap (23 - 3 - 16 = 4).
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "position: absolute; right: 23px; top: 5px;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 34804, 242, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control106 builds the control __control106.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Closes the relatively positioned cell opened in __BuildControl__control102 and opens a
        ' bottom-aligned cell holding the "Search All Passwords" caption. The help icon built by
        ' __BuildControlImg1 renders next, inside it.
        __ctrl.Text = " " & vbCrLf & "                                                                </td>" & vbCrLf & "                                                                <td class=""homePageTitle"" style=""vertical-align: bottom;"">&nbsp;Search All Passwords&nbsp;"

        __PageInspector_SetTraceData(__ctrl, Nothing, 35046, 228, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlImg1 builds the control Img1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImg1() As Global.System.Web.UI.WebControls.ImageButton

        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton
#Else
        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
#End If
        Me.Img1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Img1"
        ' The src attribute is written raw instead of through ImageUrl, so the path is sent as
        ' given and no "~" resolution applies.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("src", "/images/black-information-16.png")
        ' openSearchHelp runs and then the click returns false. That cancels the image button's
        ' normal postback, so this button is client-side only.
        __ctrl.OnClientClick = "openSearchHelp(); return false;"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("alt", "")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 16px; height: 16px; border-style: none; margin-bottom: -2px;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 35274, 214, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control107 builds the control __control107.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Closes the caption cell, the row and the table, then the HomePageHeader and
        ' homePageTitle divs opened in __BuildControl__control102. This finishes the search
        ' header.
        __ctrl.Text = vbCrLf & "                                                                </td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>                                                        " & vbCrLf & "                                                    </div>                                                     " & vbCrLf & "                                                 </div>" & vbCrLf & vbCrLf & "                                                "

        __PageInspector_SetTraceData(__ctrl, Nothing, 35488, 482, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control108 builds the control __control108.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Indentation-only literal between the search header and the content after it.
        __ctrl.Text = vbCrLf & "                                                    "

        __PageInspector_SetTraceData(__ctrl, Nothing, 36027, 54, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control111 builds the control __control111.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control111() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Message shown when a result list has no rows. It is built for
        ' __BuildControl__control110, which places it in a supplied container.
        __ctrl.Text = vbCrLf & "                                                                <div>No records found or you must" & _
            " enter some search criteria.</div>" & vbCrLf & "                                                            "
        ' Sets TemplateControl to this page, as for the other literals meant for template content.
        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 37008, 195, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control110 builds the control __control110.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control110(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Builds the empty-result message and adds it as the only child of the container passed
        ' in. The parameter is typed Control, and every Control implements IParserAccessor, so the
        ' cast below works for any container.
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control111
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control115 builds the control __control115.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control115() As Global.System.Web.UI.LiteralControl

        Dim __ctrl As Global.System.Web.UI.LiteralControl

#If Not SupportsVB14 Then
        __ctrl = New Global.System.Web.UI.LiteralControl
#Else
        __ctrl = New Global.System.Web.UI.LiteralControl()
#End If
        ' Whitespace-only literal, also tied to this page through TemplateControl.
        __ctrl.Text = vbCrLf & "                                                                        "
        __ctrl.TemplateControl = Me

        __PageInspector_SetTraceData(__ctrl, Nothing, 37657, 74, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control120 builds the control __control120.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control120() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
#Else
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
#End If
        ' The menu item gets no ID and is not stored in a page field. Code can reach it only
        ' through the collection it is added to.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' FocusedCssClass BaseColor is the class applied while the item has focus.
        __ctrl.FocusedCssClass = "BaseColor"
        ' Visible caption of this item. Code that tells items apart by text depends on this exact
        ' string.
        __ctrl.Text = "Check-In Password"
        __ctrl.ImageUrl = "~/images/black-checkin-16.png"
        ' Style is set as a raw attribute so the pointer cursor shows over the item.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 38885, 142, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control121 builds the control __control121.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121() As Global.Telerik.Web.UI.RadMenuItem

        Dim __ctrl As Global.Telerik.Web.UI.RadMenuItem

#If Not SupportsVB14 Then
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem
#Else
        __ctrl = New Global.Telerik.Web.UI.RadMenuItem()
#End If
        ' Same setup as the Check-In item: no ID and no field, so the item is reached only through
        ' its parent collection.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.FocusedCssClass = "BaseColor"
        ' Caption of this item. Anything matching it by text must use this exact wording.
        __ctrl.Text = "Copy or Email Password Permalink"
        __ctrl.ImageUrl = "~/images/black-permalink-16.png"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")

        __PageInspector_SetTraceData(__ctrl, Nothing, 39117, 159, False)
        Return __ctrl
    End Function

End Class
End Namespace
