Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Handles DataBinding for the element that __BuildControl__control434 nests inside the
    ''' UserNameWrapper1 div. It hides that element for rows with no user name. The sender must be
    ''' an HtmlGenericControl whose BindingContainer is a Telerik GridItem, or the casts throw.
    ''' </summary>
    Public Sub __DataBinding__control436(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' HtmlEncode leaves an empty string empty, so the test is whether the raw UserName text is
        ' empty. For "bob", IIf yields "true", CBool turns it into True, and the element shows.
        ' For "", it yields "false" and the element is not rendered.
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true"))
    End Sub

    ''' <summary>
    ''' Holds the trailing line break and indentation placed after the inner element inside the
    ''' UserNameWrapper1 div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control438() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116528, 78, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the UserNameWrapper1 div for one grid row. Its children are a data-bound literal, an
    ''' inner element and trailing whitespace, and they are added in that order. Setting
    ''' TemplateControl to the page lets the children resolve data binding and paths against this
    ''' page.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control434() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        div.TemplateControl = Me
        div.ID = "UserNameWrapper1"
        CType(div, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim boundLiteral As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control435()
        Dim innerDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim literal As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = div
        ' Parsed children render in the order they are added, so the bound literal comes before
        ' the inner element that __DataBinding__control436 may hide.
        parser.AddParsedSubObject(boundLiteral)
        innerDiv = __BuildControl__control436()
        parser.AddParsedSubObject(innerDiv)
        literal = __BuildControl__control438()
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 115165, 1447, False})
        Return div
    End Function

    ''' <summary>
    ''' Emits a closing div tag as plain text after the wrapper control, followed by the indentation
    ''' that ends the template cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control439() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116612, 150, True})
        Return literal
    End Function

    ''' <summary>
    ''' Instantiates the UserName item template into the per-row container passed in as __ctrl. It
    ''' adds a leading literal, the wrapper div and the closing literal, in that order. The grid
    ''' calls this once for each row, so each row gets its own copies of these controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control432(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim firstLiteral As Global.System.Web.UI.LiteralControl = __BuildControl__control433()
        Dim wrapper As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim lastLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(firstLiteral)
        wrapper = __BuildControl__control434()
        parser.AddParsedSubObject(wrapper)
        lastLiteral = __BuildControl__control439()
        parser.AddParsedSubObject(lastLiteral)
    End Sub

    ''' <summary>
    ''' Defines the UserName grid column. It binds, sorts and filters on the UserName field, and its
    ''' cell content comes from the template built by __BuildControl__control432.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control431() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        ' Nothing is passed as the extract-values delegate, so this template only builds controls
        ' and hands no values back for two-way binding.
        column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control432), Nothing)
        column.UniqueName = "UserName"
        column.DataField = "UserName"
        column.SortExpression = "UserName"
        column.HeaderText = "User Name"
        column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' With AutoPostBackOnFilter, typing in the column filter posts back, and rows are matched
        ' with the Contains function rather than an exact match.
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The column starts out hidden. Any code that wants to show it must set Visible at
        ' runtime.
        column.Visible = False
        Return column
    End Function

    ''' <summary>
    ''' Creates the literal that renders the Description cell text. It has two static strings and
    ''' one bound slot, so it renders as static 0, then bound 0, then static 1. The indentation
    ''' strings therefore wrap the description.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control442() As Global.System.Web.UI.DataBoundLiteralControl
        Dim boundLiteral As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                                        ")
        boundLiteral.SetStaticString(1, vbCrLf & "                                                                    ")
        AddHandler boundLiteral.DataBinding, AddressOf Me.__DataBind__control442
        Me.__PageInspector_SetTraceData(New Object() {boundLiteral, Nothing, 117241, 338, False})
        Return boundLiteral
    End Function

    ''' <summary>
    ''' Fills the single bound slot of the Description literal each time a row binds. The text is
    ''' HTML-encoded before it reaches the output.
    ''' </summary>
    Public Sub __DataBind__control442(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' An empty description becomes "&nbsp;", so the cell still has content and keeps its
        ' height. Otherwise the value is read again through Me.Eval and HTML-encoded. For example,
        ' "A & B" renders as "A &amp; B". IIf evaluates both branches, so Eval runs for the
        ' Description field on every row, whichever branch is chosen.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Instantiates the Description item template. Its only child is the bound literal from
    ''' __BuildControl__control442.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control441(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim boundLiteral As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control442()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub

    ''' <summary>
    ''' Receives the Description column's ItemStyle but makes no changes, so that style keeps its
    ''' defaults.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control443(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    ''' <summary>
    ''' Defines the Description grid column. It binds, sorts and filters on Description with
    ''' Contains matching, and it is visible by default, unlike the UserName, AccountType and URL
    ''' columns here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control440() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control441), Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        ' Declaring the data type as String tells the grid the filter operates on text for this
        ' column.
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        __BuildControl__control443(column.ItemStyle)
        Return column
    End Function

    ''' <summary>
    ''' Builds the account-type icon for one row. The picture and tooltip are chosen per row in
    ''' __DataBinding__control446.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control446() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        ' Applies any theme skin for Image before the explicit settings below, so the border width
        ' and style set here take precedence.
        image.ApplyStyleSheetSkin(Me)
        image.ID = "AccountTypeImage"
        image.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(image, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control446
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 118393, 546, False})
        Return image
    End Function

    ''' <summary>
    ''' Sets the account-type icon's source and tooltip from the row's ImageFileName and AccountType
    ''' fields.
    ''' </summary>
    Public Sub __DataBinding__control446(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' An empty ImageFileName falls back to the spacer image, so the cell keeps its layout
        ' without a broken picture. Otherwise the encoded name goes under the lookup folder. For
        ' example, "bank.png" becomes "~/images/LookupImages/bank.png".
        target.ImageUrl = Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is the HTML-encoded account type, so hovering the icon shows the type even
        ' when its text label is not rendered.
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Creates the optional account-type text label. Static slot 0 is never set, so the label
    ''' renders as the bound text followed by a space and indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control447() As Global.System.Web.UI.DataBoundLiteralControl
        Dim boundLiteral As New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(1, " " & vbCrLf & "                                                                        ")
        AddHandler boundLiteral.DataBinding, AddressOf Me.__DataBind__control447
        Me.__PageInspector_SetTraceData(New Object() {boundLiteral, Nothing, 119138, 264, False})
        Return boundLiteral
    End Function

    ''' <summary>
    ''' Fills the label's one bound slot with the encoded AccountType, or "&amp;nbsp;" when it is
    ''' empty. This follows the same pattern as the Description cell.
    ''' </summary>
    Public Sub __DataBind__control447(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("AccountType"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Instantiates the AccountType item template. It adds the icon first and the label second,
    ''' then replaces normal child rendering with __Render__control445.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control445(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim image As Global.System.Web.UI.WebControls.Image = __BuildControl__control446()
        Dim boundLiteral As Global.System.Web.UI.DataBoundLiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' The render method addresses these children by index, so the icon must stay at
        ' Controls(0) and the label at Controls(1). Reordering these adds would swap or break what
        ' gets drawn.
        parser.AddParsedSubObject(image)
        boundLiteral = __BuildControl__control447()
        parser.AddParsedSubObject(boundLiteral)
        ' Once a render delegate is set, the container draws through __Render__control445 instead
        ' of rendering its children one by one. That lets the label be skipped while it still
        ' exists and data-binds.
        __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__Render__control445))
    End Sub

    ''' <summary>
    ''' Writes the AccountType cell. It emits indentation, then the icon, then more indentation, and
    ''' the label only when the session flag allows it. The Begin and End tracing calls bracket each
    ''' literal chunk for the page inspector.
    ''' </summary>
    Private Sub __Render__control445(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 118319, 74, True})
        __w.Write(vbCrLf & "                                                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        ' Controls(0) is the icon added first in __BuildControl__control445, and it is always
        ' rendered.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 118939, 74, True})
        __w.Write(vbCrLf & "                                                                        ")
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 119013, 47, False})
        ' The label is rendered only when the session value for ShowAccountTypeLabel compares
        ' equal to True. Otherwise only the icon, with its tooltip, shows the account type.
        If Session("ShowAccountTypeLabel") = True Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 119477, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Defines the AccountType grid column. It sorts on AccountType, and its cells come from the
    ''' icon and label template. It starts hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control444() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control445), Nothing)
        column.DataField = "AccountType"
        column.UniqueName = "AccountType"
        column.SortExpression = "AccountType"
        column.HeaderText = "Account Type"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' Filtering is turned off for this column, so its filter function and auto-postback
        ' settings have no filter box to act on.
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        column.Visible = False
        Return column
    End Function

    ''' <summary>
    ''' Creates the opening anchor of the URL cell. Four static strings and three bound slots
    ''' interleave as static 0, URL, static 1, PasswordID, static 2, display value, static 3. The
    ''' result is href="javascript: MM_openBrWindow('url', 'id');" with style="display: ...;".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control450() As Global.System.Web.UI.DataBoundLiteralControl
        Dim boundLiteral As New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        boundLiteral.SetStaticString(1, "', '")
        boundLiteral.SetStaticString(2, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        boundLiteral.SetStaticString(3, ";"">" & vbCrLf & "                                                                            ")
        AddHandler boundLiteral.DataBinding, AddressOf Me.__DataBind__control450
        Me.__PageInspector_SetTraceData(New Object() {boundLiteral, Nothing, 120075, 327, False})
        Return boundLiteral
    End Function

    ''' <summary>
    ''' Fills the anchor's three bound slots from the current row: the URL, the PasswordID, and
    ''' whether the link is displayed.
    ''' </summary>
    Public Sub __DataBind__control450(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The URL sits inside a JavaScript string that is itself inside an HTML attribute. It is
        ' therefore JavaScript-encoded first, so quotes and backslashes are escaped for the
        ' script, and then attribute-encoded for the HTML. The browser undoes these in the reverse
        ' order.
        target.SetDataBoundString(0, Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Me.Eval("URL"), Global.System.Globalization.CultureInfo.CurrentCulture))))
        ' The PasswordID is inserted as its current-culture string form without extra encoding, as
        ' the second argument of MM_openBrWindow.
        target.SetDataBoundString(1, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' An empty URL gives "none", which hides the anchor and its icon with CSS while still
        ' emitting them. Any other URL gives "block". __DataBinding__control453 makes the opposite
        ' choice for the filler image.
        target.SetDataBoundString(2, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the globe icon shown inside the URL anchor. Its fixed image and zero border are set
    ''' here, and its tooltip is set at bind time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control451() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LaunchURLImage"
        image.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        image.ImageUrl = "~/images/black-internet-16.png"
        CType(image, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control451
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 120483, 243, False})
        Return image
    End Function

    ''' <summary>
    ''' Sets the launch icon's tooltip to the row's HTML-encoded URL, so hovering shows where the
    ''' link will open.
    ''' </summary>
    Public Sub __DataBinding__control451(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Closes the anchor that the bound literal from __BuildControl__control450 opened, followed by
    ''' indentation.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control452() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        </a>" & vbCrLf & "                                                                        ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120726, 152, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds a spacer image that stands in for the link when a row has no URL, keeping the cell's
    ''' layout consistent.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control453() As Global.System.Web.UI.WebControls.Image
        Dim image As New Global.System.Web.UI.WebControls.Image()
        image.TemplateControl = Me
        image.ApplyStyleSheetSkin(Me)
        image.ID = "URLFiller"
        image.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        image.ImageUrl = "~/images/spacer.gif"
        CType(image, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler image.DataBinding, AddressOf Me.__DataBinding__control453
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 120878, 234, False})
        Return image
    End Function

    ''' <summary>
    ''' Shows the spacer only for rows with an empty URL.
    ''' </summary>
    Public Sub __DataBinding__control453(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image = CType(sender, Global.System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' This test mirrors the display test in __DataBind__control450, so exactly one of the two
        ' shows. For URL "", the anchor gets display:none and the spacer is Visible. For any other
        ' URL, the anchor is displayed and the spacer is not rendered at all.
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "True", "False"))
    End Sub

    ''' <summary>
    ''' Holds the trailing indentation that ends the URL cell's content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control454() As Global.System.Web.UI.LiteralControl
        Dim literal As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 121112, 70, True})
        Return literal
    End Function

    ''' <summary>
    ''' Instantiates the URL item template. The adds must stay in this order to produce the opening
    ''' anchor, icon, closing anchor tag, spacer image and trailing whitespace; any other order
    ''' leaves the icon outside the link or the tags unbalanced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control449(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim linkStart As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control450()
        Dim launchImage As Global.System.Web.UI.WebControls.Image
        Dim linkEnd As Global.System.Web.UI.LiteralControl
        Dim fillerImage As Global.System.Web.UI.WebControls.Image
        Dim lastLiteral As Global.System.Web.UI.LiteralControl
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(linkStart)
        launchImage = __BuildControl__control451()
        parser.AddParsedSubObject(launchImage)
        linkEnd = __BuildControl__control452()
        parser.AddParsedSubObject(linkEnd)
        fillerImage = __BuildControl__control453()
        parser.AddParsedSubObject(fillerImage)
        lastLiteral = __BuildControl__control454()
        parser.AddParsedSubObject(lastLiteral)
    End Sub

    ''' <summary>
    ''' Defines the URL grid column. Its unique name is URLColumn rather than the field name, it is
    ''' centred, it binds, sorts and filters on URL with Contains matching, and it starts hidden.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control448() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim column As New Global.Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control449), Nothing)
        column.UniqueName = "URLColumn"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        column.Visible = False
        Return column
    End Function

    ''' <summary>
    ''' Creates a text hyperlink version of the URL cell. The href is built the same way as in
    ''' __BuildControl__control450, but the visible link text is the URL itself. There is no display
    ''' style, so the anchor is always emitted, and static 3 closes it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control457() As Global.System.Web.UI.DataBoundLiteralControl
        Dim boundLiteral As New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        boundLiteral.TemplateControl = Me
        boundLiteral.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        boundLiteral.SetStaticString(1, "', '")
        boundLiteral.SetStaticString(2, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                                            ")
        boundLiteral.SetStaticString(3, "</a>" & vbCrLf & "                                                                    ")
        AddHandler boundLiteral.DataBinding, AddressOf Me.__DataBind__control457
        Me.__PageInspector_SetTraceData(New Object() {boundLiteral, Nothing, 121695, 538, False})
        Return boundLiteral
    End Function

    ''' <summary>
    ''' Fills the three slots of the text hyperlink: the encoded URL for the script call, the
    ''' PasswordID, and the link text.
    ''' </summary>
    Public Sub __DataBind__control457(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim Container As Global.Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Me.Eval("URL"), Global.System.Globalization.CultureInfo.CurrentCulture))))
        target.SetDataBoundString(1, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' An empty URL shows "&nbsp;" as the link text, leaving a link with no visible words.
        ' Otherwise the URL is HTML-encoded. For example, "a<b" becomes "a&lt;b". Slot 0 uses
        ' JavaScript and attribute encoding, while this slot uses plain HTML encoding because it
        ' is element text.
        target.SetDataBoundString(2, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) Is Global.System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("URL"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Instantiates this text-hyperlink template. Its only child is the bound literal from
    ''' __BuildControl__control457.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control456(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim boundLiteral As Global.System.Web.UI.DataBoundLiteralControl = __BuildControl__control457()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(boundLiteral)
    End Sub
End Class
End Namespace
