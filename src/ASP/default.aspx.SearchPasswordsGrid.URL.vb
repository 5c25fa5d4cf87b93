Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Builds, for each row of a Telerik grid, the cells that show a password entry's URL and its
    ''' masked password with copy controls. Each builder method creates one control, sets its fixed
    ''' properties and wires a DataBinding handler; the handler runs later, once per row, and reads
    ''' that row's fields through Eval or through DataBinder.Eval on the GridItem's DataItem.
    ''' Template builders add children with AddParsedSubObject, and the order of those calls is the
    ''' order in which the children render. The markup comes in two variants,
    ''' ProvideAccessReasonFalseDiv and ProvideAccessReasonTrueDiv, which differ in the client
    ''' functions their button and copy element call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImage"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/black-internet-16.png"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control183
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56415, 243, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Casting BindingContainer to GridItem gives the row being bound, so Container.DataItem is
    ''' that row's record. A DBNull URL gives an empty tooltip, because DBNull.ToString returns an
    ''' empty string.
    ''' </summary>
    Public Sub __DataBinding__control183(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim control As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)

            ' The URL is HTML-encoded before it becomes the title attribute, so markup in a stored
            ' URL shows as text in the tooltip and is not parsed.
            CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("title", System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As System.Web.UI.LiteralControl
        ' Closes the link anchor after the launch icon, so the icon stays inside the clickable
        ' link. The line break and spaces only copy the template's indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(72) & "</a>" & vbCrLf & Space(72))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56658, 152, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A borderless spacer image. Its title starts empty and its visibility is decided per row when
    ''' it is data-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As System.Web.UI.WebControls.Image
        Dim __ctrl As New System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFiller"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0R, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control185
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56810, 234, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control185(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim control As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)

            ' IIf returns the string "True" or "False", and VB converts that string to Boolean
            ' when assigning Visible. An empty URL gives "True" and the filler shows in the cell.
            ' A URL of "abc" gives "False" and the filler is hidden.
            control.Visible = IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(68))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57044, 70, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills one row's cell for the first URL column with five children in this order: the bound
    ''' literal from control182, the launch icon, the closing anchor, the filler and trailing
    ''' whitespace. Reordering these calls reorders the rendered HTML. For example, moving the icon
    ''' after the closing anchor would take it out of the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control182()
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        Dim __ctrl5 As System.Web.UI.LiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

            __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control183()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control184()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control185()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control186()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    ''' <summary>
    ''' The cell is templated, but DataField and SortExpression still point the grid at the URL
    ''' field, so sorting and filtering work on the raw value. With Contains and
    ''' AutoPostBackOnFilter, a filter entry posts back and matches rows whose URL contains the
    ''' typed text. The column is created hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        ' CompiledBindableTemplateBuilder calls __BuildControl__control181 each time the template
        ' is instantiated. Each row therefore gets its own icon and filler, each with its own
        ' DataBinding handler.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control181), Nothing)
        __ctrl.UniqueName = "URLColumn"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As System.Web.UI.DataBoundLiteralControl
        ' Four static strings and three bound strings render interleaved: static0, bound0,
        ' static1, bound1, static2, bound2, static3. For a row with URL "abc" and PasswordID 7,
        ' the output is <a href="javascript: MM_openBrWindow('abc', '7');" ...>abc</a>.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        ' The two bound arguments land inside single-quoted JavaScript strings, and those strings
        ' sit inside a double-quoted href. This is why they pass through JavaScriptHrefArgument
        ' and not plain HTML encoding.
        __ctrl.SetStaticString(0, vbCrLf & Space(72) & "<a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "', '")
        ' The onmouseover handler clears the window status text and returns true, so the
        ' javascript: address is not echoed there while hovering.
        __ctrl.SetStaticString(2, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & Space(76))
        __ctrl.SetStaticString(3, "</a>" & vbCrLf & Space(68))
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control189
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57627, 538, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the three gaps of control189's output. The first two become the URL and PasswordID
    ''' arguments of the script call; the third becomes the visible link text.
    ''' </summary>
    Public Sub __DataBind__control189(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

            Target.SetDataBoundString(0, JavaScriptHrefArgument(Eval("URL")))
        Target.SetDataBoundString(1, JavaScriptHrefArgument(Eval("PasswordID")))
        ' An encoded URL that equals "" gives &nbsp;, so the anchor still has content to click.
        ' Otherwise the visible text is the HTML-encoded URL. For example, "a&b" renders as
        ' "a&amp;b".
        Target.SetDataBoundString(2, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) Is DBNull.Value Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("URL"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing into an empty string, so a missing value gives an empty
    ''' argument. The value is encoded in three layers that the browser undoes in reverse order:
    ''' HTML attribute decoding, then percent-decoding of the javascript: URL, then JavaScript
    ''' string parsing.
    ''' </summary>
    Private Shared Function JavaScriptHrefArgument(ByVal value As Object) As String
        Dim text As String = System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)
        Return System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(text).Replace("%", "%25"))
    End Function

    ''' <summary>
    ''' The item template of the second URL column. It has a single child, the anchor built by
    ''' control189.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control188(ByVal __ctrl As System.Web.UI.Control)
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control189()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

            __parser.AddParsedSubObject(__ctrl1)
    End Sub

    ''' <summary>
    ''' Has the same data field, sort and filter settings as the first URL column but is
    ''' left-aligned. Its distinct UniqueName lets the grid address each of the two columns on its
    ''' own. This column is also created hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control188), Nothing)
        __ctrl.UniqueName = "URLColumn2"
        __ctrl.DataField = "URL"
        __ctrl.SortExpression = "URL"
        __ctrl.HeaderText = "URL"
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As System.Web.UI.LiteralControl
        ' Whitespace only, reproducing the template's indentation.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(72))
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58655, 74, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As System.Web.UI.LiteralControl
        ' Opens a full-width div and adds indentation whitespace.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(76) & "<div style=""width: 100%;"">" & vbCrLf & Space(80))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58796, 186, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As System.Web.UI.LiteralControl
        ' Leading whitespace placed first inside the ProvideAccessReasonFalseDiv container.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(84))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59134, 86, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As System.Web.UI.DataBoundLiteralControl
        ' With one static and one bound slot, and the static string never set, the rendered text
        ' is just the bound value: MaskPassword's result for the row's password.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control198
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59897, 35, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control198(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

            ' The result of MaskPassword becomes the LinkButton's visible text. Convert.ToString
            ' with the current culture turns that result into the rendered string.
            Target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("Password")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As System.Web.UI.WebControls.LinkButton
        ' The button's text comes from its child literal and not from a Text property.
        ' OnClientClick passes the element's client id and current inner HTML to
        ' initiateShowHidePassword, then returns false so the click never posts back.
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedPasswordButton"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim maskedLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control198()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(maskedLiteral)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control197
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59220, 729, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control197(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim control As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)

            ' Builds eight ¿-separated fields in fixed positions: 0 PasswordID, 1 Title, 2 empty,
            ' 3 masked password, 4 PasswordList, 5 PasswordListID, 6 UserName, 7 Description. A
            ' field's position is its only label, so inserting or reordering a field shifts every
            ' later index. The free-text fields are HTML-encoded; the two IDs are written as they
            ' come.
            CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As System.Web.UI.DataBoundLiteralControl
        ' Renders <div class="multiple" id="bound0" clipValue="" commandargument="bound1"
        ' title="Copy password to clipboard">. The div opened here is not closed within this
        ' literal.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & Space(84) & "<div class=""multiple"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control199
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59949, 591, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control199(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

            ' The element id carries the row's password after XOREncryption with the fixed key
            ' string passed here. CStr converts the Eval result to String first.
            Target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), System.Globalization.CultureInfo.CurrentCulture))
        ' The commandargument field order differs from the hiddenValues attribute order: 0 the
        ' literal "Password", 1 Title, 2 Description, 3 PasswordID, 4 PasswordList, 5
        ' PasswordListID, 6 strength text from GetPasswordStrengthText2, 7 UserName.
        Target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), GetPasswordStrengthText2(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' A server-side div that renders its own open and close tags. Its children, in order, are
        ' whitespace, the show/hide button and the copy element.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonFalseDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control196()
        Dim passwordButton As System.Web.UI.WebControls.LinkButton
        Dim copyLiteral As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(leadingLiteral)
        passwordButton = Me.__BuildControl__control197()
        __parser.AddParsedSubObject(passwordButton)
        copyLiteral = Me.__BuildControl__control199()
        __parser.AddParsedSubObject(copyLiteral)
        ' Wiring this handler makes the whole group, button and copy element together, shown or
        ' hidden per row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control195
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58982, 1601, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control195(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim control As System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)

            ' When ProvideAccessReason compares equal to "True", IIf yields "False" and the div is
            ' hidden for that row; any other value leaves it visible. The string result is
            ' converted to Boolean on assignment, as in the filler image above.
            control.Visible = IIf(Eval("ProvideAccessReason") = "True", "False", "True")
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As System.Web.UI.LiteralControl
        ' Closes a div, with surrounding indentation whitespace.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(80) & "</div>" & vbCrLf & Space(80))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60583, 170, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As System.Web.UI.LiteralControl
        ' Leading whitespace inside ProvideAccessReasonTrueDiv.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(84))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60904, 86, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As System.Web.UI.DataBoundLiteralControl
        ' The same bare one-slot literal as control198. It renders only the masked password as the
        ' second button's text.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control204
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61677, 35, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control204(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

            ' Produces the same masked text as control198, so both variants look identical before
            ' any click.
            Target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("Password")), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedPasswordButton2"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Here a click calls ProvideAccessReason with the mode 'View' and does not toggle the
        ' password directly. As with the other button, returning false cancels the postback.
        __ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim maskedLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control204()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(maskedLiteral)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control203
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60990, 739, False})
        Return __ctrl
    End Function

    Public Sub __DataBinding__control203(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim control As System.Web.UI.WebControls.LinkButton = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(control.BindingContainer, Telerik.Web.UI.GridItem)

            ' This variant orders its eight ¿ fields differently from control197's: 0 PasswordID,
            ' 1 Title, 2 empty, 3 masked password, 4 strength text, 5 UserName, 6 Description, 7
            ' PasswordListID. It has no PasswordList name. Code that reads one layout will get the
            ' wrong values if it reads the other.
            CType(control, System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("Password")), GetPasswordStrengthText2(Eval("Password").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As System.Web.UI.DataBoundLiteralControl
        ' Renders <div class="multiple2" id="bound0" hiddenvalues="bound1" ...> with an onclick
        ' that calls ProvideAccessReason with 'Copy' and returns false.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & Space(84) & "<div class=""multiple2"" id=""")
        __ctrl.SetStaticString(1, """ hiddenvalues=""")
        __ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control205
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61729, 473, False})
        Return __ctrl
    End Function

    Public Sub __DataBind__control205(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim Container As Telerik.Web.UI.GridItem
        Dim Target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(Target.BindingContainer, Telerik.Web.UI.GridItem)

            ' In this variant the id is the HTML-encoded PasswordID. The password, encrypted or
            ' not, does not appear in this element's markup.
            Target.SetDataBoundString(0, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        ' Six fields in fixed positions: 0 the literal "Password", 1 Title, 2 Description, 3
        ' PasswordID, 4 UserName, 5 PasswordListID. There is no strength text and no list name
        ' here.
        Target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Mirrors ProvideAccessReasonFalseDiv child for child. The differences are the button's
        ' client call and the copy element's attributes.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "ProvideAccessReasonTrueDiv"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim leadingLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control202()
        Dim passwordButton As System.Web.UI.WebControls.LinkButton
        Dim copyLiteral As System.Web.UI.DataBoundLiteralControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(leadingLiteral)
        passwordButton = Me.__BuildControl__control203()
        __parser.AddParsedSubObject(passwordButton)
        copyLiteral = Me.__BuildControl__control205()
        __parser.AddParsedSubObject(copyLiteral)
        ' Attaches __DataBinding__control201, so this div's per-row visibility is set when the row
        ' is data-bound, just as control195's handler sets the other div's.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control201
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60753, 1554, False})
        Return __ctrl
    End Function

End Class
End Namespace
