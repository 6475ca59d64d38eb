Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    '''<summary>
    '''upditem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents upditem As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''grdItem control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents grdItem As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''hidProStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidProStatus As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''dpSelect control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents dpSelect As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''DivTemp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents DivTemp As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''txtOtherInvgst control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOtherInvgst As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtComment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtComment As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''hdnOpnKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnOpnKey As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''cmbLab control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbLab As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''lblUnbilledAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblUnbilledAmt As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lblTotalUnbilledAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblTotalUnbilledAmt As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lblBilledAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblBilledAmt As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lblTotalBilledAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblTotalBilledAmt As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''txtUnbAmtOther control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtUnbAmtOther As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtBilledAmtOther control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtBilledAmtOther As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtSchemeAmtOther control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchemeAmtOther As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtSchemeAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtSchemeAmount As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''txtTotalSchemeAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTotalSchemeAmount As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hdntimeperiod control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdntimeperiod As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''UpdatePanel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''capMaxcreditLimit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents capMaxcreditLimit As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''lblMaxCreditLimit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblMaxCreditLimit As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lblProCount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lblProCount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''hdnProCount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnProCount As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''btnCeed control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnCeed As Global.System.Web.UI.HtmlControls.HtmlButton

    '''<summary>
    '''btnEmailReq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnEmailReq As Global.System.Web.UI.HtmlControls.HtmlButton

    ''' <summary>
    ''' Fills the grid's column collection. Each call returns one column definition, and the order
    ''' of the Add calls sets the left-to-right column order. Because AutoGenerateColumns is off,
    ''' these are the only columns the grid shows. DebuggerNonUserCode makes the debugger step over
    ''' this method and the other builders here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal __ctrl As DataControlFieldCollection)
        __ctrl.Add(__BuildControl__control69())
        __ctrl.Add(__BuildControl__control113())
        __ctrl.Add(__BuildControl__control116())
        __ctrl.Add(__BuildControl__control120())
        __ctrl.Add(__BuildControl__control126())
        __ctrl.Add(__BuildControl__control127())
        __ctrl.Add(__BuildControl__control131())
        __ctrl.Add(__BuildControl__control132())
        __ctrl.Add(__BuildControl__control136())
        __ctrl.Add(__BuildControl__control140())
        __ctrl.Add(__BuildControl__control145())
        __ctrl.Add(__BuildControl__control160())
        __ctrl.Add(__BuildControl__control164())
        __ctrl.Add(__BuildControl__control167())
        __ctrl.Add(__BuildControl__control174())
        ' Adding, removing or reordering a column here shifts the index of every later column. Any
        ' code that reaches cells or columns by position must change with it.
        __ctrl.Add(__BuildControl__control178())
    End Sub

    ''' <summary>
    ''' Creates the item grid, stores it in the grdItem field and applies its look and its columns.
    ''' The content template of the upditem panel calls this each time that template is
    ''' instantiated.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlgrdItem() As GridView
        Dim grid As New GridView()
        ' The field is set first so code-behind can reach the grid as soon as it exists. In VB,
        ' assigning a WithEvents field also hooks up any handlers declared with a Handles clause
        ' on it.
        grdItem = grid
        ' Ties the control to this page as its template owner. This lets relative URLs and page
        ' resources resolve against the page.
        grid.TemplateControl = Me
        ' The theme skin is applied before the explicit settings below. Properties set afterwards
        ' override the skin, so moving this call later would let the skin overwrite them.
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "grdItem"
        grid.CssClass = "TableData FS11 TableDataHover"
        ' Keeps the header row visible when the bound data has no rows, so an empty list still
        ' shows its column titles.
        grid.ShowHeaderWhenEmpty = True
        grid.BorderWidth = New Unit(0.0R, UnitType.Pixel)
        grid.Width = New Unit(100.0R, UnitType.Percentage)
        ' Without this the grid would add a column for every field of its data source next to the
        ' declared ones.
        grid.AutoGenerateColumns = False
        grid.CellSpacing = 0
        grid.CellPadding = 2
        grid.BorderStyle = WebControls.BorderStyle.None
        ' Header and row styles are configured on the grid's existing style objects before the
        ' columns are added.
        __BuildControl__control66(grid.HeaderStyle)
        __BuildControl__control67(grid.RowStyle)
        __BuildControl__control68(grid.Columns)
        Return grid
    End Function

    ''' <summary>
    ''' Fills the upditem panel's content. It puts the item grid between two whitespace literals,
    ''' and these literals only keep the markup's indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control65(ByVal __ctrl As Control)
        ' Child controls are added through IParserAccessor, the same route the page parser uses.
        ' The order of the calls is the order in which the children render.
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControlgrdItem())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                "))
    End Sub

    ''' <summary>
    ''' Creates the inner update panel that holds the item grid. The grid is built lazily through a
    ''' template, so grdItem stays Nothing until the panel instantiates that template.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlupditem() As UpdatePanel
        Dim panel As New UpdatePanel()
        ' The upditem field is assigned before the template is attached, so it refers to this
        ' panel by the time its content is built.
        upditem = panel
        panel.TemplateControl = Me
        ' The template delegate points at the builder that adds the grid. The panel calls it when
        ' it creates its content, not here.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control65))
        panel.ID = "upditem"
        Return panel
    End Function

    ''' <summary>
    ''' Creates the hidden input for hidProStatus. It has no initial value, so until the client or
    ''' server code sets it, it posts back an empty string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhidProStatus() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidProStatus = hidden
        hidden.TemplateControl = Me
        ' Writes the type attribute explicitly. HtmlInputHidden already renders as a hidden input,
        ' so this attribute has no visible effect.
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hidProStatus"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds the first option of the dpSelect list, with posted value "L" and display text "Low".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As ListItem
        Dim item As New ListItem()
        ' The Value is what comes back on postback. The Text is only what the user sees.
        item.Value = "L"
        item.Text = "Low"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As ListItem
        Dim item As New ListItem()
        item.Value = "H"
        item.Text = "High"
        Return item
    End Function

    ''' <summary>
    ''' Creates the dpSelect drop-down with two fixed options in the order Low, then High. In a
    ''' single-select list with nothing chosen, the browser shows and submits the first option, "L".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControldpSelect() As HtmlSelect
        Dim selectList As New HtmlSelect()
        dpSelect = selectList
        selectList.TemplateControl = Me
        selectList.Name = "select"
        selectList.ID = "dpSelect"
        Dim parser As IParserAccessor = selectList
        ' HtmlSelect accepts ListItem children through the parser route and appends them to its
        ' Items collection. The call order sets the option order.
        parser.AddParsedSubObject(__BuildControl__control201())
        parser.AddParsedSubObject(__BuildControl__control202())
        Return selectList
    End Function

    ''' <summary>
    ''' Creates the DivTemp container, a floating panel that starts hidden. It is absolutely
    ''' positioned, centred horizontally from the left edge, and capped at 250px high.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDivTemp() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        DivTemp = div
        div.TemplateControl = Me
        div.ID = "DivTemp"
        DirectCast(div, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        ' display: none keeps the panel hidden when the page first renders. Something must change
        ' this style for it to appear.
        DirectCast(div, IAttributeAccessor).SetAttribute("style", "position: absolute;" & vbCrLf & "                                        bottom: 175px; left: 50%; max-height: 250px; height: auto; width: 60%; display: none;z-index:10px;")
        Dim parser As IParserAccessor = div
        ' The heading is a plain literal child, so it renders as static markup and cannot be
        ' reached as a server control.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <h4 style='margin-top: 8px;'>" & vbCrLf & "                                            Template Selection</h4>" & vbCrLf & "                                    "))
        Return div
    End Function

    ''' <summary>
    ''' Creates the multi-line text box for txtOtherInvgst, at near full width and a fixed height of
    ''' about two lines, with resizing turned off.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtOtherInvgst() As HtmlTextArea
        Dim area As New HtmlTextArea()
        txtOtherInvgst = area
        area.TemplateControl = Me
        area.Name = "txtOtherInvgst"
        area.ID = "txtOtherInvgst"
        ' The 1950-character cap is only an HTML maxlength attribute. It limits what the browser
        ' lets the user type, and the posted text is not shortened here.
        DirectCast(area, IAttributeAccessor).SetAttribute("maxlength", "1950")
        DirectCast(area, IAttributeAccessor).SetAttribute("style", "width: 99%; margin-top: 0px; max-height: 43px; max-width: 99%;height: 34px; resize: none;")
        Return area
    End Function

    ''' <summary>
    ''' Creates the comment text box, styled the same way as txtOtherInvgst but with a smaller
    ''' length cap.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtComment() As HtmlTextArea
        Dim area As New HtmlTextArea()
        txtComment = area
        area.TemplateControl = Me
        ' The Name given here differs from the ID. The control's server-side identity used in
        ' code-behind is still the ID txtComment.
        area.Name = "textfield"
        area.ID = "txtComment"
        ' Browser-side limit of 500 characters, applied through the maxlength attribute.
        DirectCast(area, IAttributeAccessor).SetAttribute("maxlength", "500")
        DirectCast(area, IAttributeAccessor).SetAttribute("style", "width: 99%; margin-top: 0px; max-height: 43px; max-width: 99%;height: 34px; resize: none;")
        Return area
    End Function

    ''' <summary>
    ''' Creates the hdnOpnKey hidden input. It has no initial value, so it posts back an empty
    ''' string until it is filled.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnOpnKey() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnOpnKey = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnOpnKey"
        Return hidden
    End Function

    ''' <summary>
    ''' Creates the cmbLab lab selector. Its items are not set here and must be bound or added
    ''' elsewhere before the list is shown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbLab() As DropDownList
        Dim combo As New DropDownList()
        cmbLab = combo
        combo.TemplateControl = Me
        ' The skin is applied before the attributes and AutoPostBack below, so those explicit
        ' settings take precedence over the theme.
        combo.ApplyStyleSheetSkin(Me)
        DirectCast(combo, IAttributeAccessor).SetAttribute("name", "cmbLab")
        combo.ID = "cmbLab"
        DirectCast(combo, IAttributeAccessor).SetAttribute("title", "Select Lab")
        ' With AutoPostBack on, changing the selection submits the form at once. Any server
        ' handler for its selection change then runs without the user pressing a button.
        combo.AutoPostBack = True
        ' The list is rendered hidden through an inline style. It is still part of the form and
        ' still posts its selected value.
        DirectCast(combo, IAttributeAccessor).SetAttribute("Style", "margin-left: 5px; width: 98%;display:none;")
        DirectCast(combo, IAttributeAccessor).SetAttribute("class", "Mandatory")
        Return combo
    End Function

    ''' <summary>
    ''' Creates the label for the unbilled amount. Its starting text is "0.00".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblUnbilledAmt() As Label
        Dim lbl As New Label()
        lblUnbilledAmt = lbl
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblUnbilledAmt"
        Dim parser As IParserAccessor = lbl
        ' A Label takes a single literal child as its Text, so this sets Text to "0.00" and does
        ' not add a child control.
        parser.AddParsedSubObject(New LiteralControl("0.00"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates the total unbilled amount label. It starts at "0.00" and is rendered but hidden by
    ''' an inline display: none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblTotalUnbilledAmt() As Label
        Dim lbl As New Label()
        lblTotalUnbilledAmt = lbl
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblTotalUnbilledAmt"
        ' The label is hidden only through CSS, so its text is still in the page markup and can be
        ' read or changed on the client.
        DirectCast(lbl, IAttributeAccessor).SetAttribute("Style", "display: none;")
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("0.00"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates the billed amount label. It shows "0.00" until its Text is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblBilledAmt() As Label
        Dim lbl As New Label()
        lblBilledAmt = lbl
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblBilledAmt"
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("0.00"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates the total billed amount label. Like the unbilled total, it starts at "0.00" and is
    ''' hidden through an inline style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblTotalBilledAmt() As Label
        Dim lbl As New Label()
        lblTotalBilledAmt = lbl
        lbl.TemplateControl = Me
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblTotalBilledAmt"
        DirectCast(lbl, IAttributeAccessor).SetAttribute("Style", "display: none;")
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("0.00"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates a hidden field that starts at "0.00". On postback, the value sent by the browser
    ''' replaces this default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtUnbAmtOther() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        txtUnbAmtOther = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtUnbAmtOther"
        ' The default is set as a string because hidden inputs carry text. Any code that reads the
        ' field must parse it as a number.
        hidden.Value = "0.00"
        Return hidden
    End Function

    ''' <summary>
    ''' Hidden field for txtBilledAmtOther. It starts at "0.00" and round-trips through the form
    ''' like the other amount fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtBilledAmtOther() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        txtBilledAmtOther = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtBilledAmtOther"
        hidden.Value = "0.00"
        Return hidden
    End Function

    ''' <summary>
    ''' Hidden field for txtSchemeAmtOther, with the same "0.00" default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSchemeAmtOther() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        txtSchemeAmtOther = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtSchemeAmtOther"
        hidden.Value = "0.00"
        Return hidden
    End Function

    ''' <summary>
    ''' Hidden field for txtSchemeAmount, with the same "0.00" default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtSchemeAmount() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        txtSchemeAmount = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtSchemeAmount"
        hidden.Value = "0.00"
        Return hidden
    End Function

    ''' <summary>
    ''' Hidden field for txtTotalSchemeAmount, with the same "0.00" default. It is the last of five
    ''' amount fields built one after another here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtTotalSchemeAmount() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        txtTotalSchemeAmount = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtTotalSchemeAmount"
        hidden.Value = "0.00"
        Return hidden
    End Function

    ''' <summary>
    ''' Creates the hdntimeperiod hidden input. Unlike the amount fields it has no default, so it
    ''' posts back empty until set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdntimeperiod() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdntimeperiod = hidden
        hidden.TemplateControl = Me
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdntimeperiod"
        Return hidden
    End Function

    ''' <summary>
    ''' Builds the whole content of UpdatePanel2. It alternates static markup with the server
    ''' controls built above, and the sequence of calls is the exact render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        ' Emits a block of static markup stored in the page's resource data, picked out by its
        ' starting offset and length. The final argument marks that block as plain ASCII.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9506, 2701, True))
        ' Server controls are added between the static blocks. The offsets of the resource
        ' literals on either side must stay consistent with these placements.
        parser.AddParsedSubObject(__BuildControldivLegendICDMap())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12207, 781, True))
        parser.AddParsedSubObject(__BuildControlhdnShowHideRateField())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        parser.AddParsedSubObject(__BuildControlhdnApplyAll())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        ' The inner upditem panel sits inside UpdatePanel2's template. Because of this, the grid
        ' within it is created only when UpdatePanel2 builds its own content.
        parser.AddParsedSubObject(__BuildControlupditem())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            "))
        ' hidProStatus is built outside the inner panel. A partial refresh of upditem alone does
        ' not re-render it.
        parser.AddParsedSubObject(__BuildControlhidProStatus())
        ' Each resource-based literal uses the offset right after the previous one ends, so the
        ' stored markup is consumed in one forward pass. For example, 12988 plus 516 gives 13504,
        ' the next offset used.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12988, 516, True))
        parser.AddParsedSubObject(__BuildControldpSelect())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13504, 345, True))
        parser.AddParsedSubObject(__BuildControlDivTemp())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13849, 275, True))
        parser.AddParsedSubObject(__BuildControltxtOtherInvgst())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14124, 423, True))
        parser.AddParsedSubObject(__BuildControltxtComment())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        parser.AddParsedSubObject(__BuildControlhdnOpnKey())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        ' The hidden lab selector is placed directly after hdnOpnKey, with no static markup
        ' between them.
        parser.AddParsedSubObject(__BuildControlcmbLab())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14547, 626, True))
        ' The billed and unbilled labels are each paired with a hidden total label and separated
        ' by a line break. This keeps the visible amount and its hidden total together in the
        ' markup.
        parser.AddParsedSubObject(__BuildControllblUnbilledAmt())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <br />" & vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControllblTotalUnbilledAmt())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15173, 417, True))
        parser.AddParsedSubObject(__BuildControllblBilledAmt())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                <br />" & vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControllblTotalBilledAmt())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        ' The five amount hidden fields are placed one after another with only whitespace between
        ' them. They render as a group at the end of the billing section.
        parser.AddParsedSubObject(__BuildControltxtUnbAmtOther())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControltxtBilledAmtOther())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControltxtSchemeAmtOther())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControltxtSchemeAmount())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        parser.AddParsedSubObject(__BuildControltxtTotalSchemeAmount())
        ' This is the largest static block. It spans 15590 up to 17097 in the resource data and
        ' sits just before the time period field.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15590, 1507, True))
        parser.AddParsedSubObject(__BuildControlhdntimeperiod())
        ' Closing whitespace, so the last control is followed by the template's trailing
        ' indentation.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
    End Sub

    ''' <summary>
    ''' Declares that a RowCommand raised by grdItemSelection refreshes UpdatePanel2 through an
    ''' asynchronous postback instead of a full page load.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "grdItemSelection"
        ' The EventName must match an event the named control exposes. The control ID is looked up
        ' by string, so renaming a control requires changing this value.
        trigger.EventName = "RowCommand"
        Return trigger
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "grdItem"
        trigger.EventName = "RowCommand"
        Return trigger
    End Function

    ''' <summary>
    ''' Makes btSave's Click event refresh UpdatePanel2 asynchronously.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btSave"
        trigger.EventName = "Click"
        Return trigger
    End Function

    ''' <summary>
    ''' Trigger for btnCeed. It sets no EventName, so it falls back to the control's default event.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btnCeed"
        Return trigger
    End Function

    ''' <summary>
    ''' Makes the ServerClick event of btnSearch refresh UpdatePanel2 asynchronously.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As AsyncPostBackTrigger
        Dim trigger As New AsyncPostBackTrigger()
        trigger.ControlID = "btnSearch"
        trigger.EventName = "ServerClick"
        Return trigger
    End Function

    ''' <summary>
    ''' Registers all five triggers on UpdatePanel2. An event from any of them sends back a partial
    ''' page update that includes this panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As UpdatePanelTriggerCollection)
        __ctrl.Add(__BuildControl__control204())
        __ctrl.Add(__BuildControl__control205())
        __ctrl.Add(__BuildControl__control206())
        __ctrl.Add(__BuildControl__control207())
        __ctrl.Add(__BuildControl__control208())
    End Sub

    ''' <summary>
    ''' Creates the outer update panel. Its content comes from the large content builder and its
    ''' refreshes are limited to the triggers listed above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlUpdatePanel2() As UpdatePanel
        Dim panel As New UpdatePanel()
        UpdatePanel2 = panel
        ' As with upditem, the content is built through a template delegate, so every control
        ' inside it exists only after the panel instantiates its template.
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control64))
        panel.ID = "UpdatePanel2"
        ' In Conditional mode, the panel re-renders only on its own triggers, on postbacks from
        ' its children, or on an explicit Update call. Postbacks from elsewhere on the page leave
        ' it unchanged.
        panel.UpdateMode = UpdatePanelUpdateMode.Conditional
        ' Triggers are added after UpdateMode is set, directly into the panel's own trigger
        ' collection.
        __BuildControl__control203(panel.Triggers)
        Return panel
    End Function

    ''' <summary>
    ''' Creates the caption for the credit limit. It is a generic element rendered as a label tag,
    ''' and its text is fixed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcapMaxcreditLimit() As HtmlGenericControl
        ' The tag name passed to the constructor becomes the rendered element, so this outputs
        ' label and not div.
        Dim caption As New HtmlGenericControl("label")
        capMaxcreditLimit = caption
        caption.ID = "capMaxcreditLimit"
        Dim parser As IParserAccessor = caption
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    Maximum Credit Limit :"))
        Return caption
    End Function

    ''' <summary>
    ''' Creates the bold label that shows the maximum credit limit. It starts at "0.00" until its
    ''' Text is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblMaxCreditLimit() As Label
        Dim lbl As New Label()
        lblMaxCreditLimit = lbl
        ' The skin is applied first so that the inline bold style set afterwards remains in place.
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblMaxCreditLimit"
        DirectCast(lbl, IAttributeAccessor).SetAttribute("Style", "font-weight: bold")
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("0.00"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates the count label. Its text starts at "0", and it is styled bold with white text and
    ''' narrow side padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllblProCount() As Label
        Dim lbl As New Label()
        lblProCount = lbl
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblProCount"
        ' The white text colour assumes a darker background behind the label. Without one, the
        ' count would not be visible.
        DirectCast(lbl, IAttributeAccessor).SetAttribute("Style", "font-weight: bold; padding-left: 1px; padding-right: 1px; color: rgba(255,255,255,1);")
        Dim parser As IParserAccessor = lbl
        parser.AddParsedSubObject(New LiteralControl("0"))
        Return lbl
    End Function

    ''' <summary>
    ''' Creates hdnProCount. It has no initial value, so it stays empty until set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlhdnProCount() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnProCount = hidden
        DirectCast(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "hdnProCount"
        Return hidden
    End Function

    ''' <summary>
    ''' Creates the hidden CEED Response button. Its inline style starts it with display: none, so
    ''' it has to be shown by changing that style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnCeed() As HtmlButton
        Dim button As New HtmlButton()
        btnCeed = button
        button.ID = "btnCeed"
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "Reffered Legend LGShadow clsop")
        ' float: none !important overrides any float that the assigned classes might apply to this
        ' button.
        DirectCast(button, IAttributeAccessor).SetAttribute("style", "font-weight: normal; float: none !important; cursor: pointer; display: none;")
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                CEED Response"))
        Return button
    End Function

    ''' <summary>
    ''' Creates the e-mail button, which starts out disabled. Its content is an e-mail icon and
    ''' label, followed by a WhatsApp icon and label in a span.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlbtnEmailReq() As HtmlButton
        Dim button As New HtmlButton()
        btnEmailReq = button
        ' type="button" stops the browser from treating a click as a form submit, which is the
        ' default behaviour for a button element.
        DirectCast(button, IAttributeAccessor).SetAttribute("type", "button")
        button.ID = "btnEmailReq"
        ' The button renders with the disabled attribute, so it cannot be clicked until Disabled
        ' is cleared on the server or the attribute is removed on the client.
        button.Disabled = True
        DirectCast(button, IAttributeAccessor).SetAttribute("class", "NewButton")
        DirectCast(button, IAttributeAccessor).SetAttribute("title", "E-Mail[Alt+M]")
        ' Together with the title text, the accesskey lets the button be triggered with the
        ' browser's access-key modifier plus M.
        DirectCast(button, IAttributeAccessor).SetAttribute("accesskey", "m")
        Dim parser As IParserAccessor = button
        ' The WhatsApp part is wrapped in a span with class clsDigitalbill. This lets styles or
        ' scripts show or hide it separately from the e-mail part.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    <img src=""../img/email-icon.png"" alt="""" style=""width: 16px;"" />E-Mail<span class=""clsDigitalbill""> \<img src=""../img/whatsapp.png"" alt="""" style=""width: 20px;"" class=""clsDigitalbill""  />Whatsapp</span>"))
        Return button
    End Function
End Class
End Namespace
