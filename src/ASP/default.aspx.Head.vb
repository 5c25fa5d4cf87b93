Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Set once the first instance has loaded the shared string resource and file dependencies.
    ''' Later instances reuse both instead of reading them again.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the page's shared text resource. FrameworkInitialize registers it, and the render
    ''' methods then read it by offset through WriteUTF8ResourceString.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Holds the wrapped form of the markup and code-behind paths. It is built once in the
    ''' constructor and passed to AddWrappedFileDependencies on every request.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Resolved once when the type loads. It is Nothing when the tracing helper type cannot be
    ''' found, and then every SetTraceData call returns without doing anything.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    ''' <summary>
    ''' Resolved the same way as SetTraceData. The render methods call it before each traced stretch
    ''' of output.
    ''' </summary>
    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    ''' <summary>
    ''' Closes the span that the most recent BeginRenderTracing opened. Like the others, it is
    ''' skipped entirely when the helper was not found.
    ''' </summary>
    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/default.aspx"
        ' Only the first constructed instance reads the string resource and builds the dependency
        ' list. The flag is set last, after both shared fields have been filled.
        If Not passwords_shared_default_aspx.__initialized Then
            passwords_shared_default_aspx.__stringResource = Me.ReadStringResource()
            Dim dependencies As String() = New String() {"~/passwords/shared/default.aspx", "~/passwords/shared/default.aspx.vb"}
            passwords_shared_default_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            passwords_shared_default_aspx.__initialized = True
        End If
        ' ScriptTimeout is measured in seconds, so 30000000 gives requests to this page a limit of
        ' about 347 days (30000000 / 86400).
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returns False, so ASP.NET does not bind handlers such as Page_Load by name. Every event this
    ''' page handles must be wired explicitly, as the audit link's ServerClick is.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Produces the first text of the response: blank lines, the HTML5 doctype and the opening html
    ''' tag. The literal that closes body and html at the end of the tree balances it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf &
            "<!DOCTYPE html>" & vbCrLf & vbCrLf &
            "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 228, 68, True})
        Return literal
    End Function

    ''' <summary>
    ''' Looks up the optional tracing helper type by assembly-qualified name with throwing disabled,
    ''' so a missing assembly yields Nothing instead of an exception. GetMethod likewise returns
    ''' Nothing when no method has the given name.
    ''' </summary>
    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Forwards its arguments only when the helper method was resolved. Passing Nothing as the
    ''' target makes Invoke call it as a static method.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Opens a render trace span, and is a no-op when no helper was resolved. The writer and a
    ''' source range are passed in the parameter array.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal ParamArray parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Closes a span with only the writer as its argument. The render methods pair every call to it
    ''' with a preceding Begin call.
    ''' </summary>
    Private Sub __PageInspector_EndRenderTracing(ByVal ParamArray parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' A stylesheet link with an app-relative href. HtmlLink resolves the leading ~ when it
    ''' renders, so the stylesheet is found wherever the application is mounted.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/stylesheet-8000.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 336, 81, False})
        Return link
    End Function

    ''' <summary>
    ''' The menu stylesheet link uses the same app-relative pattern and is attached right after the
    ''' theme stylesheet.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/Menu.Metro.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 423, 76, False})
        Return link
    End Function

    ''' <summary>
    ''' The charting stylesheet link is attached third, so it renders after the theme and menu
    ''' styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "~/App_Themes/DataViz/2016.3.914/kendo.dataviz.min.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 505, 102, False})
        Return link
    End Function

    ''' <summary>
    ''' The script tags are plain text, so their root-relative src paths are sent unchanged. They
    ''' are not adjusted for the application path the way the ~ stylesheet links are. The browser
    ''' loads them in the listed order, starting with jQuery.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/jquery-3.4.1.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/xss.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/cs_library-8806.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf &
            "    <script type=""text/javascript"" src=""/App_JScript/DataViz/2016.3.914/kendo.dataviz.min.js""></script>" & vbCrLf &
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 607, 438, True})
        Return literal
    End Function

    ''' <summary>
    ''' An empty server-side title element. Because it is a server control, its text can be set from
    ''' code before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 1045, 15, False})
        Return title
    End Function

    ''' <summary>
    ''' Kept in the litHead field so code can place extra content in the head. It renders after the
    ''' title and before both code blocks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim literal As New System.Web.UI.WebControls.Literal()
        litHead = literal
        literal.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1062, 43, False})
        Return literal
    End Function

    ''' <summary>
    ''' A RadCodeBlock rendered through a delegate instead of through its own children. The
    ''' expression in __Render__control8 is therefore evaluated each time the page renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control8))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 1107, 980, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Writes the first resource slice, then the web-resource URL of the Metro skin sprite image,
    ''' then the next slice. The slices are contiguous: the first covers offset 0 with length 349,
    ''' so the second starts at 0 + 349 = 349.
    ''' </summary>
    Private Sub __Render__control8(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 1144, 349, True})
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 1493, 131, False})
        ' The URL is computed per request from the page and the RadGrid type's assembly. The
        ' emitted address therefore follows the current application path.
        __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 1624, 440, True})
        Me.WriteUTF8ResourceString(__w, 349, 440, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Static CSS for the search button, the centered empty-chart overlay and the RadDock chrome.
    ''' As a plain literal it renders identically on every request.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
            "<style type=""text/css"">" & vbCrLf &
            "    " & vbCrLf &
            "   #searchSubmit1{  " & vbCrLf &
            "       margin-top: 2px;" & vbCrLf &
            "       position: absolute;" & vbCrLf &
            vbTab & "   margin-left: -21px !important;" & vbCrLf &
            "   }  " & vbCrLf &
            vbCrLf &
            "   /* Following css is to center the empty chart message*/" & vbCrLf &
            "    .custom-overlay {" & vbCrLf &
            "        width: 100%;" & vbCrLf &
            "        height: 100%;" & vbCrLf &
            "        position: relative;" & vbCrLf &
            "        top: -414px;" & vbCrLf &
            "        left: 0;" & vbCrLf &
            "        opacity: .2;" & vbCrLf &
            "        filter: alpha(opacity=60); " & vbCrLf &
            "        font-size: 28px;" & vbCrLf &
            "    }" & vbCrLf &
            "    #message{" & vbCrLf &
            "        text-align: center; margin:0px; margin-top: 165px;" & vbCrLf &
            "   " & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    /* Show the Raddock elements*/" & vbCrLf &
            "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
            "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
            "    .rdDisabled .rdTop .rdRight" & vbCrLf &
            "    {" & vbCrLf &
            "        background: #2d3e50 !important;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "     /* Hide the Raddock elements*/" & vbCrLf &
            "    .rdDisabled .rdMiddle .rdLeft," & vbCrLf &
            "    .rdDisabled .rdMiddle .rdRight," & vbCrLf &
            "    .rdDisabled .rdBottom .rdLeft," & vbCrLf &
            "    .rdDisabled .rdBottom .rdCenter," & vbCrLf &
            "    .rdDisabled .rdBottom .rdRight," & vbCrLf &
            "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
            "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
            "    .rdDisabled .rdTop .rdRight" & vbCrLf &
            "    {" & vbCrLf &
            "        background-image: none !important;" & vbCrLf &
            "        background: transparent !important;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "    .rdContent,.raddock, .raddockzone, .rdSideBorders" & vbCrLf &
            "    {" & vbCrLf &
            "        overflow:visible !important;" & vbCrLf &
            "    }" & vbCrLf &
            vbCrLf &
            "</style>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 2087, 1272, True})
        Return literal
    End Function

    ''' <summary>
    ''' Holds the page's main inline script. Its render delegate mixes fixed resource slices with
    ''' values read at render time: session settings and the client IDs of server controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 3359, 20433, False})
        Return codeBlock
    End Function

    ''' <summary>
    ''' Each Begin call opens a trace span that the next End call closes. Around each If, the span
    ''' opened before the branch is closed inside it, and a new one is opened just before End If.
    ''' Exactly one span is therefore open after the branch, whether or not it ran.
    ''' </summary>
    Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 3415, 5184, True})
        ' Slices continue where the head's first code block stopped: 349 + 440 = 789. Each later
        ' offset equals the previous offset plus its length, for example 789 + 5188 = 5977.
        Me.WriteUTF8ResourceString(__w, 789, 5188, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 8599, 143, False})
        ' The tour script is written only when PassiveNode is False, ShowTour is True and
        ' DisableGuidedTour holds the text "False". AndAlso skips the inner test when PassiveNode
        ' is not False, but the inner And always evaluates both of its operands. Example: with the
        ' values False, True and "False", viewtour.aspx opens in a 615 by 390 window.
        If Session("PassiveNode") = False AndAlso (Session("ShowTour") = True And Session("DisableGuidedTour") = "False") Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 8742, 121, True})
            __w.Write(vbCrLf &
                "        //Opening the tour popup window" & vbCrLf &
                "        top.openMyRadWindow('/help/tips/viewtour.aspx', 615, 390);" & vbCrLf &
                vbCrLf &
                "        ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 8863, 36, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 8899, 2366, True})
        Me.WriteUTF8ResourceString(__w, 5977, 2367, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 11265, 31, False})
        ' The AJAX manager's client ID is written into the script at render time. The script then
        ' addresses the control by the ID it actually renders with.
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 11296, 419, True})
        Me.WriteUTF8ResourceString(__w, 8344, 419, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 11715, 31, False})
        __w.Write(RadAjaxManager1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 11746, 5280, True})
        Me.WriteUTF8ResourceString(__w, 8763, 5287, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17026, 59, False})
        ' Each auto-hide setting is read with ToString, so its session entry is expected to be
        ' present. An empty string skips the block and leaves that part of the script out.
        If Session("AutoHidePasswords").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17085, 42, True})
            __w.Write(vbCrLf & "                timeOutValue = parseInt(")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17127, 34, False})
            ' The session value is written unchanged inside parseInt(...) and then multiplied by
            ' 1000. A stored value of 30 produces timeOutValue = parseInt(30) * 1000, which is
            ' 30000 in the browser.
            __w.Write(Session("AutoHidePasswords"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17161, 27, True})
            __w.Write(") * 1000;" & vbCrLf & "                ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17188, 111, False})
        End If
        ' The complexity and length settings each place their unchanged session value between two
        ' fixed slices. The three checks are independent, so any combination of the three settings
        ' can appear in the script.
        If Session("AutoHidePasswordsComplexity").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17299, 343, True})
            Me.WriteUTF8ResourceString(__w, 14050, 343, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17642, 43, False})
            __w.Write(Session("AutoHidePasswordsComplexity"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 17685, 971, True})
            Me.WriteUTF8ResourceString(__w, 14393, 971, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 18656, 105, False})
        End If
        If Session("AutoHidePasswordsLength").ToString() <> "" Then
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 18761, 337, True})
            Me.WriteUTF8ResourceString(__w, 15364, 337, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 19098, 39, False})
            __w.Write(Session("AutoHidePasswordsLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 19137, 680, True})
            Me.WriteUTF8ResourceString(__w, 15701, 680, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 19817, 12, False})
        End If
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 19829, 2234, True})
        ' The fixed script resumes at offset 16381, which is 15701 + 680. This holds whether or
        ' not the conditional slices were written, because their offsets are fixed.
        Me.WriteUTF8ResourceString(__w, 16381, 2234, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 22063, 28, False})
        ' RadComboBox1's client ID is inserted twice, each time between fixed slices, so the
        ' script refers to the combo box by its rendered ID.
        __w.Write(RadComboBox1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 22091, 991, True})
        Me.WriteUTF8ResourceString(__w, 18615, 991, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 23082, 28, False})
        __w.Write(RadComboBox1.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/default.aspx", 23110, 659, True})
        ' The final slice starts at 18615 + 991 = 19606 and runs for 659, ending at 20265.
        Me.WriteUTF8ResourceString(__w, 19606, 659, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    ''' <summary>
    ''' Builds the server head in render order: three stylesheet links, the script tags, the title,
    ''' the litHead placeholder, the skin code block, the inline styles, then the main script block.
    ''' The instance is kept in Head1 so code can reach the page's head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
        Head1 = head
        head.ID = "Head1"
        ' The theme link is built before the remaining locals are declared and attached first, so
        ' the theme stylesheet precedes the menu and charting stylesheets.
        Dim themeLink As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
        Dim menuLink, dataVizLink As System.Web.UI.HtmlControls.HtmlLink
        Dim scriptsLiteral As System.Web.UI.LiteralControl
        Dim title As System.Web.UI.HtmlControls.HtmlTitle
        Dim headLiteral As System.Web.UI.WebControls.Literal
        Dim skinCodeBlock As Telerik.Web.UI.RadCodeBlock
        Dim styleLiteral As System.Web.UI.LiteralControl
        Dim scriptCodeBlock As Telerik.Web.UI.RadCodeBlock
        Dim parser As System.Web.UI.IParserAccessor = head
        parser.AddParsedSubObject(themeLink)
        menuLink = Me.__BuildControl__control4()
        parser.AddParsedSubObject(menuLink)
        dataVizLink = Me.__BuildControl__control5()
        parser.AddParsedSubObject(dataVizLink)
        scriptsLiteral = Me.__BuildControl__control6()
        parser.AddParsedSubObject(scriptsLiteral)
        title = Me.__BuildControl__control7()
        parser.AddParsedSubObject(title)
        headLiteral = Me.__BuildControllitHead()
        parser.AddParsedSubObject(headLiteral)
        skinCodeBlock = Me.__BuildControl__control8()
        parser.AddParsedSubObject(skinCodeBlock)
        styleLiteral = Me.__BuildControl__control9()
        parser.AddParsedSubObject(styleLiteral)
        scriptCodeBlock = Me.__BuildControlRadCodeBlock1()
        parser.AddParsedSubObject(scriptCodeBlock)
        Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 296, 23505, False})
        Return head
    End Function

    ''' <summary>
    ''' Closes the head and opens the body. The tree adds it between the head and the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23801, 14, True})
        Return literal
    End Function

    ''' <summary>
    ''' Whitespace at the start of the form, added as its first child just before the script
    ''' manager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
        Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23847, 6, True})
        Return literal
    End Function
End Class
End Namespace
