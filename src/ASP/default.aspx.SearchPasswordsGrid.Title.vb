' Builds the contents of each row's cell in a Telerik grid's Title column, then fills them from
' that row's data. __BuildControl__control136 creates the template column and passes
' __BuildControl__control137 to the template builder. For every row, that method adds a fixed
' sequence of whitespace literals, icon images, a tooltip and image buttons, each made by its own
' __BuildControl__ function. Builders that attach a DataBinding handler let the row's fields
' decide, at bind time, which icon file each control shows, whether it is visible, and what
' command argument the buttons post back.
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.Text
Imports System.Web.Security.AntiXss
Imports System.Web
Imports Telerik.Web.UI.GridExportExcelML
Imports System.Globalization
Imports System.Linq
Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Shows the alert icon only when the row's Notes field has text. Example: Notes of DBNull
    ''' gives DBNull.ToString() = "", so the image becomes spacer.gif and is hidden. Notes of "VPN
    ''' key" gives black-alert-16.png, visible unless Session("Notes_Visible") holds the string
    ''' "False". IIf evaluates every argument and returns Object, so the "true" or "false" string is
    ''' converted to Boolean when it is assigned to Visible.
    ''' </summary>
    Public sub __DataBinding__control144(ByVal sender as Object, ByVal e as System.EventArgs) 

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        ' BindingContainer is the grid row that owns this image. CType throws InvalidCastException
        ' if the control is bound outside a GridItem.
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is DBNull.Value) Or (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "") ,"~/images/spacer.gif","~/images/black-alert-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf((HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) Is DBNull.Value) Or (HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"Notes").ToString()) = "") Or Session("Notes_Visible") = "False" ,"false","true")
    
    End Sub


    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control145() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        ' Whitespace literal that sits between the image from __BuildControl__control144 and the
        ' tooltip in the rendered markup.
        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 45434, 78, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control146() As Telerik.Web.UI.RadToolTip

    Dim __ctrl As Telerik.Web.UI.RadToolTip

        __ctrl = New Telerik.Web.UI.RadToolTip

        __ctrl.TemplateControl = Me

        ' The skin is applied before the explicit property values below, so those values override
        ' whatever the theme skin sets.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "RadToolTip1"
        ' Binds the tooltip to the control whose ID is NotesImage, found by ID at run time.
        ' Renaming that control silently detaches the tooltip.
        __ctrl.TargetControlID = "NotesImage"
        __ctrl.CssClass = "NotesRadToolTip"
        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element
        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter
        __ctrl.Skin = "Silk"
        ' LeaveToolTip keeps the tooltip open until the pointer leaves the tooltip itself, so the
        ' user can move into it without it closing.
        __ctrl.HideEvent = Telerik.Web.UI.ToolTipHideEvent.LeaveToolTip

    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 45512, 211, False)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control147() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 45723, 80, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control148() As System.Web.UI.WebControls.Image

    Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image

        __ctrl.TemplateControl = Me

        ' Skin first, then fixed 14x14 pixel size, so every row icon lines up at the same size.
        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "Favorite"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Attributes("title") = "Favorite Password"

        ' The image file and visibility are not known until the row binds, so the handler below
        ' sets them.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control148


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 45803, 502, False)

    
    Return __ctrl
End Function

''' <summary>
''' The favorite icon appears only when FavoritePasswordID is non-empty. Example: FavoritePasswordID
''' 57 gives black-favorite-16.png, visible. DBNull or an empty value gives spacer.gif, hidden.
''' </summary>
Public sub __DataBinding__control148(ByVal sender as Object, ByVal e as System.EventArgs) 

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = "" ,"~/images/spacer.gif","~/images/black-favorite-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(Container.DataItem,"FavoritePasswordID").ToString() = "" ,"false","true")
    
    End Sub


    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control149() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 46305, 80, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control150() As System.Web.UI.WebControls.ImageButton

    Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "DocumentButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' Clicking raises a command named ViewDocuments, which the grid passes to its item-command
        ' handling together with the CommandArgument set at bind time.
        __ctrl.CommandName = "ViewDocuments"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("Style") = "vertical-align: middle;"
        __ctrl.Attributes("title") = "Click to view documents"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control150


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 46385, 717, False)

    
    Return __ctrl
End Function

''' <summary>
''' Sets the documents button's payload and shows the button only when the row has a DocumentID.
''' </summary>
Public sub __DataBinding__control150(ByVal sender as Object, ByVal e as System.EventArgs) 

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Six row fields joined by "¿" in a fixed order that a reader splits by position. Example:
        ' PasswordID 12, PasswordListID 3, Title "Mail", PasswordList "Ops", LinkID empty,
        ' Permissions "RW" gives "12¿3¿Mail¿Ops¿¿RW". An empty field still keeps its slot. Me.Eval
        ' reads from the current data-binding item, which here is the same row as
        ' Container.DataItem.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",Me.Eval("PasswordID"),Me.Eval("PasswordListID"),Me.Eval("Title"),Me.Eval("PasswordList"),Me.Eval("LinkID"),Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
        ' DocumentID of DBNull converts to "" through ToString, so rows without a document get
        ' spacer.gif and a hidden button.
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"DocumentID").ToString() = "" ,"~/images/spacer.gif","~/images/black-copy-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        target.Visible = IIf(DataBinder.Eval(Container.DataItem,"DocumentID").ToString() = "" ,"false","true")
    
    End Sub


    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control151() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 47102, 80, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control152() As System.Web.UI.WebControls.ImageButton

    Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        __ctrl.ID = "LinkedPasswordButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' Its command name is LinkedPasswords, while its CommandArgument uses the same six-field
        ' layout as the other two buttons.
        __ctrl.CommandName = "LinkedPasswords"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("title") = "Click to view Linked Passwords"
        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control152


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 47182, 957, False)

    
    Return __ctrl
