Option Explicit On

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
        ''' Builds the hidden URL template column. Each row's cell comes from
        ''' __BuildControl__control456 through CompiledBindableTemplateBuilder. DataField,
        ''' SortExpression and HeaderText all use the URL field. Because Visible is False, the
        ''' column is created but not rendered unless its Visible property is changed after this
        ''' returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control455() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' The second builder argument is Nothing, so no extract-values method is supplied and
            ' two-way binding cannot read values back out of this template.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control456), Nothing)
            column.UniqueName = "URLColumn2"
            column.DataField = "URL"
            column.SortExpression = "URL"
            column.HeaderText = "URL"
            column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
            ' With AutoPostBackOnFilter and the Contains function, a typed filter posts back and
            ' keeps rows whose URL holds the text anywhere; for example, "mail" matches
            ' "webmail.example".
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            column.Visible = False
            Return column
        End Function

        ''' <summary>
        ''' Whitespace-only literal: a CRLF followed by 72 spaces. Like the other top-level pieces
        ''' (461, 475, 476, 480), it gets TemplateControl set to the page, while nested children do
        ''' not.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control460() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(72))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122724, 74, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control462() As LiteralControl
            ' Raw markup that opens a plain, non-server div. The matching "</div>" text is emitted
            ' later by __BuildControl__control468 and __BuildControl__control475, not by a server
            ' control.
            Dim literal As New LiteralControl(vbCrLf & Space(76) & "<div style=""width: 100%;"">" & vbCrLf & Space(80))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 122865, 186, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control464() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(84))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 123203, 86, True})
            Return literal
        End Function

        ''' <summary>
        ''' DataBoundLiteralControl(1, 1) with no SetStaticString calls. Its rendered text is the
        ''' single bound slot 0, which __DataBind__control466 fills at data-binding time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control466() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control466
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124014, 35, False})
            Return literal
        End Function

        ''' <summary>
        ''' Runs on DataBinding for each grid row. Me.Eval reads Password from the current row's
        ''' data item, and MaskPassword's result becomes the text inside MaskedPasswordButton. A
        ''' DBNull Password makes CStr throw InvalidCastException, unlike the .ToString() calls used
        ''' elsewhere.
        ''' </summary>
        Public Sub __DataBind__control466(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Masked-password link for rows that need no access reason. OnClientClick passes the
        ''' button's client id and its current inner HTML (the masked text) to
        ''' initiateShowHidePassword. The trailing "return false" stops the LinkButton's postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control465() As LinkButton
            Dim button As New LinkButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedPasswordButton"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            ' The bound literal is added as the button's only parsed child, so whatever
            ' __DataBind__control466 writes becomes the link's visible text.
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control466()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control465
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 123289, 777, False})
            Return button
        End Function

        ''' <summary>
        ''' Packs nine fields into the hiddenValues attribute, joined by '¿'. In order: PasswordID,
        ''' encoded Title, an empty field, masked password, encoded PasswordList, PasswordListID,
        ''' strength text, encoded UserName, encoded Description. For example, ID 42 with Title
        ''' "A&amp;B" starts "42¿A&amp;amp;B¿¿". Client code splitting on '¿' reads fields by index,
        ''' so adding or reordering a field shifts every later index.
        ''' </summary>
        Public Sub __DataBinding__control465(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As LinkButton = CType(sender, LinkButton)
            Dim container As GridItem = CType(button.BindingContainer, GridItem)
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}¿{8}", _
                Me.Eval("PasswordID"), _
                HttpUtility.HtmlEncode(Me.Eval("Title")), _
                "", _
                MaskPassword(Me.Eval("Password").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()), _
                Me.Eval("PasswordListID"), _
                GetPasswordStrengthText2(Me.Eval("Password").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' DataBoundLiteralControl(3, 2) renders static 0, bound 0, static 1, bound 1, static 2.
        ''' The result is &lt;div class="multiple" id="{bound 0}" clipValue=""
        ''' commandargument="{bound 1}" title=...&gt;. The element is opened here and has no closing
        ''' tag in this literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control467() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & Space(84) & "<div class=""multiple"" id=""")
            literal.SetStaticString(1, """ clipValue="""" commandargument=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control467
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124066, 591, False})
            Return literal
        End Function

        ''' <summary>
        ''' Bound slot 0, which lands in the id attribute, is Crypto.XOREncryption applied to the
        ''' raw Password with the literal key, not the masked value. Slot 1 goes into
        ''' commandargument.
        ''' </summary>
        Public Sub __DataBind__control467(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
            ' Eight '¿'-joined fields: the literal "Password", Title, Description, PasswordID,
            ' PasswordList, PasswordListID, strength text, UserName. This order differs from the
            ' button's hiddenValues, where PasswordID comes first and Title second, so each
            ' consumer needs its own index map.
            literal.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", _
                "Password", _
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), _
                Me.Eval("PasswordID"), _
                HttpUtility.HtmlEncode(Me.Eval("PasswordList").ToString()), _
                Me.Eval("PasswordListID"), _
                GetPasswordStrengthText2(Me.Eval("Password").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Server div for rows where ProvideAccessReason is not "True". Children render in the
        ''' order they are added: leading whitespace, the masked-password LinkButton, then the
        ''' opening "multiple" copy div. Moving an AddParsedSubObject call moves that element in the
        ''' output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control463() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.ID = "ProvideAccessReasonFalseDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control464()
            Dim passwordButton As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            passwordButton = __BuildControl__control465()
            parser.AddParsedSubObject(passwordButton)
            copyLiteral = __BuildControl__control467()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler div.DataBinding, AddressOf __DataBinding__control463
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 123051, 1649, False})
            Return div
        End Function

        ''' <summary>
        ''' IIf returns the string "False" or "True", and CBool converts it. The div is hidden when
        ''' ProvideAccessReason compares equal to "True". __DataBinding__control469 uses the same
        ''' test with swapped results, so for a given value each row shows exactly one of the two
        ''' divs.
        ''' </summary>
        Public Sub __DataBinding__control463(ByVal sender As Object, ByVal e As EventArgs)
            Dim div As HtmlGenericControl = CType(sender, HtmlGenericControl)
            Dim container As GridItem = CType(div.BindingContainer, GridItem)
            div.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "False", "True"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control468() As LiteralControl
            ' Closes the raw div opened by __BuildControl__control462. Whitespace follows before
            ' the ProvideAccessReasonTrueDiv sibling.
            Dim literal As New LiteralControl(vbCrLf & Space(80) & "</div>" & vbCrLf & Space(80))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124700, 170, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control470() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(84))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125021, 86, True})
            Return literal
        End Function

        ''' <summary>
        ''' Same single-slot structure as __BuildControl__control466, here feeding
        ''' MaskedPasswordButton2's text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control472() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control472
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125794, 35, False})
            Return literal
        End Function

        ''' <summary>
        ''' Identical to __DataBind__control466: the masked Password becomes the link text, and CStr
        ''' throws on a DBNull Password.
        ''' </summary>
        Public Sub __DataBind__control472(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(CStr(Me.Eval("Password"))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Masked-password link for rows that require an access reason. The click calls
        ''' ProvideAccessReason with the client id and 'View' instead of revealing the password
        ''' directly, and "return false" prevents the postback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control471() As LinkButton
            Dim button As New LinkButton()
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedPasswordButton2"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            button.OnClientClick = "ProvideAccessReason(this.id, 'View'); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control472()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(maskedLiteral)
            AddHandler button.DataBinding, AddressOf __DataBinding__control471
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 125107, 739, False})
            Return button
        End Function

        ''' <summary>
        ''' Eight '¿'-joined fields: PasswordID, Title, an empty field, masked password, strength
        ''' text, UserName, Description, PasswordListID. There is no PasswordList field, strength
        ''' text sits at index 4 rather than 6, and PasswordListID moves to the end. Client code
        ''' reading MaskedPasswordButton2 must use this layout, not MaskedPasswordButton's.
        ''' </summary>
        Public Sub __DataBinding__control471(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As LinkButton = CType(sender, LinkButton)
            Dim container As GridItem = CType(button.BindingContainer, GridItem)
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}¿{7}", _
                Me.Eval("PasswordID"), _
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), _
                "", _
                MaskPassword(CStr(Me.Eval("Password"))), _
                GetPasswordStrengthText2(Me.Eval("Password").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Renders &lt;div class="multiple2" id="{bound 0}" hiddenvalues="{bound 1}" ...&gt;, whose
        ''' onclick calls ProvideAccessReason with the id and 'Copy' and returns false. Unlike the
        ''' "multiple" div, it carries no password-derived value in its markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control473() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.SetStaticString(0, vbCrLf & Space(84) & "<div class=""multiple2"" id=""")
            literal.SetStaticString(1, """ hiddenvalues=""")
            literal.SetStaticString(2, """ title=""Copy password to clipboard"" onclick=""ProvideAccessReason(this.id, 'Copy'); return false;"">")
            AddHandler literal.DataBinding, AddressOf __DataBind__control473
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 125846, 473, False})
            Return literal
        End Function

        ''' <summary>
        ''' The id is the HTML-encoded PasswordID. The hiddenvalues attribute holds six '¿'-joined
        ''' fields: "Password", Title, Description, PasswordID, UserName, PasswordListID. For
        ''' example, ID 42 gives id="42" and a fourth field of 42.
        ''' </summary>
        Public Sub __DataBind__control473(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordID")), CultureInfo.CurrentCulture))
            literal.SetDataBoundString(1, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", _
                "Password", _
                HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), _
                Me.Eval("PasswordID"), _
                HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), _
                HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Counterpart of ProvideAccessReasonFalseDiv with the same child order: whitespace,
        ''' MaskedPasswordButton2, then the opening "multiple2" div. It is shown only for rows where
        ''' ProvideAccessReason compares equal to "True".
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control469() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.ID = "ProvideAccessReasonTrueDiv"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control470()
            Dim passwordButton As LinkButton
            Dim copyLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            passwordButton = __BuildControl__control471()
            parser.AddParsedSubObject(passwordButton)
            copyLiteral = __BuildControl__control473()
            parser.AddParsedSubObject(copyLiteral)
            AddHandler div.DataBinding, AddressOf __DataBinding__control469
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 124870, 1554, False})
            Return div
        End Function

        ''' <summary>
        ''' Mirror of __DataBinding__control463: visible exactly when that div is hidden.
        ''' </summary>
        Public Sub __DataBinding__control469(ByVal sender As Object, ByVal e As EventArgs)
            Dim div As HtmlGenericControl = CType(sender, HtmlGenericControl)
            Dim container As GridItem = CType(div.BindingContainer, GridItem)
            div.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control474() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(80))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126424, 82, True})
            Return literal
        End Function

        ''' <summary>
        ''' Top-level PasswordsCanBeViewed div. Its children render in this order: opening raw div
        ''' markup, the no-reason div, closing markup plus whitespace, the reason-required div,
        ''' trailing whitespace. Each row therefore holds both variants, and data binding hides one
        ''' of them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control461() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordsCanBeViewed"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim leadingLiteral As LiteralControl = __BuildControl__control462()
            Dim reasonFalseDiv As HtmlGenericControl
            Dim middleLiteral As LiteralControl
            Dim reasonTrueDiv As HtmlGenericControl
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(leadingLiteral)
            reasonFalseDiv = __BuildControl__control463()
            parser.AddParsedSubObject(reasonFalseDiv)
            middleLiteral = __BuildControl__control468()
            parser.AddParsedSubObject(middleLiteral)
            reasonTrueDiv = __BuildControl__control469()
            parser.AddParsedSubObject(reasonTrueDiv)
            trailingLiteral = __BuildControl__control474()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 122798, 3714, False})
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control475() As LiteralControl
            ' Emits two raw "</div>" tags at decreasing indentation, closing plain markup opened
            ' earlier in the template.
            Dim literal As New LiteralControl(vbCrLf & Space(76) & "</div>" & vbCrLf & Space(72) & "</div>" & vbCrLf & Space(72))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126512, 238, True})
            Return literal
        End Function

        ''' <summary>
        ''' DataBoundLiteralControl(2, 1) renders whitespace, then the bound masked text, then more
        ''' whitespace; __DataBind__control477 fills the single bound slot.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control477() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & Space(80))
            literal.SetStaticString(1, vbCrLf & Space(76))
            AddHandler literal.DataBinding, AddressOf __DataBind__control477
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 126831, 201, False})
            Return literal
        End Function

        ''' <summary>
        ''' The empty test uses DataBinder.Eval on container.DataItem, while the masked value comes
        ''' from Me.Eval. An empty Password renders the "&amp;nbsp;" entity, and anything else
        ''' renders MaskPassword's result. IIf evaluates both branches, so MaskPassword(CStr(...))
        ''' runs even when "&amp;nbsp;" is chosen.
        ''' </summary>
        Public Sub __DataBind__control477(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As GridItem = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "Password").ToString() = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Static mask icon with a fixed tooltip. It has no data binding, so every row shows the
        ''' same image and title.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control478() As System.Web.UI.WebControls.Image
            Dim maskImage As New System.Web.UI.WebControls.Image()
            maskImage.ApplyStyleSheetSkin(Me)
            maskImage.ID = "MaskImage"
            maskImage.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            maskImage.ImageUrl = "~/images/black-mask-16.png"
            CType(maskImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            CType(maskImage, IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users.")
            Me.__PageInspector_SetTraceData(New Object() {maskImage, Nothing, 127110, 213, False})
            Return maskImage
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control479() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(72))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127323, 74, True})
            Return literal
        End Function

        ''' <summary>
        ''' PasswordToBeHidden holds the masked text, the mask icon and trailing whitespace. It is
        ''' built with Visible = False, so it renders only if its Visible property is set to True
        ''' after creation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control476() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "PasswordToBeHidden"
            div.Visible = False
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 100%;")
            Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control477()
            Dim maskImage As System.Web.UI.WebControls.Image
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(maskedLiteral)
            maskImage = __BuildControl__control478()
            parser.AddParsedSubObject(maskImage)
            trailingLiteral = __BuildControl__control479()
            parser.AddParsedSubObject(trailingLiteral)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 126750, 653, False})
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control480() As LiteralControl
            ' Two CRLFs followed by 72 spaces of indentation, separating the hidden-password block
            ' from the checked-out markup that follows.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & Space(72))
            literal.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127403, 76, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control482() As LiteralControl
            ' Static label text followed by two non-breaking spaces, placed before the
            ' CheckedOutImage button.
            Dim literal As New LiteralControl(vbCrLf & Space(76) & "Checked Out&nbsp;&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127523, 101, True})
            Return literal
        End Function

        ''' <summary>
        ''' The info-icon ImageButton has no OnClientClick and no Click handler attached here. As an
        ''' input of type image, clicking it submits the form.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control483() As ImageButton
            Dim imageButton As New ImageButton()
            imageButton.ApplyStyleSheetSkin(Me)
            imageButton.ID = "CheckedOutImage"
            imageButton.BorderWidth = New Unit(0.0R, UnitType.Pixel)
            imageButton.ImageUrl = "~/images/white-info-16.png"
            CType(imageButton, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            Me.__PageInspector_SetTraceData(New Object() {imageButton, Nothing, 127624, 160, False})
            Return imageButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control484() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(76))
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 127784, 78, True})
            Return literal
        End Function

    End Class
End Namespace
