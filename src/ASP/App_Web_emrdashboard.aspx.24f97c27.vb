' Builds the EMR dashboard page on top of EMR_EMRDashboard and places its content into the
' Masterhead and DoctorContentPlaceHolder regions of the DoctorHome master page.
' FrameworkInitialize sets the order: it points the page at the shared string resource, calls
' __BuildControlTree to register both content templates, then records file dependencies and turns
' on request validation. The Masterhead template writes script text straight to the response,
' mixing resource slices with today's date and the DoCode session value. The content template
' builds an UpdatePanel with the dashboard and paging controls, followed by hidden fields and
' buttons that client script finds by fixed ids. The first instance constructed loads the string
' resource and dependency list into shared fields, and later instances reuse them.
Option Strict On
Option Explicit On


Namespace ASP
    
    ''' <summary>
    ''' Page class created once per request; it derives from EMR_EMRDashboard, and each builder
    ''' below stores its control in a member of that base type so page code can use it after the
    ''' tree is built.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScopeAttribute()>  _
    Public Class emr_emrdashboard_aspx
        Inherits Global.EMR_EMRDashboard
        
        ''' <summary>
        ''' Becomes True once an instance has filled __stringResource and __fileDependencies, so
        ''' later constructors skip the resource read and the path wrapping.
        ''' </summary>
        Private Shared __initialized As Boolean
        
        ''' <summary>
        ''' Holds the page's string resource. FrameworkInitialize hands it to each instance with
        ''' SetStringResourcePointer, and the offsets in __RenderContent1 and __BuildControlContent2
        ''' index into it.
        ''' </summary>
        Private Shared __stringResource As Object
        
        ''' <summary>
        ''' Wrapped form of the dependency path list, built once and registered again on every
        ''' request by FrameworkInitialize.
        ''' </summary>
        Private Shared __fileDependencies As Object
        
        ''' <summary>
        ''' The base constructor runs first; then the path is set so that '~' paths resolved by this
        ''' instance are taken relative to EMR/EMRDashboard.aspx.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.AppRelativeVirtualPath = "~/EMR/EMRDashboard.aspx"
            ' The shared fields are filled only on the first construction; every later instance
            ' reads the cached values in FrameworkInitialize instead of reading them again.
            If Not Global.ASP.emr_emrdashboard_aspx.__initialized Then
                Global.ASP.emr_emrdashboard_aspx.__stringResource = Me.ReadStringResource
                ' Lists the page, its master page, the two user controls and their code files,
                ' eight paths in all; an edit to any of them makes the cached page type stale. A
                ' file added to the page or master belongs in this list too.
                Global.ASP.emr_emrdashboard_aspx.__fileDependencies = Me.GetWrappedFileDependencies(New String() {"~/EMR/EMRDashboard.aspx", "~/EMR/DoctorHome.master", "~/EMR/DoctorHome.master.vb", "~/UIComponents/Alerts.ascx", "~/UIComponents/Alerts.ascx.vb", "~/UIComponents/ToolBar.ascx", "~/UIComponents/ToolBar.ascx.vb", "~/EMR/EMRDashboard.aspx.vb"})
                Global.ASP.emr_emrdashboard_aspx.__initialized = true
            End If
            ' ScriptTimeout is counted in seconds and goes through Server, so it is applied again
            ' each time an instance is constructed, not once per application.
            Me.Server.ScriptTimeout = 30000000
        End Sub
        
        ''' <summary>
        ''' Returning False turns off automatic wiring of handlers by name, so a method such as
        ''' Page_Load runs only if it is attached explicitly, for example with a Handles clause.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return false
            End Get
        End Property
        
        ''' <summary>
        ''' Content builder for the Masterhead region: it adds no child controls and instead gives
        ''' the container a render delegate, so __RenderContent1 writes that region's markup at
        ''' render time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlContent1(ByVal __ctrl As Global.System.Web.UI.Control)
            __ctrl.SetRenderMethodDelegate(New Global.System.Web.UI.RenderMethod(AddressOf Me.__RenderContent1))
        End Sub
        
        ''' <summary>
        ''' Writes the Masterhead markup in a fixed order of resource slice, date, literal, date,
        ''' resource slice, session value, resource slice; the dynamic values land inside the script
        ''' text the slices open.
        ''' </summary>
        Private Sub __RenderContent1(ByVal __w As Global.System.Web.UI.HtmlTextWriter, ByVal parameterContainer As Global.System.Web.UI.Control)
            ' The resource reads must stay contiguous. 0+109 = 109, 109+273 = 382, and
            ' 382+17 = 399, which is where the literal in __BuildControlContent2 starts.
            ' Changing any length means shifting every later offset.
            Me.WriteUTF8ResourceString(__w, 0, 109, true)
            ' Because the format uses InvariantCulture, the '/' in the pattern always renders as a
            ' slash. Day and month are padded to two digits and the year has four, whatever
            ' culture the server runs under.
            __w.Write(Global.System.DateTime.Today.ToString("dd/MM/yyyy", Global.System.Globalization.CultureInfo.InvariantCulture))
            ' Closes the quoted argument and call that the first slice opens, ends the line, then
            ' starts a jQuery .val(' call on the txtTDate element, so the date written next
            ' becomes that field's value.
            __w.Write("'"&Global.Microsoft.VisualBasic.ChrW(41)&";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            $("&Global.Microsoft.VisualBasic.ChrW(39)&Global.Microsoft.VisualBasic.ChrW(35)&"txtTDate"&Global.Microsoft.VisualBasic.ChrW(39)&").val("&Global.Microsoft.VisualBasic.ChrW(39))
            ' Same format as the first date; the closing quote and parenthesis for this value must
            ' come from the start of the resource slice at offset 109.
            __w.Write(Global.System.DateTime.Today.ToString("dd/MM/yyyy", Global.System.Globalization.CultureInfo.InvariantCulture))
            Me.WriteUTF8ResourceString(__w, 109, 273, true)
            ' Session returns Object, so the Write(Object) overload writes its ToString text; when
            ' the key is missing the value is Nothing and nothing is written between the two
            ' slices.
            __w.Write(Session("DoCode"))
            Me.WriteUTF8ResourceString(__w, 382, 17, true)
        End Sub
        
        ''' <summary>
        ''' Builds the dashboard container div. It is the first server child inside the UpdatePanel
        ''' template and keeps the default client-id mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControldivDashBoard() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divDashBoard = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "divDashBoard"
            ' The style value spans a line break and indentation; CSS treats these as whitespace,
            ' so the rules are read as one declaration list.
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "background-position: bottom; width: 103%; padding-left: 5px;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                margin-top: 0px;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            ' The div's only child is a whitespace literal, so any dashboard content has to be
            ' added later by page code or client script.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds an element with the iframe tag even though the member name says Div; it starts
        ''' hidden and has a static client id so script can find it and show it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlDivEclaimUpload() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("iframe")
            Me.DivEclaimUpload = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "DivEclaimUpload"
            ' Static mode renders the client id as exactly DivEclaimUpload, with no prefixes from
            ' the master page or content container.
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                margin-top: 2%; width: 80%; height: 80%;")
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds a server-side hidden input. No ClientIDMode is set, so unlike the hdn_ fields its
        ''' client id follows the inherited mode and may carry container prefixes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhidCurpage() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Me.hidCurpage = __ctrl
            __ctrl.TemplateControl = Me
            ' The type attribute is set before the ID; the order of these two calls does not
            ' affect the rendered markup.
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ID = "hidCurpage"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the Next button as an input with type button, so clicking it does not submit the
        ''' form; any paging action has to come from client script.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlbtnNext() As Global.System.Web.UI.HtmlControls.HtmlInputButton
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton
            Me.btnNext = __ctrl
            ' Unlike most builders here, neither button builder sets TemplateControl; each returns
            ' a control whose ID is set last.
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.Value = "Next"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            __ctrl.ID = "btnNext"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Same shape as the Next builder but labelled Prev; divButtons adds it after Next, so Next
        ''' renders first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlbtnPrev() As Global.System.Web.UI.HtmlControls.HtmlInputButton
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton
            Me.btnPrev = __ctrl
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
            __ctrl.Value = "Prev"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            __ctrl.ID = "btnPrev"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the paging button container, hidden on load, holding Next then Prev separated by
        ''' whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControldivButtons() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.divButtons = __ctrl
            __ctrl.TemplateControl = Me
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "DivButtonClass")
            __ctrl.ID = "divButtons"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                border-color: brown;")
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlInputButton
            ' The AddParsedSubObject calls decide child order, and that order is the rendered
            ' order; swapping them swaps the buttons on screen.
            __ctrl1 = Me.__BuildControlbtnNext
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "))
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputButton
            __ctrl2 = Me.__BuildControlbtnPrev
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds the UpdatePanel's content: the dashboard div, a filter div, the eclaim frame, a
        ''' plain hidden input, hidCurpage and the button container, added in that order between
        ''' whitespace literals.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control2(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl1 = Me.__BuildControldivDashBoard
            __parser.AddParsedSubObject(__ctrl1)
            ' The filter div is plain markup inside a literal, not a server control, so page code
            ' cannot reach it through a member.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"dataTables_filter"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl2 = Me.__BuildControlDivEclaimUpload
            __parser.AddParsedSubObject(__ctrl2)
            ' hidLastCount is also plain markup with a starting value of -1; it exists only on the
            ' client, and no server member refers to it.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            <input type="&Global.Microsoft.VisualBasic.ChrW(34)&"hidden"&Global.Microsoft.VisualBasic.ChrW(34)&" id="&Global.Microsoft.VisualBasic.ChrW(34)&"hidLastCount"&Global.Microsoft.VisualBasic.ChrW(34)&" value="&Global.Microsoft.VisualBasic.ChrW(34)&"-1"&Global.Microsoft.VisualBasic.ChrW(34)&" />"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl3 = Me.__BuildControlhidCurpage
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"            "))
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl4 = Me.__BuildControldivButtons
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
        End Sub
        
        ''' <summary>
        ''' Builds the UpdatePanel whose template holds the dashboard area, so a partial postback
        ''' re-renders only what __BuildControl__control2 creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlUpdatePanel1() As Global.System.Web.UI.UpdatePanel
            Dim __ctrl As Global.System.Web.UI.UpdatePanel
            __ctrl = New Global.System.Web.UI.UpdatePanel
            Me.UpdatePanel1 = __ctrl
            __ctrl.TemplateControl = Me
            ' The template is a delegate to __BuildControl__control2, so those controls are
            ' created when the panel instantiates its template, not when this builder runs.
            __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control2))
            __ctrl.ID = "UpdatePanel1"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds a server Button with empty text and a static id, placed inside the hdnbutton div
        ''' that is hidden by its inline style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhidden_button() As Global.System.Web.UI.WebControls.Button
            Dim __ctrl As Global.System.Web.UI.WebControls.Button
            __ctrl = New Global.System.Web.UI.WebControls.Button
            Me.hidden_button = __ctrl
            __ctrl.TemplateControl = Me
            ' Applies the skin from the page's style sheet theme, if any, before the ID and Text
            ' are set.
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "hidden_button"
            __ctrl.Text = ""
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Hidden field with a static id so client script can read or set hdn_banner by that exact
        ''' id across postbacks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhdn_banner() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Me.hdn_banner = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hdn_banner"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Hidden field hdn_value, built the same way: static id and an explicit hidden type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhdn_value() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Me.hdn_value = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hdn_value"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Hidden field hdn_url, built the same way as the other hdn_ fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhdn_url() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Me.hdn_url = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hdn_url"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Hidden field hdnpath; the same shape again, so its value can be read on the server
        ''' through the hdnpath member.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhdnpath() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
            Me.hdnpath = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "hdnpath"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds a submit Button labelled Add New Request that runs client script before it posts
        ''' back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlhdnbtnClick() As Global.System.Web.UI.WebControls.Button
            Dim __ctrl As Global.System.Web.UI.WebControls.Button
            __ctrl = New Global.System.Web.UI.WebControls.Button
            Me.hdnbtnClick = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "hdnbtnClick"
            __ctrl.Text = "Add New Request"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            ' The script has no return statement, so GetData's return value cannot cancel the
            ' postback; the click always submits after the call unless GetData throws.
            __ctrl.OnClientClick = "GetData();"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Second button with the same label and class but no client script, so a click posts back
        ''' without calling GetData first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControlbtn_addnewrequest() As Global.System.Web.UI.WebControls.Button
            Dim __ctrl As Global.System.Web.UI.WebControls.Button
            __ctrl = New Global.System.Web.UI.WebControls.Button
            Me.btn_addnewrequest = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ApplyStyleSheetSkin(Me)
            __ctrl.ID = "btn_addnewrequest"
            __ctrl.Text = "Add New Request"
            CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Builds an empty div with a static id; its only child is whitespace, so any data shown in
        ''' it must be put there later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControllitData() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
            Me.litData = __ctrl
            __ctrl.TemplateControl = Me
            __ctrl.ID = "litData"
            __ctrl.ClientIDMode = Global.System.Web.UI.ClientIDMode.Static
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Content builder for DoctorContentPlaceHolder: a resource literal, the UpdatePanel,
        ''' message divs, then the hidden-area controls, in rendered order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlContent2(ByVal __ctrl As Global.System.Web.UI.Control)
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            ' Takes 93 characters starting at offset 399, which is where the Masterhead slices
            ' end, so it covers offsets 399 to 491 of the shared resource.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(399, 93, true))
            Dim __ctrl1 As Global.System.Web.UI.UpdatePanel
            __ctrl1 = Me.__BuildControlUpdatePanel1
            __parser.AddParsedSubObject(__ctrl1)
            ' The save and error message divs are plain markup with empty style attributes; only
            ' the hdnbutton div that opens at the end is hidden inline.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div class="&Global.Microsoft.VisualBasic.ChrW(34)&"Clear"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"divSaveMessage"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        Data saved successfully"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"divErrorMessage"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <div id="&Global.Microsoft.VisualBasic.ChrW(34)&"hdnbutton"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"display: none"&Global.Microsoft.VisualBasic.ChrW(34)&">"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl2 As Global.System.Web.UI.WebControls.Button
            __ctrl2 = Me.__BuildControlhidden_button
            __parser.AddParsedSubObject(__ctrl2)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl3 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl3 = Me.__BuildControlhdn_banner
            __parser.AddParsedSubObject(__ctrl3)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl4 = Me.__BuildControlhdn_value
            __parser.AddParsedSubObject(__ctrl4)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl5 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl5 = Me.__BuildControlhdn_url
            __parser.AddParsedSubObject(__ctrl5)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
            __ctrl6 = Me.__BuildControlhdnpath
            __parser.AddParsedSubObject(__ctrl6)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl7 As Global.System.Web.UI.WebControls.Button
            __ctrl7 = Me.__BuildControlhdnbtnClick
            __parser.AddParsedSubObject(__ctrl7)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl8 As Global.System.Web.UI.WebControls.Button
            __ctrl8 = Me.__BuildControlbtn_addnewrequest
            __parser.AddParsedSubObject(__ctrl8)
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "))
            Dim __ctrl9 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
            __ctrl9 = Me.__BuildControllitData
            __parser.AddParsedSubObject(__ctrl9)
            ' Closes the hdnbutton div after litData and adds a framerequest iframe of 700 by 500
            ' that starts hidden; it is plain markup, not a server control.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    </div>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    <iframe id="&Global.Microsoft.VisualBasic.ChrW(34)&"framerequest"&Global.Microsoft.VisualBasic.ChrW(34)&" width="&Global.Microsoft.VisualBasic.ChrW(34)&"700"&Global.Microsoft.VisualBasic.ChrW(34)&" height="&Global.Microsoft.VisualBasic.ChrW(34)&"500"&Global.Microsoft.VisualBasic.ChrW(34)&" style="&Global.Microsoft.VisualBasic.ChrW(34)&"display: none;"&Global.Microsoft.VisualBasic.ChrW(34)&"></iframe>"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
        End Sub
        
        ''' <summary>
        ''' Sets page-level properties and registers both content templates. The master page must be
        ''' chosen here, before the page is added to the control tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControlTree(ByVal __ctrl As emr_emrdashboard_aspx)
            __ctrl.Title = ""
            __ctrl.MasterPageFile = "~/EMR/DoctorHome.master"
            ' Culture is set before the templates are registered, so the culture is in place
            ' before any content template builds its controls or writes text.
            Me.InitializeCulture
            ' The two names must match ContentPlaceHolder IDs in DoctorHome.master; a name with no
            ' matching placeholder makes the page fail at run time.
            Me.AddContentTemplate("Masterhead", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent1)))
            Me.AddContentTemplate("DoctorContentPlaceHolder", New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControlContent2)))
            Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
            ' Whitespace literals from the page file itself; all real content goes through the two
            ' content templates above.
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
            __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)))
        End Sub
        
        ''' <summary>
        ''' The order matters: the resource pointer has to be set before any template reads resource
        ''' offsets, and the tree has to exist before dependencies and validation are added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize
            ' Passes the shared resource with a starting offset of zero, so the offsets used in
            ' both content builders count from the start of the resource.
            Me.SetStringResourcePointer(Global.ASP.emr_emrdashboard_aspx.__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the shared path list on this instance, so edits to any listed file mark
            ' the page as stale.
            Me.AddWrappedFileDependencies(Global.ASP.emr_emrdashboard_aspx.__fileDependencies)
            ' Turns on request validation for this request; form, query string and cookie values
            ' are checked when they are first read.
            Me.Request.ValidateInput
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function GetTypeHashCode() As Integer
            Return -1938253250
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
Namespace __ASP
    
    ''' <summary>
    ''' Factory that creates the page type through a direct constructor call; its private
    ''' constructor means it is only used through its shared member.
    ''' </summary>
    Friend Class FastObjectFactory_app_web_emrdashboard_aspx_24f97c27
        
        Private Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Returns a new instance typed as Object; each call builds a fresh page, and that
        ''' constructor runs the shared one-time setup only on the first call.
        ''' </summary>
        Public Shared Function Create_ASP_emr_emrdashboard_aspx() As Object
            Return New Global.ASP.emr_emrdashboard_aspx
        End Function
    End Class
End Namespace
