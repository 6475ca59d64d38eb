Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_investigation_aspx
        Inherits Global.EMR_Investigation

        ''' <summary>
        ''' Builds the add button placed in each row. Clicking it raises the grid's row command with
        ''' CommandName "AddItem" and the row's PdCode as CommandArgument, so a RowCommand handler
        ''' can tell which item was chosen.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As ImageButton
            Dim button As New ImageButton()
            button.TemplateControl = Me
            ' Applying the stylesheet skin before the assignments below lets these explicit values
            ' override anything the theme's skin sets for an ImageButton.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "btnAdd"
            button.CssClass = "NewButton"
            ' ImageButton has no property that takes a raw inline style string, so the attribute
            ' is written straight into the rendered tag through IAttributeAccessor.
            CType(button, IAttributeAccessor).SetAttribute("Style", "float: right; cursor: pointer; border: 0px; padding: 0px; margin-right: 25px")
            button.ToolTip = "Add Item to List"
            button.CommandName = "AddItem"
            ' The relative path resolves against the TemplateControl set above, so it points at
            ' the Img folder one level above the page's own folder.
            button.ImageUrl = "../Img/AddToList.png"
            AddHandler button.DataBinding, AddressOf __DataBinding__control39
            Return button
        End Function

        ''' <summary>
        ''' Runs once for each grid row when that row is data-bound. BindingContainer is the row,
        ''' and its DataItem is the record behind that row.
        ''' </summary>
        Public Sub __DataBinding__control39(ByVal sender As Object, ByVal e As EventArgs)
            Dim button As ImageButton = CType(sender, ImageButton)
            Dim container As IDataItemContainer = CType(button.BindingContainer, IDataItemContainer)
            ' The same PdCode goes into a data-pdcode attribute, which client script can read, and
            ' into CommandArgument, which is posted back with the click. A null or DBNull PdCode
            ' becomes an empty string in both places.
            CType(button, IAttributeAccessor).SetAttribute("data-pdcode", Convert.ToString(container.DataItem("PdCode"), CultureInfo.CurrentCulture))
            button.CommandArgument = Convert.ToString(container.DataItem("PdCode"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' A literal with two static pieces and one bound piece. It renders static piece 0, then
        ''' bound piece 0, then static piece 1, so the bulb markup sits between the two whitespace
        ''' runs.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control40() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                        " & vbCrLf & "                                                        ")
            literal.SetStaticString(1, vbCrLf & "                                                        " & vbCrLf & "                                                    ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control40
            Return literal
        End Function

        Public Sub __DataBind__control40(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As IDataItemContainer = CType(literal.BindingContainer, IDataItemContainer)
            ' IIf evaluates both branches and returns the img markup only when ICDSuggsn equals
            ' "Y". Any other value, such as "N", gives an empty string, so that row shows no bulb.
            ' The markup is written into the page as HTML, not as encoded text.
            literal.SetDataBoundString(0, Convert.ToString(IIf(container.DataItem("ICDSuggsn") = "Y", "<img src='../img/Suggestion_Bulb.png' style='float:right;margin-right: 10px;' title='Investigations mapped with ICD'>", ""), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Fills one row's Description cell in this order: leading whitespace, the controls from
        ''' __BuildControl__control36 and __BuildControl__control38, the add button, and the bulb
        ''' literal. Child order here is render order, so the bulb always follows the button.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control35(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control36())
            parser.AddParsedSubObject(__BuildControl__control38())
            parser.AddParsedSubObject(__BuildControl__control39())
            parser.AddParsedSubObject(__BuildControl__control40())
        End Sub

        ''' <summary>
        ''' Visible Description column. The grid calls __BuildControl__control35 once for every row
        ''' it creates, so each row gets its own button and literal instances.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As TemplateField
            Dim field As New TemplateField()
            ' Passing Nothing as the extract method means this template supplies no two-way
            ' binding, so the grid reads no values back from these cells.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control35), Nothing)
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = "Description"
            field.ItemStyle.Width = New Unit(57.0, UnitType.Percentage)
            Return field
        End Function

        ''' <summary>
        ''' Plain Description column bound straight to the Description field. While Visible is False
        ''' the grid renders no cells for it, and its 75% width has no effect.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As BoundField
            Dim field As New BoundField()
            field.DataField = "Description"
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = "Description"
            field.ItemStyle.Width = New Unit(75.0, UnitType.Percentage)
            field.Visible = False
            Return field
        End Function

        ''' <summary>
        ''' The checkbox has a fixed ID, but each grid row is a naming container. Every instance is
        ''' named chkSelect, yet each gets a different rendered id.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As HtmlInputCheckBox
            Dim checkBox As New HtmlInputCheckBox()
            checkBox.TemplateControl = Me
            CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
            checkBox.ID = "chkSelect"
            Return checkBox
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control43(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control44())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        End Sub

        ''' <summary>
        ''' Selection column holding chkSelect. Its template is still instantiated for each row, but
        ''' the column is not rendered while Visible is False.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As TemplateField
            Dim field As New TemplateField()
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control43), Nothing)
            field.Visible = False
            Return field
        End Function

        ''' <summary>
        ''' CPT code column, 16% of the grid width, with a left-aligned header.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As BoundField
            Dim field As New BoundField()
            field.DataField = "CPT"
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = "CPT Code"
            field.ItemStyle.Width = New Unit(16.0, UnitType.Percentage)
            Return field
        End Function

        ''' <summary>
        ''' Outlet column, hidden in the same way as the plain Description column.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control46() As BoundField
            Dim field As New BoundField()
            field.DataField = "Outlet"
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = "Outlet"
            field.ItemStyle.Width = New Unit(13.0, UnitType.Percentage)
            field.Visible = False
            Return field
        End Function

        ''' <summary>
        ''' Supplies the visible duration text inside the lblduration div: whitespace, the row's
        ''' Duration value, then whitespace.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control50() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                                            ")
            literal.SetStaticString(1, vbCrLf & "                                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control50
            Return literal
        End Function

        Public Sub __DataBind__control50(ByVal sender As Object, ByVal e As EventArgs)
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As IDataItemContainer = CType(literal.BindingContainer, IDataItemContainer)
            ' The Duration value is written as-is into the markup. A null value renders as nothing
            ' between the whitespace.
            literal.SetDataBoundString(0, Convert.ToString(container.DataItem("Duration"), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' Right-aligned div for the duration text. Its ID repeats in every row, and each row's
        ''' naming container makes the rendered id unique.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control49() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            div.ID = "lblduration"
            CType(div, IAttributeAccessor).SetAttribute("style", "width: 98%; text-align: right;")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control50())
            Return div
        End Function

        ''' <summary>
        ''' Hidden copy of Duration for the row. It is posted back with the form, so the value can
        ''' be read without parsing the div text.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control51() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnDuration"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control51
            Return hidden
        End Function

        ''' <summary>
        ''' Takes the same Duration field the div shows, so the visible text and this hidden value
        ''' always come from the same record.
        ''' </summary>
        Public Sub __DataBinding__control51(ByVal sender As Object, ByVal e As EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(hidden.BindingContainer, IDataItemContainer)
            hidden.Value = Convert.ToString(container.DataItem("Duration"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden TestDuration for the row, carried alongside Duration.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control52() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnTestDuration"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control52
            Return hidden
        End Function

        Public Sub __DataBinding__control52(ByVal sender As Object, ByVal e As EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(hidden.BindingContainer, IDataItemContainer)
            hidden.Value = Convert.ToString(container.DataItem("TestDuration"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden combined tax amount for the row.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control53() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnTaxAmount"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control53
            Return hidden
        End Function

        Public Sub __DataBinding__control53(ByVal sender As Object, ByVal e As EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(hidden.BindingContainer, IDataItemContainer)
            ' Holds taxAmount plus CessAmount rather than either value alone. For numeric values
            ' such as 12.5 and 1.5, it holds a value equal to 14, formatted with the current
            ' culture's number separators.
            hidden.Value = Convert.ToString(container.DataItem("taxAmount") + container.DataItem("CessAmount"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden TaxPer for the row. Unlike hdnTaxAmount, it carries the field unchanged, with no
        ''' arithmetic.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control54() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnTaxPer"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control54
            Return hidden
        End Function

        Public Sub __DataBinding__control54(ByVal sender As Object, ByVal e As EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(hidden.BindingContainer, IDataItemContainer)
            hidden.Value = Convert.ToString(container.DataItem("TaxPer"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Hidden CessPer for the row, the counterpart of hdnTaxPer.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control55() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnCessPer"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control55
            Return hidden
        End Function

        Public Sub __DataBinding__control55(ByVal sender As Object, ByVal e As EventArgs)
            Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(hidden.BindingContainer, IDataItemContainer)
            hidden.Value = Convert.ToString(container.DataItem("CessPer"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Builds one row's duration cell: first the visible div, then five hidden inputs for
        ''' Duration, TestDuration, combined tax, TaxPer and CessPer. The whitespace literals
        ''' between them only shape the markup, and the order fixes each control's position in the
        ''' cell's Controls collection.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control49())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control51())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control52())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        " & vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control53())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                         "))
            parser.AddParsedSubObject(__BuildControl__control54())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control55())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        End Sub

        ''' <summary>
        ''' Duration column. The header and the item cells share the RateHideColumnAdjust class, so
        ''' one stylesheet rule can hide or resize the title and the cells together.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control47() As TemplateField
            Dim field As New TemplateField()
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control48), Nothing)
            field.ItemStyle.HorizontalAlign = HorizontalAlign.Right
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
            field.HeaderText = "Duration(Days)"
            field.ItemStyle.Width = New Unit(10.0, UnitType.Percentage)
            field.ItemStyle.CssClass = "RateHideColumnAdjust"
            field.HeaderStyle.CssClass = "RateHideColumnAdjust"
            Return field
        End Function

        ''' <summary>
        ''' Rate column with two decimal places: {0:F2} turns 12.5 into 12.50 and 100 into 100.00.
        ''' The header and the items share EMRInvgstRateHide, so a style rule can hide the whole
        ''' column at once.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControl__control56() As BoundField
            Dim field As New BoundField()
            field.DataField = "Rate"
            field.DataFormatString = "{0:F2}"
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Right
            field.ItemStyle.HorizontalAlign = HorizontalAlign.Right
            field.HeaderText = "Rate"
            field.ItemStyle.Width = New Unit(10.0, UnitType.Percentage)
            field.ItemStyle.CssClass = "EMRInvgstRateHide"
            field.HeaderStyle.CssClass = "EMRInvgstRateHide"
            Return field
        End Function

        ''' <summary>
        ''' Adds the grid's nine columns. The order here is both display order and the index used by
        ''' Cells(i) in each row, so inserting or moving a field shifts the index of every later
        ''' column, hidden ones included.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As DataControlFieldCollection)
            __ctrl.Add(__BuildControl__control16())
            __ctrl.Add(__BuildControl__control31())
            __ctrl.Add(__BuildControl__control34())
            __ctrl.Add(__BuildControl__control41())
            __ctrl.Add(__BuildControl__control42())
            __ctrl.Add(__BuildControl__control45())
            __ctrl.Add(__BuildControl__control46())
            __ctrl.Add(__BuildControl__control47())
            __ctrl.Add(__BuildControl__control56())
        End Sub

        ''' <summary>
        ''' The grdItemSelection field is assigned before any property is set, so page code and this
        ''' builder work with the same GridView instance.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlgrdItemSelection() As GridView
            Dim grid As New GridView()
            grdItemSelection = grid
            grid.TemplateControl = Me
            ' The skin is applied first so the explicit settings below win over theme values.
            grid.ApplyStyleSheetSkin(Me)
            grid.ID = "grdItemSelection"
            grid.AllowPaging = True
            ' At 100 rows per page, 250 records give three pages of 100, 100 and 50 rows. Fewer
            ' than 101 records show a single page.
            grid.PageSize = 100
            grid.CssClass = "TableData FS11 TableDataHover"
            ' The header row still renders when the data source has no records, so the column
            ' titles stay visible on an empty result.
            grid.ShowHeaderWhenEmpty = True
            grid.BorderWidth = New Unit(0.0, UnitType.Pixel)
            grid.Width = New Unit(100.0, UnitType.Percentage)
            ' With AutoGenerateColumns off, only the fields added by __BuildControl__control15
            ' appear, rather than one column per data source field.
            grid.AutoGenerateColumns = False
            grid.CellSpacing = 0
            grid.CellPadding = 2
            grid.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
            ' The style and pager builders receive the grid's existing style and settings objects
            ' and configure them in place, before the columns are added.
            __BuildControl__control11(grid.HeaderStyle)
            __BuildControl__control12(grid.RowStyle)
            __BuildControl__control13(grid.PagerStyle)
            __BuildControl__control14(grid.PagerSettings)
            __BuildControl__control15(grid.Columns)
            Return grid
        End Function

        ''' <summary>
        ''' Page-level hidden input, reachable from page code through the Hidden1 field. It starts
        ''' with no value and keeps whatever the browser posts back.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlHidden1() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            Hidden1 = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "Hidden1"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnInsuranceNo. Like the other page-level hidden inputs
        ''' that follow, it starts empty, and its value survives postbacks through the form post.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnInsuranceNo() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnInsuranceNo = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnInsuranceNo"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnSchemeCode. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnSchemeCode() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnSchemeCode = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnSchemeCode"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnRoomCode. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnRoomCode() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnRoomCode = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnRoomCode"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnCVSlno. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnCVSlno() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnCVSlno = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnCVSlno"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnTRSlno. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnTRSlno() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnTRSlno = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnTRSlno"
            Return hidden
        End Function

        ''' <summary>
        ''' Page-level hidden input held in hdnBedCode. It starts empty.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhdnBedCode() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hdnBedCode = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnBedCode"
            Return hidden
        End Function

        ''' <summary>
        ''' Unlike the other page-level hidden inputs, hidResultEntry starts at "0" rather than
        ''' empty. A postback replaces it with the value the browser sends.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlhidResultEntry() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidResultEntry = hidden
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hidResultEntry"
            hidden.Value = "0"
            Return hidden
        End Function
    End Class
End Namespace
