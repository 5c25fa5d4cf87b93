' Stand-in for Telerik UI for ASP.NET AJAX (not served by any registry here): the AJAX, layout,
' text box and tool tip controls the page uses. Postbacks are full-page; each control renders
' plain HTML.
Namespace Telerik.Web
    Public NotInheritable Class SkinRegistrar
        ' Skin art is not shipped: the URL names a blank placeholder served by the site.
        Public Shared Function GetWebResourceUrl(ByVal page As Page, ByVal type As Type, ByVal name As String) As String
            Return "/images/" & name
        End Function
    End Class
End Namespace

Namespace Telerik.Web.UI
    Public Class RadWebControl
        Inherits WebControl
        Public Property Skin As String
        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    ''' <summary>
    ''' Does nothing here: it loads no scripts and ignores AsyncPostBackTimeout, whereas Telerik's
    ''' RadScriptManager is a ScriptManager that serves the ASP.NET AJAX scripts.
    ''' </summary>
    Public Class RadScriptManager
        Inherits Control
        Public Property AsyncPostBackTimeout As Integer
    End Class

    Public Class RadFilter
        Inherits RadWebControl
        Public Property FilterContainerID As String
        ''' <summary>
        ''' Renders nothing here; Telerik's RadFilter draws an expression editor for the container
        ''' named by FilterContainerID.
        ''' </summary>
        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property LoadingPanelID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class RadAjaxManager
        Inherits RadWebControl
        ''' <summary>
        ''' Kept but never read, so no AJAX request is made; Telerik's manager updates the listed
        ''' controls partially.
        ''' </summary>
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection
        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
        End Sub
    End Class

    Public Class RadAjaxPanel
        Inherits RadWebControl
    End Class

    Public Enum DockMode
        [Default]
        Floating
        Docked
    End Enum

    Public Enum DockHandle
        None
        TitleBar
        Grip
    End Enum

    Namespace Dock
        Public Enum DefaultCommands
            None
            All
        End Enum
    End Namespace

    Public Enum RenderMode
        Classic
        Lightweight
        Mobile
    End Enum

    Public Class RadDockLayout
        Inherits Control
        Public Property Skin As String
        Public Property RenderingMode As RenderMode
    End Class

    Public Class RadDockZone
        Inherits RadWebControl
        Public Property Orientation As Orientation
    End Class

    Public Class RadDock
        Inherits RadWebControl
        Public Property ContentTemplate As ITemplate
        Public Property Title As String
        Public Property DockMode As DockMode
        Public Property DockHandle As DockHandle
        Public Property DefaultCommands As Dock.DefaultCommands
        Public Property AllowedZones As String()

        Protected Overrides Sub OnInit(ByVal e As EventArgs)
            If ContentTemplate IsNot Nothing Then ContentTemplate.InstantiateIn(Me)
            MyBase.OnInit(e)
        End Sub

        ''' <summary>
        ''' Only title and content are drawn: no drag handle, commands or docking, whatever
        ''' DockMode, DockHandle, DefaultCommands and AllowedZones say.
        ''' </summary>
        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.Write("<div class=""rdTitleBar""><em class=""rdTitle"">")
            writer.WriteEncodedText(Title)
            writer.Write("</em></div><div class=""rdContent"">")
            MyBase.RenderContents(writer)
            writer.Write("</div>")
        End Sub
    End Class

    Public Class TextBoxClientEvents
        Public Property OnValueChanged As String
    End Class

    ' Calls its OnValueChanged client function when its value changes, before any postback.
    Public Class RadTextBox
        Inherits TextBox
        Public Property Skin As String
        Public ReadOnly Property ClientEvents As New TextBoxClientEvents

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            If Not String.IsNullOrEmpty(ClientEvents.OnValueChanged) Then Attributes("onchange") = ClientEvents.OnValueChanged & "(this, null);"
            MyBase.AddAttributesToRender(writer)
        End Sub
    End Class

    Public Enum ToolTipPosition
        BottomCenter
        Center
        TopCenter
    End Enum

    Public Enum ToolTipRelativeDisplay
        Mouse
        Element
        BrowserWindow
    End Enum

    Public Enum ToolTipHideEvent
        [Default]
        LeaveToolTip
        LeaveTargetAndToolTip
    End Enum

    ' Renders its content hidden, tied to its target element by data-target.
    Public Class RadToolTip
        Inherits RadWebControl
        Public Property TargetControlID As String
        Public Property RelativeTo As ToolTipRelativeDisplay
        Public Property Position As ToolTipPosition
        Public Property HideEvent As ToolTipHideEvent
        Public Property Text As String

        Protected Overrides Sub AddAttributesToRender(ByVal writer As HtmlTextWriter)
            Dim target As Control = If(String.IsNullOrEmpty(TargetControlID), Nothing, NamingContainer.FindControl(TargetControlID))
            If target IsNot Nothing Then writer.AddAttribute("data-target", target.ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadToolTip " & CssClass)
            writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            writer.WriteEncodedText(Text)
            MyBase.RenderContents(writer)
        End Sub
    End Class

    Public Enum AnimationType
        None
        Linear
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class
End Namespace
