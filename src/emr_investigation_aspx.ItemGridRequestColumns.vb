Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142() As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' Builds the read-only view of the Rate cell. It is a label element whose one child is the
        ' literal from __BuildControl__control143, and that literal writes Rate formatted to the
        ' number of decimals held in hdnDecimalVal.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        ' A HtmlGenericControl made with the tag "label" has no server-side Text property. The
        ' label shows nothing until the child literal below is bound.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("label")

        __ctrl.TemplateControl = Me
        __ctrl.ID = "lblRate"
        ' The label and txtRate in the same cell show the same formatted Rate. The classes set on
        ' each, lblRateView here and txtRateEdit txtShowHideRate on the input, are what tell them
        ' apart in the rendered cell.
        __ctrl.Attributes("class") = "lblRateView"
        __ctrl.Attributes("style") = "text-align: right;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The child literal only registers a DataBinding handler. The label therefore stays empty
        ' until the grid row is data-bound, and after that it holds whatever that binding wrote.
        __parser.AddParsedSubObject(Me.__BuildControl__control143())

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control144() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the editable Rate box. Its value is the same formatted Rate as lblRate, but as an
        ' input it is posted back with the form when the page submits.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "text"
        __ctrl.Attributes("class") = "txtRateEdit txtShowHideRate"
        __ctrl.ID = "txtRate"
        ' MaxLength counts every character, including the decimal mark. With hdnDecimalVal "2" and
        ' no grouping, 12345678901.00 (14 characters) is the longest value a user can type. The
        ' limit applies to typing only, not to the value the server writes.
        __ctrl.MaxLength = 14
        __ctrl.Attributes("autocomplete") = "off"
        __ctrl.Attributes("style") = "width: 70px; text-align: right"
        ' Returning the result of numOnly from onkeypress lets that page script cancel a keystroke
        ' by returning false.
        __ctrl.Attributes("onkeypress") = "return numOnly(event);"

        ' Value is set from Rate only when the row is data-bound. On a postback where the grid is
        ' not rebound, the posted value stays in the box.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control144

        Return __ctrl
    End Function

    ''' <summary>
    ''' Uses the same formatting as __DataBind__control143, so the label and the box show matching
    ''' text. Change both together if the format changes.
    ''' </summary>
    Public Sub __DataBinding__control144(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' Example: Rate 7.1 with hdnDecimalVal "3" gives "7.100". CInt rounds a fractional text to
        ' even, so "2.5" gives 2. An empty or non-numeric hdnDecimalVal throws during binding.
        ' Leading-digit and parenthesis display follow the regional settings through
        ' TriState.UseDefault.
        target.Value = System.Convert.ToString(FormatNumber(Container.DataItem("Rate"), CInt(hdnDecimalVal.Value), Global.Microsoft.VisualBasic.TriState.UseDefault, Global.Microsoft.VisualBasic.TriState.UseDefault, Global.Microsoft.VisualBasic.TriState.False), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills one Rate cell in this order: whitespace, label, whitespace, input, whitespace. The
        ' whitespace literals keep the rendered HTML laid out like the page source.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        ' The label becomes child 1 of the cell and txtRate child 3, with literals at 0, 2 and 4.
        ' Code that finds these controls by position rather than by ID depends on this order.
        __parser.AddParsedSubObject(Me.__BuildControl__control142)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                     "))

        __parser.AddParsedSubObject(Me.__BuildControl__control144)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                "))
    End Sub

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control140() As Global.System.Web.UI.WebControls.TemplateField

        ' Builds the Rate column. Its item template is run again for every data row. Nothing is
        ' passed as the extract method, so an edited rate is not returned through two-way binding
        ' and must be read from txtRate in each row.
        Dim __ctrl As Global.System.Web.UI.WebControls.TemplateField

        __ctrl = New Global.System.Web.UI.WebControls.TemplateField

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control141), Nothing)

        __ctrl.HeaderText = "Rate"
        ' The 70px cell width matches the 70px width given to txtRate, so the input fills the
        ' cell.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(70, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Right
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Right
        ' The item and header cells both carry EMRInvgstRateHide, so one CSS or script rule on
        ' that class can hide the whole column, header included. Unlike Visible=False, the cells
        ' are still rendered to the browser.
        __ctrl.ItemStyle.CssClass = "EMRInvgstRateHide"
        __ctrl.HeaderStyle.CssClass = "EMRInvgstRateHide"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control146(ByVal __ctrl As Global.System.Web.UI.Control)

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The whole header of the "Change to future" column is static markup taken from the page's
        ' resource string by CreateResourceBasedLiteralControl. It has no controls and no binding.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5452, 402, True))

    End Sub

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control148() As Global.System.Web.UI.HtmlControls.HtmlImage

        ' A calendar icon beside the future-date box. HtmlImage raises no server events, so a
        ' click on it does not post back.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlImage

        __ctrl.TemplateControl = Me
        __ctrl.Src = "../img/calendar.png"
        __ctrl.ID = "btnFutureDaySelection"
        __ctrl.Attributes("class") = "NewButton"
        __ctrl.Attributes("style") = "cursor: pointer; border: 0px; padding: 0px;vertical-align: middle;"
        ' The title attribute gives the icon its hover tooltip.
        __ctrl.Attributes("title") = "Future date selection"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control149() As Global.System.Web.UI.WebControls.ImageButton

        ' The server button that changes a row to a future request. Clicking it posts back, and
        ' because it sits in a grid template its command bubbles up to the grid.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin applies the page's stylesheet-theme skin for ImageButton first. The
        ' properties set after it override the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "btnfuturereq"
        __ctrl.Attributes("Style") = "cursor: pointer; border: 0px; padding: 0px;vertical-align: middle;"
        __ctrl.ToolTip = "Change to future"
        ' The grid's command handler sees the name "ChangetoFuture" together with the row's
        ' PdCode, which the DataBinding handler below puts in CommandArgument.
        __ctrl.CommandName = "ChangetoFuture"
        __ctrl.ImageUrl = "../Img/Letters.png"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control149

        Return __ctrl
    End Function

    ''' <summary>
    ''' CommandArgument is written during data binding. ImageButton keeps it in view state, so a
    ''' later click still carries that PdCode without the grid being rebound.
    ''' </summary>
    Public Sub __DataBinding__control149(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.WebControls.ImageButton
        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        Container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' A DBNull PdCode gives an empty CommandArgument. The command handler then receives an
        ' empty string for that row.
        target.CommandArgument = System.Convert.ToString(Container.DataItem("PdCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' Builds the text box that shows the row's future date. It is filled from FUTUREDATE when
        ' the row binds, and the datepick class marks it for a date picker.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtfuturedate"
        __ctrl.Attributes("class") = "datepick"
        __ctrl.Attributes("autocomplete") = "off"
        __ctrl.Attributes("style") = "width: 71px; text-align: center;"
        __ctrl.Attributes("onkeypress") = "return numOnly(event);"
        ' The readonly attribute stops the user typing into the box. Unlike a disabled input, a
        ' readonly input is still submitted with the form, so whatever value it holds posts back.
        __ctrl.Attributes("readonly") = "readonly"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control150

        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies FUTUREDATE into the box during row binding. A DBNull value leaves the box empty.
    ''' </summary>
    Public Sub __DataBinding__control150(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputText
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputText)
        Container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' If FUTUREDATE is a DateTime, Convert.ToString with the current culture writes the
        ' general date-and-time pattern, time included. A string column passes through unchanged.
        target.Value = System.Convert.ToString(Container.DataItem("FUTUREDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control151() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' The count of periods for a future request, paired with the unit chosen in cmbPeriod. It
        ' has no DataBinding handler, so it starts empty in every new row and keeps only what is
        ' posted back.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtFutureDays"
        __ctrl.Attributes("autocomplete") = "off"
        __ctrl.Attributes("style") = "width: 30px; text-align: center;"
        __ctrl.Attributes("onkeypress") = "return numOnly(event);"
        ' maxlength is set as a plain attribute rather than through the MaxLength property. The
        ' browser still limits typing to two characters, so counts from 0 to 99.
        __ctrl.Attributes("maxlength") = "2"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153() As Global.System.Web.UI.WebControls.ListItem

        ' Days is the one option created with Selected set, so a new row starts with Days as the
        ' unit. The posted values are the single letters D, W, M and Y.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "D"
        __ctrl.Selected = True
        __ctrl.Text = "Days"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154() As Global.System.Web.UI.WebControls.ListItem

        ' Weeks posts back as "W".
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "W"
        __ctrl.Text = "Weeks"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control155() As Global.System.Web.UI.WebControls.ListItem

        ' Months posts back as "M".
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "M"
        __ctrl.Text = "Months"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control156() As Global.System.Web.UI.WebControls.ListItem

        ' Years posts back as "Y".
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "Y"
        __ctrl.Text = "Years"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control152() As Global.System.Web.UI.HtmlControls.HtmlSelect

        ' The unit select for the future period. HtmlSelect posts the Value of the chosen
        ' ListItem, not its Text.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        __ctrl.TemplateControl = Me
        __ctrl.Name = "cmbPeriod"
        __ctrl.ID = "cmbPeriod"
        ' The width of 50% is measured against the cell that contains the select.
        __ctrl.Attributes("style") = "width: 50%;"

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        ' The options are added as parsed children in this order, which is the order the list
        ' shows: Days, Weeks, Months, Years.
        __parser.AddParsedSubObject(Me.__BuildControl__control153)

        __parser.AddParsedSubObject(Me.__BuildControl__control154)

        __parser.AddParsedSubObject(Me.__BuildControl__control155)

        __parser.AddParsedSubObject(Me.__BuildControl__control156)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.HtmlControls.HtmlInputText

        ' A free-text date box inside the column's pop-up area, with a placeholder. It has no
        ' binding, so it is empty each time the row is built.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "text"
        __ctrl.ID = "txtFutureDateSel"
        __ctrl.Attributes("class") = "txtFutureDateSel"
        __ctrl.Attributes("autocomplete") = "off"
        __ctrl.Attributes("style") = "width: 95%; "
        __ctrl.Attributes("placeholder") = "Future Date"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control158() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ' The Close button is hidden with display:none but still rendered. As type="button" it
        ' does not submit the form, and no server click handler is attached here.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl.TemplateControl = Me
        __ctrl.ID = "btnFutureClose"
        __ctrl.Attributes("type") = "button"
        __ctrl.Value = "Close"
        __ctrl.Attributes("class") = "NewButton btnFutureClose"
        __ctrl.Attributes("style") = "width: 80px;display:none;"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159() As Global.System.Web.UI.HtmlControls.HtmlInputButton

        ' As type="button" the OK button does not submit the form either, and no server click
        ' handler is attached here. Its btnFutureOK class is what sets it apart in the rendered
        ' markup.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl.TemplateControl = Me
        __ctrl.ID = "btnFutureOK"
        __ctrl.Attributes("type") = "button"
        __ctrl.Value = "OK"
        __ctrl.Attributes("class") = "NewButton btnFutureOK"
        __ctrl.Attributes("style") = "width: 80px;"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control147(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Builds one "Change to future" cell. It adds the icon, the change button and the bound
        ' date box, then static markup, the period count and unit, a cell break, the free date
        ' box, and the Close and OK buttons, with static markup between and after them.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control148)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control149)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control150)

        ' The static markup between the date box and the period count comes from the page's
        ' resource string. The same holds for the two later resource-based literals.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5854, 1389, True))

        __parser.AddParsedSubObject(Me.__BuildControl__control151)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                            "))

        __parser.AddParsedSubObject(Me.__BuildControl__control152)

        ' This literal closes one table cell and opens the next. Any edit to the markup around it
        ' must keep the td tags balanced with the resource-based text on either side.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                            </td>" & _
                    vbCrLf & "                                                            <td>" & _
                    vbCrLf & "                                                            "))

        __parser.AddParsedSubObject(Me.__BuildControl__control157)

        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7243, 507, True))

        __parser.AddParsedSubObject(Me.__BuildControl__control158)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                                "))

        __parser.AddParsedSubObject(Me.__BuildControl__control159)

        ' The last resource-based literal ends the cell's markup after the OK button.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7750, 272, True))
    End Sub

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control145() As Global.System.Web.UI.WebControls.TemplateField

        ' Builds a column with both a header template and an item template. When HeaderTemplate is
        ' set, TemplateField renders the template instead of HeaderText, so the header text below
        ' is not what appears on the page.
        Dim __ctrl As Global.System.Web.UI.WebControls.TemplateField

        __ctrl = New Global.System.Web.UI.WebControls.TemplateField

        ' The header uses CompiledTemplateBuilder, the non-bindable builder, because it only holds
        ' static markup with no data.
        __ctrl.HeaderTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control146))

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control147), Nothing)

        __ctrl.HeaderText = "Change to future"
        ' The column takes 15% of the grid width, and its cells and header are centred.
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(15, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.System.Web.UI.DataBoundLiteralControl

        ' Unlike the other bound literals, no static string is set, so only the Remarks text is
        ' written. Any whitespace here would appear inside the textarea's content.
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl

        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control163

        Return __ctrl
    End Function

    ''' <summary>
    ''' Writes the row's Remarks as the text between the textarea tags when the row binds.
    ''' </summary>
    Public Sub __DataBind__control163(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' A DBNull Remarks gives an empty textarea for that row.
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("Remarks"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control162() As Global.System.Web.UI.HtmlControls.HtmlTextArea

        ' Builds the Remarks textarea. Its initial text comes from the child literal, not from the
        ' Value property. After a postback, Value holds what the user typed.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea

        __ctrl.TemplateControl = Me

        __ctrl.ID = "txtRemarks"
        __ctrl.Rows = 1
        __ctrl.Cols = 30
        ' The browser enforces maxlength 2000 when the user types. Nothing in this method checks
        ' the length on the server.
        __ctrl.Attributes("maxlength") = "2000"
        __ctrl.Attributes("style") = "width: 95%"
        __ctrl.Attributes("class") = "Dictionary "

        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(Me.__BuildControl__control163())

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control161(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills the Remarks cell with whitespace, the textarea, then whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control162)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                "))
    End Sub

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.TemplateField

        ' The Remarks column takes 25% of the grid width. Like the other template columns it has
        ' no extract method, so edited remarks are read from txtRemarks in each row.
        Dim __ctrl As Global.System.Web.UI.WebControls.TemplateField

        __ctrl = New Global.System.Web.UI.WebControls.TemplateField

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control161), Nothing)

        __ctrl.HeaderText = "Remarks"
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control166() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' A per-row checkbox with no DataBinding handler. Its checked state starts clear whenever
        ' the row is built.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        __ctrl.TemplateControl = Me
        __ctrl.Attributes("type") = "checkbox"
        __ctrl.ID = "chkAppReq"
        __ctrl.Attributes("class") = "ChkClass"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control165(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills the cell with whitespace, the checkbox, then whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control166)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                "))
    End Sub

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.System.Web.UI.WebControls.TemplateField

        ' Builds the "Appr. Req." column around chkAppReq.
        Dim __ctrl As Global.System.Web.UI.WebControls.TemplateField

        __ctrl = New Global.System.Web.UI.WebControls.TemplateField

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control165), Nothing)

        __ctrl.HeaderText = "Appr. Req."
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' With Visible False the column is not rendered, so chkAppReq does not reach the browser
        ' while this stays False.
        __ctrl.Visible = False

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.System.Web.UI.WebControls.ListItem

        ' Low is added first, so it is the item the DropDownList selects when no other item is
        ' chosen.
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "L"
        __ctrl.Text = "Low"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control172() As Global.System.Web.UI.WebControls.ListItem

        ' High posts back as "H".
        Dim __ctrl As Global.System.Web.UI.WebControls.ListItem

        __ctrl = New Global.System.Web.UI.WebControls.ListItem

        __ctrl.Value = "H"
        __ctrl.Text = "High"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)

        ' The two priority items go straight into the DropDownList's Items collection, Low then
        ' High.
        __ctrl.Add(Me.__BuildControl__control171)

        __ctrl.Add(Me.__BuildControl__control172)

    End Sub

    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control169() As Global.System.Web.UI.WebControls.DropDownList

        ' Builds the priority list. It has no DataBinding handler, so the stored ProcedurePriority
        ' does not select an item here. That value only reaches the hidden field built below.
        Dim __ctrl As Global.System.Web.UI.WebControls.DropDownList

        __ctrl = New Global.System.Web.UI.WebControls.DropDownList

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "cmbPriority"
        __ctrl.Attributes("Style") = "width: 66px;"
        __ctrl.Attributes("class") = "Clspriority"

        ' The items are added to the list's Items collection, not parsed in as child controls.
        Me.__BuildControl__control170(__ctrl.Items)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        ' Builds a hidden input that carries the row's stored ProcedurePriority to the browser and
        ' back with the form.
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl.TemplateControl = Me
        __ctrl.ID = "hidProcedurePriority"
        __ctrl.Attributes("type") = "hidden"

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control173

        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies ProcedurePriority into the hidden field when the row binds.
    ''' </summary>
    Public Sub __DataBinding__control173(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As Global.System.Web.UI.IDataItemContainer
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer, Global.System.Web.UI.IDataItemContainer)
        ' A DBNull ProcedurePriority gives an empty hidden value.
        target.Value = System.Convert.ToString(Container.DataItem("ProcedurePriority"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control168(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Fills the Priority cell with whitespace, the list, whitespace, the hidden field, then
        ' whitespace.
        Dim __parser As Global.System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control169)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                    "))

        __parser.AddParsedSubObject(Me.__BuildControl__control173)

        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl( _
                    vbCrLf & "                                                "))
    End Sub

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.System.Web.UI.WebControls.TemplateField

        ' The Priority column takes 5% of the grid width. The header is left-aligned.
        Dim __ctrl As Global.System.Web.UI.WebControls.TemplateField

        __ctrl = New Global.System.Web.UI.WebControls.TemplateField

        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control168), Nothing)

        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.HeaderText = "Priority"
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Percentage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.WebControls.ImageButton

        ' Builds the remove button for each row. Its RemoveItem command bubbles up to the grid
        ' when it is clicked.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton

        __ctrl = New Global.System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "btnRemove"
        ' CssClass writes the class attribute "NewButton". The style attribute below floats the
        ' button to the right edge of its cell.
        __ctrl.CssClass = "NewButton"
        __ctrl.Attributes("Style") = "float: right; cursor: pointer; border: 0px; padding: 0px;"
        __ctrl.ToolTip = "Remove from List"
        __ctrl.CommandName = "RemoveItem"
        __ctrl.ImageUrl = "../Img/boxClose.png"

        ' The handler registered here runs each time the row is data-bound.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control176

        Return __ctrl
    End Function

End Class
End Namespace
