' Builds the server controls for the search and filter area of the Investigation page and the
' per-row pieces of its results grid. Each builder function creates one control, stores it in the
' page's field of the same name where one exists, sets its ID, attributes and any event handler,
' and returns it so a caller can place it in the control tree. Template content is deferred: its
' builders are wrapped in CompiledTemplateBuilder or hooked to DataBinding, so they run for each
' template instance or grid row as it binds. The constructor fills shared state the first time any
' instance is created, and later instances reuse it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    ''' <summary>
    ''' Shared across every instance of the page, so it starts False once and is set to True by the
    ''' first constructor; later instances skip the resource read and dependency setup.
    ''' </summary>
    Private Shared __initialized As Boolean

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        ' The app-relative path is set before the shared setup below, which reads resources and
        ' dependencies belonging to this page.
        Me.AppRelativeVirtualPath = "~/EMR/Investigation.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            ' In Visual Basic the bound in New String(1) is the highest index, so this array has
            ' two slots, 0 and 1, exactly filled by the next two lines.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/EMR/Investigation.aspx"
            dependencies(1) = "~/EMR/Investigation.aspx.vb"
            ' Registers the markup file and its code file as the files this page depends on; the
            ' result is kept in the shared field, so all instances use the same list.
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    ''' <summary>
    ''' Returning False means handlers are not attached by method name; every event used on this
    ''' page must be wired explicitly, as with AddHandler in the radio list builder.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim ctrl As ScriptManager = New ScriptManager()
        ' The field is assigned before the ID and other settings so that code elsewhere in the
        ' class can reach this control through the field.
        ScriptManager1 = ctrl
        ctrl.ID = "ScriptManager1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control2(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' This whitespace-padded markup is the wait message; the update-progress control shows its
        ' template only while an asynchronous postback is in progress.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <div class=""divLoadStatus"" style=""top: 40px"">" & vbCrLf & "                    Working...Please Wait..." & vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlupdateProgress1() As UpdateProgress
        Dim ctrl As UpdateProgress = New UpdateProgress()
        updateProgress1 = ctrl
        ' The template is not built here; CompiledTemplateBuilder calls the wait-message builder
        ' each time the progress control instantiates its template.
        ctrl.ProgressTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control2))
        ctrl.ID = "updateProgress1"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblTitle() As HtmlGenericControl
        ' Rendered as a label element whose only content is the literal added below, giving the
        ' page heading text.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("label")
        lblTitle = ctrl
        ctrl.ID = "lblTitle"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl("Investigations" & vbCrLf & "                "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnActualRate() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnActualRate = ctrl
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnActualRate"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As ListItem
        Dim item As ListItem = New ListItem()
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "0"
        ' Only this item is preselected, so the radio list starts with All chosen on first render.
        item.Selected = True
        item.Text = "All"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As ListItem
        Dim item As ListItem = New ListItem()
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "1"
        item.Text = "Laboratory"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As ListItem
        Dim item As ListItem = New ListItem()
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "2"
        item.Text = "Radiology"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As ListItem
        Dim item As ListItem = New ListItem()
        ' Display order and values differ here: Treatment carries value 4 but is added before
        ' Investigative with value 3.
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "4"
        item.Text = "Treatment"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As ListItem
        Dim item As ListItem = New ListItem()
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "3"
        item.Text = "Investigative"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control10() As ListItem
        Dim item As ListItem = New ListItem()
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "vertical-align: middle;display: inline-flex;")
        item.Value = "7"
        item.Text = "Template"
        Return item
    End Function

    ''' <summary>
    ''' Items are added in display order All, Laboratory, Radiology, Treatment, Investigative,
    ''' Template with values 0, 1, 2, 4, 3, 7. Index and value therefore diverge: choosing Treatment
    ''' gives SelectedIndex 3 but SelectedValue "4", and Template gives index 5 but value "7". Code
    ''' that reads the choice must compare values, not positions.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control4(ByVal __ctrl As ListItemCollection)
        __ctrl.Add(__BuildControl__control5())
        __ctrl.Add(__BuildControl__control6())
        __ctrl.Add(__BuildControl__control7())
        __ctrl.Add(__BuildControl__control8())
        __ctrl.Add(__BuildControl__control9())
        __ctrl.Add(__BuildControl__control10())
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlrbtnlType() As RadioButtonList
        Dim ctrl As RadioButtonList = New RadioButtonList()
        rbtnlType = ctrl
        ' TemplateControl ties the control to this page for resolving relative paths and
        ' resources.
        ctrl.TemplateControl = Me
        ' The theme skin is applied before the explicit settings below, so the ID, style,
        ' direction and AutoPostBack set here override anything the skin sets.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "rbtnlType"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ctrl.RepeatDirection = RepeatDirection.Horizontal
        ' With AutoPostBack True, picking a different option submits the form at once, and the
        ' handler attached two lines down runs on that postback.
        ctrl.AutoPostBack = True
        __BuildControl__control4(ctrl.Items)
        ' Loadtype runs only when the selected item differs from the one posted before; because
        ' SupportAutoEvents is False, this AddHandler is the only wiring.
        AddHandler ctrl.SelectedIndexChanged, AddressOf Loadtype
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlInvgstTemplate() As HtmlButton
        Dim ctrl As HtmlButton = New HtmlButton()
        InvgstTemplate = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "InvgstTemplate"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "float: right; margin-left: 10px; margin-top: 1px;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                Investigation Template"))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtSearch() As HtmlInputText
        Dim ctrl As HtmlInputText = New HtmlInputText()
        txtSearch = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.Name = "txtSearch"
        ' The title repeats the placeholder so the hint is still available on hover after the user
        ' has typed and the placeholder disappears.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("placeholder", "CPT code / Procedure Name / Alias Name / Investigation Templates ...")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("title", "CPT code / Procedure Name / Alias Name / Investigation Templates ...")
        ctrl.ID = "txtSearch"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100%;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSearch() As HtmlInputSubmit
        Dim ctrl As HtmlInputSubmit = New HtmlInputSubmit()
        btnSearch = ctrl
        ctrl.TemplateControl = Me
        ' As a submit input, clicking it posts the whole form back to the server.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "submit")
        ctrl.ID = "btnSearch"
        ctrl.Value = "Search"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("title", "Search")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 0px;height: 20px; line-height: 1px;")
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("class", "NewButton")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkDispAll() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        chkDispAll = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "chkDispAll"
        ' Toggling this checkbox posts the form back immediately instead of waiting for the search
        ' button.
        ctrl.AutoPostBack = True
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnclosedosage() As ImageButton
        Dim ctrl As ImageButton = New ImageButton()
        btnclosedosage = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ' The relative URL is resolved from the page's folder: the page lives at
        ' ~/EMR/Investigation.aspx, so ../Img points to the Img folder at the application root.
        ctrl.ImageUrl = "../Img/whiteclose.png"
        ctrl.ID = "btnclosedosage"
        ctrl.ToolTip = "Close"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "margin-top: 2px; position: absolute; width: 19px; height: 20px; right: 1px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkShowAll() As HtmlInputCheckBox
        Dim ctrl As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkShowAll = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkShowAll"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "margin-bottom: 8px; margin-left: 65px;")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHdnInsSlNo() As HtmlInputHidden
        ' This and the hidden inputs that follow render as input type hidden elements; their
        ' values are posted back with the form, carrying state between client script and server
        ' across postbacks without being shown.
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        HdnInsSlNo = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "HdnInsSlNo"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnChanged() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnChanged = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnChanged"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnInSchemeCheck() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnInSchemeCheck = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnInSchemeCheck"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnICDProMapBool() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnICDProMapBool = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnICDProMapBool"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSetICDMapping() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnSetICDMapping = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSetICDMapping"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnShowDesc() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnShowDesc = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnShowDesc"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnRateHide() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnRateHide = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnRateHide"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSelectedRow() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnSelectedRow = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSelectedRow"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnSelectedId() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        hdnSelectedId = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSelectedId"
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpICDMapAlertMessage() As HtmlGenericControl
        ' The paragraph holds only whitespace here, so any message that appears in it must be set
        ' at run time.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("p")
        pICDMapAlertMessage = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "pICDMapAlertMessage"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 12px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnAddUnmappedICDProc() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnAddUnmappedICDProc = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnAddUnmappedICDProc"
        ' Rendered with display: none, so the button exists in the page markup but is not visible.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlpTemplateUnmappedICDProMsg() As HtmlGenericControl
        ' Like the other message paragraph, this one starts with only whitespace and gets its text
        ' at run time.
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("p")
        pTemplateUnmappedICDProMsg = ctrl
        ctrl.TemplateControl = Me
        ctrl.ID = "pTemplateUnmappedICDProMsg"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 12px;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                            "))
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnAddTempMappedIcdPro() As HtmlInputButton
        Dim ctrl As HtmlInputButton = New HtmlInputButton()
        btnAddTempMappedIcdPro = ctrl
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "button")
        ctrl.ID = "btnAddTempMappedIcdPro"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: none")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlchkSchemeOnly() As CheckBox
        Dim ctrl As CheckBox = New CheckBox()
        chkSchemeOnly = ctrl
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "chkSchemeOnly"
        ctrl.AutoPostBack = True
        ' Hidden with display: none, although AutoPostBack is set, so any change to it triggers a
        ' postback.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("Style", "display: none")
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control11(ByVal __ctrl As TableItemStyle)
        ' This and the following style builders configure the grid's header, data rows and pager
        ' by CSS class; the pager is placed only at the bottom.
        __ctrl.CssClass = "TableHead"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As TableItemStyle)
        __ctrl.CssClass = "TableData FS11"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control13(ByVal __ctrl As TableItemStyle)
        __ctrl.CssClass = "pgr"
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control14(ByVal __ctrl As PagerSettings)
        __ctrl.Position = PagerPosition.Bottom
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control17(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' Adds a block of static markup taken from the string resource the constructor loaded,
        ' instead of from a string literal here.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 818, True))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As DataBoundLiteralControl
        ' Three static strings interleave with two bound strings as static0, bound0, static1,
        ' bound1, static2, which renders as an img tag with src set to the first bound value and
        ' title set to the second.
        Dim ctrl As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, vbCrLf & "                                                        <img src='")
        ctrl.SetStaticString(1, "'" & vbCrLf & "                                                            title=""")
        ctrl.SetStaticString(2, """" & vbCrLf & "                                                            style=""float: left;"" />                                                        " & vbCrLf & "                                                        ")
        ' The bound strings are filled when the enclosing row binds, because the row's data item
        ' exists only at that point.
        AddHandler ctrl.DataBinding, AddressOf __DataBind__control19
        Return ctrl
    End Function

    Public Sub __DataBind__control19(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' BindingContainer is the templated row holding this control; the cast requires that row
        ' to implement IDataItemContainer so DataItem gives the row's source record.
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The icon is chosen by the first test that matches: Scheme "I" with SchemeStatus "Y"
        ' gives Umbrella.png, Scheme "Y" with SchemeStatus "Y" gives Scheme.png, otherwise
        ' Template "Y" gives Template.png, and anything else gives NoImage16.png. For example
        ' Scheme "Y", SchemeStatus "N", Template "Y" yields Template.png.
        target.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("Scheme") = "I" And container.DataItem("SchemeStatus") = "Y", "../Img/Umbrella.png", IIf(container.DataItem("Scheme") = "Y" And container.DataItem("SchemeStatus") = "Y", "../Img/Scheme.png", IIf(container.DataItem("Template") = "Y", "../Img/Template.png", "../Img/NoImage16.png"))), Globalization.CultureInfo.CurrentCulture))
        ' Unlike the icon, the Under Scheme title tests only Scheme, so Scheme "Y" with
        ' SchemeStatus "N" gets the title Under Scheme alongside whichever icon the later tests
        ' chose; all other rows get an empty title.
        target.SetDataBoundString(1, Convert.ToString(IIf(container.DataItem("Scheme") = "I" And container.DataItem("SchemeStatus") = "Y", "Under Insurance", IIf(container.DataItem("Scheme") = "Y", "Under Scheme", "")), Globalization.CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The same ID is used in every row, with no page field assigned, because one instance
        ' exists per row; the row's naming container keeps the rendered IDs distinct.
        ctrl.ID = "txtScheme"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control20
        Return ctrl
    End Function

    Public Sub __DataBinding__control20(ByVal sender As Object, ByVal e As EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The hidden value is the row's Scheme code only when SchemeStatus is "Y", otherwise "N".
        ' For example Scheme "I" with status "Y" stores "I", and with status "N" stores "N".
        target.Value = Convert.ToString(IIf(container.DataItem("SchemeStatus") = "Y", container.DataItem("Scheme"), "N"), Globalization.CultureInfo.CurrentCulture)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control21() As HtmlInputHidden
        Dim ctrl As HtmlInputHidden = New HtmlInputHidden()
        ctrl.TemplateControl = Me
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        ' Another per-row hidden input; its value is likewise set by a DataBinding handler when
        ' the row binds.
        ctrl.ID = "hidSchemeStatus"
        AddHandler ctrl.DataBinding, AddressOf __DataBinding__control21
        Return ctrl
    End Function

End Class
End Namespace
