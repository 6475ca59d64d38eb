Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    Private Shared __stringResource As Object
    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLaboratory() As System.Web.UI.HtmlControls.HtmlForm
        Dim result As System.Web.UI.HtmlControls.HtmlForm
        Dim laboratoryForm As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        Laboratory = laboratoryForm
        laboratoryForm.ID = "Laboratory"
        Dim scriptManager1Ctrl As System.Web.UI.ScriptManager
        Dim hdnExtLabRequestCtrl, hdnDigitalPrintCtrl, hdnDraftCtrl, hdnPrevDraftCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim updatePanel2Ctrl As System.Web.UI.UpdatePanel
        Dim capMaxcreditLimitCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim lblMaxCreditLimitCtrl, lblProCountCtrl As System.Web.UI.WebControls.Label
        Dim hdnProCountCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim btnCeedCtrl As System.Web.UI.HtmlControls.HtmlButton
        Dim updateProgress1Ctrl As System.Web.UI.UpdateProgress
        Dim btnEmailReqCtrl, btnShowPrintCtrl As System.Web.UI.HtmlControls.HtmlButton
        Dim btSaveCtrl, btCanceleAuthCtrl As System.Web.UI.WebControls.Button
        Dim confirmValueCtrl, hdnprocdateCtrl, hdnToothNoEntryCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim divconfirmInsFileCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim updatePanel4Ctrl As System.Web.UI.UpdatePanel
        Dim divAddTemplateCtrl, lblTitleCtrl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim hdnActualRateCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim updatePanel1Ctrl As System.Web.UI.UpdatePanel
        Dim hidProdescCtrl, hidValidationMessageCtrl, hidSlnoCtrl, hdnDecimalValCtrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim parser As System.Web.UI.IParserAccessor = laboratoryForm
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        scriptManager1Ctrl = __BuildControlScriptManager1()
        parser.AddParsedSubObject(scriptManager1Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        "))
        updateProgress1Ctrl = __BuildControlupdateProgress1()
        parser.AddParsedSubObject(updateProgress1Ctrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24287, 5642, True))
        lblTitleCtrl = __BuildControllblTitle()
        parser.AddParsedSubObject(lblTitleCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(29929, 698, True))
        hdnActualRateCtrl = __BuildControlhdnActualRate()
        parser.AddParsedSubObject(hdnActualRateCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))
        updatePanel1Ctrl = __BuildControlUpdatePanel1()
        parser.AddParsedSubObject(updatePanel1Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & "           " & vbCrLf & "            "))
        hidProdescCtrl = __BuildControlhidProdesc()
        parser.AddParsedSubObject(hidProdescCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hidValidationMessageCtrl = __BuildControlhidValidationMessage()
        parser.AddParsedSubObject(hidValidationMessageCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hidSlnoCtrl = __BuildControlhidSlno()
        parser.AddParsedSubObject(hidSlnoCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnDecimalValCtrl = __BuildControlhdnDecimalVal()
        parser.AddParsedSubObject(hdnDecimalValCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnExtLabRequestCtrl = __BuildControlhdnExtLabRequest()
        parser.AddParsedSubObject(hdnExtLabRequestCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnDigitalPrintCtrl = __BuildControlhdnDigitalPrint()
        parser.AddParsedSubObject(hdnDigitalPrintCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnDraftCtrl = __BuildControlhdnDraft()
        parser.AddParsedSubObject(hdnDraftCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnPrevDraftCtrl = __BuildControlhdnPrevDraft()
        parser.AddParsedSubObject(hdnPrevDraftCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        updatePanel2Ctrl = __BuildControlUpdatePanel2()
        parser.AddParsedSubObject(updatePanel2Ctrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(30627, 374, True))
        capMaxcreditLimitCtrl = __BuildControlcapMaxcreditLimit()
        parser.AddParsedSubObject(capMaxcreditLimitCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        lblMaxCreditLimitCtrl = __BuildControllblMaxCreditLimit()
        parser.AddParsedSubObject(lblMaxCreditLimitCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31001, 320, True))
        lblProCountCtrl = __BuildControllblProCount()
        parser.AddParsedSubObject(lblProCountCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
        hdnProCountCtrl = __BuildControlhdnProCount()
        parser.AddParsedSubObject(hdnProCountCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            "))
        btnCeedCtrl = __BuildControlbtnCeed()
        parser.AddParsedSubObject(btnCeedCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        btnEmailReqCtrl = __BuildControlbtnEmailReq()
        parser.AddParsedSubObject(btnEmailReqCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "             "))
        btnShowPrintCtrl = __BuildControlbtnShowPrint()
        parser.AddParsedSubObject(btnShowPrintCtrl)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(31321, 426, True))
        btSaveCtrl = __BuildControlbtSave()
        parser.AddParsedSubObject(btSaveCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        btCanceleAuthCtrl = __BuildControlbtCanceleAuth()
        parser.AddParsedSubObject(btCanceleAuthCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <div id=""divconfirmation"" title=""Confirmation"" style=""width: 20%; text-align: left; padding-top: 0%; padding-bottom: 2%; font-size: 12px; font-weight: bold; margin-top: 0px; display: none;"">" & vbCrLf & "            </div>" & vbCrLf & "            "))
        confirmValueCtrl = __BuildControlconfirm_value()
        parser.AddParsedSubObject(confirmValueCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        hdnprocdateCtrl = __BuildControlhdnprocdate()
        parser.AddParsedSubObject(hdnprocdateCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & vbCrLf & "            "))
        hdnToothNoEntryCtrl = __BuildControlhdnToothNoEntry()
        parser.AddParsedSubObject(hdnToothNoEntryCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <input type=""button"" class=""editbtn NewButton"" style=""padding: 1px; display: none;""" & vbCrLf & "                id=""Btnedit"" />" & vbCrLf & "            "))
        divconfirmInsFileCtrl = __BuildControldivconfirmInsFile()
        parser.AddParsedSubObject(divconfirmInsFileCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        <div id=""divOverlayAdvice"" class=""ui-widget-overlay ui-front"" style=""display: none;"">" & vbCrLf & "        </div>" & vbCrLf & "        <div id=""divPathologyExam"" style=""display: none; z-index: 1000;"" class=""LGBorder "">" & vbCrLf & "            "))
        updatePanel4Ctrl = __BuildControlUpdatePanel4()
        parser.AddParsedSubObject(updatePanel4Ctrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "        "))
        divAddTemplateCtrl = __BuildControldivAddTemplate()
        parser.AddParsedSubObject(divAddTemplateCtrl)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        result = laboratoryForm
        Return result
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As emr_investigation_aspx)
        InitializeCulture()
        Dim laboratoryForm As System.Web.UI.HtmlControls.HtmlForm = __BuildControlLaboratory()
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(laboratoryForm)
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
    End Sub

    Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.WriteUTF8ResourceString(__w, 31747, 2320, True)
        __w.Write(JsRequestValue("Draft"))
        Me.WriteUTF8ResourceString(__w, 34067, 2155, True)
        __w.Write(JsRequestValue("OrderFrom"))
        Me.WriteUTF8ResourceString(__w, 36222, 2081, True)
        __w.Write(JsRequestValue("pt_No"))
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
        __w.Write("' + '&OpnKey=' + $(""#hdnOpnKey"").val() + ""&DoCode="" + '")
        __w.Write(JsRequestValue("DoCode"))
        Me.WriteUTF8ResourceString(__w, 48203, 1298, True)
        __w.Write(JsRequestValue("OPIP"))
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
        parameterContainer.Controls(0).RenderControl(__w)
        __w.Write(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
    End Sub

    Private Function JsRequestValue(ByVal name As String) As String
        Return System.Web.HttpUtility.JavaScriptStringEncode(Request(name))
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 1928027133
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_investigation_aspx_24f97c27
    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_emr_investigation_aspx() As Object
        Return New Global.ASP.emr_investigation_aspx()
    End Function
End Class
End Namespace
