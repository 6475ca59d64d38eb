' Defines the columns of the investigation item grid and the controls created inside each row.
' Each function returning a field builds a TemplateField or BoundField, and each Sub taking a
' Control fills one template instance per row, adding whitespace literals and child controls in
' markup order. Child controls register DataBinding handlers, so their text, attributes and values
' are set only when the row is data-bound. Each handler reads named columns of the row's data item
' through the IDataItemContainer found as the control's BindingContainer, so the data source must
' expose every column named here.
Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this builder. It creates the imgApproval
    ''' image; no src is assigned to it in this function.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As HtmlImage
        Dim img As New HtmlImage()
        ' Assigning the page as TemplateControl gives the control the page's template context even
        ' though it lives inside a grid row.
        img.TemplateControl = Me
        img.ID = "imgApproval"
        CType(img, IAttributeAccessor).SetAttribute("style", "float: left")
        Return img
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control115())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As TemplateField
        Dim field As New TemplateField()
        ' Nothing as the extract-values argument means this template binds one way only and pushes
        ' no values back to the data source on update.
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control114), Nothing)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = ""
        ' A fixed 150 px cell with an empty header text; the column sets no other header content.
        field.ItemStyle.Width = New Unit(150.0R, UnitType.Pixel)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control119() As DataBoundLiteralControl
        ' One static string and one bound string; the whitespace renders before the serial number.
        Dim literal As New DataBoundLiteralControl(1, 1)
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control119
        Return literal
    End Function

    Public Sub __DataBind__control119(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        ' The BindingContainer is the row the template was instantiated in; the cast needs that
        ' row to implement IDataItemContainer, as grid rows do.
        container = CType(literal.BindingContainer, IDataItemContainer)
        ' DataItemIndex counts from zero, so item 0 shows "1" and item 9 shows "10"; the number is
        ' formatted with the current culture.
        literal.SetDataBoundString(0, Convert.ToString(container.DataItemIndex + 1, CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As HtmlGenericControl
        ' A plain label element whose only child is the serial literal, so its text is whatever
        ' that literal's DataBinding writes.
        Dim label As New HtmlGenericControl("label")
        label.TemplateControl = Me
        label.ID = "lblSerial"
        CType(label, IAttributeAccessor).SetAttribute("style", "padding-left: 4px;")
        Dim parser As IParserAccessor = label
        parser.AddParsedSubObject(__BuildControl__control119())
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control117(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control118())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    " & vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control117), Nothing)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = "Sl#"
        field.ItemStyle.Width = New Unit(3.0R, UnitType.Percentage)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As DataBoundLiteralControl
        ' Two static strings and one bound string render as static 0, bound 0, static 1, placing
        ' the description between the two whitespace runs.
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                        ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control123
        Return literal
    End Function

    Public Sub __DataBind__control123(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, IDataItemContainer)
        ' Convert.ToString turns a null or DBNull Description into an empty string, so such a row
        ' shows no text rather than a type name.
        literal.SetDataBoundString(0, Convert.ToString(container.DataItem("Description"), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        div.TemplateControl = Me
        ' The div clips long descriptions with an ellipsis at 90% width, so the title set during
        ' binding is where the full text stays readable.
        CType(div, IAttributeAccessor).SetAttribute("style", "text-overflow: ellipsis; overflow: hidden; float: left;width:90%;")
        div.ID = "divItem"
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control123())
        ' The div has its own DataBinding handler beside its child literal's: the div's handler
        ' sets the tooltip, the literal's sets the visible text.
        AddHandler div.DataBinding, AddressOf __DataBinding__control122
        Return div
    End Function

    Public Sub __DataBinding__control122(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim div As HtmlGenericControl = CType(sender, HtmlGenericControl)
        container = CType(div.BindingContainer, IDataItemContainer)
        ' The tooltip is the trimmed Description, followed by " - Test Duration : " and the
        ' duration only when TestDuration's text is not empty. Example: Description "CBC " with
        ' TestDuration "2 Hrs" gives "CBC - Test Duration : 2 Hrs"; an empty TestDuration gives
        ' just "CBC".
        CType(div, IAttributeAccessor).SetAttribute("title", Convert.ToString(container.DataItem("Description").ToString().Trim() + IIf(container.DataItem("TestDuration").ToString() = "", "", " - Test Duration : " + container.DataItem("TestDuration")), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control124() As DataBoundLiteralControl
        ' Four static and three bound strings interleave as static 0, src, static 1, data-pdcode,
        ' static 2, style, static 3, building a single img tag of class StatusItem whose three
        ' attribute values come from the row.
        Dim literal As New DataBoundLiteralControl(4, 3)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    <img class=""StatusItem"" src='")
        literal.SetStaticString(1, "' data-pdcode='")
        literal.SetStaticString(2, "'" & vbCrLf & "                                                             style='")
        literal.SetStaticString(3, "' />" & vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control124
        Return literal
    End Function

    Public Sub __DataBind__control124(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, IDataItemContainer)
        ' A testGroup value equal to "Y" selects the group icon; any other value selects the
        ' placeholder image.
        literal.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("testGroup") = "Y", "../Img/group.png", "../Img/NoImage16.png"), CultureInfo.CurrentCulture))
        ' PdCode is written into the icon's data-pdcode attribute, so the row's code appears in
        ' the rendered markup next to the icon.
        literal.SetDataBoundString(1, Convert.ToString(container.DataItem("PdCode"), CultureInfo.CurrentCulture))
        ' The same testGroup test chooses the style: group rows get a floated icon with a 4 px
        ' left margin, all others get display:none, so the placeholder image is never shown.
        literal.SetDataBoundString(2, Convert.ToString(IIf(container.DataItem("testGroup") = "Y", "vertical-align: middle;margin-left: 4px;float:left;", "display:none;"), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As HtmlInputHidden
        ' The hidden input txtPdCode carries the row's PdCode as a form field, so it is posted
        ' back, unlike the icon's data attribute.
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        hidden.ID = "txtPdCode"
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control125
        Return hidden
    End Function

    Public Sub __DataBinding__control125(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, IDataItemContainer)
        hidden.Value = Convert.ToString(container.DataItem("PdCode"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control121(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control122())
        parser.AddParsedSubObject(__BuildControl__control124())
        ' Order sets the layout inside the cell: the floated description div, then the status
        ' icon, then the hidden PdCode input.
        parser.AddParsedSubObject(__BuildControl__control125())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control121), Nothing)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = "Description"
        field.ItemStyle.Width = New Unit(30.0R, UnitType.Percentage)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As BoundField
        Dim field As New BoundField()
        field.DataField = "Description"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = "Description"
        field.ItemStyle.Width = New Unit(50.0R, UnitType.Percentage)
        ' Visible = False keeps this Description BoundField out of the rendered grid; the visible
        ' description comes from the template column above.
        field.Visible = False
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As Label
        Dim lbl As New Label()
        lbl.TemplateControl = Me
        ' ApplyStyleSheetSkin applies the page theme's Label skin, if one is defined, to this
        ' label.
        lbl.ApplyStyleSheetSkin(Me)
        lbl.ID = "lblCPT"
        AddHandler lbl.DataBinding, AddressOf __DataBinding__control129
        Return lbl
    End Function

    Public Sub __DataBinding__control129(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim lbl As Label = CType(sender, Label)
        container = CType(lbl.BindingContainer, IDataItemContainer)
        ' CPT is shown as label text; a label is not a form field, so the same value is also put
        ' into the hidCPT hidden input, which is posted with the form.
        lbl.Text = Convert.ToString(container.DataItem("CPT"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control130() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hidCPT"
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control130
        Return hidden
    End Function

    Public Sub __DataBinding__control130(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        container = CType(hidden.BindingContainer, IDataItemContainer)
        ' Holds the same CPT value as lblCPT, making it available as a posted form value for the
        ' row.
        hidden.Value = Convert.ToString(container.DataItem("CPT"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control128(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control129())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control130())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control127() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control128), Nothing)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = "CPT Code"
        field.ItemStyle.Width = New Unit(10.0R, UnitType.Percentage)
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As BoundField
        Dim field As New BoundField()
        field.DataField = "Outlet"
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        field.HeaderText = "Outlet"
        field.ItemStyle.Width = New Unit(13.0R, UnitType.Percentage)
        ' Visible = False keeps the Outlet column out of the rendered grid as well.
        field.Visible = False
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As Button
        ' A Button with CommandName "QtyChange" inside a grid row bubbles its click up to the
        ' containing grid as a row command of that name. It renders with display:none and has no
        ' DataBinding handler.
        Dim btn As New Button()
        btn.TemplateControl = Me
        btn.ApplyStyleSheetSkin(Me)
        btn.ID = "btnhidQtyChange"
        CType(btn, IAttributeAccessor).SetAttribute("Style", "display: none;")
        btn.CommandName = "QtyChange"
        Return btn
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As HtmlInputText
        Dim txt As New HtmlInputText()
        txt.TemplateControl = Me
        CType(txt, IAttributeAccessor).SetAttribute("type", "text")
        CType(txt, IAttributeAccessor).SetAttribute("class", "txtRateEdit")
        txt.ID = "txtQty"
        ' MaxLength 2 limits the quantity to two characters, at most 99 for digits; keypress goes
        ' to the page script numOnly, and a false return from it cancels the key.
        txt.MaxLength = 2
        CType(txt, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(txt, IAttributeAccessor).SetAttribute("style", "width:30px; text-align: center")
        CType(txt, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        AddHandler txt.DataBinding, AddressOf __DataBinding__control135
        Return txt
    End Function

    Public Sub __DataBinding__control135(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim txt As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(txt.BindingContainer, IDataItemContainer)
        ' Qty from the row fills the box; a null or DBNull Qty leaves it empty.
        txt.Value = Convert.ToString(container.DataItem("Qty"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control133(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control134())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control135())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As TemplateField
        Dim field As New TemplateField()
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control133), Nothing)
        field.HeaderText = "Qty"
        ' The Qty column is a fixed 30 px wide with a centred header, matching the 30 px width of
        ' its text box.
        field.ItemStyle.Width = New Unit(30.0R, UnitType.Pixel)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As Button
        ' Built like btnhidQtyChange but with no CommandName, so a click bubbles up with an empty
        ' command name.
        Dim btn As New Button()
        btn.TemplateControl = Me
        btn.ApplyStyleSheetSkin(Me)
        btn.ID = "btnhidToothChange"
        CType(btn, IAttributeAccessor).SetAttribute("Style", "display: none;")
        Return btn
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As HtmlInputText
        Dim txt As New HtmlInputText()
        txt.TemplateControl = Me
        CType(txt, IAttributeAccessor).SetAttribute("type", "text")
        CType(txt, IAttributeAccessor).SetAttribute("class", "txtRateEditTooth")
        txt.ID = "txtTooth"
        ' Tooth allows up to 100 characters against Qty's 2; keypress goes to the page script
        ' numCommaOnly, whose false return cancels the key.
        txt.MaxLength = 100
        CType(txt, IAttributeAccessor).SetAttribute("autocomplete", "off")
        CType(txt, IAttributeAccessor).SetAttribute("style", "width: 30px; text-align: center")
        CType(txt, IAttributeAccessor).SetAttribute("onkeypress", "return numCommaOnly(event);")
        AddHandler txt.DataBinding, AddressOf __DataBinding__control139
        Return txt
    End Function

    Public Sub __DataBinding__control139(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim txt As HtmlInputText = CType(sender, HtmlInputText)
        container = CType(txt.BindingContainer, IDataItemContainer)
        ' Tooth from the row fills the box; a null or DBNull value leaves it empty.
        txt.Value = Convert.ToString(container.DataItem("Tooth"), CultureInfo.CurrentCulture)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control137(ByVal __ctrl As Control)
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control138())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        parser.AddParsedSubObject(__BuildControl__control139())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control136() As TemplateField
        Dim field As New TemplateField()
        ' The Tooth column repeats the Qty column's pattern: a hidden button, then a narrow text
        ' box bound to one row column.
        field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control137), Nothing)
        field.HeaderText = "Tooth #"
        field.ItemStyle.Width = New Unit(30.0R, UnitType.Pixel)
        field.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        Return field
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As DataBoundLiteralControl
        ' Two static strings and one bound string render the formatted rate between two whitespace
        ' runs.
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.SetStaticString(0, vbCrLf & "                                                             ")
        literal.SetStaticString(1, vbCrLf & "                                                                                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control143
        Return literal
    End Function

    Public Sub __DataBind__control143(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As IDataItemContainer
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, IDataItemContainer)
        ' Rate is formatted with the number of decimals parsed from hdnDecimalVal.Value. Leading
        ' digit and parentheses stay at their defaults, and TriState.False turns off digit
        ' grouping, so no thousands separator appears. Example: Rate 1234.5 with hdnDecimalVal "2"
        ' gives "1234.50", and with "3" gives "1234.500".
        literal.SetDataBoundString(0, Convert.ToString(FormatNumber(container.DataItem("Rate"), CInt(hdnDecimalVal.Value), TriState.UseDefault, TriState.UseDefault, TriState.False), CultureInfo.CurrentCulture))
    End Sub

End Class
End Namespace
