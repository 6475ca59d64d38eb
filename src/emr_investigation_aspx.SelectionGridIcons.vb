' Builds the cells of templated grid columns on the investigation page and fills them from each
' bound row. Each __BuildControl__ function creates a control, sets its ID or fixed markup, and
' hooks a DataBinding handler. Each handler casts the sender, takes the row object from its
' BindingContainer, and writes one or more row fields into the control as strings in the current
' culture. The column builders wrap the item-building subs in template builders, so the grid runs
' them once per row and then raises DataBinding on the new controls. Hidden inputs carry row
' values into the page, and bound literals render icons chosen from the row's Y/N flags.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class emr_investigation_aspx
        Inherits Global.EMR_Investigation

        ''' <summary>
        ''' Copies the row's SchemeStatus field into the hidden input that raised DataBinding. The
        ''' sender must be an HtmlInputHidden inside a container that implements IDataItemContainer,
        ''' or a cast fails; every handler below follows the same pattern.
        ''' </summary>
        Public Sub __DataBinding__control21(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' The field lookup is late bound on whatever object the row is, so a row type without
            ' this field fails when the row binds. Convert.ToString turns Nothing or DBNull into
            ' an empty string rather than failing.
            target.Value = System.Convert.ToString(container.DataItem("SchemeStatus"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As HtmlInputHidden
            ' Gives one hidden input per row. Its value stays empty until the row is data-bound
            ' and the handler below runs.
            Dim hidden As New HtmlInputHidden()
            ' Setting TemplateControl ties the control to this page, so anything it resolves
            ' relative to a template resolves against this page.
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            ' Every row reuses this ID. The row's naming container keeps the rendered client IDs
            ' distinct, and server code reaches the input with FindControl on the row.
            hidden.ID = "txtApprovalRequired"
            ' The value is filled at bind time, not here, because the row's data item exists only
            ' once the grid binds.
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control22
            Return hidden
        End Function

        Public Sub __DataBinding__control22(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores the row's ApprovalRequired flag. The approval icon column reads the same
            ' field and shows its image only when this is "Y" and Scheme is "I".
            target.Value = System.Convert.ToString(container.DataItem("ApprovalRequired"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "txtOutletCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control23
            Return hidden
        End Function

        Public Sub __DataBinding__control23(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores OutletCode unchanged; an empty or null field gives an empty value.
            target.Value = System.Convert.ToString(container.DataItem("OutletCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnProcType"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control24
            Return hidden
        End Function

        Public Sub __DataBinding__control24(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' The field read here is Type, although the input's ID is hdnProcType. Renaming either
            ' one must keep this pairing.
            target.Value = System.Convert.ToString(container.DataItem("Type"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnReportType"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control25
            Return hidden
        End Function

        Public Sub __DataBinding__control25(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores ReportType for the row.
            target.Value = System.Convert.ToString(container.DataItem("ReportType"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnPdCode"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control26
            Return hidden
        End Function

        Public Sub __DataBinding__control26(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores the same PdCode that the icon literal later writes into the data-pdcode
            ' attributes of both of its images.
            target.Value = System.Convert.ToString(container.DataItem("PdCode"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnTemplate"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control27
            Return hidden
        End Function

        Public Sub __DataBinding__control27(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores the row's Template field.
            target.Value = System.Convert.ToString(container.DataItem("Template"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnChecklistItem"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control28
            Return hidden
        End Function

        Public Sub __DataBinding__control28(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' The field is pgc_OrderChecklist, while the ID is hdnChecklistItem; the names differ,
            ' so keep them in step when changing either.
            target.Value = System.Convert.ToString(container.DataItem("pgc_OrderChecklist"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdnChecklistmandatItem"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control29
            Return hidden
        End Function

        Public Sub __DataBinding__control29(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores pgc_checklistmandat under the ID hdnChecklistmandatItem.
            target.Value = System.Convert.ToString(container.DataItem("pgc_checklistmandat"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As HtmlInputHidden
            Dim hidden As New HtmlInputHidden()
            hidden.TemplateControl = Me
            CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
            hidden.ID = "hdntestGroupItem"
            AddHandler hidden.DataBinding, AddressOf __DataBinding__control30
            Return hidden
        End Function

        Public Sub __DataBinding__control30(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Stores the same testGroup flag that decides whether the group icon is visible in the
            ' description column.
            target.Value = System.Convert.ToString(container.DataItem("testGroup"), System.Globalization.CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal ctrl As Control)
            ' Every Control implements IParserAccessor, so this conversion holds for any container
            ' the grid passes in.
            Dim parser As IParserAccessor = ctrl
            parser.AddParsedSubObject(Me.__BuildControl__control19())
            parser.AddParsedSubObject(Me.__BuildControl__control20())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control21())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control22())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control23())
            ' This literal carries two line breaks, which only spaces out the rendered markup.
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        " & vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control24())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control25())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        " & vbCrLf & "                                                         "))
            parser.AddParsedSubObject(Me.__BuildControl__control26())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                         "))
            parser.AddParsedSubObject(Me.__BuildControl__control27())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control28())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control29())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                        "))
            parser.AddParsedSubObject(Me.__BuildControl__control30())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As TemplateField
            ' Builds a column of fixed 150-pixel cells whose item template is the set of hidden
            ' inputs built by the sub above.
            Dim field As New TemplateField()
            field.HeaderTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control17))
            ' The item template uses a bindable builder so its handlers run at row bind. Passing
            ' Nothing as the extractor means no values are read back out of these inputs for
            ' two-way binding.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control18), Nothing)
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = ""
            field.ItemStyle.Width = New Unit(150.0, UnitType.Pixel)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As DataBoundLiteralControl
            ' A DataBoundLiteralControl with 3 static and 2 bound strings renders them
            ' interleaved: static0, bound0, static1, bound1, static2. That yields an img tag whose
            ' src and title come from the row.
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                        <img src='")
            literal.SetStaticString(1, "'" & vbCrLf & "                                                            title=""")
            ' The closing static piece holds the float: left style and the end of the tag. Its
            ' doubled quotes produce the quote that closes the title attribute.
            literal.SetStaticString(2, """" & vbCrLf & "                                                            style=""float: left"" />" & vbCrLf & "                                                    ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control33
            Return literal
        End Function

        Public Sub __DataBind__control33(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Picks the icon. For example, ApprovalRequired "Y" with Scheme "I" gives src
            ' ../Img/ApprovalReq.png; any other pair, such as "Y" with "O", gives the NoImage16
            ' placeholder. And does not short-circuit, so Scheme is read even when the first test
            ' is false.
            target.SetDataBoundString(0, System.Convert.ToString(IIf(container.DataItem("ApprovalRequired") = "Y" And container.DataItem("Scheme") = "I", "../Img/ApprovalReq.png", "../Img/NoImage16.png"), System.Globalization.CultureInfo.CurrentCulture))
            ' Uses the same condition for the title, so the tooltip "Approval Required" appears
            ' only with the approval icon. Otherwise the title is empty.
            target.SetDataBoundString(1, System.Convert.ToString(IIf(container.DataItem("ApprovalRequired") = "Y" And container.DataItem("Scheme") = "I", "Approval Required", ""), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal ctrl As Control)
            Dim parser As IParserAccessor = ctrl
            ' This column's item template holds only the approval icon literal.
            parser.AddParsedSubObject(Me.__BuildControl__control33())
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As TemplateField
            Dim field As New TemplateField()
            ' With no header template, the header cell shows the empty HeaderText.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control32), Nothing)
            field.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
            field.HeaderText = ""
            field.ItemStyle.Width = New Unit(150.0, UnitType.Pixel)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As DataBoundLiteralControl
            ' Two static strings wrap one bound string: whitespace, the Description text, then
            ' whitespace. Nothing else is emitted inside the div.
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.SetStaticString(0, vbCrLf & "                                                            ")
            literal.SetStaticString(1, "                                                            " & vbCrLf & "                                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control37
            Return literal
        End Function

        Public Sub __DataBind__control37(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' Description goes in as raw text inside divItem. A null field renders as an empty
            ' div.
            target.SetDataBoundString(0, System.Convert.ToString(container.DataItem("Description"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As HtmlGenericControl
            Dim div As New HtmlGenericControl("div")
            div.TemplateControl = Me
            ' Hidden overflow with ellipsis, 80% width and a 15px height clip a long description
            ' to one line, leaving room for the icons that float right.
            CType(div, IAttributeAccessor).SetAttribute("style", "text-overflow: ellipsis; overflow: hidden; float: left;width:80%;height:15px;")
            div.ID = "divItem"
            ' The class ClsDescription is set as a plain attribute, so it renders unchanged on
            ' every row's div.
            CType(div, IAttributeAccessor).SetAttribute("class", "ClsDescription")
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(Me.__BuildControl__control37())
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As DataBoundLiteralControl
            ' Nine static and eight bound strings alternate as static0, bound0, …, bound7,
            ' static8. Bound 0 to 2 fill the src, data-pdcode and style of the StatusItem image;
            ' bound 3 to 7 fill data-pdcode, data-cocode, data-fav, src and title of the
            ' Favourites image.
            Dim literal As New DataBoundLiteralControl(9, 8)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & "                                                        <img class=""StatusItem"" src='")
            literal.SetStaticString(1, "' data-pdcode='")
            literal.SetStaticString(2, "'" & vbCrLf & "                                                             style='")
            ' One static piece closes the first image and opens the second, so the two tags depend
            ' on this exact split. Adding a bound value means adjusting both constructor counts
            ' and every index after it.
            literal.SetStaticString(3, "' />" & vbCrLf & "                                                        <img class=""Favourites"" data-pdcode='")
            literal.SetStaticString(4, "' data-cocode='")
            literal.SetStaticString(5, "' data-fav='")
            literal.SetStaticString(6, "'" & vbCrLf & "                                                            src='")
            literal.SetStaticString(7, "'" & vbCrLf & "                                                            title=""")
            literal.SetStaticString(8, """" & vbCrLf & "                                                            style=""float: right; cursor: pointer;"" />" & vbCrLf & "                                                        ")
            AddHandler literal.DataBinding, AddressOf __DataBind__control38
            Return literal
        End Function

        Public Sub __DataBind__control38(ByVal sender As Object, ByVal e As System.EventArgs)
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' When testGroup is "Y", the status image shows group.png. Otherwise it gets the
            ' placeholder, which the style from bound string 2 then hides.
            target.SetDataBoundString(0, System.Convert.ToString(IIf(container.DataItem("testGroup") = "Y", "../Img/group.png", "../Img/NoImage16.png"), System.Globalization.CultureInfo.CurrentCulture))
            ' PdCode is written twice, once for each image, so either image carries the row's code
            ' on its own.
            target.SetDataBoundString(1, System.Convert.ToString(container.DataItem("PdCode"), System.Globalization.CultureInfo.CurrentCulture))
            ' For example, testGroup "Y" gives "vertical-align: middle;margin-left:
            ' 4px;float:left;" and the icon shows beside the description. Any other value,
            ' including empty, gives display:none.
            target.SetDataBoundString(2, System.Convert.ToString(IIf(container.DataItem("testGroup") = "Y", "vertical-align: middle;margin-left: 4px;float:left;", "display:none;"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(3, System.Convert.ToString(container.DataItem("PdCode"), System.Globalization.CultureInfo.CurrentCulture))
            ' CoCode appears only on the favourites image, next to its PdCode.
            target.SetDataBoundString(4, System.Convert.ToString(container.DataItem("CoCode"), System.Globalization.CultureInfo.CurrentCulture))
            ' Favourite drives three values together. For "Y" the result is data-fav "1",
            ' AddFavorite.png and the title "Click to Remove from favourites". For anything else
            ' it is "0", NotInFavorite.png and "Click to Add to favourites".
            target.SetDataBoundString(5, System.Convert.ToString(IIf(container.DataItem("Favourite") = "Y", "1", "0"), System.Globalization.CultureInfo.CurrentCulture))
            target.SetDataBoundString(6, System.Convert.ToString(IIf(container.DataItem("Favourite") = "Y", "../Img/AddFavorite.png", "../Img/NotInFavorite.png"), System.Globalization.CultureInfo.CurrentCulture))
            ' The title text lives only in these two string literals, so changing the wording
            ' means editing it here.
            target.SetDataBoundString(7, System.Convert.ToString(IIf(container.DataItem("Favourite") = "Y", "Click to Remove from favourites", "Click to Add to favourites"), System.Globalization.CultureInfo.CurrentCulture))
        End Sub

    End Class
End Namespace
