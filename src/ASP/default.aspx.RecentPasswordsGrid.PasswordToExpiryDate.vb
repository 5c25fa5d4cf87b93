Option Explicit On


Namespace ASP
    Partial Public Class passwords_shared_default_aspx
        Inherits Global.passwords_shared_default

        ''' <summary>
        ''' Fills the two data-bound slots of the literal inside the ProvideAccessReasonTrueDiv for
        ''' the current grid row. Me.Eval reads from the data item being bound at that moment, so
        ''' this handler only produces values while the grid is data binding an item.
        ''' </summary>
        Public Sub __DataBind__control335(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Global.Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
            ' The cast throws InvalidCastException unless the literal sits inside a Telerik
            ' GridItem, so this template can only be instantiated by a Telerik grid.
            Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' Slot 0 receives the row's PasswordID, HTML-encoded and then converted to text with
            ' the current culture.
            target.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), Global.System.Globalization.CultureInfo.CurrentCulture))
            ' Slot 1 joins six values with the ¿ character in a fixed order: the word Password,
            ' Title, Description, PasswordID, UserName and PasswordListID. For Title "Mail",
            ' Description "Admin box", PasswordID 42, UserName "bob" and PasswordListID 7 the
            ' result is Password¿Mail¿Admin box¿42¿bob¿7. Anything that splits this string depends
            ' on that order. ToString on a field whose value is Nothing throws
            ' NullReferenceException.
            target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", "Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordListID").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the full-width ProvideAccessReasonTrueDiv holding a literal, a LinkButton and the
        ''' two-slot data-bound literal, in that render order; its DataBinding handler decides per
        ''' row whether it is shown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control331() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            __ctrl.ID = "ProvideAccessReasonTrueDiv"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control332()
            Dim __linkButton As Global.System.Web.UI.WebControls.LinkButton
            Dim __dataBoundLiteral As Global.System.Web.UI.DataBoundLiteralControl

            ' Children added through IParserAccessor render in the order they are added, so
            ' reordering these calls reorders the markup.
            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__literalControl)

            __linkButton = Me.__BuildControl__control333()
            parser.AddParsedSubObject(__linkButton)

            __dataBoundLiteral = Me.__BuildControl__control335()
            parser.AddParsedSubObject(__dataBoundLiteral)

            ' DataBind raises this div's own DataBinding before binding its children, so
            ' visibility is settled first. The children are still bound when the div ends up
            ' hidden, so __DataBind__control335 runs for every row either way.
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control331
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 91638, 1554, False})

            __BuildControl__control331 = __ctrl
            Return __BuildControl__control331
        End Function

        ''' <summary>
        ''' Shows the div only for rows whose ProvideAccessReason value compares equal to the string
        ''' "True"; any other value hides it.
        ''' </summary>
        Public Sub __DataBinding__control331(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Global.Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
            Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' IIf yields the string "True" or "False", and CBool turns that string into the
            ' Boolean that Visible needs.
            target.Visible = CBool(IIf(Me.Eval("ProvideAccessReason") = "True", "True", "False"))
        End Sub

        ''' <summary>
        ''' Whitespace-only literal that closes the PasswordsCanBeViewed div's content after the
        ''' ProvideAccessReasonTrueDiv; it carries no data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control336() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                                ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93192, 82, True})

            __BuildControl__control336 = __ctrl
            Return __BuildControl__control336
        End Function

        ''' <summary>
        ''' Builds the PasswordsCanBeViewed div. Its children render in this order: the literal from
        ''' control324, the div from control325, the literal from control330, the
        ''' ProvideAccessReasonTrueDiv and a trailing whitespace literal. It has no DataBinding
        ''' handler of its own, so its visibility is not decided per row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control323() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PasswordsCanBeViewed"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control324()
            Dim __div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl2 As Global.System.Web.UI.LiteralControl
            Dim __div2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl3 As Global.System.Web.UI.LiteralControl

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__literalControl)

            __div = Me.__BuildControl__control325()
            parser.AddParsedSubObject(__div)

            __literalControl2 = Me.__BuildControl__control330()
            parser.AddParsedSubObject(__literalControl2)

            __div2 = Me.__BuildControl__control331()
            parser.AddParsedSubObject(__div2)

            __literalControl3 = Me.__BuildControl__control336()
            parser.AddParsedSubObject(__literalControl3)

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 89554, 3726, False})

            __BuildControl__control323 = __ctrl
            Return __BuildControl__control323
        End Function

        ''' <summary>
        ''' Emits two closing div tags as plain text between the PasswordsCanBeViewed and
        ''' PasswordToBeHidden divs. Because they are raw markup, they must pair with div tags
        ''' opened as text earlier in the same template. Moving or removing this literal breaks the
        ''' nesting of the rendered HTML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control337() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            </div>" & vbCrLf & "                                                                         </div>" & vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93280, 239, True})

            __BuildControl__control337 = __ctrl
            Return __BuildControl__control337
        End Function

        ''' <summary>
        ''' Builds a literal that renders static string 0, then bound slot 0, then static string 1,
        ''' so the masked password text sits between two runs of whitespace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control339() As Global.System.Web.UI.DataBoundLiteralControl
            Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

            ' The constructor arguments fix two static strings and one bound slot. The indexes
            ' used by SetStaticString and SetDataBoundString must stay within those counts, so the
            ' counts and the indexes change together.
            __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
            __ctrl.SetStaticString(0, vbCrLf & "                                                                                ")
            __ctrl.SetStaticString(1, vbCrLf & "                                                                            ")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control339
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93600, 225, False})

            __BuildControl__control339 = __ctrl
            Return __BuildControl__control339
        End Function

        ''' <summary>
        ''' Writes the password cell text for the PasswordToBeHidden div. The Password read directly
        ''' from Container.DataItem is HTML-encoded and checked. When it is empty, the slot gets
        ''' &amp;nbsp; so the cell keeps its height; otherwise it gets MaskPassword applied to the
        ''' Password read through Me.Eval.
        ''' </summary>
        Public Sub __DataBind__control339(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Global.Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
            Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' IIf is an ordinary function, so both branches are evaluated before one is chosen.
            ' MaskPassword runs for every row, including rows with an empty password, and only the
            ' selected result is kept.
            target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString()) = "", "&nbsp;", MaskPassword(CStr(Me.Eval("Password")))), Global.System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Builds the MaskImage icon placed beside the masked text. Its title attribute becomes the
        ''' browser's hover text explaining that the value is hidden.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control340() As Global.System.Web.UI.WebControls.Image
            Dim __ctrl As Global.System.Web.UI.WebControls.Image

            __ctrl = New Global.System.Web.UI.WebControls.Image()
            ' ApplyStyleSheetSkin runs before the explicit settings, so the BorderWidth, ImageUrl
            ' and attributes set next override anything the page's stylesheet theme skin gives
            ' Image controls.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "MaskImage"
            __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            ' The ~ prefix makes the path relative to the application root, so the image resolves
            ' the same way from any page folder.
            __ctrl.ImageUrl = "~/images/black-mask-16.png"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "This password is intentially masked and hidden from all users. Admins will need to open the record to view the Password.")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93903, 271, False})

            __BuildControl__control340 = __ctrl
            Return __BuildControl__control340
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control341() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94174, 74, True})

            __BuildControl__control341 = __ctrl
            Return __BuildControl__control341
        End Function

        ''' <summary>
        ''' Builds the PasswordToBeHidden div, holding the data-bound masked text, the MaskImage
        ''' icon and trailing whitespace. It is created with Visible set to False, and no
        ''' DataBinding handler in this file changes that. It renders nothing unless Visible is set
        ''' to True after this point, though its children are still data bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control338() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PasswordToBeHidden"
            ' A control with Visible False renders none of its children, so both the masked text
            ' and the icon stay out of the HTML while this remains False.
            __ctrl.Visible = False
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

            Dim __dataBoundLiteral As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control339()
            Dim __image As Global.System.Web.UI.WebControls.Image
            Dim __literalControl As Global.System.Web.UI.LiteralControl

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__dataBoundLiteral)

            __image = Me.__BuildControl__control340()
            parser.AddParsedSubObject(__image)

            __literalControl = Me.__BuildControl__control341()
            parser.AddParsedSubObject(__literalControl)

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 93519, 735, False})

            __BuildControl__control338 = __ctrl
            Return __BuildControl__control338
        End Function

        ''' <summary>
        ''' Whitespace literal separating the PasswordToBeHidden div from the PasswordCheckedOut
        ''' div; it only shapes the HTML source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control342() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94254, 76, True})

            __BuildControl__control342 = __ctrl
            Return __BuildControl__control342
        End Function

        ''' <summary>
        ''' The two &amp;nbsp; entities keep a fixed double space between the Checked Out label and
        ''' the icon; ordinary spaces would collapse to one in HTML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control344() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            Checked Out&nbsp;&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94374, 101, True})

            __BuildControl__control344 = __ctrl
            Return __BuildControl__control344
        End Function

        ''' <summary>
        ''' Builds the CheckedOutImage info icon that the CheckedOutToolTip attaches to. As an
        ''' ImageButton it submits the form when clicked, unlike the plain Image used for MaskImage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control345() As Global.System.Web.UI.WebControls.ImageButton
            Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

            __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
            __ctrl.ApplyStyleSheetSkin(Me)
            ' The tooltip's TargetControlID names this exact ID. The two strings must stay
            ' identical or the tooltip has no element to attach to.
            __ctrl.ID = "CheckedOutImage"
            __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ImageUrl = "~/images/white-info-16.png"
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94475, 160, False})

            __BuildControl__control345 = __ctrl
            Return __BuildControl__control345
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control346() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94635, 78, True})

            __BuildControl__control346 = __ctrl
            Return __BuildControl__control346
        End Function

        ''' <summary>
        ''' Builds the tooltip for the checked-out icon. It is positioned relative to the icon
        ''' element, centred below it, and styled with the Silk skin and the NotesRadToolTip class.
        ''' With HideEvent LeaveToolTip it stays open while the pointer is over the tooltip itself
        ''' and closes once the pointer leaves it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control347() As Global.Telerik.Web.UI.RadToolTip
            Dim __ctrl As Global.Telerik.Web.UI.RadToolTip

            __ctrl = New Global.Telerik.Web.UI.RadToolTip()
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "CheckedOutToolTip"
            ' The target is found by server ID within the grid item's naming container. Each row's
            ' tooltip therefore binds to that row's own icon, even though every row uses the same
            ' ID.
            __ctrl.TargetControlID = "CheckedOutImage"
            __ctrl.CssClass = "NotesRadToolTip"
            __ctrl.RelativeTo = Global.Telerik.Web.UI.ToolTipRelativeDisplay.Element
            __ctrl.Position = Global.Telerik.Web.UI.ToolTipPosition.BottomCenter
            __ctrl.Skin = "Silk"
            __ctrl.HideEvent = Global.Telerik.Web.UI.ToolTipHideEvent.LeaveToolTip
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94713, 222, False})

            __BuildControl__control347 = __ctrl
            Return __BuildControl__control347
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control348() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94935, 74, True})

            __BuildControl__control348 = __ctrl
            Return __BuildControl__control348
        End Function

        ''' <summary>
        ''' Builds the PasswordCheckedOut div: label text, the info ImageButton, whitespace, the
        ''' tooltip and whitespace, in that order. There is no Visible setting or DataBinding
        ''' handler for it here, so it is visible by default on every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control343() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PasswordCheckedOut"

            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control344()
            Dim __image As Global.System.Web.UI.WebControls.ImageButton
            Dim __literalControl2 As Global.System.Web.UI.LiteralControl
            Dim __toolTip As Global.Telerik.Web.UI.RadToolTip
            Dim __literalControl3 As Global.System.Web.UI.LiteralControl

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__literalControl)

            __image = Me.__BuildControl__control345()
            parser.AddParsedSubObject(__image)

            __literalControl2 = Me.__BuildControl__control346()
            parser.AddParsedSubObject(__literalControl2)

            __toolTip = Me.__BuildControl__control347()
            parser.AddParsedSubObject(__toolTip)

            __literalControl3 = Me.__BuildControl__control348()
            parser.AddParsedSubObject(__literalControl3)

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 94330, 685, False})

            __BuildControl__control343 = __ctrl
            Return __BuildControl__control343
        End Function

        ''' <summary>
        ''' Whitespace literal between the PasswordCheckedOut and PasswordRequiresCheckOut divs; the
        ''' blank line it holds affects only the HTML source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control349() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            " & vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95015, 120, True})

            __BuildControl__control349 = __ctrl
            Return __BuildControl__control349
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control351() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            Requires Checkout" & vbCrLf & "                                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95185, 169, True})

            __BuildControl__control351 = __ctrl
            Return __BuildControl__control351
        End Function

        ''' <summary>
        ''' Builds the PasswordRequiresCheckOut div around the static Requires Checkout label. Like
        ''' PasswordCheckedOut, it is visible by default and has no per-row binding of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control350() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            __ctrl.TemplateControl = Me
            __ctrl.ID = "PasswordRequiresCheckOut"

            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control351()

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__literalControl)

            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95135, 225, False})

            __BuildControl__control350 = __ctrl
            Return __BuildControl__control350
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control352() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95360, 70, True})

            __BuildControl__control352 = __ctrl
            Return __BuildControl__control352
        End Function

        ''' <summary>
        ''' Item template for the Password column, run once for each grid item, with __ctrl as that
        ''' item's template container. It fills the container with four status divs:
        ''' PasswordsCanBeViewed, PasswordToBeHidden, PasswordCheckedOut and
        ''' PasswordRequiresCheckOut. Literals carrying whitespace or raw closing tags sit between
        ''' them. Every call creates fresh controls, so the same fixed IDs appear once per row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control321(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control322()

            Dim __div As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl2 As Global.System.Web.UI.LiteralControl
            Dim __div2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl3 As Global.System.Web.UI.LiteralControl
            Dim __div3 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl4 As Global.System.Web.UI.LiteralControl
            Dim __div4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __literalControl5 As Global.System.Web.UI.LiteralControl

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            ' The add calls run in render order. The closing tags emitted between the first and
            ' second divs depend on the markup added before them, so keep this sequence.
            parser.AddParsedSubObject(__literalControl)

            __div = Me.__BuildControl__control323()
            parser.AddParsedSubObject(__div)

            __literalControl2 = Me.__BuildControl__control337()
            parser.AddParsedSubObject(__literalControl2)

            __div2 = Me.__BuildControl__control338()
            parser.AddParsedSubObject(__div2)

            __literalControl3 = Me.__BuildControl__control342()
            parser.AddParsedSubObject(__literalControl3)

            __div3 = Me.__BuildControl__control343()
            parser.AddParsedSubObject(__div3)

            __literalControl4 = Me.__BuildControl__control349()
            parser.AddParsedSubObject(__literalControl4)

            __div4 = Me.__BuildControl__control350()
            parser.AddParsedSubObject(__div4)

            __literalControl5 = Me.__BuildControl__control352()
            parser.AddParsedSubObject(__literalControl5)
        End Sub

        ''' <summary>
        ''' Defines the Password column. Its cells are drawn by the template above, while filtering
        ''' acts on the Password data field rather than on the masked text that is displayed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control320() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

            __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
            ' CompiledBindableTemplateBuilder calls __BuildControl__control321 for each item. The
            ' Nothing argument supplies no method for extracting two-way bound values, so the
            ' template only displays data.
            __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control321), Nothing)

            __ctrl.HeaderText = "Password"
            ' Server-side lookups of this column by unique name must use Password2; the data field
            ' name Password does not identify it.
            __ctrl.UniqueName = "Password2"
            __ctrl.DataField = "Password"
            ' AutoPostBackOnFilter posts back as soon as filter text is committed. Contains
            ' matches rows whose Password field includes the typed text anywhere, so typing abc
            ' matches a value such as xabcx.
            __ctrl.AutoPostBackOnFilter = True
            __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains

            __BuildControl__control320 = __ctrl
            Return __BuildControl__control320
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control355() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95820, 74, True})

            __BuildControl__control355 = __ctrl
            Return __BuildControl__control355
        End Function

        ''' <summary>
        ''' Builds the PasswordStrengthImage icon. Its ImageUrl is not set here and is filled for
        ''' each row by its DataBinding handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control356() As Global.System.Web.UI.WebControls.Image
            Dim __ctrl As Global.System.Web.UI.WebControls.Image

            __ctrl = New Global.System.Web.UI.WebControls.Image()
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "PasswordStrengthImage"
            __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
            AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control356
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 95894, 524, False})

            __BuildControl__control356 = __ctrl
            Return __BuildControl__control356
        End Function

        ''' <summary>
        ''' Sets the strength icon's URL from GetPasswordStrengthImage, passing the row's Password
        ''' and seven policy fields in a fixed positional order. The order is: lower-case, numeric,
        ''' symbol and upper-case minimums, preferred length, the upper-and-lower-case requirement,
        ''' and the calculation weightings. All arguments are strings, so swapping two of them
        ''' compiles but feeds the wrong policy value.
        ''' </summary>
        Public Sub __DataBinding__control356(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Dim Container As Global.Telerik.Web.UI.GridItem
            Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
            Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
            ' CStr of a database null throws InvalidCastException, so a row with any of these
            ' policy fields null fails while this image is being bound.
            target.ImageUrl = Global.System.Convert.ToString(GetPasswordStrengthImage(Me.Eval("Password").ToString(), CStr(Me.Eval("MinimumLowerCaseCharacters")), CStr(Me.Eval("MinimumNumericCharacters")), CStr(Me.Eval("MinimumSymbolCharacters")), CStr(Me.Eval("MinimumUpperCaseCharacters")), CStr(Me.Eval("PreferredPasswordLength")), CStr(Me.Eval("RequiresUpperAndLowerCase")), CStr(Me.Eval("CalculationWeightings"))), Global.System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control357() As Global.System.Web.UI.LiteralControl
            Dim __ctrl As Global.System.Web.UI.LiteralControl

            __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
            __ctrl.TemplateControl = Me
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 96418, 70, True})

            __BuildControl__control357 = __ctrl
            Return __BuildControl__control357
        End Function

        ''' <summary>
        ''' Item template for the strength column: whitespace, the PasswordStrengthImage and
        ''' whitespace, added in render order to each grid item's container.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control354(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __literalControl As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control355()
            Dim __image As Global.System.Web.UI.WebControls.Image
            Dim __literalControl2 As Global.System.Web.UI.LiteralControl

            Dim parser = DirectCast(__ctrl, Global.System.Web.UI.IParserAccessor)

            parser.AddParsedSubObject(__literalControl)

            __image = Me.__BuildControl__control356()
            parser.AddParsedSubObject(__image)

            __literalControl2 = Me.__BuildControl__control357()
            parser.AddParsedSubObject(__literalControl2)
        End Sub

        ''' <summary>
        ''' Password Strength column. It has no DataField, and AllowFiltering False removes its
        ''' filter box. Visible False keeps it out of the rendered grid unless Visible is set to
        ''' True later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control353() As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

            __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
            __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control354), Nothing)

            __ctrl.HeaderText = "Password Strength"
            __ctrl.UniqueName = "PasswordStrength"
            __ctrl.AllowFiltering = False
            __ctrl.Visible = False

            __BuildControl__control353 = __ctrl
            Return __BuildControl__control353
        End Function

        ''' <summary>
        ''' ExpiryDate column, bound to and sorted by the ExpiryDate field. DataType Date makes its
        ''' filter work on dates. The 100 px filter box fits inside the 130 px width set for both
        ''' header and cells, and the column starts hidden.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control358() As Global.Telerik.Web.UI.GridDateTimeColumn
            Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

            __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
            __ctrl.DataField = "ExpiryDate"
            __ctrl.HeaderText = "Expiry Date"
            __ctrl.SortExpression = "ExpiryDate"
            __ctrl.UniqueName = "ExpiryDate"
            __ctrl.DataType = GetType(Date)
            __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100R, Global.System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.AllowFiltering = True
            __ctrl.Visible = False

            __BuildControl__control358 = __ctrl
            Return __BuildControl__control358
        End Function

        ''' <summary>
        ''' Fills the grid's column collection with eleven columns. The order of the Add calls is
        ''' the left-to-right column order, so moving a column means moving its call. The last three
        ''' calls append the Password, Password Strength and Expiry Date columns built in this file.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control248(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

            Dim gridTemplateColumn As Global.Telerik.Web.UI.GridTemplateColumn
            gridTemplateColumn = Me.__BuildControl__control249()
            __ctrl.Add(gridTemplateColumn)

            ' One variable is reused for each template column. The collection keeps its own
            ' reference to every column added, so reassigning the variable leaves earlier columns
            ' in place.
            Dim __gridTemplateColumn As Global.Telerik.Web.UI.GridTemplateColumn
            Dim __gridDateTimeColumn As Global.Telerik.Web.UI.GridDateTimeColumn

            __gridTemplateColumn = Me.__BuildControl__control272()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control286()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control293()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control302()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control306()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control310()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control317()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control320()
            __ctrl.Add(__gridTemplateColumn)

            __gridTemplateColumn = Me.__BuildControl__control353()
            __ctrl.Add(__gridTemplateColumn)

            __gridDateTimeColumn = Me.__BuildControl__control358()
            __ctrl.Add(__gridDateTimeColumn)
        End Sub

        ' The Recent grid's Tree Path, User Name, Description and Account Type columns are the Search grid's.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control286() As Global.Telerik.Web.UI.GridTemplateColumn
            ' Returns whatever the Search grid's builder returns, so any change to that builder
            ' changes this grid's column as well.
            Return Me.__BuildControl__control156()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control293() As Global.Telerik.Web.UI.GridTemplateColumn
            ' Delegates entirely to the Search grid's builder; the column's header, template and
            ' settings all come from there.
            Return Me.__BuildControl__control163()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control302() As Global.Telerik.Web.UI.GridTemplateColumn
            ' Same delegation as the neighbouring builders; edits meant for only one of the two
            ' grids cannot be made here without replacing the call.
            Return Me.__BuildControl__control172()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Private Function __BuildControl__control306() As Global.Telerik.Web.UI.GridTemplateColumn
            ' Last of the four shared columns; its position in the Recent grid is still set by
            ' where the column builder calls it.
            Return Me.__BuildControl__control176()
        End Function

    End Class
End Namespace
