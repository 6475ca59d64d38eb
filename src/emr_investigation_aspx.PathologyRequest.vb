Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    '''<summary>
    '''Control Builder method for control btnShowPrint.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnShowPrint() As Global.System.Web.UI.HtmlControls.HtmlButton

        ' Builds the print button; the caller adds the returned instance to the page, so this
        ' method sets properties but does not place the button anywhere.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlButton

        ' The page field is assigned before any property is set, so the field and the rendered
        ' button are always the same object. Calling this builder again would point the field at a
        ' new button.
        Me.btnShowPrint = ctrl

        ' A type of "button" keeps a click from submitting the form, because a button element
        ' inside a form defaults to submit when no type is given.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnShowPrint"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "NewButton")
        ' Renders the disabled attribute, so the button starts inert in the browser. Clicks do
        ' nothing until the attribute is removed on the client or Disabled is set to False on the
        ' server before rendering.
        ctrl.Disabled = True
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        ' The icon and caption go in as one literal child, which becomes the button's inner HTML.
        ' AddParsedSubObject appends it to the button's child controls.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "              <img src=""../Img/print.png"" />Print [Alt+P]"))

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btSave.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtSave() As Global.System.Web.UI.WebControls.Button

        ' Builds the server-side Save button, whose click posts back to the page's Click handler.
        Dim ctrl As Global.System.Web.UI.WebControls.Button

        ctrl = New Global.System.Web.UI.WebControls.Button

        Me.btSave = ctrl

        ' ApplyStyleSheetSkin runs before the explicit properties. Any CssClass or Text that a
        ' stylesheet skin supplies is therefore overwritten by the values set next.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btSave"
        ctrl.CssClass = "NewButton"
        ctrl.Text = "Save [Alt+S]"
        ' With UseSubmitBehavior off, ASP.NET renders an input of type button whose onclick calls
        ' the postback script. The click still reaches the server-side Click event, but the button
        ' is not a native form submit.
        ctrl.UseSubmitBehavior = False

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btCanceleAuth.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtCanceleAuth() As Global.System.Web.UI.WebControls.Button

        ' Same construction as btSave, but this button is rendered hidden.
        Dim ctrl As Global.System.Web.UI.WebControls.Button

        ctrl = New Global.System.Web.UI.WebControls.Button

        Me.btCanceleAuth = ctrl

        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "btCanceleAuth"
        ctrl.CssClass = "NewButton"
        ctrl.Text = "Cancel eAuth"

        ' Hidden with an inline style instead of Visible=False, so the button and its postback
        ' script are still sent to the browser and a change to display can reveal it. With
        ' Visible=False nothing would be rendered at all.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", " display: none;")
        ctrl.UseSubmitBehavior = False

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control confirm_value.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlconfirm_value() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input. The server reads its Value from whatever the browser last held in
        ' it when the form posts back.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.confirm_value = ctrl

        ' The type is written explicitly as "hidden", even though HtmlInputHidden already stands
        ' for a hidden input.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "confirm_value"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control hdnprocdate.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnprocdate() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Same hidden-input pattern as confirm_value. Its value exists only in the posted form
        ' data, not in any visible field.
        Me.hdnprocdate = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnprocdate"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control hdnToothNoEntry.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdnToothNoEntry() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Another hidden input of the same pattern, kept in its own page field so server code can
        ' read or set it on its own.
        Me.hdnToothNoEntry = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnToothNoEntry"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control divconfirmInsFile.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivconfirmInsFile() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' An HtmlGenericControl built with "div" renders as a plain div element, while its ID and
        ' attributes stay reachable from server code.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divconfirmInsFile = ctrl

        ctrl.ID = "divconfirmInsFile"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Confirmation")
        ' display: none keeps the div out of view when the page loads. The width is 20% of its
        ' containing block, and the title attribute carries the text "Confirmation".
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 20%; text-align: center; padding-top: 3%; padding-bottom: 2%; font-size: 12px; font-weight: bold; display: none;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        ' Only a line break and spaces are added as content, so the div renders with no visible
        ' text. Any message it shows has to be inserted after this point.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control211() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' The Value, not the Text, is what the list posts back and what SelectedValue returns.
        ' Choosing "Cytology" yields "C".
        ctrl.Text = "Cytology"
        ctrl.Value = "C"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control212() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' Choosing "Biopsy" makes the list's SelectedValue "B".
        ctrl.Text = "Biopsy"
        ctrl.Value = "B"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control213() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' Choosing "Bone Marrow" yields "M", not "B", which keeps it distinct from Biopsy.
        ctrl.Text = "Bone Marrow"
        ctrl.Value = "M"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control210(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' The order of the Add calls sets both display order and index: Cytology is 0, Biopsy 1,
        ' Bone Marrow 2. None of the three is marked Selected, so on first render SelectedIndex is
        ' -1 and SelectedValue is an empty string.
        __ctrl.Add(__BuildControl__control211())

        __ctrl.Add(__BuildControl__control212())

        __ctrl.Add(__BuildControl__control213())

    End Sub

    '''<summary>
    '''Control Builder method for control rbtnlrequesttype.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrbtnlrequesttype() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.rbtnlrequesttype = ctrl

        ' Links the list to this page as its template owner. The list is created inside
        ' UpdatePanel4's content template rather than directly in the page's top-level control
        ' tree.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "rbtnlrequesttype"
        ' Horizontal layout puts the three options side by side in one row instead of stacking
        ' them.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' CssClass "Mandatory" is written onto the list's outer element as a style hook. Nothing
        ' in this builder checks that an option was chosen.
        ctrl.CssClass = "Mandatory"
        ' The helper receives the list's own Items collection and appends to it directly, after
        ' the ID and layout are already set.
        Me.__BuildControl__control210(ctrl.Items)

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtSpecimen.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtSpecimen() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Free-text specimen field inside the panel template, capped at 1000 characters in the
        ' browser.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtSpecimen = ctrl

        ' Set for the same reason as on the request-type list: the control lives inside the
        ' UpdatePanel template.
        ctrl.TemplateControl = Me

        ctrl.ID = "txtSpecimen"

        ' A width of 100% stretches the textarea to its container, so its size follows the
        ' surrounding markup.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' HtmlTextArea has no typed MaxLength property, so the limit is written as a raw HTML
        ' attribute for the browser to apply while the user types.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtDiagnosis.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDiagnosis() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtDiagnosis = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtDiagnosis"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "1000")
        ' An empty value still makes the textarea read-only, because HTML treats readonly as a
        ' boolean attribute whose presence alone counts. Users cannot type here, so its text has
        ' to be filled by server code or script.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtClinicaldetail.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtClinicaldetail() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtClinicaldetail = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtClinicaldetail"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Clinical details allow 4000 characters, four times the 1000 allowed for specimen and
        ' diagnosis.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "4000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtRadioFindings.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtRadioFindings() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtRadioFindings = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtRadioFindings"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' This field is capped at 2000 characters, half the limit of the clinical-detail box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "2000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtPreoperative.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPreoperative() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtPreoperative = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtPreoperative"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Same 4000-character browser limit as the clinical-detail field.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "4000")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control215() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ' Posts "Y" when chosen; the text shown is "Yes".
        ctrl.Text = "Yes"
        ctrl.Value = "Y"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control216() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "No"
        ctrl.Value = "N"
        ' "No" is preselected, so rbtnlPrevBiopsy reports SelectedValue "N" until the user picks
        ' Yes or a postback restores a different choice.
        ctrl.Selected = True

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control214(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' Yes becomes index 0 and No index 1. Only No carries Selected, so exactly one option is
        ' checked on first render.
        __ctrl.Add(__BuildControl__control215())

        __ctrl.Add(__BuildControl__control216())

    End Sub

    '''<summary>
    '''Control Builder method for control rbtnlPrevBiopsy.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrbtnlPrevBiopsy() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.rbtnlPrevBiopsy = ctrl

        ' The list sits inside the panel template, so it is tied to this page as its template
        ' owner, like the other template controls.
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "rbtnlPrevBiopsy"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Fills the list with its own freshly built Yes/No pair.
        Me.__BuildControl__control214(ctrl.Items)

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtPrevBiopsy.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPrevBiopsy() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' The textarea that follows the previous-biopsy question in the render order set by the
        ' template builder.
        Me.txtPrevBiopsy = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtPrevBiopsy"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' 4000-character browser limit, matching the other long narrative fields.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "4000")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control218() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "Yes"
        ctrl.Value = "Y"

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control219() As Global.System.Web.UI.WebControls.ListItem

        Dim ctrl As Global.System.Web.UI.WebControls.ListItem

        ctrl = New Global.System.Web.UI.WebControls.ListItem

        ctrl.Text = "No"
        ' Same Yes/No pair as the previous-biopsy list, but built by separate methods. Each list
        ' therefore owns its own ListItem objects, and selecting an item in one list changes only
        ' that object's Selected flag.
        ctrl.Value = "N"
        ctrl.Selected = True

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control217(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' Adds Yes at index 0 and the preselected No at index 1, so rbtnlbiopsy also starts with
        ' SelectedValue "N".
        __ctrl.Add(__BuildControl__control218())

        __ctrl.Add(__BuildControl__control219())

    End Sub

    '''<summary>
    '''Control Builder method for control rbtnlbiopsy.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlrbtnlbiopsy() As Global.System.Web.UI.WebControls.RadioButtonList

        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList

        ctrl = New Global.System.Web.UI.WebControls.RadioButtonList

        Me.rbtnlbiopsy = ctrl

        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)

        ctrl.ID = "rbtnlbiopsy"
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Populates rbtnlbiopsy with its own item pair, not the items built for rbtnlPrevBiopsy.
        Me.__BuildControl__control217(ctrl.Items)

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtBiopsyDetails.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtBiopsyDetails() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtBiopsyDetails = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtBiopsyDetails"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' Biopsy details accept up to 4000 characters in the browser.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "4000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtHaematology.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtHaematology() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtHaematology = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtHaematology"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' The haematology text is limited to 4000 characters through the same raw attribute.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "4000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtothers.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtothers() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        Me.txtothers = ctrl

        ctrl.TemplateControl = Me

        ctrl.ID = "txtothers"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' The free-text "others" field allows 2000 characters, like the findings field.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "2000")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txtDatetime.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDatetime() As Global.System.Web.UI.HtmlControls.HtmlInputText

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtDatetime = ctrl

        ctrl.TemplateControl = Me
        ' The type is set to "text" before the ID, so the input renders as a single-line text box.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txtDatetime"
        ' The "datetimepick" class is a hook that page styles or script can select on. Together
        ' with readonly below, the user cannot type a value directly.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "datetimepick")
        ' Boolean readonly attribute: the box rejects typing, so its content has to be set by
        ' other means.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("readonly", "")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btnaddTemplate.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnaddTemplate() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnaddTemplate = ctrl

        ctrl.TemplateControl = Me

        ' A plain button type, so activating it never submits the form.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnaddTemplate"

        ' Hidden with display:none but still rendered, unlike Visible=False, so the element exists
        ' in the page for client code to use.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none;")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btnSavePathRequest.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnSavePathRequest() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnSavePathRequest = ctrl

        ctrl.TemplateControl = Me

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnSavePathRequest"
        ' For an input button, Value becomes the rendered value attribute, which is the caption
        ' shown. Here it is "Apply".
        ctrl.Value = "Apply"
        ' Attributes.Add writes to the same attribute collection that SetAttribute reaches through
        ' IAttributeAccessor, so both styles end up as plain HTML attributes.
        ctrl.Attributes.Add("class", "NewButton")
        ctrl.Attributes.Add("style", "width: 100px;")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control hidProcedureCode.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidProcedureCode() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidProcedureCode = ctrl

        ' Hidden inputs inside the panel template are tied to the page as well, like the visible
        ' controls built alongside them.
        ctrl.TemplateControl = Me
        ' Holds a value carried between browser and server. Server code reads it from Value after
        ' a postback.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidProcedureCode"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control hidSerailNo.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhidSerailNo() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        Me.hidSerailNo = ctrl

        ctrl.TemplateControl = Me
        ' Same hidden-input pattern as hidProcedureCode, kept in its own page field.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hidSerailNo"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btnCloseRequest.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnCloseRequest() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnCloseRequest = ctrl

        ctrl.TemplateControl = Me

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnCloseRequest"
        ' The caption "Cancel" comes from the value attribute. The button is styled the same as
        ' Apply, including its 100px width.
        ctrl.Value = "Cancel"
        ctrl.Attributes.Add("class", "NewButton")
        ctrl.Attributes.Add("style", "width: 100px;")

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control btnDSUser.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnDSUser() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        Me.btnDSUser = ctrl

        ctrl.TemplateControl = Me

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnDSUser"

        ' Rendered but hidden, like btnaddTemplate, and placed after the footer div closes.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none;")

        Return ctrl

    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The parameter is the container that UpdatePanel4 instantiates its template into. Each
        ' AddParsedSubObject call appends one child, and that order is the render order.
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' CreateResourceBasedLiteralControl takes an offset, a length and an ASCII-only flag, and
        ' emits that slice of the page's string resource as a literal. The slices are contiguous:
        ' 17097 + 1296 = 18393, the next call's offset, and the chain continues to the final 23877
        ' + 410.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17097, 1296, True))

        ' Each builder call is placed between two markup slices. Moving a call moves its control
        ' relative to the surrounding HTML, so a call and its neighbouring slices must stay
        ' together.
        parser.AddParsedSubObject(Me.__BuildControlrbtnlrequesttype)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18393, 431, True))

        parser.AddParsedSubObject(Me.__BuildControltxtSpecimen)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(18824, 430, True))

        parser.AddParsedSubObject(Me.__BuildControltxtDiagnosis)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19254, 428, True))

        parser.AddParsedSubObject(Me.__BuildControltxtClinicaldetail)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19682, 433, True))

        parser.AddParsedSubObject(Me.__BuildControltxtRadioFindings)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20115, 433, True))

        parser.AddParsedSubObject(Me.__BuildControltxtPreoperative)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20548, 444, True))

        ' The previous-biopsy radio list comes first, and its matching textarea follows after the
        ' next markup slice.
        parser.AddParsedSubObject(Me.__BuildControlrbtnlPrevBiopsy)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20992, 514, True))

        parser.AddParsedSubObject(Me.__BuildControltxtPrevBiopsy)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21506, 494, True))

        ' The biopsy question list, then the markup slice, then txtBiopsyDetails.
        parser.AddParsedSubObject(Me.__BuildControlrbtnlbiopsy)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22000, 512, True))

        parser.AddParsedSubObject(Me.__BuildControltxtBiopsyDetails)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22512, 522, True))

        parser.AddParsedSubObject(Me.__BuildControltxtHaematology)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23034, 418, True))

        parser.AddParsedSubObject(Me.__BuildControltxtothers)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23452, 425, True))

        ' The date-time input comes after the narrative fields and before the hidden add-template
        ' button.
        parser.AddParsedSubObject(Me.__BuildControltxtDatetime)

        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23877, 410, True))

        parser.AddParsedSubObject(Me.__BuildControlbtnaddTemplate)

        ' Opens the footer div, absolutely positioned near the bottom. Because box-sizing is
        ' border-box, the 13px padding stays inside the 100% width. The div stays open until the
        ' literal after the Cancel button, so every control added in between renders inside the
        ' footer.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div id=""divFooter"" class=""LGBorder"" style=""background-color: #f1f1" & _
                "f1; padding: 13px; text-align: right; bottom: 1px; width: 100%; position: absolu" & _
                "te;box-sizing: border-box;"">" & vbCrLf & "                        "))

        parser.AddParsedSubObject(Me.__BuildControlbtnSavePathRequest)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        ' The hidden fields sit inside the panel template, so an asynchronous refresh of
        ' UpdatePanel4 re-renders them along with the visible fields.
        parser.AddParsedSubObject(Me.__BuildControlhidProcedureCode)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        parser.AddParsedSubObject(Me.__BuildControlhidSerailNo)

        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                        "))

        parser.AddParsedSubObject(Me.__BuildControlbtnCloseRequest)

        ' Closes the footer div, so btnDSUser, added next, renders outside the footer but still
        ' inside the panel.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    </div>" & vbCrLf & "                    "))

        parser.AddParsedSubObject(Me.__BuildControlbtnDSUser)

        ' Trailing whitespace closes the template content; it adds no elements.
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    " & vbCrLf & "                "))

    End Sub

    '''<summary>
    '''Control Builder method for control UpdatePanel4.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlUpdatePanel4() As Global.System.Web.UI.UpdatePanel

        ' Builds the panel that wraps the whole request form, from the request type down to the
        ' footer buttons.
        Dim ctrl As Global.System.Web.UI.UpdatePanel

        ctrl = New Global.System.Web.UI.UpdatePanel

        Me.UpdatePanel4 = ctrl

        ' Only the delegate is stored here. __BuildControl__control209 runs later, when the panel
        ' instantiates its template into its content container. Fields such as txtSpecimen and
        ' hidSerailNo are set only once that instantiation has happened.
        ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf __BuildControl__control209)

        ' The ID is set after the template. Both are plain property assignments, so the order
        ' between them does not change the result.
        ctrl.ID = "UpdatePanel4"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control txttemplateDesc.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxttemplateDesc() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Text box for a template description inside divAddTemplate.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txttemplateDesc = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ctrl.ID = "txttemplateDesc"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;margin-top: 5px;")
        ' The "Mandatory" class is a style hook shared with the request-type list. It does not
        ' enforce input by itself.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "Mandatory")
        ' MaxLength 38 renders maxlength="38", so the browser stops the description at 38
        ' characters.
        ctrl.MaxLength = 38

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control chkPrivateTemplate.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkPrivateTemplate() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Me.chkPrivateTemplate = ctrl

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        ' This ID must match the label's for attribute written below. Renaming one without the
        ' other breaks the label link.
        ctrl.ID = "chkPrivateTemplate"

        Return ctrl

    End Function

    '''<summary>
    '''Control Builder method for control divAddTemplate.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControldivAddTemplate() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A server-side div that renders hidden and holds the description box and the
        ' private-template checkbox.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divAddTemplate = ctrl

        ctrl.ID = "divAddTemplate"

        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Create master")
        ' The inline style hides the div with display: none and gives it z-index 101, so it stacks
        ' above positioned elements with a lower z-index once shown. The line break inside the
        ' string stays as whitespace in the attribute value.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 20%; text-align: left;" & vbCrLf & "            padd" & _
    "ing-top: 3%; padding-bottom: 2%; font-size: 12px; font-weight: bold; display: non" & _
    "e;z-index: 101;")
        Dim __parser As System.Web.UI.IParserAccessor = ctrl

        ' Opens an inner div that the literal after the checkbox closes, so the description box,
        ' the checkbox and the label all sit inside it.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            <div>" & vbCrLf & "            Template Descript" & _
    "ion<br />" & vbCrLf & "            "))

        __parser.AddParsedSubObject(Me.__BuildControltxttemplateDesc)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("  " & vbCrLf & "                <br /><br />" & vbCrLf & "                "))

        ' The checkbox sits between two literals: line breaks before it and its label after it.
        __parser.AddParsedSubObject(Me.__BuildControlchkPrivateTemplate)

        ' The label's for attribute is the fixed text "chkPrivateTemplate", matching the ID set on
        ' the checkbox. If the ID changes or the rendered client id differs from it, clicking the
        ' label no longer toggles the box.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("<label for=""chkPrivateTemplate"" style=""margin-left:4px;cursor:pointer;font-we" & _
                "ight:normal;"">Private Template</label>             " & vbCrLf & "            </div>" & vbCrLf & "        "))

        Return ctrl

    End Function

End Class
End Namespace
