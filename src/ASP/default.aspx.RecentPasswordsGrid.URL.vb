Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Builds the literal that opens the row's launch anchor. A DataBoundLiteralControl(4, 3)
    ''' renders static 0, bound 0, static 1, bound 1, static 2, bound 2, then static 3, so the URL
    ''' argument, the PasswordID and the display value fall between these fragments. For example,
    ''' URL "abc", id 42 and a non-empty URL give: a href="javascript: MM_openBrWindow('abc',
    ''' '42');" ... style="display: block;". The anchor's start tag is left open here, and the
    ''' literal from __BuildControl__control314 closes it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control312() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "', '")
        ctrl.SetStaticString(2, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ctrl.SetStaticString(3, ";"">" & vbCrLf & "                                                                            ")
        ' The three bound slots stay empty until the row binds, and this handler fills them once
        ' for each grid row.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control312
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86830, 327, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the three bound slots for one grid row. Slot 0 goes through EncodeScriptUrlArgument
    ''' because it sits inside a single-quoted script string inside an href. Slot 1 is PasswordID as
    ''' text, and Convert.ToString turns a DBNull id into an empty string.
    ''' </summary>
    Public Sub __DataBind__control312(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the GridItem whose DataItem is the row being bound. The cast holds
        ' only while this control stays inside a grid item template.
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, EncodeScriptUrlArgument(Eval("URL")))
        target.SetDataBoundString(1, Convert.ToString(Eval("PasswordID"), CultureInfo.CurrentCulture))
        ' Chooses the anchor's CSS display: "none" when the URL field renders as an empty string
        ' (a DBNull value's ToString is empty), otherwise "block". HTML-encoding never turns a
        ' non-empty string into an empty one, so this test matches a test on the raw text.
        ' __DataBinding__control315 uses the same test with the opposite outcome.
        target.SetDataBoundString(2, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Encodes a value for the spot inside MM_openBrWindow('...') within an href. The layers are
    ''' applied in the reverse of the order the browser undoes them. JavaScriptStringEncode escapes
    ''' the text for a script string literal. Doubling every % as %25 survives the browser's
    ''' percent-decoding of the javascript: URL, so "a%20b" is written as "a%2520b" and reaches the
    ''' script as "a%20b". HtmlAttributeEncode runs last because the attribute is the outermost
    ''' layer. Null or DBNull input gives an empty string.
    ''' </summary>
    Private Shared Function EncodeScriptUrlArgument(ByVal value As Object) As String
        Dim encoded As String = HttpUtility.JavaScriptStringEncode(Convert.ToString(value, CultureInfo.CurrentCulture))
        Return HttpUtility.HtmlAttributeEncode(encoded.Replace("%", "%25"))
    End Function

    ''' <summary>
    ''' Builds the link icon that sits inside the anchor opened by __BuildControl__control312. Its
    ''' title comes from the row, so a DataBinding handler is attached.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control313() As Image
        Dim ctrl As New Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LaunchURLImage"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/black-internet-16.png"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control313
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87238, 243, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Sets the icon's title to the HTML-encoded URL, so hovering shows the address the anchor
    ''' passes to the script. A DBNull URL gives an empty title.
    ''' </summary>
    Public Sub __DataBinding__control313(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
        Dim Container As GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
        CType(dataBindingExpressionBuilderTarget, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Closes the anchor opened by __BuildControl__control312. It must be added after the icon and
    ''' before the spacer; moving it changes which controls fall inside the link.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                        </a>" & vbCrLf & "                                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87481, 152, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the placeholder image that stands in for the link on rows with no URL. It is given an
    ''' empty title and an image URL that binding does not change.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control315() As Image
        Dim ctrl As New Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URLFiller"
        ctrl.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        ctrl.ImageUrl = "~/images/spacer.gif"
        CType(ctrl, IAttributeAccessor).SetAttribute("title", "")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control315
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87633, 235, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control315(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataBindingExpressionBuilderTarget As Image = CType(sender, Image)
        Dim Container As GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
        ' Visible exactly when the URL renders empty, the inverse of the "display: none" case in
        ' __DataBind__control312, so each row shows either the linked icon or this spacer. Visible
        ' = False keeps the image out of the output entirely, while an empty-URL anchor is still
        ' written and only hidden by CSS. CBool parses the strings "True" and "False".
        dataBindingExpressionBuilderTarget.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False"))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control316() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 87868, 70, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Item template body for URLColumn, run once per row to fill that row's cell. The five
    ''' children are added in markup order. The anchor's start and end tags are separate literals,
    ''' so this order is what puts the icon inside the link and the spacer after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control311(ByVal __ctrl As Control)
        Dim ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control312()
        Dim ctrl2 As Image
        Dim ctrl3 As LiteralControl
        Dim ctrl4 As Image
        Dim ctrl5 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(ctrl1)
        ctrl2 = Me.__BuildControl__control313()
        parser.AddParsedSubObject(ctrl2)
        ctrl3 = Me.__BuildControl__control314()
        parser.AddParsedSubObject(ctrl3)
        ctrl4 = Me.__BuildControl__control315()
        parser.AddParsedSubObject(ctrl4)
        ctrl5 = Me.__BuildControl__control316()
        parser.AddParsedSubObject(ctrl5)
    End Sub

    ''' <summary>
    ''' Defines the centered URLColumn, whose cell shows only the icon link or the spacer. DataField
    ''' and SortExpression both name URL, so the grid can sort and filter on the field even though
    ''' the cell content comes from the template. Filtering applies a Contains match and posts back
    ''' automatically, with no filter-menu choice needed. The column starts hidden and is not
    ''' rendered while Visible stays False.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control310() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ' CompiledBindableTemplateBuilder calls __BuildControl__control311 for each item the grid
        ' instantiates. The Nothing argument means no two-way extraction method is supplied.
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control311), Nothing)
        ctrl.UniqueName = "URLColumn"
        ctrl.DataField = "URL"
        ctrl.SortExpression = "URL"
        ctrl.HeaderText = "URL"
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = GridKnownFunction.Contains
        ctrl.Visible = False
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the whole anchor for the second URL column as one literal, using the URL text as the
    ''' link content instead of an icon. Rendering order is static 0, URL argument, static 1,
    ''' PasswordID, static 2, link text, static 3. For URL "abc" and id 42, that gives an anchor
    ''' calling MM_openBrWindow('abc', '42') whose text is abc.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(4, 3)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        ctrl.SetStaticString(1, "', '")
        ctrl.SetStaticString(2, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                                            ")
        ctrl.SetStaticString(3, "</a>" & vbCrLf & "                                                                    ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control319
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 88451, 538, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control319(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' Uses the same three-layer encoding as the icon link, because the value again lands
        ' inside a single-quoted script string within an href.
        target.SetDataBoundString(0, EncodeScriptUrlArgument(Eval("URL")))
        target.SetDataBoundString(1, Convert.ToString(Eval("PasswordID"), CultureInfo.CurrentCulture))
        ' The link text is "&nbsp;" when the URL renders empty (DBNull included), so the anchor
        ' still has visible content. Otherwise it is HtmlEncode(Eval("URL")); for example, "a&b"
        ' becomes "a&amp;b".
        target.SetDataBoundString(2, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template body for the second URL column: a single literal, so this column has no server
    ''' controls whose visibility could be toggled per row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control318(ByVal __ctrl As Control)
        Dim ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control319()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(ctrl1)
    End Sub

    ''' <summary>
    ''' Defines the left-aligned URLColumn2. It differs from URLColumn only in UniqueName, alignment
    ''' and template, and shares its field, sorting, Contains filtering and initial hidden state.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As GridTemplateColumn
        Dim ctrl As New GridTemplateColumn()
        ctrl.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf Me.__BuildControl__control318), Nothing)
        ctrl.UniqueName = "URLColumn2"
        ctrl.DataField = "URL"
        ctrl.SortExpression = "URL"
        ctrl.HeaderText = "URL"
        ctrl.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = GridKnownFunction.Contains
        ctrl.Visible = False
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89480, 74, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a full-width div, which the literal from __BuildControl__control330 closes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                            <div style=""width: 100%;"">" & vbCrLf & "                                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89621, 186, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89959, 86, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' With (1, 1) and no static string set, only the bound value renders; here that value is the
    ''' masked password used as the button's text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control328() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control328
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90770, 35, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control328(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the show/hide button for rows that need no access reason. OnClientClick ends with
    ''' "return false", so a click only runs initiateShowHidePassword in the browser and never posts
    ''' back. The script receives the button's id and its current inner HTML, which is the masked
    ''' text from __BuildControl__control328.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As LinkButton
        Dim ctrl As New LinkButton()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedPasswordButton"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control328()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control327
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90045, 777, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Packs nine ¿-separated fields into hiddenValues, in this order: PasswordID, Title, an
    ''' always-empty slot, masked password, PasswordList, PasswordListID, strength text from
    ''' GetPasswordStrengthText2, UserName, Description. Text fields are HTML-encoded, but the ids
    ''' are not. The values are positional, so inserting or reordering a field shifts every later
    ''' index. For example, id 42, title "A&amp;B", list "Ops" and list id 7 start as
    ''' "42¿A&amp;amp;B¿¿...¿Ops¿7¿...".
    ''' </summary>
    Public Sub __DataBinding__control327(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataBindingExpressionBuilderTarget As LinkButton = CType(sender, LinkButton)
        Dim Container As GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
        CType(dataBindingExpressionBuilderTarget, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), "", MaskPassword(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the copy element's start tag as one literal. Bound slot 0 becomes the id and slot 1
    ''' the hiddenvalues attribute, with an empty clipValue attribute between them. The onclick
    ''' passes this.id to copyToClipboardRecentPasswords and returns false, so the id is the channel
    ''' that carries the password data to the script. The div is left open after its start tag.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(3, 2)
        ctrl.SetStaticString(0, vbCrLf & "                                                                                    <div class=""multiple2"" id=""")
        ctrl.SetStaticString(1, """ clipValue="""" hiddenvalues=""")
        ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""copyToClipboardRecentPasswords(this.id, 'Copy'); return false;"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control329
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 90822, 530, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control329(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        ' The element id is the Password field run through Passwordstate.Crypto.XOREncryption with
        ' a fixed key string. CStr on the field happens before the call.
        target.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Eval("Password"))), CultureInfo.CurrentCulture))
        ' Seven ¿-separated fields, starting with the literal tag "Password", then Title,
        ' Description, PasswordID, PasswordList, PasswordListID and UserName. This order differs
        ' from the button's hiddenValues, so the two strings cannot be read with the same
        ' positions.
        target.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "Password", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("PasswordList").ToString()), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Groups the show/hide button and the copy element in a server-side div. A single Visible
    ''' switch at bind time can then drop both of them for rows that need an access reason. Children
    ''' are added as whitespace, button, then copy element.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        ctrl.ID = "ProvideAccessReasonFalseDiv"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim ctrl1 As LiteralControl = Me.__BuildControl__control326()
        Dim ctrl2 As LinkButton
        Dim ctrl3 As DataBoundLiteralControl
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        ctrl2 = Me.__BuildControl__control327()
        parser.AddParsedSubObject(ctrl2)
        ctrl3 = Me.__BuildControl__control329()
        parser.AddParsedSubObject(ctrl3)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control325
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 89807, 1661, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control325(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataBindingExpressionBuilderTarget As HtmlGenericControl = CType(sender, HtmlGenericControl)
        Dim Container As GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
        ' Hidden when the ProvideAccessReason field compares equal to "True", shown otherwise. A
        ' hidden HtmlGenericControl renders none of its children.
        dataBindingExpressionBuilderTarget.Visible = CBool(IIf(Eval("ProvideAccessReason") = "True", "False", "True"))
    End Sub

    ''' <summary>
    ''' Closes the full-width div opened by __BuildControl__control324.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                                </div>" & vbCrLf & "                                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91468, 170, True})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control332() As LiteralControl
        Dim ctrl As New LiteralControl(vbCrLf & "                                                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91789, 86, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Masked-text literal for MaskedPasswordButton2, built the same way as
    ''' __BuildControl__control328.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control334() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control334
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92562, 35, False})
        Return ctrl
    End Function

    Public Sub __DataBind__control334(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim Container As GridItem = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Eval("Password"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the show/hide button for rows that need an access reason. The click calls
    ''' ProvideAccessReason with 'View' instead of revealing the password directly, and returns
    ''' false, so nothing posts back. Its ID, MaskedPasswordButton2, differs from the other
    ''' button's, so both can coexist in one row's naming container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As LinkButton
        Dim ctrl As New LinkButton()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskedPasswordButton2"
        ctrl.CssClass = "wordwrap"
        ctrl.ToolTip = "Click to Show or Hide Password"
        ctrl.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
        CType(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim ctrl1 As DataBoundLiteralControl = Me.__BuildControl__control334()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(ctrl1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control333
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 91875, 739, False})
        Return ctrl
    End Function

    Public Sub __DataBinding__control333(ByVal sender As Object, ByVal e As EventArgs)
        Dim dataBindingExpressionBuilderTarget As LinkButton = CType(sender, LinkButton)
        Dim Container As GridItem = CType(dataBindingExpressionBuilderTarget.BindingContainer, GridItem)
        ' Builds eight fields here, not nine: PasswordID, Title, empty slot, masked password,
        ' strength text, UserName, Description, PasswordListID. PasswordList is absent and
        ' PasswordListID moves to the end, so this string cannot be read with
        ' MaskedPasswordButton's positions.
        CType(dataBindingExpressionBuilderTarget, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(CStr(Eval("Password"))), GetPasswordStrengthText2(Eval("Password").ToString()), HttpUtility.HtmlEncode(Eval("UserName").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), HttpUtility.HtmlEncode(Eval("PasswordListID").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Copy element for the access-reason path. It keeps the same id and hiddenvalues slot layout
    ''' as __BuildControl__control329 but drops clipValue and sends the click to ProvideAccessReason
    ''' with 'Copy'. __DataBind__control335 fills both slots when the row binds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control335() As DataBoundLiteralControl
        Dim ctrl As New DataBoundLiteralControl(3, 2)
        ctrl.SetStaticString(0, vbCrLf & "                                                                                    <div class=""multiple2"" id=""")
        ctrl.SetStaticString(1, """ hiddenvalues=""")
        ctrl.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control335
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92614, 473, False})
        Return ctrl
    End Function
End Class
End Namespace
