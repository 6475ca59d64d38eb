Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    ''' <summary>
    ''' Shared by every instance of the page and handed to SetStringResourcePointer during
    ''' FrameworkInitialize, so the resource-based literals and UTF-8 writes below read from it.
    ''' </summary>
    Private Shared __stringResource As Object
    ''' <summary>
    ''' Shared across instances and passed to AddWrappedFileDependencies once the control tree is
    ''' built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the server form holding the page's body markup, adding children in the order they
    ''' appear in the output. Static text goes in as LiteralControl instances or as resource-based
    ''' literals, and named server controls come from their own __BuildControl methods. The finished
    ''' form becomes the page's only parsed child in __BuildControlTree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLaboratory() As System.Web.UI.HtmlControls.HtmlForm
        Dim laboratoryForm As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        ' Stores the form in the Laboratory member before its children are added, so page code can
        ' reach it by that name.
        Laboratory = laboratoryForm
        laboratoryForm.ID = "Laboratory"
        ' Children are added through IParserAccessor.AddParsedSubObject, the same route the markup
        ' parser uses, so each one lands in the form's Controls collection in call order.
        Dim parser As System.Web.UI.IParserAccessor = laboratoryForm
        ' Whitespace literals keep the rendered HTML indented as in the markup. Dropping them
        ' changes only layout text, not behaviour.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlScriptManager1())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControlupdateProgress1())
        ' Larger static blocks are read from the page's string resource by offset and length
        ' rather than held as string constants; True marks the slice as ASCII-only.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24287, 5642, True))
        parser.AddParsedSubObject(__BuildControllblTitle())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29929, 698, True))
        parser.AddParsedSubObject(__BuildControlhdnActualRate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        parser.AddParsedSubObject(__BuildControlUpdatePanel1())
        ' This literal closes two div elements opened inside earlier literal text, so the nesting
        ' only balances if the neighbouring literals stay in this order.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "           " & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhidProdesc())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhidValidationMessage())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhidSlno())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnDecimalVal())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnExtLabRequest())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnDigitalPrint())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnDraft())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnPrevDraft())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlUpdatePanel2())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30627, 374, True))
        parser.AddParsedSubObject(__BuildControlcapMaxcreditLimit())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControllblMaxCreditLimit())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31001, 320, True))
        parser.AddParsedSubObject(__BuildControllblProCount())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        parser.AddParsedSubObject(__BuildControlhdnProCount())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlbtnCeed())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlbtnEmailReq())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))
        parser.AddParsedSubObject(__BuildControlbtnShowPrint())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31321, 426, True))
        parser.AddParsedSubObject(__BuildControlbtSave())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlbtCanceleAuth())
        ' Emits a hidden confirmation div as plain HTML; it is not a server control, so server
        ' code cannot reach it by ID.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""divconfirmation"" title=""Confirmation"" style=""width: 20%; text-align: left; padding-top: 0%; padding-bottom: 2%; font-size: 12px; font-weight: bold; margin-top: 0px; display: none;"">" & vbCrLf & "            </div>" & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlconfirm_value())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnprocdate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlhdnToothNoEntry())
        ' The Btnedit input is plain client-side markup, hidden by inline style and invisible to
        ' server code.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <input type=""button"" class=""editbtn NewButton"" style=""padding: 1px; display: none;""" & vbCrLf & "                id=""Btnedit"" />" & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControldivconfirmInsFile())
        ' Opens divPathologyExam, hidden by default, and UpdatePanel4 is placed inside it; the
        ' next literal closes that div.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div id=""divOverlayAdvice"" class=""ui-widget-overlay ui-front"" style=""display: none;"">" & vbCrLf & "        </div>" & vbCrLf & "        <div id=""divPathologyExam"" style=""display: none; z-index: 1000;"" class=""LGBorder "">" & vbCrLf & "            "))
        parser.AddParsedSubObject(__BuildControlUpdatePanel4())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        parser.AddParsedSubObject(__BuildControldivAddTemplate())
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return laboratoryForm
    End Function

    ''' <summary>
    ''' Builds the whole page tree: culture first, then the form as the single child, then a render
    ''' delegate that takes over output.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As emr_investigation_aspx)
        ' Runs before any child control is created, so culture-dependent settings are in place
        ' while the tree is built.
        InitializeCulture()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(__BuildControlLaboratory())
        ' With this delegate set, the page writes its output through __Render__control1 instead of
        ' rendering its children directly.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    ''' <summary>
    ''' Writes the full page: static script and markup slices from the resource, interleaved with
    ''' request values placed inside single-quoted JavaScript literals, then the server form, then
    ''' the closing body and html tags. Request lookups ignore key case, so PT_NO, pt_No and Pt_No
    ''' all read the same value.
    ''' </summary>
    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 31747, 2320, True)
        __w.Write(JsRequestValue("Draft"))
        Me.WriteUTF8ResourceString(__w, 34067, 2155, True)
        __w.Write(JsRequestValue("OrderFrom"))
        Me.WriteUTF8ResourceString(__w, 36222, 2081, True)
        __w.Write(JsRequestValue("pt_No"))
        ' The quote at the start of each of these strings closes the literal opened before the
        ' previous value. For example, VisitNo=12 gives var VisitNo = '12'; in the script.
        __w.Write("';" & vbCrLf & "                var VisitNo = '")
        __w.Write(JsRequestValue("VisitNo"))
        __w.Write("';" & vbCrLf & "                var DoCode = '")
        __w.Write(JsRequestValue("DoCode"))
        __w.Write("';" & vbCrLf & "                var VisitDate = '")
        __w.Write(JsRequestValue("VisitDate"))
        __w.Write("';" & vbCrLf & "                var cvslno = '")
        __w.Write(JsRequestValue("cvslno"))
        Me.WriteUTF8ResourceString(__w, 38303, 1557, True)
        __w.Write(JsRequestValue("AutoSearch"))
        Me.WriteUTF8ResourceString(__w, 39860, 1305, True)
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 41165, 6672, True)
        __w.Write(JsRequestValue("IPNo"))
        __w.Write("' + ""&PT_NO="" + '")
        __w.Write(JsRequestValue("PT_NO"))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 47837, 366, True)
        __w.Write(JsRequestValue("PT_NO"))
        ' Unlike DoCode, which is fixed into the script at render time, the OpnKey part is read in
        ' the browser from the hdnOpnKey element when the line runs.
        __w.Write("' + '&OpnKey=' + $(""#hdnOpnKey"").val() + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 48203, 1298, True)
        __w.Write(JsRequestValue("OPIP"))
        ' When callfrom is IP or DS, the script builds a PrintPreview URL with Callfrom=IP
        ' whatever the original value was. For example, DS still produces Callfrom=IP.
        __w.Write("';" & vbCrLf & "                    var url = """";" & vbCrLf & "                    if (callfrom == ""IP"" || callfrom == ""DS"") {" & vbCrLf & "                        url = ""../EMR/PrintPreview.aspx?Page=INVESTIGATIONDET&Callfrom=IP&IPNo="" + '")
        __w.Write(JsRequestValue("IPNo"))
        __w.Write("' + ""&PT_NO="" + '")
        __w.Write(JsRequestValue("PT_NO"))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 49501, 279, True)
        __w.Write(JsRequestValue("PT_NO"))
        __w.Write("' + '&OpnKey=' + $(""#hdnOpnKey"").val() + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 49780, 1704, True)
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 51484, 440, True)
        __w.Write(JsRequestValue("DoCode"))
        ' Outside the ShowAll case, the template request goes to AjaxRequest.aspx with the
        ' EMR-LoadInvgstTemplate type and the current DoCode.
        __w.Write("' + ""&ShowAll=true"";" & vbCrLf & "                }" & vbCrLf & "                else {" & vbCrLf & "                    RequestUrl = ""../AjaxRequest.aspx?ReqType=EMR-LoadInvgstTemplate&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 51924, 273, True)
        __w.Write(JsRequestValue("OPIP"))
        Me.WriteUTF8ResourceString(__w, 52197, 1122, True)
        __w.Write(JsRequestValue("VisitDate"))
        Me.WriteUTF8ResourceString(__w, 53319, 1771, True)
        __w.Write(JsRequestValue("OPIP"))
        Me.WriteUTF8ResourceString(__w, 55090, 1926, True)
        __w.Write(JsRequestValue("AutoSearch"))
        ' The encoded AutoSearch value is compared with "Y" in the script. For example,
        ' AutoSearch=Y renders if ('Y' == "Y") and triggers a click on btnSearch; any other value,
        ' or none, skips it.
        __w.Write("' == ""Y"") {" & vbCrLf & "                    $('#btnSearch').click();" & vbCrLf & "                }" & vbCrLf & "            });" & vbCrLf & vbCrLf & "            $('body').on('click', '.DisSumTmp', '', function () {" & vbCrLf & "                var type1 = ""EMROTHERINVGST"";" & vbCrLf & "                var docode = '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 57016, 6049, True)
        __w.Write(JsRequestValue("Pt_No"))
        __w.Write("' + ""&VisitNo="" + '")
        __w.Write(JsRequestValue("VisitNo"))
        __w.Write("' + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 63065, 20533, True)
        __w.Write(JsRequestValue("Pt_No"))
        __w.Write("';" & vbCrLf & "                            paramData.docode = '")
        __w.Write(JsRequestValue("DoCode"))
        __w.Write("';" & vbCrLf & "                            paramData.visitno = '")
        __w.Write(JsRequestValue("visitno"))
        Me.WriteUTF8ResourceString(__w, 83598, 5883, True)
        __w.Write(JsRequestValue("VisitDate"))
        Me.WriteUTF8ResourceString(__w, 89481, 6045, True)
        __w.Write(JsRequestValue("Pt_No"))
        __w.Write("';" & vbCrLf & "            paramData.doCode = '")
        __w.Write(JsRequestValue("DoCode"))
        __w.Write("';" & vbCrLf & "            paramData.visitNo = '")
        __w.Write(JsRequestValue("VisitNo"))
        Me.WriteUTF8ResourceString(__w, 95526, 18328, True)
        ' Renders the form built in __BuildControlLaboratory, which is the page's first and only
        ' child. It comes after the script text, so those scripts appear in the output before the
        ' form markup.
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Reads a request value by name and applies JavaScriptStringEncode, which escapes quotes,
    ''' backslashes and control characters so the value cannot end the surrounding '...' literal
    ''' early.
    ''' </summary>
    Private Function JsRequestValue(ByVal name As String) As String
        Return System.Web.HttpUtility.JavaScriptStringEncode(Request(name))
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        ' The base initialization runs first, and the string resource pointer must be set before
        ' the tree is built, because the resource-based literals read from it.
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Enables request validation for the request collections. Checks run when values are read,
        ' such as during rendering through JsRequestValue, and markup-like input then raises an
        ' exception instead of being written.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed value that is the same on every call and for every instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1928027133
    End Function

    ''' <summary>
    ''' Adds nothing beyond the base request processing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
''' <summary>
''' Holds a shared factory method that creates the page without reflection.
''' </summary>
Friend Class FastObjectFactory_app_web_investigation_aspx_24f97c27
    ''' <summary>
    ''' The private constructor keeps the class from being instantiated, so it is used only through
    ''' its shared method.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns a new page instance on each call, typed as Object.
    ''' </summary>
    Public Shared Function Create_ASP_emr_investigation_aspx() As Object
        Return New Global.ASP.emr_investigation_aspx()
    End Function
End Class
End Namespace
