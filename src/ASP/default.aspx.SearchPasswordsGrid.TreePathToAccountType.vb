Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the tree-path link placed in each grid row. The returned LinkButton gets its
        ' fixed properties here, its text from the data-bound literal made by
        ' __BuildControl__control160, and its CommandArgument later, when the row is data-bound.
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New Global.System.Web.UI.WebControls.LinkButton

        __parser = __ctrl

        __ctrl.TemplateControl = Me
        ' Applies any skin the page's StyleSheetTheme defines for LinkButton before the explicit
        ' settings below, so the CssClass set here takes precedence over a skin value for the same
        ' property.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TreePathLinkButton1"
        __ctrl.CssClass = "GridHyperlink"
        ' When clicked, the LinkButton raises its Command event with this name, and the event
        ' bubbles up to the containing grid, so a handler there can tell this link apart from
        ' other commands by the name "NavViaTreePath".
        __ctrl.CommandName = "NavViaTreePath"
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control160()
        ' Adding the literal as a parsed sub-object makes it the button's content, so the bound
        ' text becomes the visible link text.
        __parser.AddParsedSubObject(__ctrl1)

        ' The CommandArgument can only be filled once a row exists, so it is set in the
        ' DataBinding handler rather than here.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control159

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49825, 518, False)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs once per grid row during data binding; Me.Eval reads from the row currently being
    ''' bound, which is the same item as Container.DataItem.
    ''' </summary>
    Public Sub __DataBinding__control159(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.LinkButton
        target = CType(sender, Global.System.Web.UI.WebControls.LinkButton)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' Joins the two IDs with the "¿" separator, so a receiver must split on that character.
        ' For PasswordID 12 and PasswordListID 3 the argument is "12¿3". A null database value
        ' turns into an empty part, giving for example "12¿".
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}", Me.Eval("PasswordID"), Me.Eval("PasswordListID")), Global.System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.LiteralControl
        ' Whitespace literal that follows the link inside the template cell; it only affects the
        ' HTML layout.
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                    ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 50343, 70, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control157(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one Tree Path cell. The order of AddParsedSubObject calls sets the child order and
        ' so the render order: leading whitespace, the link, then trailing whitespace.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        Dim __ctrl2 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control158()
        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.WebControls.LinkButton = Me.__BuildControl__control159()
        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control161()
        __parser.AddParsedSubObject(__ctrl4)

    End Sub

    ''' <summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control162(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Tree Path column of the search grid. Sorting and filtering work on the
        ' "TreePath" field, while each cell is drawn from the template built by
        ' __BuildControl__control157.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' Passing Nothing as the extract method means the template only displays values and
        ' returns none for two-way binding.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control157), Nothing)
        __ctrl.DataField = "TreePath"
        __ctrl.UniqueName = "TreePath"
        __ctrl.SortExpression = "TreePath"
        __ctrl.HeaderText = "Tree Path"
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter set, changing the filter text posts back at once. The Contains
        ' function then keeps only rows whose TreePath includes that text anywhere.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The style method has an empty body, so the item style keeps its default values.
        Me.__BuildControl__control162(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control165() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51023, 74, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control167() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Two static strings and one bound string. They render interleaved as static 0, bound 0,
        ' static 1, which wraps the user name in a left-floated div.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.SetStaticString(0, vbCrLf & "                                                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                                            </div>" & vbCrLf & vbCrLf & "                                                                            ")

        ' The user-name text is only known per row, so it is supplied in the DataBinding handler.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control167

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51160, 369, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control167(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' DBNull.ToString() returns an empty string, so a null or empty UserName renders "&nbsp;"
        ' and the floated div keeps its height. Otherwise the HTML-encoded name is shown; "a<b"
        ' becomes "a&lt;b". IIf evaluates both branches, so both lookups run for every row.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control169() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Three static and two bound strings. They produce the opening tag of the copy target,
        ' with bound 0 as its id attribute and bound 1 as its commandargument attribute.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)

        __ctrl.SetStaticString(0, vbCrLf & "                                                                                <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control169

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51864, 553, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control169(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' The element id is the value returned by Crypto.XOREncryption for this row's user name
        ' with the fixed first argument. Any script that finds this element must produce the same
        ' value.
        target.SetDataBoundString(0, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Me.Eval("UserName").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))

        ' Seven fields joined by "¿": the literal "UserName", then Title, Description, PasswordID,
        ' PasswordList, PasswordListID and UserName. Text fields are HTML-encoded and the two IDs
        ' are not. For Title "Mail", Description "x", PasswordID 12, PasswordList "Ops",
        ' PasswordListID 3 and UserName "bob", the value is "UserName¿Mail¿x¿12¿Ops¿3¿bob".
        ' Readers split the value by position, so the field order must stay fixed.
        target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordList")), Me.Eval("PasswordListID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control168() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        ' This server div wraps the copy element built by __BuildControl__control169, and its
        ' visibility is decided per row.
        __ctrl.ID = "d_clip_container"
        Dim __ctrl5 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control169()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl5)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control168

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51693, 767, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control168(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' CBool turns the strings "false" and "true" into Booleans. When UserName is null or
        ' empty, the whole copy container and its child are left out of the output, so no copy
        ' target appears for a blank user name.
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "UserName").ToString()) = "", "false", "true"))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control170() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                            ")

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 52460, 78, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control166() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Groups the floated user-name text and the copy container into one full-width div inside
        ' the User Name cell.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper1"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl6 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control167()
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        ' The children are added in render order: name text, copy container, then trailing
        ' whitespace.
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control168()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control170()
        __parser.AddParsedSubObject(__ctrl8)

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 51097, 1447, False)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control171() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl

        __ctrl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                                        </div>" & vbCrLf & "                                                                    ")

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 52544, 150, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control164(ByVal __ctrl As System.Web.UI.Control)
        ' Builds a User Name cell as whitespace, the wrapper div, then a literal holding a closing
        ' div tag. The order of the calls is the order of the markup.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control165()
        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControl__control166()
        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control171()
        __parser.AddParsedSubObject(__ctrl11)

    End Sub

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control163() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' The User Name column filters and sorts on "UserName", and its cell content comes from
        ' the template built by __BuildControl__control164.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control164), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The column is created hidden, so none of its cells render while Visible stays False.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control174() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Static text only pads the bound value with whitespace, so the cell's visible content is
        ' just the Description text.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                                        ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                                    ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control174

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 53173, 338, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control174(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' An empty or DBNull Description becomes "&nbsp;". DBNull.ToString() is empty, so both
        ' cases take that branch and the cell is never left blank. Otherwise the HTML-encoded
        ' description is shown.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) Is System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "Description").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control173(ByVal __ctrl As System.Web.UI.Control)
        ' A Description cell holds only this one data-bound literal.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        Dim __ctrl12 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control174()
        __parser.AddParsedSubObject(__ctrl12)

    End Sub

    ''' <summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control175(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' Description is bound and filtered like Tree Path: a string field, a Contains filter and
        ' a postback as soon as the filter changes.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control173), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' The style method is empty, so the item style keeps its defaults.
        Me.__BuildControl__control175(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control178() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image

        __ctrl = New Global.System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AccountTypeImage"
        ' A zero-pixel border stops the browser from drawing a frame around the icon.
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")

        ' The image source and tooltip depend on the row, so they are set in the DataBinding
        ' handler.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control178

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 54325, 546, False)
        Return __ctrl
    End Function

    Public Sub __DataBinding__control178(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.WebControls.Image
        target = CType(sender, Global.System.Web.UI.WebControls.Image)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' An empty or null ImageFileName falls back to "~/images/spacer.gif". Otherwise the
        ' encoded file name is appended to the lookup-image folder, so "key.png" becomes
        ' "~/images/LookupImages/key.png". The "~" is resolved at render time against
        ' TemplateControl, which was set to this page.
        target.ImageUrl = Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "ImageFileName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The tooltip is the HTML-encoded AccountType, so hovering over the icon names the type
        ' even when the text label is not rendered.
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control179() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Two static strings and one bound string. Static slot 0 is never set, so the output
        ' starts directly with the bound account-type text, followed by a space and whitespace.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)

        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(1, " " & vbCrLf & "                                                                        ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control179

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 55070, 264, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control179(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' As with Description, a DBNull or empty AccountType renders "&nbsp;". Otherwise the
        ' encoded account type is shown.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) Is System.DBNull.Value Or Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "AccountType").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("AccountType"))), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control177(ByVal __ctrl As System.Web.UI.Control)
        ' The Account Type cell has two children, added in a fixed order. The custom render method
        ' below reads them by index, so this order must not change.
        Dim __parser As System.Web.UI.IParserAccessor

        __parser = __ctrl
        Dim __ctrl13 As Global.System.Web.UI.WebControls.Image = Me.__BuildControl__control178()
        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control179()
        __parser.AddParsedSubObject(__ctrl14)

        ' With a render delegate set, the container no longer renders its children on its own.
        ' Only what __Render__control177 writes reaches the output.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control177))
    End Sub

    ''' <summary>
    ''' Writes the Account Type cell by hand. The icon always renders, and the text label renders
    ''' only when the session setting allows it. Both children are still data-bound either way.
    ''' </summary>
    Private Sub __Render__control177(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/default.aspx", 54251, 74, True)

        __w.Write(vbCrLf & "                                                                        ")

        Me.__PageInspector_EndRenderTracing(__w)
        ' Index 0 is the Image added first in __BuildControl__control177.
        parameterContainer.Controls(0).RenderControl(__w)
        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/default.aspx", 54871, 74, True)

        __w.Write(vbCrLf & "                                                                        ")

        Me.__PageInspector_EndRenderTracing(__w)

        Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/default.aspx", 54945, 47, False)


        ' The session value is compared late-bound. A missing key yields Nothing, which compares
        ' as False, so the label stays hidden unless "ShowAccountTypeLabel" holds True.
        If Session("ShowAccountTypeLabel") = True Then

            Me.__PageInspector_EndRenderTracing(__w)
            ' Index 1 is the account-type text literal added second.
            parameterContainer.Controls(1).RenderControl(__w)
            Me.__PageInspector_BeginRenderTracing(__w, "/Passwordstate8/passwords/shared/default.aspx", 55409, 12, False)

        End If

        Me.__PageInspector_EndRenderTracing(__w)

    End Sub

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.GridTemplateColumn
        ' The Account Type column sorts on "AccountType" and draws each cell through the template
        ' built by __BuildControl__control177.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control177), Nothing)
        __ctrl.DataField = "AccountType"
        __ctrl.UniqueName = "AccountType"
        __ctrl.SortExpression = "AccountType"
        __ctrl.HeaderText = "Account Type"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        ' Filtering is switched off for this column, so its Contains filter function has no effect
        ' on the UI.
        __ctrl.AllowFiltering = False
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' The column is created hidden, so neither the icon nor the label renders while Visible
        ' stays False.
        __ctrl.Visible = False
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control182() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Four static and three bound strings build an anchor that calls MM_openBrWindow with the
        ' URL and the PasswordID as quoted arguments. The third bound value is the anchor's CSS
        ' display setting.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)

        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                                                        <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "', '")
        __ctrl.SetStaticString(2, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(3, ";"">" & vbCrLf & "                                                                            ")

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control182

        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 56007, 327, False)
        Return __ctrl
    End Function

    Public Sub __DataBind__control182(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)

        Dim Container As Global.Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)

        ' The URL is escaped for a JavaScript string, then every "%" is doubled into "%25", then
        ' the result is attribute-encoded. The browser percent-decodes a javascript: href before
        ' running it, so "a%20b" is written as "a%2520b" and reaches the script as "a%20b" again.
        target.SetDataBoundString(0, Global.System.Web.HttpUtility.HtmlAttributeEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(Me.Eval("URL"), Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25")))
        ' The PasswordID is inserted unencoded between the single quotes as the second argument.
        target.SetDataBoundString(1, Global.System.Convert.ToString(Me.Eval("PasswordID"), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' A null or empty URL yields "none" and hides the link. Any other URL yields "block". For
        ' example, a row with URL "" gets style="display: none;".
        target.SetDataBoundString(2, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))

    End Sub

End Class
End Namespace
