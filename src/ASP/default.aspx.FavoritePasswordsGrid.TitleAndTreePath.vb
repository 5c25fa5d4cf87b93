Imports System.Web
Imports System.Web.UI

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control418(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs for each grid row as the copy-icon ImageButton binds. The sender is the button, and
        ' its BindingContainer is cast to a Telerik GridItem so that DataBinder.Eval can read that
        ' row's fields directly. The page's Eval reads the same row through the current
        ' data-binding context.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Joins six row fields with "¿" into one CommandArgument, which comes back with the
        ' button's command on postback. For example, PasswordID 12, PasswordListID 3, Title
        ' "Mail", PasswordList "Admin", an empty LinkID and Permissions "R" give
        ' "12¿3¿Mail¿Admin¿¿R". An empty field still keeps its slot, so each value stays at a
        ' fixed position.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

        ' A DBNull DocumentID turns into an empty string through ToString. Rows without a document
        ' therefore get the spacer image, and rows with one get the copy icon.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "~/images/spacer.gif", "~/images/black-copy-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        ' The "false" and "true" strings are converted to Boolean on assignment. The test is the
        ' same DocumentID check used for the image, so whenever the button is hidden it is also
        ' the one carrying the spacer image.
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "DocumentID").ToString() = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control419 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control419() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        ' This literal holds only whitespace: two line breaks and indentation. It keeps the
        ' rendered markup spaced between the icon buttons of the title cell.
        __ctrl.Text = vbCrLf & vbCrLf & "                                                                            "

        __ctrl.TemplateControl = Me

        ' Passes the new control and a set of fixed values to the page's trace-data hook, then
        ' returns the control to the template builder that called it.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111170, 80, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control420() As System.Web.UI.WebControls.ImageButton
        ' Builds the linked-passwords icon button. Its row-specific command argument, image and
        ' visibility are left empty here and are filled in later by its DataBinding handler.
        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        ' The skin is applied before any property is set. The explicit border, size and command
        ' values below therefore override anything the skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "LinkedPasswordButton"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' On click, the grid receives a command named "LinkedPasswords" together with the
        ' CommandArgument set during data binding.
        __ctrl.CommandName = "LinkedPasswords"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(14!, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(14!, System.Web.UI.WebControls.UnitType.Pixel)
        ' The tooltip title and the inline vertical alignment are written as raw HTML attributes
        ' through IAttributeAccessor, not through typed properties.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Linked Passwords")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The handler is only attached here. It runs when the grid binds a row, which is the point
        ' where row data becomes available.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control420

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111250, 957, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control420(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Uses the same six-field "¿" layout as the copy button's argument. Code that splits one
        ' of these arguments can therefore read either one by position.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

        ' The LinkID field decides the icon. An empty or DBNull LinkID shows the spacer image, and
        ' any other value shows the link icon.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "~/images/spacer.gif", "~/images/black-link-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        ' The hiddenValues attribute carries four fields. Title is HTML-encoded because it sits
        ' inside an HTML attribute, so Title "A&B" with IDs 12, 3 and 7 gives "12¿A&amp;B¿3¿7".
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID"), Eval("LinkID")), System.Globalization.CultureInfo.CurrentCulture)

        ' ToString turns a DBNull LinkID into "". Such rows are hidden along with rows whose
        ' LinkID is already empty, which keeps visibility in step with the spacer-image choice
        ' above.
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "LinkID").ToString() Is System.DBNull.Value Or DataBinder.Eval(container.DataItem, "LinkID").ToString() = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control421() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        ' Another whitespace-only separator, placed between the linked-passwords button and the
        ' permissions button.
        __ctrl.Text = vbCrLf & vbCrLf & "                                                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112207, 80, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control422() As System.Web.UI.WebControls.ImageButton
        ' Builds the individual-permissions icon button. It follows the same pattern as the
        ' linked-passwords button: styling is fixed here, and row data is applied in its
        ' DataBinding handler.
        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        ' As with the other buttons, the skin is applied first so the property values set
        ' afterwards take precedence.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "IndividualPermissionsButton"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0!, System.Web.UI.WebControls.UnitType.Pixel)

        ' On click, the grid receives a command named "ViewPermissions" together with the
        ' six-field argument set during binding.
        __ctrl.CommandName = "ViewPermissions"

        __ctrl.Width = New System.Web.UI.WebControls.Unit(14!, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Height = New System.Web.UI.WebControls.Unit(14!, System.Web.UI.WebControls.UnitType.Pixel)
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' Row-specific values depend on the grid's data item, so they can only be set in this
        ' handler when the row binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control422

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112287, 912, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control422(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.ImageButton
        target = CType(sender, System.Web.UI.WebControls.ImageButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Uses the same six-field argument layout as the other two icon buttons in this cell.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), System.Globalization.CultureInfo.CurrentCulture)

        ' The presence of a PasswordACLID decides the icon. Rows without one get the spacer image,
        ' and rows with one get the user-accounts icon.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), System.Globalization.CultureInfo.CurrentCulture)

        ' Unlike the linked-passwords button, hiddenValues here holds only three fields:
        ' PasswordID, the HTML-encoded Title and PasswordListID. LinkID is not included.
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

        ' Visibility follows the same PasswordACLID test as the image, so only rows that carry an
        ' ACL id show this button.
        target.Visible = IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "false", "true")

    End Sub

    '''<summary>
    '''__BuildControl__control423 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control423() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        ' Emits a closing div tag after the last icon button. Its place at the end of the child
        ' list is what closes the markup block around the icons.
        __ctrl.Text = vbCrLf & "                                                                        </div>" & vbCrLf & vbCrLf & "                                                                    "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113199, 152, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control405 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control405(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the Title column's item template. Each builder call creates the next piece, and
        ' AddParsedSubObject appends it to the container. The order of these calls is therefore
        ' the order in which literals, images, a link button, a tooltip and the three icon buttons
        ' render in every row.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control406

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image

        __ctrl2 = Me.__BuildControl__control407

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control408

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.WebControls.LinkButton

        __ctrl4 = Me.__BuildControl__control409

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl

        __ctrl5 = Me.__BuildControl__control411

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As System.Web.UI.WebControls.Image

        __ctrl6 = Me.__BuildControl__control412

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As System.Web.UI.LiteralControl

        __ctrl7 = Me.__BuildControl__control413

        __parser.AddParsedSubObject(__ctrl7)

        ' The Telerik RadToolTip is added as an ordinary child, in sequence between the
        ' surrounding literals and images.
        Dim __ctrl8 As Telerik.Web.UI.RadToolTip

        __ctrl8 = Me.__BuildControl__control414

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As System.Web.UI.LiteralControl

        __ctrl9 = Me.__BuildControl__control415

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As System.Web.UI.WebControls.Image

        __ctrl10 = Me.__BuildControl__control416

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As System.Web.UI.LiteralControl

        __ctrl11 = Me.__BuildControl__control417

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As System.Web.UI.WebControls.ImageButton

        ' The copy-icon button is added first among the three image buttons, so it renders
        ' leftmost of the icons.
        __ctrl12 = Me.__BuildControl__control418

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As System.Web.UI.LiteralControl

        __ctrl13 = Me.__BuildControl__control419

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As System.Web.UI.WebControls.ImageButton

        __ctrl14 = Me.__BuildControl__control420

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As System.Web.UI.LiteralControl

        __ctrl15 = Me.__BuildControl__control421

        __parser.AddParsedSubObject(__ctrl15)

        Dim __ctrl16 As System.Web.UI.WebControls.ImageButton

        __ctrl16 = Me.__BuildControl__control422

        __parser.AddParsedSubObject(__ctrl16)

        Dim __ctrl17 As System.Web.UI.LiteralControl

        ' The literal holding the closing div must stay last. Moving it earlier would close the
        ' markup block before the icons render.
        __ctrl17 = Me.__BuildControl__control423

        __parser.AddParsedSubObject(__ctrl17)

    End Sub

    '''<summary>
    '''__BuildControl__control404 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control404() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' The template is rebuilt for each grid item through control405. Passing Nothing as the
        ' extract-values delegate means the template only displays data and returns no values for
        ' two-way binding.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control405), Nothing)

        ' UniqueName, DataField and SortExpression all use "Title". Sorting and filtering
        ' therefore act on the same Title field that the template displays.
        __ctrl.UniqueName = "Title"

        __ctrl.DataField = "Title"

        __ctrl.SortExpression = "Title"

        __ctrl.HeaderText = "Title"

        ' Declaring the data type as String lets the grid offer text-based filter functions such
        ' as Contains for this column.
        __ctrl.DataType = GetType(String)

        ' A change to the filter text posts back at once and applies a Contains match. For
        ' example, the filter "mai" keeps a row titled "Gmail".
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control426 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control426() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        ' Whitespace literal that opens the Tree Path cell before its link button.
        __ctrl.Text = vbCrLf & "                                                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113819, 74, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control428() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Created with one static slot and one bound slot. Only the bound slot is filled, so the
        ' rendered text is exactly the string set by __DataBind__control428.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control428

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114097, 297, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control428(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Computes the visible tree-path text for the link button that contains this literal,
        ' using the row's TreePath and PasswordList fields.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' When the TreePath text is empty (DBNull also becomes ""), the cell shows "&nbsp;" so it
        ' does not collapse. Otherwise ReturnFullTreePath combines TreePath and PasswordList, and
        ' the result is HTML-encoded. IIf evaluates both branches, so ReturnFullTreePath also runs
        ' for rows with an empty TreePath.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString()) Is System.DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "TreePath").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(ReturnFullTreePath(Eval("TreePath"), Eval("PasswordList")))), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control427() As System.Web.UI.WebControls.LinkButton
        ' Builds the tree-path link. The text comes from a bound literal child, and the
        ' CommandArgument is set by its own DataBinding handler.
        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __parser = __ctrl

        ' The skin is applied first, so the GridHyperlink class and command name set below take
        ' effect over any skin values.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "TreePathLinkButton2"

        __ctrl.CssClass = "GridHyperlink"

        ' On click, the grid receives a command named "NavViaTreePath" with the two-field argument
        ' built during binding.
        __ctrl.CommandName = "NavViaTreePath"

        ' The bound literal becomes the link's only child, so the clickable text is whatever
        ' __DataBind__control428 writes.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control428()

        __parser.AddParsedSubObject(__ctrl1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control427

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113893, 518, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control427(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Only two fields are sent, PasswordID and PasswordListID joined by "¿". For IDs 12 and 3
        ' the argument is "12¿3".
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}", Eval("PasswordID"), Eval("PasswordListID")), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control429 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control429() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        ' Trailing whitespace that ends the Tree Path cell after the link button.
        __ctrl.Text = vbCrLf & "                                                                    "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 114411, 70, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control425 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control425(ByVal __ctrl As System.Web.UI.Control)

        ' Fills the Tree Path template in order: leading whitespace, the tree-path link button,
        ' then trailing whitespace.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl

        __ctrl1 = Me.__BuildControl__control426

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton

        __ctrl2 = Me.__BuildControl__control427

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl

        __ctrl3 = Me.__BuildControl__control429

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control430 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control430(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control424 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control424() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' The item template is built per row by control425. As with the Title column, no
        ' extract-values delegate is supplied.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control425), Nothing)

        ' DataField, UniqueName and SortExpression all point at "TreePath". Only the header text
        ' differs, showing "Tree Path".
        __ctrl.DataField = "TreePath"

        __ctrl.UniqueName = "TreePath"

        __ctrl.SortExpression = "TreePath"

        __ctrl.HeaderText = "Tree Path"

        __ctrl.DataType = GetType(String)

        ' Filtering posts back on each change and matches with Contains, the same behaviour as the
        ' Title column.
        __ctrl.AutoPostBackOnFilter = True

        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        ' The column's ItemStyle is handed to control430, which leaves it as it is. The cells
        ' therefore keep the grid's item style.
        Me.__BuildControl__control430(__ctrl.ItemStyle)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control433 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control433() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl

        __ctrl.Text = vbCrLf & "                                                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115091, 74, True})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control435 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control435() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Renders the first static string, then the bound user name, then the second static
        ' string. The user name ends up inside a div that floats left with a 16-pixel right
        ' margin.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, vbCrLf & "                                                                            <div style=""margin-right: 16px; float: left;"">" & vbCrLf & "                                                                                ")
        __ctrl.SetStaticString(1, vbCrLf & "                                                                            </div>" & vbCrLf & vbCrLf & "                                                                            ")
        ' The user-name slot is filled only when the row binds, through __DataBind__control435.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control435

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115228, 369, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control435 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control435(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty user name renders as "&nbsp;", and any other value renders HTML-encoded. The
        ' Boolean comparison passes through HtmlEncode as an object and returns as "True" or
        ' "False", which IIf converts back into the condition. For example, "svc_backup" renders
        ' unchanged and "" renders "&nbsp;".
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString() = ""), "&nbsp;", HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control437 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control437() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Three static strings interleave with two bound ones, in the order static0, bound0,
        ' static1, bound1, static2. Together they render a div opening tag whose id and
        ' commandargument values come from the bound slots. The tag also has an empty clipValue
        ' attribute and a fixed title.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.SetStaticString(0, vbCrLf & "                                                                                <div class=""multiple"" style=""margin-top: 2px;"" id=""")
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control437

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115932, 553, False})

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control437 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control437(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The div's id is the row's user name passed through Crypto.XOREncryption with the fixed
        ' key string shown. The id therefore follows the user name, not the row position.
        target.SetDataBoundString(0, System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), System.Globalization.CultureInfo.CurrentCulture))

        ' The commandargument holds seven "¿"-separated fields, led by the literal "UserName" that
        ' names the field being copied. For example: "UserName¿Mail¿Work
        ' account¿12¿Admin¿3¿svc_backup". The text fields are HTML-encoded because they sit inside
        ' an HTML attribute.
        target.SetDataBoundString(1, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", "UserName", HttpUtility.HtmlEncode(Eval("Title").ToString()), HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("PasswordList")), Eval("PasswordListID"), HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control436 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control436() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds a server-side div with the ID "d_clip_container". Its first child is the bound
        ' literal that writes the copy-to-clipboard div's opening tag.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __parser As System.Web.UI.IParserAccessor

        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __parser = __ctrl

        __ctrl.ID = "d_clip_container"

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control437()

        ' Adding the literal as a parsed child places the opening tag inside the container div
        ' when it renders.
        __parser.AddParsedSubObject(__ctrl1)

        ' The container div's own DataBinding handler is attached here, so it runs as the row
        ' binds.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control436

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115761, 767, False})

        Return __ctrl
    End Function

End Class
End Namespace
