Option Strict Off
Option Explicit On

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control201 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control201(sender As Object, e As System.EventArgs)
        ' Toggles a per-row element on each data bind. Eval reads the current row's
        ' ProvideAccessReason field, and IIf picks the text "True" or "False". CType then turns
        ' that text into a Boolean. The comparison with "True" is late bound because Option Strict
        ' is Off, so any other value, including False, hides the element for that row.
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.HtmlControls.HtmlGenericControl
        ' The sender is the element whose DataBinding event fired. That makes it one row's own
        ' copy from the instantiated template, so setting Visible here affects only that row.
        target = CType(sender,System.Web.UI.HtmlControls.HtmlGenericControl)
        ' BindingContainer is the grid row (GridItem) that owns this element. The cast fails if
        ' the template is ever hosted outside a Telerik grid row.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CType(IIf(Eval("ProvideAccessReason") = "True","True","False"),Boolean)
    End Sub

    '''<summary>
    '''__BuildControl__control206 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control206() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Line break plus indentation emitted as raw text between sibling elements. It only shapes
        ' the HTML source and carries no data.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        ' Registers the finished control with the page's trace helper before handing it back. The
        ' numeric arguments are passed through as given.
        Me.__PageInspector_SetTraceData(ctrl,Nothing,62307,82,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control193 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control193() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Server-side div that groups the content shown when the password can be viewed. Its
        ' children are added below in the order they render.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Setting TemplateControl to the page makes relative paths and template lookups inside
        ' this element resolve against this page.
        ctrl.TemplateControl = Me
        ' IParserAccessor lets children be appended as though parsed from markup. Each
        ' AddParsedSubObject call adds the next child in render order, so reordering these calls
        ' reorders the HTML.
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ctrl.ID = "PasswordsCanBeViewed"
        ' Written as a raw attribute through IAttributeAccessor, so the exact style text reaches
        ' the browser unchanged.
        CType(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control194()
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl1 = Me.__BuildControl__control195()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlGenericControl
        ' This child's Visible flag is set per row by the ProvideAccessReason binding at the top
        ' of the file. It therefore appears only on rows where that field matches "True".
        __ctrl3 = Me.__BuildControl__control201()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control206()
        __parser.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(ctrl,Nothing,58729,3666,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control207 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control207() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Emits two closing div tags as plain text, not as server controls. Moving or deleting
        ' this literal changes the HTML nesting with no compile-time check that the tags still
        ' balance.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,62395,238,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control209 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control209() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' A DataBoundLiteralControl with two static strings and one bound string. On render it
        ' writes static 0, then bound 0, then static 1, so the masked password sits between two
        ' whitespace runs.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2,1)
        ctrl.SetStaticString(0,Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                                ")
        ctrl.SetStaticString(1,Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        ' The bound string stays empty until the row's DataBind raises DataBinding. At that point
        ' the handler below fills slot 0.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control209
        Me.__PageInspector_SetTraceData(ctrl,Nothing,62714,225,false)
        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control209 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control209(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Fills the masked-password text for the row. The raw Password value is HTML-encoded and
        ' tested for empty. An empty value yields "&nbsp;", which keeps the cell from collapsing;
        ' otherwise MaskPassword receives the raw Password. Example: "" renders as a non-breaking
        ' space, while "abc" renders as whatever MaskPassword("abc") returns. IIf evaluates both
        ' branches before choosing, so MaskPassword runs even when the password is empty.
        target.SetDataBoundString(0, System.Convert.ToString( CType(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "Password").ToString) = "", "&nbsp;", MaskPassword(CType(Eval("Password"),String))),Object),System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control210 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control210() As System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        ' The theme skin is applied before the explicit properties below, so those settings
        ' override any matching values from the skin.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MaskImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The "~/" prefix is resolved to the application root at render time, so the image path
        ' holds wherever the page is mounted.
        ctrl.ImageUrl = "~/images/black-mask-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        ' The title attribute gives the browser's hover text, explaining that the password is
        ' hidden on purpose.
        ctrl.Attributes("title") = "This password is intentially masked and hidden from all users."
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63017,213,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control211 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control211() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63230,74,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control208 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control208() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Div holding the masked text and the mask icon for passwords meant to stay hidden. It is
        ' built once per row from the template.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ctrl.ID = "PasswordToBeHidden"
        ' Starts hidden, so neither the masked text nor the mask image renders unless Visible is
        ' switched on after this builder runs.
        ctrl.Visible = false
        CType(ctrl,System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        ' The masked-password literal comes first, so the icon built next appears after the masked
        ' text on the same line.
        __ctrl = Me.__BuildControl__control209()
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.WebControls.Image
        __ctrl1 = Me.__BuildControl__control210()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control211()
        __parser.AddParsedSubObject(__ctrl2)
        Me.__PageInspector_SetTraceData(ctrl,Nothing,62633,677,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control212() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                         ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63310,77,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control214 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control214() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' LiteralControl writes its text without encoding. The two &nbsp; entities therefore reach
        ' the browser as two non-breaking spaces between the label and the info icon.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            Checked Out&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63431,101,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control215 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control215() As System.Web.UI.WebControls.ImageButton
        ' The info icon is an ImageButton rather than a plain Image, so it renders as a clickable
        ' input. Its ID is the anchor the tooltip below targets.
        Dim ctrl As Global.System.Web.UI.WebControls.ImageButton
        ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The tooltip's TargetControlID refers to this exact ID. Renaming either one without the
        ' other detaches the tooltip from the icon.
        ctrl.ID = "CheckedOutImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ImageUrl = "~/images/white-info-16.png"
        ctrl.Attributes("Style") = "vertical-align: text-top;"
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63532,160,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control216 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63692,78,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control217 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control217() As Telerik.Web.UI.RadToolTip
        Dim ctrl As Global.Telerik.Web.UI.RadToolTip
        ctrl = New Global.Telerik.Web.UI.RadToolTip
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "CheckedOutToolTip"
        ' Both controls sit in the same grid row's naming container, so "CheckedOutImage" resolves
        ' to the icon in the same row, not one in another row.
        ctrl.TargetControlID = "CheckedOutImage"
        ctrl.CssClass = "NotesRadToolTip"
        ' Places the tooltip relative to the icon element itself, centred beneath it.
        ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        ctrl.Skin = "Silk"
        ' With LeaveToolTip, the tooltip stays open while the pointer moves from the icon onto the
        ' tooltip. It closes only when the pointer leaves the tooltip, which lets users interact
        ' with its content.
        ctrl.HideEvent = Telerik.Web.UI.ToolTipHideEvent.LeaveToolTip
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63770,222,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control218 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63992,74,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control213 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control213() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Div for the checked-out state. It has no Visible setting here, so it renders by default.
        ' Its content is label text, info icon and hover tooltip, in that order.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ctrl.ID = "PasswordCheckedOut"
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Children are appended in render order: label, icon, whitespace, tooltip, whitespace.
        __ctrl = Me.__BuildControl__control214()
        __parser.AddParsedSubObject(__ctrl)
        Dim __ctrl1 As System.Web.UI.WebControls.ImageButton
        __ctrl1 = Me.__BuildControl__control215()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.LiteralControl
        __ctrl2 = Me.__BuildControl__control216()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadToolTip
        __ctrl3 = Me.__BuildControl__control217()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.LiteralControl
        __ctrl4 = Me.__BuildControl__control218()
        __parser.AddParsedSubObject(__ctrl4)
        Me.__PageInspector_SetTraceData(ctrl,Nothing,63387,685,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control219 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control219() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64072,120,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control221 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control221() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ' Static "Requires Checkout" label with surrounding whitespace. It contains no bound data,
        ' so it is identical on every row.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            Requires Checkout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64242,169,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control220 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control220() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Div for passwords that require checkout. Like the checked-out div, it has no Visible
        ' setting here and holds only the static label.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ctrl.TemplateControl = Me
        Dim __parser As System.Web.UI.IParserAccessor = ctrl
        ctrl.ID = "PasswordRequiresCheckOut"
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = Me.__BuildControl__control221()
        __parser.AddParsedSubObject(__ctrl)
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64192,225,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control222 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64417,70,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control191 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one Password cell each time the grid instantiates the item template. The container
        ' passed in is the cell, and everything appended here becomes that row's copy of the
        ' controls.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        ' Render order within the cell is: leading literal, the viewable div, closing-tag literal,
        ' the hidden-password div, whitespace, the checked-out div, whitespace, the
        ' requires-checkout div, and trailing whitespace.
        __ctrl1 = Me.__BuildControl__control192()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control193()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl4 = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control212()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl6 = Me.__BuildControl__control213()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control219()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl8 = Me.__BuildControl__control220()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control222()
        __parser.AddParsedSubObject(__ctrl9)
    End Sub

    '''<summary>
    '''__BuildControl__control190 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control190() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' The template builder calls the cell-filling method above once per row. Passing Nothing
        ' as the second argument supplies no value extractor, so this column contributes no
        ' two-way bound values back to the grid.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control191, Nothing)
        ctrl.HeaderText = "Password"
        ctrl.UniqueName = "Password"
        ' DataField ties the column's filtering and sorting to the Password field, independently
        ' of what the template renders.
        ctrl.DataField = "Password"
        ' Typing in the filter box posts back immediately. With Contains as the default function,
        ' rows are kept when Password includes the typed text anywhere.
        ctrl.AutoPostBackOnFilter = true
        ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control225 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64875,74,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226() As System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "PasswordStrengthImage"
        ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Attributes("Style") = "vertical-align: middle;"
        ' The image has no ImageUrl until the row binds, when the handler sets it from the row's
        ' password and policy fields.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control226
        Me.__PageInspector_SetTraceData(ctrl,Nothing,64949,500,false)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control226 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control226(sender As Object, e As System.EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Builds the strength icon URL for the row. It passes the password text plus seven policy
        ' fields, each cast to String: minimum lower-case, numeric, symbol and upper-case counts,
        ' preferred length, the upper-and-lower-case requirement, and calculation weightings.
        ' GetPasswordStrengthImage's result is converted to a string with the current culture and
        ' used as the image path.
        target.ImageUrl = System.Convert.ToString( GetPasswordStrengthImage(Eval("Password").ToString,CType(Eval("MinimumLowerCaseCharacters"),String),CType(Eval("MinimumNumericCharacters"),String),CType(Eval("MinimumSymbolCharacters"),String),CType(Eval("MinimumUpperCaseCharacters"),String),CType(Eval("PreferredPasswordLength"),String),CType(Eval("RequiresUpperAndLowerCase"),String),CType(Eval("CalculationWeightings"),String)),System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control227 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control227() As System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(ctrl,Nothing,65449,70,true)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control224 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control224(ByVal __ctrl As System.Web.UI.Control)
        ' Fills one Password Strength cell: whitespace, the strength image, whitespace. The
        ' image's URL is set per row by its DataBinding handler.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control225()
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control226()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control227()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    '''<summary>
    '''__BuildControl__control223 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223() As Telerik.Web.UI.GridTemplateColumn
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn
        ' Binds the strength cells through the builder above, again without a value extractor.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control224, Nothing)
        ctrl.HeaderText = "Password Strength"
        ctrl.UniqueName = "PasswordStrength"
        ' Strength is computed rather than stored as a field, so the column has no DataField and
        ' filtering is disabled for it.
        ctrl.AllowFiltering = false
        ' Hidden by default. The column exists in the grid but shows nothing until its Visible
        ' flag is set to True.
        ctrl.Visible = false
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control228() As Telerik.Web.UI.GridDateTimeColumn
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn
        ctrl.DataField = "ExpiryDate"
        ctrl.HeaderText = "Expiry Date"
        ctrl.SortExpression = "ExpiryDate"
        ctrl.UniqueName = "ExpiryDate"
        ' Declaring DateTime as the data type makes the grid treat ExpiryDate as a date when
        ' filtering and sorting, rather than as text.
        ctrl.DataType = GetType(System.DateTime)
        ' Item and header cells share the same 130-pixel width so the column lines up. The filter
        ' box at 100 pixels fits inside that width.
        ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(130.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.AllowFiltering = true
        ' Filtering is allowed but the column starts hidden, so it shows neither data nor filter
        ' box until Visible is set to True.
        ctrl.Visible = false
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control112(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)
        ' Adds the grid's columns in display order. The shared variable ctrl is reassigned for
        ' each builder call and cast to GridColumn, so each column type goes into the same
        ' collection. The Password, Password Strength and Expiry Date columns built in this file
        ' are the last three added.
        Dim ctrl As Telerik.Web.UI.GridColumn
        ctrl = Me.__BuildControl__control113
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control136
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control156
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control163
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control172
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control176
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control180
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control187
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control190
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control223
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
        ctrl = Me.__BuildControl__control228
        __ctrl.Add(CType(ctrl,Telerik.Web.UI.GridColumn))
    End Sub

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control109(ByVal __ctrl As Telerik.Web.UI.GridTableView)
        ' The no-records template is instantiated only when the table view has no rows to show.
        __ctrl.NoRecordsTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control110)
        ' Each name listed here is kept as a data key for every bound row. Row-level code can then
        ' read these values, such as PasswordID and the checkout fields, from the grid's data key
        ' values after binding, without a visible column for each.
        Dim dataKeys() As String = New String() {"PasswordID", "PasswordListID", "PasswordList", "Title", "Description", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "PrivatePasswordList", "UserName", "ProvideAccessReason", "PasswordResetEnabled", "ScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "Notes", "HidePasswords", "HostID", "PasswordListResetEnabled", "ProvideAccessReason", "SessionRecording"}
        ' DataKeyNames is assigned before the columns are built, and both are in place before any
        ' data binding uses them.
        __ctrl.DataKeyNames = dataKeys
        Me.__BuildControl__control112(__ctrl.Columns)
    End Sub

    '''<summary>
    '''__BuildControl__control229 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control229(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)
        ' Grouping compares values without regard to case, so entries that differ only in letter
        ' case fall into the same group.
        __ctrl.CaseSensitive = false
    End Sub

    '''<summary>
    '''__BuildControl__control231 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As Telerik.Web.UI.GridSelecting)
        ' Clicking a row does not select it on the client.
        __ctrl.AllowRowSelect = false
    End Sub

    '''<summary>
    '''__BuildControl__control232 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control232(ByVal __ctrl As Telerik.Web.UI.GridResizing)
        ' Columns can be resized and auto-fitted by the user. Rows cannot be resized, the grid's
        ' overall width stays fixed while a column changes, and the new width applies when the
        ' drag ends, not live.
        __ctrl.AllowResizeToFit = true
        __ctrl.AllowColumnResize = true
        __ctrl.AllowRowResize = false
        __ctrl.ResizeGridOnColumnResize = false
        __ctrl.ClipCellContentOnResize = false
        __ctrl.EnableRealTimeResize = false
    End Sub

    '''<summary>
    '''__BuildControl__control230 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control230(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)
        ' Applies the client settings, then hands the Selecting and Resizing sub-objects to their
        ' own builders.
        __ctrl.AllowColumnsReorder = false
        __ctrl.EnableRowHoverStyle = true
        Me.__BuildControl__control231(__ctrl.Selecting)
        Me.__BuildControl__control232(__ctrl.Resizing)
    End Sub

    '''<summary>
    '''__BuildControl__control234 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control234(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)
        ' OutQuint easing over a Duration of 300 milliseconds.
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 300
    End Sub
End Class
End Namespace