End Function

''' <summary>
''' Shows the linked-passwords button only for rows with a LinkID, and gives it both a postback
''' payload and a client-readable attribute.
''' </summary>
Public sub __DataBinding__control152(ByVal sender as Object, ByVal e as System.EventArgs) 

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Same six-field "¿" layout as the documents button, so one parser can read the argument
        ' of all three buttons.
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",Me.Eval("PasswordID"),Me.Eval("PasswordListID"),Me.Eval("Title"),Me.Eval("PasswordList"),Me.Eval("LinkID"),Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"LinkID").ToString() = "" ,"~/images/spacer.gif","~/images/black-link-16.png"),System.Globalization.CultureInfo.CurrentCulture)
        ' The hiddenValues attribute has a four-field order that differs from CommandArgument:
        ' PasswordID, encoded Title, PasswordListID, LinkID. Example: Title "Mail & Web" with IDs
        ' 12, 3 and 8 gives "12¿Mail &amp; Web¿3¿8". Only this copy of Title is HTML-encoded.
        target.Attributes.Add("hiddenValues",System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}",Me.Eval("PasswordID"),HttpUtility.HtmlEncode(Me.Eval("Title")),Me.Eval("PasswordListID"),Me.Eval("LinkID")),System.Globalization.CultureInfo.CurrentCulture))        
        ' The visibility test depends only on the empty-string check, because ToString never
        ' returns DBNull.Value.
        target.Visible = IIf(DataBinder.Eval(Container.DataItem,"LinkID").ToString() Is DBNull.Value Or DataBinder.Eval(Container.DataItem,"LinkID").ToString() = "" ,"false","true")
    
    End Sub


    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control153() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                            ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 48139, 80, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control154() As System.Web.UI.WebControls.ImageButton

    Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)
        ' Its command name is ViewPermissions, with the same six-field argument; its icon depends
        ' on PasswordACLID.
        __ctrl.ID = "IndividualPermissionsButton"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CommandName = "ViewPermissions"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(14.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Attributes("title") = "Click to view Individual Permissions for the Password"
        __ctrl.Attributes("Style") = "vertical-align: middle;"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control154


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 48219, 912, False)

    
    Return __ctrl
