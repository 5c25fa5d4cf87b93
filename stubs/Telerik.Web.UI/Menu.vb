' Stand-in for Telerik's RadMenu: renders nested lists; a click on an item that has sub-items
' opens them, a click on a leaf calls the OnClientItemClicking function (which may cancel it),
' then posts back so that ItemClick is raised with the clicked item.
Namespace Telerik.Web.UI
    Public Enum ExpandDirection
        Auto
        Up
        Down
        Left
        Right
    End Enum

    Public Class MenuItemGroupSettings
        Public Property ExpandDirection As ExpandDirection
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    Public Class RadMenuItemCollection
        Inherits List(Of RadMenuItem)
        Implements IParserAccessor

        Public Sub AddParsedSubObject(ByVal obj As Object) Implements IParserAccessor.AddParsedSubObject
            Add(CType(obj, RadMenuItem))
        End Sub
    End Class

    Public Class RadMenuItem
        Inherits WebControl
        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
        ''' <summary>
        ''' HoveredImageUrl and ExpandedImageUrl are never rendered here; Telerik swaps to these
        ''' images on hover and on expand.
        ''' </summary>
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property PostBack As Boolean = True
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
    End Class

    Public Class RadMenuEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As RadMenuItem
        Public Sub New(ByVal item As RadMenuItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub RadMenuEventHandler(ByVal sender As Object, ByVal e As RadMenuEventArgs)

    Public Class RadMenu
        Inherits RadWebControl
        Implements IPostBackEventHandler

        ''' <summary>
        ''' The handler gets the clicked link, not a menu object, and arguments offering only
        ''' get_item().get_text() and set_cancel, a small part of what Telerik's client API passes.
        ''' </summary>
        Private Const ClickScript As String =
            "function RadMenu_Click(a, handler, target, arg, postBack) {" & vbLf &
            "  var sub = a.parentNode.getElementsByTagName('ul')[0], cancel = false;" & vbLf &
            "  if (sub) { sub.style.display = sub.style.display == 'block' ? 'none' : 'block'; return false; }" & vbLf &
            "  var item = { get_text: function () { return a.textContent; } };" & vbLf &
            "  var args = { get_item: function () { return item; }, set_cancel: function (c) { cancel = c; } };" & vbLf &
            "  if (handler && window[handler]) window[handler](a, args);" & vbLf &
            "  if (!cancel && postBack) __doPostBack(target, arg);" & vbLf &
            "  return false;" & vbLf &
            "}" & vbLf

        Public ReadOnly Property Items As New RadMenuItemCollection
        Public ReadOnly Property DefaultGroupSettings As New MenuItemGroupSettings
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        ''' <summary>
        ''' Ignored, as are the animations and group settings: sub-items open only on click, never
        ''' on hover as Telerik does when ClickToOpen is False.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        Public Property EnableScreenBoundaryDetection As Boolean
        Public Property OnClientItemClicking As String

        Public Event ItemClick As RadMenuEventHandler

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.GetPostBackEventReference(Me, "")
            Page.ClientScript.RegisterClientScriptBlock(GetType(RadMenu), "click", ClickScript, True)
        End Sub

        ' The postback argument is the item's path of indexes, such as "0:3".
        Public Sub RaisePostBackEvent(ByVal eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim items As RadMenuItemCollection = Me.Items
            Dim item As RadMenuItem = Nothing
            For Each index As String In eventArgument.Split(":"c)
                item = items(Integer.Parse(index))
                items = item.Items
            Next
            RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadMenu " & CssClass)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            RenderGroup(writer, Items, "", "rmRootGroup", "")
        End Sub

        Private Sub RenderGroup(ByVal writer As HtmlTextWriter, ByVal items As RadMenuItemCollection, ByVal path As String, ByVal cssClass As String, ByVal style As String)
            writer.Write("<ul class=""" & cssClass & """" & style & ">")
            For i As Integer = 0 To items.Count - 1
                Dim item As RadMenuItem = items(i)
                If Not item.Visible Then Continue For
                Dim itemPath As String = path & i
                Dim click As String = String.Format("return RadMenu_Click(this, '{0}', '{1}', '{2}', {3});", OnClientItemClicking, UniqueID, itemPath, item.PostBack.ToString().ToLowerInvariant())
                writer.Write("<li class=""rmItem"" style=""" & item.Attributes("Style") & """><a href=""#"" class=""rmLink"" data-value=""")
                writer.WriteEncodedText(item.Value)
                writer.Write(""" onclick=""" & HttpUtility.HtmlAttributeEncode(click) & """>")
                If Not String.IsNullOrEmpty(item.ImageUrl) Then writer.Write("<img class=""rmLeftImage"" alt="""" src=""" & ResolveUrl(item.ImageUrl) & """ />")
                writer.Write("<span class=""rmText"">")
                writer.WriteEncodedText(item.Text)
                writer.Write("</span></a>")
                If item.Items.Count > 0 Then RenderGroup(writer, item.Items, itemPath & ":", "rmGroup", " style=""display: none;""")
                writer.Write("</li>")
            Next
            writer.Write("</ul>")
        End Sub
    End Class
End Namespace
