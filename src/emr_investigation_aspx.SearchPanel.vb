Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    ''' <summary>
    ''' hidDurationcheck starts at "0" rather than empty. Code that reads it before anything has
    ''' written to it gets "0", not the empty string that a bare hidden input would post back.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidDurationcheck() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ' The field is assigned before the other properties are set, so code-behind can reach this
        ' instance through Me.hidDurationcheck once the panel's content has been built.
        Me.hidDurationcheck = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidDurationcheck"
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' btnhidItemCommand is a type="button" input hidden with display: none. It stays in the page
    ''' markup but takes no space and cannot be seen. Because it is not a submit input, pressing it
    ''' does not post the form by itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlbtnhidItemCommand() As Global.System.Web.UI.HtmlControls.HtmlInputButton
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputButton()
        Me.btnhidItemCommand = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnhidItemCommand"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' The empty string set here is the same value an unset hidden input reports, so the assignment
    ''' only makes the starting value explicit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhiddelecteditem() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddelecteditem = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hiddelecteditem"
        ctrl.Value = ""
        Return ctrl
    End Function

    ''' <summary>
    ''' hidIndex starts at "0", like hidDurationcheck. A reader that parses it as a number on the
    ''' first postback therefore gets zero instead of an empty string.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidIndex() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidIndex = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidIndex"
        ctrl.Value = "0"
        Return ctrl
    End Function

    ''' <summary>
    ''' Unlike the hidden inputs around it, hidInserttemplate is a server Button, which renders as a
    ''' submit input by default. ApplyStyleSheetSkin lets a page theme apply its skin before the ID
    ''' and style are set. display: none keeps the button out of view while it stays in the form.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidInserttemplate() As Global.System.Web.UI.WebControls.Button
        Dim ctrl As New Global.System.Web.UI.WebControls.Button()
        Me.hidInserttemplate = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "hidInserttemplate"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "display: none;")
        Return ctrl
    End Function

    ''' <summary>
    ''' Value is set before ID here, but neither property depends on the other, so the order has no
    ''' effect.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidPdCode() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidPdCode = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = ""
        ctrl.ID = "hidPdCode"
        Return ctrl
    End Function

    ''' <summary>
    ''' This builder fills UpdatePanel1's content template, appending static markup and controls in
    ''' render order. The static pieces are consecutive slices of the page's string resource:
    ''' 818+388=1206, 1206+293=1499, 1499+278=1777, 1777+670=2447, 2447+586=3033, 3033+434=3467,
    ''' 3467+774=4241, 4241+442=4683, and the last slice ends at 4683+769=5452. Each offset must
    ''' equal the previous offset plus its length, or markup is repeated or dropped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control3(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        ' This slice starts at 818, exactly where the 818-character slice read by
        ' __BuildControl__control17 ends.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(818, 388, True))
        ' The radio list is created inside this template, so the rbtnlType field is set only once
        ' UpdatePanel1 instantiates its content.
        Dim ctrlRbtnlType As Global.System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlrbtnlType()
        parser.AddParsedSubObject(ctrlRbtnlType)
        ' InvgstTemplate is placed in a table cell styled display: none, so the button is in the
        ' markup but not shown.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td style=""background-color: white;display:none;"">" & vbCrLf & "                                            "))
        Dim ctrlInvgstTemplate As Global.System.Web.UI.HtmlControls.HtmlButton = Me.__BuildControlInvgstTemplate()
        parser.AddParsedSubObject(ctrlInvgstTemplate)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1206, 293, True))
        ' txtSearch and btnSearch sit in neighbouring cells. btnSearch is a submit input, so
        ' clicking it posts the text box value with the form.
        Dim ctrlTxtSearch As Global.System.Web.UI.HtmlControls.HtmlInputText = Me.__BuildControltxtSearch()
        parser.AddParsedSubObject(ctrlTxtSearch)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </td>" & vbCrLf & "                                        <td  style=""width:5%;"">" & vbCrLf & "                                            "))
        Dim ctrlBtnSearch As Global.System.Web.UI.HtmlControls.HtmlInputSubmit = Me.__BuildControlbtnSearch()
        parser.AddParsedSubObject(ctrlBtnSearch)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1499, 278, True))
        ' chkDispAll posts back by itself when toggled. The CheckedChanged trigger in
        ' __BuildControl__control59 turns that postback into an asynchronous refresh of this
        ' panel.
        Dim ctrlChkDispAll As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlchkDispAll()
        parser.AddParsedSubObject(ctrlChkDispAll)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1777, 670, True))
        Dim ctrlBtnclosedosage As Global.System.Web.UI.WebControls.ImageButton = Me.__BuildControlbtnclosedosage()
        parser.AddParsedSubObject(ctrlBtnclosedosage)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    "))
        ' chkShowAll is a plain HTML checkbox with no AutoPostBack. Toggling it reaches the server
        ' only when some other control posts the form.
        Dim ctrlChkShowAll As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox = Me.__BuildControlchkShowAll()
        parser.AddParsedSubObject(ctrlChkShowAll)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2447, 586, True))
        ' The hidden inputs from HdnInsSlNo through hdnSelectedId are separated only by whitespace
        ' literals. Reordering them changes the markup, but they still render nothing visible.
        Dim ctrlHdnInsSlNo As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlHdnInsSlNo()
        parser.AddParsedSubObject(ctrlHdnInsSlNo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnChanged As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnChanged()
        parser.AddParsedSubObject(ctrlHdnChanged)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnInSchemeCheck As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnInSchemeCheck()
        parser.AddParsedSubObject(ctrlHdnInSchemeCheck)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            "))
        Dim ctrlHdnICDProMapBool As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnICDProMapBool()
        parser.AddParsedSubObject(ctrlHdnICDProMapBool)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnSetICDMapping As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnSetICDMapping()
        parser.AddParsedSubObject(ctrlHdnSetICDMapping)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnShowDesc As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnShowDesc()
        parser.AddParsedSubObject(ctrlHdnShowDesc)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnRateHide As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnRateHide()
        parser.AddParsedSubObject(ctrlHdnRateHide)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnSelectedRow As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnSelectedRow()
        parser.AddParsedSubObject(ctrlHdnSelectedRow)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            "))
        Dim ctrlHdnSelectedId As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnSelectedId()
        parser.AddParsedSubObject(ctrlHdnSelectedId)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3033, 434, True))
        ' The two alert paragraphs and their hidden buttons alternate with resource slices. Each
        ' builder call must stay between the same two slices, or its element lands in a different
        ' part of the surrounding markup.
        Dim ctrlPICDMapAlertMessage As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlpICDMapAlertMessage()
        parser.AddParsedSubObject(ctrlPICDMapAlertMessage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3467, 774, True))
        Dim ctrlBtnAddUnmappedICDProc As Global.System.Web.UI.HtmlControls.HtmlInputButton = Me.__BuildControlbtnAddUnmappedICDProc()
        parser.AddParsedSubObject(ctrlBtnAddUnmappedICDProc)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4241, 442, True))
        Dim ctrlPTemplateUnmappedICDProMsg As Global.System.Web.UI.HtmlControls.HtmlGenericControl = Me.__BuildControlpTemplateUnmappedICDProMsg()
        parser.AddParsedSubObject(ctrlPTemplateUnmappedICDProMsg)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4683, 769, True))
        Dim ctrlBtnAddTempMappedIcdPro As Global.System.Web.UI.HtmlControls.HtmlInputButton = Me.__BuildControlbtnAddTempMappedIcdPro()
        parser.AddParsedSubObject(ctrlBtnAddTempMappedIcdPro)
        ' divInvgst has a fixed height of 160px with overflow-y hidden, so content taller than
        ' that is cut off rather than scrolled.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                            " & vbCrLf & "                            <div id=""divInvgst"" style=""height: 160px; overflow-y: hidden;"">" & vbCrLf & vbCrLf & "                                        "))
        ' chkSchemeOnly is added ahead of the grid inside divInvgst. Because CSS hides it, it
        ' takes none of the 160px area.
        Dim ctrlChkSchemeOnly As Global.System.Web.UI.WebControls.CheckBox = Me.__BuildControlchkSchemeOnly()
        parser.AddParsedSubObject(ctrlChkSchemeOnly)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        ' The grid's place, after chkSchemeOnly and before the hidden inputs, follows from the
        ' order of these calls, not from any markup position.
        Dim ctrlGrdItemSelection As Global.System.Web.UI.WebControls.GridView = Me.__BuildControlgrdItemSelection()
        parser.AddParsedSubObject(ctrlGrdItemSelection)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHidden1 As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlHidden1()
        parser.AddParsedSubObject(ctrlHidden1)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnInsuranceNo As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnInsuranceNo()
        parser.AddParsedSubObject(ctrlHdnInsuranceNo)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnSchemeCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnSchemeCode()
        parser.AddParsedSubObject(ctrlHdnSchemeCode)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnRoomCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnRoomCode()
        parser.AddParsedSubObject(ctrlHdnRoomCode)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnCVSlno As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnCVSlno()
        parser.AddParsedSubObject(ctrlHdnCVSlno)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnTRSlno As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnTRSlno()
        parser.AddParsedSubObject(ctrlHdnTRSlno)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHdnBedCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhdnBedCode()
        parser.AddParsedSubObject(ctrlHdnBedCode)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHidResultEntry As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidResultEntry()
        parser.AddParsedSubObject(ctrlHidResultEntry)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        ' hidDurationcheck, btnhidItemCommand, hiddelecteditem, hidIndex and hidInserttemplate all
        ' sit inside divInvgst after the grid. They are therefore re-rendered, with their current
        ' values, whenever UpdatePanel1 refreshes.
        Dim ctrlHidDurationcheck As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidDurationcheck()
        parser.AddParsedSubObject(ctrlHidDurationcheck)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlBtnhidItemCommand As Global.System.Web.UI.HtmlControls.HtmlInputButton = Me.__BuildControlbtnhidItemCommand()
        parser.AddParsedSubObject(ctrlBtnhidItemCommand)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHiddelecteditem As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhiddelecteditem()
        parser.AddParsedSubObject(ctrlHiddelecteditem)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHidIndex As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidIndex()
        parser.AddParsedSubObject(ctrlHidIndex)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        "))
        Dim ctrlHidInserttemplate As Global.System.Web.UI.WebControls.Button = Me.__BuildControlhidInserttemplate()
        parser.AddParsedSubObject(ctrlHidInserttemplate)
        ' This literal closes divInvgst. hidPdCode follows outside that div but still inside the
        ' panel template.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                            </div>   " & vbCrLf & "                             "))
        Dim ctrlHidPdCode As Global.System.Web.UI.HtmlControls.HtmlInputHidden = Me.__BuildControlhidPdCode()
        parser.AddParsedSubObject(ctrlHidPdCode)
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("                        " & vbCrLf & "                        "))
    End Sub

    ''' <summary>
    ''' Each AsyncPostBackTrigger pairs a ControlID with an event name. UpdatePanel looks up the ID
    ''' at run time, and the event name must be an event the control really has, such as ServerClick
    ''' on the HtmlInputSubmit btnSearch. A wrong ID or event name makes the UpdatePanel raise an
    ''' error instead of refreshing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control58() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "btnSearch"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control59() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "chkDispAll"
        trigger.EventName = "CheckedChanged"
        Return trigger
    End Function

    ''' <summary>
    ''' btSave and btCanceleAuth are named here only by ID and the Click event. Renaming either
    ''' control without changing these strings breaks the trigger lookup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control60() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        Return trigger
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control61() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "btCanceleAuth"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' rbtnlType already posts back through AutoPostBack. This trigger makes that selection change
    ''' refresh UpdatePanel1 asynchronously, so Loadtype's results appear without a full page
    ''' reload.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control62() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "rbtnlType"
        trigger.EventName = "SelectedIndexChanged"
        Return trigger
    End Function

    ''' <summary>
    ''' btnAddTempMappedIcdPro is hidden with display: none, yet a ServerClick it raises still comes
    ''' back as an asynchronous refresh of this panel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control63() As Global.System.Web.UI.AsyncPostBackTrigger
        Dim trigger As New Global.System.Web.UI.AsyncPostBackTrigger()
        trigger.ControlID = "btnAddTempMappedIcdPro"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' All six triggers go into the same collection. In Conditional mode a postback from any of
    ''' them refreshes UpdatePanel1. Postbacks from unlisted controls outside the panel leave its
    ''' content as last rendered, unless code calls Update.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control57(ByVal __ctrl As Global.System.Web.UI.UpdatePanelTriggerCollection)
        Dim searchTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control58()
        __ctrl.Add(searchTrigger)
        Dim dispAllTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control59()
        __ctrl.Add(dispAllTrigger)
        Dim saveTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control60()
        __ctrl.Add(saveTrigger)
        Dim cancelTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control61()
        __ctrl.Add(cancelTrigger)
        Dim typeTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control62()
        __ctrl.Add(typeTrigger)
        Dim mappedTrigger As Global.System.Web.UI.AsyncPostBackTrigger = Me.__BuildControl__control63()
        __ctrl.Add(mappedTrigger)
    End Sub

    ''' <summary>
    ''' The content template holds __BuildControl__control3 as a delegate. The search controls, grid
    ''' and hidden inputs are created when UpdatePanel1 instantiates its template, not while this
    ''' function runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanel1() As Global.System.Web.UI.UpdatePanel
        Dim ctrl As New Global.System.Web.UI.UpdatePanel()
        ' The field is set before the template exists, so Me.UpdatePanel1 is usable even before
        ' its content controls are created.
        Me.UpdatePanel1 = ctrl
        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control3))
        ctrl.ID = "UpdatePanel1"
        ' Conditional mode limits partial refreshes to postbacks from the listed triggers, from
        ' the panel's own child controls, or from an explicit Update call.
        ctrl.UpdateMode = Global.System.Web.UI.UpdatePanelUpdateMode.Conditional
        ' Triggers hold only control IDs, so the controls they name do not need to exist yet when
        ' this runs.
        Me.__BuildControl__control57(ctrl.Triggers)
        Return ctrl
    End Function

    ''' <summary>
    ''' hidProdesc, hidValidationMessage and hidSlno all start with an explicit empty value, which
    ''' is also what they post back until something writes to them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidProdesc() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidProdesc = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = ""
        ctrl.ID = "hidProdesc"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidValidationMessage() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidValidationMessage = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = ""
        ctrl.ID = "hidValidationMessage"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhidSlno() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hidSlno = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.Value = ""
        ctrl.ID = "hidSlno"
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnDecimalVal, hdnExtLabRequest, hdnDigitalPrint, hdnDraft and hdnPrevDraft set no Value, so
    ''' each posts back an empty string until it is written.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDecimalVal() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnDecimalVal = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDecimalVal"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnExtLabRequest() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnExtLabRequest = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnExtLabRequest"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDigitalPrint() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnDigitalPrint = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDigitalPrint"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnDraft() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnDraft = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnDraft"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnPrevDraft() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnPrevDraft = ctrl
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnPrevDraft"
        Return ctrl
    End Function

    ''' <summary>
    ''' The legend is fixed markup: a 16 by 16 bulb icon followed by its caption. The same caption
    ''' is repeated in the title attribute, so it also shows as a tooltip.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivLegendICDMap() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divLegendICDMap = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "InvLegend ClsLegendLengthICD")
        ctrl.ID = "divLegendICDMap"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "ICD Mapped Investigations")
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                <img src=""../img/Suggestion_Bulb.png"" style=""width: 16px; height: 16px;"" />ICD Mapped Investigations" & vbCrLf & "                                            "))
        Return ctrl
    End Function

    ''' <summary>
    ''' hdnShowHideRateField and hdnApplyAll set TemplateControl like the inputs in the panel
    ''' template. Like the plain hidden inputs above, they start with no value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnShowHideRateField() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnShowHideRateField = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnShowHideRateField"
        Return ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlhdnApplyAll() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hdnApplyAll = ctrl
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnApplyAll"
        Return ctrl
    End Function

    ''' <summary>
    ''' These use the same CSS classes as __BuildControl__control11 and __BuildControl__control12,
    ''' so whichever styles they are applied to look like the ones those builders set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.CssClass = "TableHead"
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
        __ctrl.CssClass = "TableData FS11"
    End Sub

    ''' <summary>
    ''' imgInsurance gets only an ID and a float style here; this builder attaches no data-binding
    ''' handler to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control71() As Global.System.Web.UI.HtmlControls.HtmlImage
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlImage()
        ctrl.TemplateControl = Me
        ctrl.ID = "imgInsurance"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "float: left")
        Return ctrl
    End Function

    ''' <summary>
    ''' This txtScheme copies the Scheme field as it is. The txtScheme from
    ''' __BuildControl__control20 instead writes "N" whenever SchemeStatus is not "Y". For Scheme
    ''' "I" with status "N", this one holds "I" and that one holds "N". Code that reads the value
    ''' must know which template the row came from.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control72() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtScheme"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control72
        Return ctrl
    End Function

    ''' <summary>
    ''' BindingContainer must implement IDataItemContainer, as a data-bound row does, or the CType
    ''' throws InvalidCastException. DataItem("Scheme") is a late-bound lookup, so a data source
    ''' without a Scheme field fails only when the row binds.
    ''' </summary>
    Public Sub __DataBinding__control72(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' Convert.ToString turns a DBNull Scheme into an empty string. A text code such as "I"
        ' passes through unchanged, whatever the current culture.
        target.Value = Global.System.Convert.ToString(container.DataItem("Scheme"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' txtApprovalRequired, txtOutletCode and txtApprovalStatus follow the same pattern. Each
    ''' hidden input copies one field of its row's data item when the row binds, with no mapping of
    ''' the value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control73() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtApprovalRequired"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control73
        Return ctrl
    End Function

    ''' <summary>
    ''' The rules of __DataBinding__control72 apply here too. The container must be a data item
    ''' container, and every item must expose ApprovalRequired.
    ''' </summary>
    Public Sub __DataBinding__control73(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        target.Value = Global.System.Convert.ToString(container.DataItem("ApprovalRequired"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control74() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtOutletCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control74
        Return ctrl
    End Function

    ''' <summary>
    ''' OutletCode is copied as text. If the field is numeric, it is formatted with the current
    ''' culture of the thread handling the request.
    ''' </summary>
    Public Sub __DataBinding__control74(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        target.Value = Global.System.Convert.ToString(container.DataItem("OutletCode"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control75() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtApprovalStatus"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control75
        Return ctrl
    End Function

    ''' <summary>
    ''' ApprovalStatus is read in the same way. An item whose ApprovalStatus is DBNull gives an
    ''' empty string, not an error.
    ''' </summary>
    Public Sub __DataBinding__control75(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        target.Value = Global.System.Convert.ToString(container.DataItem("ApprovalStatus"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' txtBilledStatus registers __DataBinding__control76 for DataBinding, so its value is set when
    ''' the row binds, as with the three inputs before it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control76() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ctrl As New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "txtBilledStatus"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control76
        Return ctrl
    End Function
End Class
End Namespace