End Function

''' <summary>
''' Shows the permissions button only when the row has a PasswordACLID. Example: PasswordACLID 4
''' gives black-user-accounts-16.png, visible. An empty value gives spacer.gif, hidden.
''' </summary>
Public sub __DataBinding__control154(ByVal sender as Object, ByVal e as System.EventArgs) 

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.WebControls.ImageButton
        target = CType(sender,System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.CommandArgument = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}",Me.Eval("PasswordID"),Me.Eval("PasswordListID"),Me.Eval("Title"),Me.Eval("PasswordList"),Me.Eval("LinkID"),Me.Eval("Permissions")),System.Globalization.CultureInfo.CurrentCulture)
        target.ImageUrl = System.Convert.ToString(IIf(DataBinder.Eval(Container.DataItem,"PasswordACLID").ToString() = "" ,"~/images/spacer.gif","~/images/black-user-accounts-16.png"),System.Globalization.CultureInfo.CurrentCulture)        
        ' A three-field variant of hiddenValues with no LinkID: PasswordID, encoded Title,
        ' PasswordListID. Example: "12¿Mail¿3". Client code reading this attribute must expect
        ' fewer fields than the linked-passwords button carries.
        target.Attributes.Add("hiddenValues",System.Convert.ToString(String.Format("{0}¿{1}¿{2}",Me.Eval("PasswordID"),HttpUtility.HtmlEncode(Me.Eval("Title")),Me.Eval("PasswordListID")),System.Globalization.CultureInfo.CurrentCulture))        
        target.Visible = IIf(DataBinder.Eval(Container.DataItem,"PasswordACLID").ToString() = "" ,"false","true")
    
    End Sub


    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control155() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        ' Ends the row's icon group with a closing div tag, so the matching opening tag must stay
        ' earlier in this sequence.
        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49131, 152, True)

    
    Return __ctrl
