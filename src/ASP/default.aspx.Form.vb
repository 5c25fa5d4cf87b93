Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class passwords_shared_default_aspx
    Inherits Global.passwords_shared_default

    ''' <summary>
    ''' Each numbered literal builder returns the whitespace that sits between two server controls.
    ''' Rendering it keeps the output's line layout. The trace call that follows does nothing unless
    ''' the tracing helper was found when the type loaded.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control560() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145103, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the hidden graphStacked text box. The page field is assigned before any property is
    ''' set, so the field and the child added to the tree are one instance. The builder only creates
    ''' and configures the box; the container that calls it adds it to its children.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlgraphStacked() As TextBox
        Dim control As TextBox = New TextBox()
        graphStacked = control
        ' The stylesheet skin is applied before the ID and style are set. Any property set after
        ' this line overrides what the theme supplies for that property.
        control.ApplyStyleSheetSkin(Me)
        control.ID = "graphStacked"
        ' The box is hidden with an inline CSS style rather than Visible=False. The input is still
        ' rendered, and its value still posts back with the form, so client script can read and
        ' write it while the user never sees it.
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145113, 83, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control561() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145196, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' Same sequence as graphStacked: assign the field, apply the skin, set the ID, hide it with an
    ''' inline style. Only the ID and the trace arguments differ.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlgraphStyle() As TextBox
        Dim control As TextBox = New TextBox()
        graphStyle = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "graphStyle"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145206, 81, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control562() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145287, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' TheValue follows the same hidden text box pattern. Its value travels with each postback like
    ''' the other hidden boxes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlTheValue() As TextBox
        Dim control As TextBox = New TextBox()
        TheValue = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "TheValue"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145297, 79, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control563() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145376, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' ObjectID is another hidden, still-rendered text box. The field is set first so code-behind
    ''' and the tree share the instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlObjectID() As TextBox
        Dim control As TextBox = New TextBox()
        ObjectID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ObjectID"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145386, 79, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control564() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145465, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' ObjectValue is built exactly like ObjectID. It is added right after ObjectID in the outer
    ''' container, separated only by a whitespace literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlObjectValue() As TextBox
        Dim control As TextBox = New TextBox()
        ObjectValue = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "ObjectValue"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145475, 82, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control565() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145557, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' PasswordID is the last of the hidden text boxes. After it come the hidden link buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlPasswordID() As TextBox
        Dim control As TextBox = New TextBox()
        PasswordID = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "PasswordID"
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145567, 81, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control566() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145648, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' A hidden LinkButton renders as an anchor whose click posts the form back. The field
    ''' assignment lets code-behind reach the same instance that sits in the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlGetValueButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        GetValueButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "GetValueButton"
        ' With CausesValidation False, a postback from this button goes through even when
        ' validators on the page would fail.
        control.CausesValidation = False
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145658, 116, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control567() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(" " & vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145774, 11, True)
        Return literal
    End Function

    ''' <summary>
    ''' OneTimeAccessButton repeats the GetValueButton setup: skin first, then ID, no validation,
    ''' hidden by inline style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlOneTimeAccessButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        OneTimeAccessButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "OneTimeAccessButton"
        control.CausesValidation = False
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145785, 121, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control568() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("  " & vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 145906, 12, True)
        Return literal
    End Function

    ''' <summary>
    ''' RefreshChartButton is the third hidden link button with the same settings. Each of the three
    ''' posts back without running validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlRefreshChartButton() As LinkButton
        Dim control As LinkButton = New LinkButton()
        RefreshChartButton = control
        control.ApplyStyleSheetSkin(Me)
        control.ID = "RefreshChartButton"
        control.CausesValidation = False
        CType(control, IAttributeAccessor).SetAttribute("style", "display: none;")
        __PageInspector_SetTraceData(control, Nothing, 145918, 120, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control569() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("       " & vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 146038, 17, True)
        Return literal
    End Function

    ''' <summary>
    ''' The HtmlInputHidden gets no stylesheet skin and no hiding style, because it is an HTML
    ''' server control rather than a web control. Its type attribute is also set to hidden through
    ''' the attribute accessor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlhiddenPasswordField() As HtmlInputHidden
        Dim control As HtmlInputHidden = New HtmlInputHidden()
        hiddenPasswordField = control
        control.ID = "hiddenPasswordField"
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        __PageInspector_SetTraceData(control, Nothing, 146055, 63, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control570() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        __PageInspector_SetTraceData(literal, Nothing, 146118, 10, True)
        Return literal
    End Function

    ''' <summary>
    ''' Automatic event wiring is off for this page, so the ServerClick handler has to be attached
    ''' here with AddHandler. With a handler attached, clicking the anchor posts back and
    ''' AddAuditEvent runs during postback event handling.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlAddAuditLink() As HtmlAnchor
        Dim control As HtmlAnchor = New HtmlAnchor()
        AddAuditLink = control
        control.ID = "AddAuditLink"
        control.HRef = "#"
        AddHandler control.ServerClick, AddressOf AddAuditEvent
        __PageInspector_SetTraceData(control, Nothing, 146128, 79, False)
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control571() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        " & vbCrLf & "    ")
        __PageInspector_SetTraceData(literal, Nothing, 146207, 16, True)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the full-size outer div and fills it in markup order. Children render in the order of
    ''' the AddParsedSubObject calls below, not the order of the local declarations. The main panel
    ''' and a code block come first. Then come the hidden graph, value and ID boxes, the hidden
    ''' action buttons, the hidden field and the audit link, each separated by its whitespace
    ''' literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlouterPageContainer() As HtmlGenericControl
        Dim container As HtmlGenericControl = New HtmlGenericControl("div")
        outerPageContainer = container
        container.ID = "outerPageContainer"
        ' Class and inline size are set as plain attributes, so they render exactly as written on
        ' the div.
        CType(container, IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(container, IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim literal92 As LiteralControl = __BuildControl__control92()
        Dim graphStyleBox As TextBox
        Dim literal562 As LiteralControl
        Dim theValueBox As TextBox
        Dim literal563 As LiteralControl
        Dim objectIdBox As TextBox
        Dim literal564 As LiteralControl
        Dim objectValueBox As TextBox
        Dim literal565 As LiteralControl
        Dim passwordIdBox As TextBox
        Dim literal566 As LiteralControl
        Dim mainPanelControl As Telerik.Web.UI.RadAjaxPanel
        Dim getValueLink As LinkButton
        Dim literal567 As LiteralControl
        Dim oneTimeAccessLink As LinkButton
        Dim literal568 As LiteralControl
        Dim refreshChartLink As LinkButton
        Dim literal569 As LiteralControl
        Dim hiddenField As HtmlInputHidden
        Dim literal570 As LiteralControl
        Dim addAuditAnchor As HtmlAnchor
        Dim literal571, literal558 As LiteralControl
        Dim codeBlock As Telerik.Web.UI.RadCodeBlock
        Dim literal559 As LiteralControl
        Dim graphTypeBox As TextBox
        Dim literal560 As LiteralControl
        Dim graphStackedBox As TextBox
        Dim literal561 As LiteralControl
        ' For this container, each AddParsedSubObject call appends to its Controls collection.
        ' Reordering these calls therefore reorders the rendered HTML and the order in which child
        ' controls are processed.
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(literal92)
        ' The main panel is attached before every hidden input, so it renders ahead of them inside
        ' the container.
        mainPanelControl = __BuildControlMainPanel()
        parser.AddParsedSubObject(mainPanelControl)
        literal558 = __BuildControl__control558()
        parser.AddParsedSubObject(literal558)
        codeBlock = __BuildControlRadCodeBlock4()
        parser.AddParsedSubObject(codeBlock)
        literal559 = __BuildControl__control559()
        parser.AddParsedSubObject(literal559)
        graphTypeBox = __BuildControlgraphType()
        parser.AddParsedSubObject(graphTypeBox)
        literal560 = __BuildControl__control560()
        parser.AddParsedSubObject(literal560)
        graphStackedBox = __BuildControlgraphStacked()
        parser.AddParsedSubObject(graphStackedBox)
        literal561 = __BuildControl__control561()
        parser.AddParsedSubObject(literal561)
        graphStyleBox = __BuildControlgraphStyle()
        parser.AddParsedSubObject(graphStyleBox)
        literal562 = __BuildControl__control562()
        parser.AddParsedSubObject(literal562)
        theValueBox = __BuildControlTheValue()
        parser.AddParsedSubObject(theValueBox)
        literal563 = __BuildControl__control563()
        parser.AddParsedSubObject(literal563)
        objectIdBox = __BuildControlObjectID()
        parser.AddParsedSubObject(objectIdBox)
        literal564 = __BuildControl__control564()
        parser.AddParsedSubObject(literal564)
        objectValueBox = __BuildControlObjectValue()
        parser.AddParsedSubObject(objectValueBox)
        literal565 = __BuildControl__control565()
        parser.AddParsedSubObject(literal565)
        passwordIdBox = __BuildControlPasswordID()
        parser.AddParsedSubObject(passwordIdBox)
        literal566 = __BuildControl__control566()
        parser.AddParsedSubObject(literal566)
        getValueLink = __BuildControlGetValueButton()
        parser.AddParsedSubObject(getValueLink)
        literal567 = __BuildControl__control567()
        parser.AddParsedSubObject(literal567)
        oneTimeAccessLink = __BuildControlOneTimeAccessButton()
        parser.AddParsedSubObject(oneTimeAccessLink)
        literal568 = __BuildControl__control568()
        parser.AddParsedSubObject(literal568)
        refreshChartLink = __BuildControlRefreshChartButton()
        parser.AddParsedSubObject(refreshChartLink)
        literal569 = __BuildControl__control569()
        parser.AddParsedSubObject(literal569)
        hiddenField = __BuildControlhiddenPasswordField()
        parser.AddParsedSubObject(hiddenField)
        literal570 = __BuildControl__control570()
        parser.AddParsedSubObject(literal570)
        addAuditAnchor = __BuildControlAddAuditLink()
        parser.AddParsedSubObject(addAuditAnchor)
        literal571 = __BuildControl__control571()
        parser.AddParsedSubObject(literal571)
        ' Tracing for the container is registered only after all of its children are attached.
        __PageInspector_SetTraceData(container, Nothing, 31110, 115119, False)
        Return container
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control572() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "    ")
        __PageInspector_SetTraceData(literal, Nothing, 146229, 6, True)
        Return literal
    End Function

    ''' <summary>
    ''' Builds the server form. The hidden boxes, buttons and field in the outer container sit
    ''' inside this form, so their values are submitted with each postback. The form must keep
    ''' containing the container for that to hold.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As HtmlForm = New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim literal11 As LiteralControl = __BuildControl__control11()
        Dim scriptManager As Telerik.Web.UI.RadScriptManager
        Dim literal12 As LiteralControl
        Dim filter As Telerik.Web.UI.RadFilter
        Dim literal13 As LiteralControl
        Dim ajaxManager As Telerik.Web.UI.RadAjaxManager
        Dim literal91 As LiteralControl
        Dim outerContainer As HtmlGenericControl
        Dim literal572 As LiteralControl
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(literal11)
        ' The script manager is the form's first server child. It precedes the filter, the AJAX
        ' manager and the page container.
        scriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        literal12 = __BuildControl__control12()
        parser.AddParsedSubObject(literal12)
        filter = __BuildControlRadFilter1()
        parser.AddParsedSubObject(filter)
        literal13 = __BuildControl__control13()
        parser.AddParsedSubObject(literal13)
        ajaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        literal91 = __BuildControl__control91()
        parser.AddParsedSubObject(literal91)
        ' The outer container is built last, after the AJAX manager. Only a trailing whitespace
        ' literal follows it inside the form.
        outerContainer = __BuildControlouterPageContainer()
        parser.AddParsedSubObject(outerContainer)
        literal572 = __BuildControl__control572()
        parser.AddParsedSubObject(literal572)
        __PageInspector_SetTraceData(form, Nothing, 23815, 122427, False)
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode>
    Private Function __BuildControl__control573() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        __PageInspector_SetTraceData(literal, Nothing, 146242, 18, True)
        Return literal
    End Function

    ''' <summary>
    ''' Assembles the page's top-level children: the doctype and opening html text, the server head,
    ''' the opening body text, the form, and the closing body and html text. The literals that open
    ''' and close the document must bracket the head and the form, so these five calls keep this
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_default_aspx)
        ' Set first, so this page's view state is always encrypted whether or not any control asks
        ' for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        ' Culture is initialized before any control is built, so every control created below sees
        ' the request's culture.
        InitializeCulture()
        Dim literal2 As LiteralControl = __BuildControl__control2()
        Dim head As HtmlHead
        Dim literal10 As LiteralControl
        Dim form As HtmlForm
        Dim literal573 As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal2)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        literal10 = __BuildControl__control10()
        parser.AddParsedSubObject(literal10)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        literal573 = __BuildControl__control573()
        parser.AddParsedSubObject(literal573)
    End Sub

    ''' <summary>
    ''' Runs early in the page lifecycle, before any page event. It wires the shared resources and
    ''' builds the whole control tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' The string resource pointer must be set before the tree is built and rendered. The
        ' code-block render methods write fixed slices of this resource by offset and length.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        ' Registers the markup and code-behind paths, wrapped once in the constructor, as this
        ' page's file dependencies.
        AddWrappedFileDependencies(__fileDependencies)
        ' Request validation is disabled for the whole page, so posted values reach the page's
        ' code without being rejected for markup-like content.
        Me.ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    ''' <summary>
    ''' Returns a fixed value that identifies this page type. ASP.NET writes it alongside the view
    ''' state, so the value must stay stable between the request that renders the page and the one
    ''' that posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Public Overrides Function GetTypeHashCode() As Integer
        Dim hashCode As Integer = 1996554742
        Return hashCode
    End Function

    ''' <summary>
    ''' Delegates to the base page, which runs the full lifecycle: FrameworkInitialize with tree
    ''' building, then events, then rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