End Function


    ''' <summary>
    ''' Runs once for each row the template is instantiated into, building new control instances for
    ''' that row. The order of the AddParsedSubObject calls is the rendered order: icons alternate
    ''' with whitespace literals, and the final literal closes the div. Reordering or removing a
    ''' call changes the layout and can leave that div unbalanced.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Sub __BuildControl__control137(BYVal __ctrl as System.Web.UI.Control)
    Dim __parser As System.Web.UI.IParserAccessor = __ctrl
    
    Dim __ctrl2 as System.Web.UI.LiteralControl
    __ctrl2 = __BuildControl__control138()
    __parser.AddParsedSubObject(__ctrl2)
    
    Dim __ctrl3 as System.Web.UI.WebControls.Image
    __ctrl3 = __BuildControl__control139()
    __parser.AddParsedSubObject(__ctrl3)
    
    Dim __ctrl4 as System.Web.UI.LiteralControl
    __ctrl4 = __BuildControl__control140()
    __parser.AddParsedSubObject(__ctrl4)
    
    Dim __ctrl5 as System.Web.UI.WebControls.LinkButton
    __ctrl5 = __BuildControl__control141()
    __parser.AddParsedSubObject(__ctrl5)
    
    Dim __ctrl6 as System.Web.UI.LiteralControl
    __ctrl6 = __BuildControl__control143()
    __parser.AddParsedSubObject(__ctrl6)
    
    ' The image, literal and tooltip that follow form the notes indicator group, ahead of the
    ' favorite, documents, linked-passwords and permissions icons.
    Dim __ctrl7 as System.Web.UI.WebControls.Image
    __ctrl7 = __BuildControl__control144()
    __parser.AddParsedSubObject(__ctrl7)
    
    Dim __ctrl8 as System.Web.UI.LiteralControl
    __ctrl8 = __BuildControl__control145()
    __parser.AddParsedSubObject(__ctrl8)
    
    Dim __ctrl9 as Telerik.Web.UI.RadToolTip
    __ctrl9 = __BuildControl__control146()
    __parser.AddParsedSubObject(__ctrl9)
    
    Dim __ctrl10 as System.Web.UI.LiteralControl
    __ctrl10 = __BuildControl__control147()
    __parser.AddParsedSubObject(__ctrl10)
    
    Dim __ctrl11 as System.Web.UI.WebControls.Image
    __ctrl11 = __BuildControl__control148()
    __parser.AddParsedSubObject(__ctrl11)
    
    Dim __ctrl12 as System.Web.UI.LiteralControl
    __ctrl12 = __BuildControl__control149()
    __parser.AddParsedSubObject(__ctrl12)
    
    Dim __ctrl13 as System.Web.UI.WebControls.ImageButton
    __ctrl13 = __BuildControl__control150()
    __parser.AddParsedSubObject(__ctrl13)
    
    Dim __ctrl14 as System.Web.UI.LiteralControl
    __ctrl14 = __BuildControl__control151()
    __parser.AddParsedSubObject(__ctrl14)
    
    Dim __ctrl15 as System.Web.UI.WebControls.ImageButton
    __ctrl15 = __BuildControl__control152()
    __parser.AddParsedSubObject(__ctrl15)
    
    Dim __ctrl16 as System.Web.UI.LiteralControl
    __ctrl16 = __BuildControl__control153()
    __parser.AddParsedSubObject(__ctrl16)
    
    Dim __ctrl17 as System.Web.UI.WebControls.ImageButton
    __ctrl17 = __BuildControl__control154()
    __parser.AddParsedSubObject(__ctrl17)
    
    Dim __ctrl18 as System.Web.UI.LiteralControl
    __ctrl18 = __BuildControl__control155()
    __parser.AddParsedSubObject(__ctrl18)
End Sub

    ''' <summary>
    ''' Builds the Title column itself. Sorting and filtering use the Title field, while each cell's
    ''' contents come from the template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control136() As Telerik.Web.UI.GridTemplateColumn

    Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn

        ' Each time the grid creates a row cell, the template builder calls
        ' __BuildControl__control137 on that cell. Passing Nothing for the second argument means
        ' no values are extracted back from the template.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control137, Nothing)


        __ctrl.UniqueName = "Title"
        ' DataField and SortExpression let the grid sort and filter on the Title text, even though
        ' the cell renders controls rather than that text.
        __ctrl.DataField = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        __ctrl.DataType = GetType(System.String)
        ' Changing the filter text posts back immediately, and rows match when their Title
        ' contains that text anywhere.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left

    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control158() As System.Web.UI.LiteralControl

    Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                        ")

        __ctrl.TemplateControl = Me


    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 49751, 74, True)

    
    Return __ctrl
End Function

<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Private Function __BuildControl__control160() As System.Web.UI.DataBoundLiteralControl

    Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Sized for one static string and one data-bound string. The handler below fills
        ' data-bound slot 0, its only one.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1,1)


        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control160

    
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 50029, 297, False)

    
    Return __ctrl
End Function

''' <summary>
''' Runs when this literal binds inside a grid row, and supplies the whole tree-path text that the
''' literal renders for that row.
''' </summary>
Public Sub __DataBind__control160(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container as Telerik.Web.UI.GridItem
        Dim target as System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' An empty or DBNull TreePath renders "&nbsp;" so the cell keeps its height. Otherwise the
        ' output of ReturnFullTreePath for TreePath and PasswordList is HTML-encoded. The "Is
        ' DBNull.Value" test on a String is never true, so the empty check alone picks the branch.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"TreePath").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem,"TreePath").ToString()) = "" ,
             "&nbsp;",
             HttpUtility.HtmlEncode(ReturnFullTreePath(Me.Eval("TreePath"),Me.Eval("PasswordList")))),System.Globalization.CultureInfo.CurrentCulture))
        
    End Sub


End Class
End Namespace
