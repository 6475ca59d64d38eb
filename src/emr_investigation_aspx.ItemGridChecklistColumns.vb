' Builds two item-template columns for a grid on this page and fills each row's controls from that
' row's data. The first column holds an image button that carries the row's PdCode and a
' bill-status image that starts hidden. The second column holds a pathology request button, a
' radiology checklist button and a hidden checklist panel. Each template is a build method that
' the grid calls with each row's container, adding child controls in render order. The DataBinding
' handlers attached during that build read the row's record from the binding container only when
' the grid is data-bound.
Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    Partial Public Class emr_investigation_aspx
        Inherits Global.EMR_Investigation

        ''' <summary>
        ''' Runs when the row is data-bound. The button's BindingContainer is the templated row,
        ''' which exposes the current record as DataItem, and the column is read by name through
        ''' late binding. Convert.ToString turns a DBNull PdCode into an empty string, so the button
        ''' still renders, with an empty argument. When clicked, the ImageButton raises its command
        ''' with this argument.
        ''' </summary>
        Public Sub __DataBinding__control176(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            target.CommandArgument = Convert.ToString(dataItemContainer.DataItem("PdCode"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' Creates the first column's bill-status image. It starts with Visible set to False, so it
        ''' renders nothing unless other code turns it on. Setting TemplateControl ties it to this
        ''' page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control177() As HtmlImage
            Dim imgBillStatus As New HtmlImage()
            imgBillStatus.TemplateControl = Me
            imgBillStatus.ID = "imgBillStatus"
            imgBillStatus.Visible = False
            Return imgBillStatus
        End Function

        ''' <summary>
        ''' Template build method for the first column. The order of the AddParsedSubObject calls is
        ''' the render order, so the button renders before the image. The whitespace literals only
        ''' reproduce the markup's indentation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control175(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            parser.AddParsedSubObject(__BuildControl__control176())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            parser.AddParsedSubObject(__BuildControl__control177())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control174() As TemplateField
            Dim field As New TemplateField()
            ' The grid calls the build method once for each row. The second argument is the method
            ' that extracts values for two-way binding. Passing Nothing means this column returns
            ' no values on updates, so its controls get data only through their DataBinding
            ' handlers.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control175), Nothing)
            Return field
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control180() As ImageButton
            Dim btnPathRequest As New ImageButton()
            ' Tying the button to this page makes its relative ImageUrl resolve against the page's
            ' directory.
            btnPathRequest.TemplateControl = Me
            ' The skin is applied before the properties below are set, so these explicit values
            ' override anything the page's stylesheet theme supplies for ImageButton.
            btnPathRequest.ApplyStyleSheetSkin(Me)
            btnPathRequest.ID = "btnPathRequest"
            btnPathRequest.CssClass = "NewButton"
            DirectCast(btnPathRequest, IAttributeAccessor).SetAttribute("Style", "float: right; cursor: pointer; border: 0px; padding: 0px;")
            btnPathRequest.ToolTip = "Pathology Examination Request "
            btnPathRequest.ImageUrl = "../Img/Pathology.png"
            ' A click raises a command named PATHREQUEST. Together with the row argument set at
            ' bind time, a command handler can tell both which button and which row was used.
            btnPathRequest.CommandName = "PATHREQUEST"
            AddHandler btnPathRequest.DataBinding, AddressOf __DataBinding__control180
            Return btnPathRequest
        End Function

        ''' <summary>
        ''' Decides for each row whether the pathology button appears, and which row key it carries.
        ''' </summary>
        Public Sub __DataBinding__control180(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' A DBNull REPORTTYPE is swapped for "X" first, so a null hides the button instead of
            ' failing the comparison. Only the value "H" shows the pathology request button.
            target.Visible = CBool(IIf(IIf(Not IsDBNull(dataItemContainer.DataItem("REPORTTYPE")), dataItemContainer.DataItem("REPORTTYPE"), "X") = "H", True, False))
            ' Packs two columns into one argument separated by ';'. For example, PdCode "P100" and
            ' ItemSlno 3 give the argument "P100;3".
            target.CommandArgument = Convert.ToString(dataItemContainer.DataItem("PdCode") & ";" & dataItemContainer.DataItem("ItemSlno"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control181() As ImageButton
            Dim btnRadChecklist As New ImageButton()
            btnRadChecklist.TemplateControl = Me
            btnRadChecklist.ApplyStyleSheetSkin(Me)
            btnRadChecklist.ID = "btnRadChecklist"
            btnRadChecklist.CssClass = "NewButton"
            DirectCast(btnRadChecklist, IAttributeAccessor).SetAttribute("Style", "float: right; cursor: pointer; border: 0px; padding: 0px;")
            btnRadChecklist.ToolTip = "Radiology Checklist"
            btnRadChecklist.ImageUrl = "../Img/concent.png"
            ' RADCHECKLIST separates this button's command from PATHREQUEST, while the two buttons
            ' share the same argument format.
            btnRadChecklist.CommandName = "RADCHECKLIST"
            AddHandler btnRadChecklist.DataBinding, AddressOf __DataBinding__control181
            Return btnRadChecklist
        End Function

        Public Sub __DataBinding__control181(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As ImageButton = CType(sender, ImageButton)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' DBNull.ToString() returns an empty string, so a null pgc_OrderChecklist hides the
            ' button, as does any value other than "Y".
            target.Visible = CBool(IIf(dataItemContainer.DataItem("pgc_OrderChecklist").ToString() = "Y", True, False))
            ' Uses the same "PdCode;ItemSlno" format as the pathology button, so both commands
            ' identify the row the same way.
            target.CommandArgument = Convert.ToString(dataItemContainer.DataItem("PdCode") & ";" & dataItemContainer.DataItem("ItemSlno"), CultureInfo.CurrentCulture)
        End Sub

        ''' <summary>
        ''' The heading div has no ID, so server code cannot look it up. Its text is a static block
        ''' taken from the page's resources through CreateResourceBasedLiteralControl, and the
        ''' numbers locate that block in the resource.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control183() As HtmlGenericControl
            Dim headingDiv As New HtmlGenericControl("div")
            DirectCast(headingDiv, IAttributeAccessor).SetAttribute("class", "divHeadings")
            DirectCast(headingDiv, IAttributeAccessor).SetAttribute("style", "width: 100% !important;box-sizing: border-box;")
            Dim parser As IParserAccessor = headingDiv
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8022, 844, True))
            Return headingDiv
        End Function

        ''' <summary>
        ''' Yes and No are two independent checkboxes, not radio inputs. Neither gets a checked
        ''' state from the data in this file, so on a fresh bind both render unticked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control185() As HtmlInputCheckBox
            Dim chkPlainYes As New HtmlInputCheckBox()
            DirectCast(chkPlainYes, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkPlainYes.ID = "chkPlainYes"
            Return chkPlainYes
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control186() As HtmlInputCheckBox
            Dim chkPlainNo As New HtmlInputCheckBox()
            DirectCast(chkPlainNo, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkPlainNo.ID = "chkPlainNo"
            Return chkPlainNo
        End Function

        ''' <summary>
        ''' The hidden field sits right after its Yes/No pair. It is the only control in that group
        ''' that receives the stored value, so it carries the row's Plain answer into the markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control187() As HtmlInputHidden
            Dim hdnPlain As New HtmlInputHidden()
            DirectCast(hdnPlain, IAttributeAccessor).SetAttribute("type", "hidden")
            hdnPlain.ID = "hdnPlain"
            AddHandler hdnPlain.DataBinding, AddressOf __DataBinding__control187
            Return hdnPlain
        End Function

        ''' <summary>
        ''' Convert.ToString maps DBNull to an empty string, so a row with no stored Plain value
        ''' gets an empty hidden field rather than a bind-time error.
        ''' </summary>
        Public Sub __DataBinding__control187(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            target.Value = Convert.ToString(dataItemContainer.DataItem("Plain"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control188() As HtmlInputCheckBox
            Dim chkIVContrastYes As New HtmlInputCheckBox()
            DirectCast(chkIVContrastYes, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkIVContrastYes.ID = "chkIVContrastYes"
            Return chkIVContrastYes
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control189() As HtmlInputCheckBox
            Dim chkIVContrastNo As New HtmlInputCheckBox()
            DirectCast(chkIVContrastNo, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkIVContrastNo.ID = "chkIVContrastNo"
            Return chkIVContrastNo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control190() As HtmlInputHidden
            Dim hdnIVContrast As New HtmlInputHidden()
            DirectCast(hdnIVContrast, IAttributeAccessor).SetAttribute("type", "hidden")
            hdnIVContrast.ID = "hdnIVContrast"
            AddHandler hdnIVContrast.DataBinding, AddressOf __DataBinding__control190
            Return hdnIVContrast
        End Function

        ''' <summary>
        ''' Follows the same pattern as the Plain hidden field, reading the IVContrast column.
        ''' DBNull again becomes an empty value.
        ''' </summary>
        Public Sub __DataBinding__control190(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            target.Value = Convert.ToString(dataItemContainer.DataItem("IVContrast"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control191() As HtmlInputCheckBox
            Dim chkRectalContrastYes As New HtmlInputCheckBox()
            DirectCast(chkRectalContrastYes, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkRectalContrastYes.ID = "chkRectalContrastYes"
            Return chkRectalContrastYes
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control192() As HtmlInputCheckBox
            Dim chkRectalContrastNo As New HtmlInputCheckBox()
            DirectCast(chkRectalContrastNo, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkRectalContrastNo.ID = "chkRectalContrastNo"
            Return chkRectalContrastNo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control193() As HtmlInputHidden
            Dim hdnRectalContrast As New HtmlInputHidden()
            DirectCast(hdnRectalContrast, IAttributeAccessor).SetAttribute("type", "hidden")
            hdnRectalContrast.ID = "hdnRectalContrast"
            AddHandler hdnRectalContrast.DataBinding, AddressOf __DataBinding__control193
            Return hdnRectalContrast
        End Function

        ''' <summary>
        ''' Copies the RectalContrast column into its hidden field. A null becomes an empty string,
        ''' so the field is always present in the markup.
        ''' </summary>
        Public Sub __DataBinding__control193(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            target.Value = Convert.ToString(dataItemContainer.DataItem("RectalContrast"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control194() As HtmlInputCheckBox
            Dim chkOralContrastYes As New HtmlInputCheckBox()
            DirectCast(chkOralContrastYes, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkOralContrastYes.ID = "chkOralContrastYes"
            Return chkOralContrastYes
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control195() As HtmlInputCheckBox
            Dim chkOralContrastNo As New HtmlInputCheckBox()
            DirectCast(chkOralContrastNo, IAttributeAccessor).SetAttribute("type", "checkbox")
            chkOralContrastNo.ID = "chkOralContrastNo"
            Return chkOralContrastNo
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control196() As HtmlInputHidden
            Dim hdnOralContrast As New HtmlInputHidden()
            DirectCast(hdnOralContrast, IAttributeAccessor).SetAttribute("type", "hidden")
            hdnOralContrast.ID = "hdnOralContrast"
            AddHandler hdnOralContrast.DataBinding, AddressOf __DataBinding__control196
            Return hdnOralContrast
        End Function

        ''' <summary>
        ''' Copies the OralContrast column into its hidden field, in the same way as the other three
        ''' answers.
        ''' </summary>
        Public Sub __DataBinding__control196(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            target.Value = Convert.ToString(dataItemContainer.DataItem("OralContrast"), CultureInfo.CurrentCulture)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control198() As DataBoundLiteralControl
            ' A text area's content has to be literal children. The (1, 1) sizes give one
            ' static-string slot and one data-bound slot, and the bound value fills the data slot.
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control198
            Return literal
        End Function

        Public Sub __DataBind__control198(ByVal sender As Object, ByVal e As EventArgs)
            Dim dataItemContainer As IDataItemContainer
            Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            dataItemContainer = CType(target.BindingContainer, IDataItemContainer)
            ' The value is HTML-encoded because it becomes the text area's inner text. For
            ' example, "<5 ml" renders as "&lt;5 ml". Without encoding, a value containing
            ' "</textarea>" would end the element early, and the rest would be parsed as page
            ' markup.
            target.SetDataBoundString(0, HttpUtility.HtmlEncode(Convert.ToString(dataItemContainer.DataItem("Mannitol"), CultureInfo.CurrentCulture)))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control197() As HtmlTextArea
            Dim txtMannitol As New HtmlTextArea()
            txtMannitol.ID = "txtMannitol"
            ' The maxlength attribute limits typing in the browser only. The server receives
            ' whatever is posted.
            DirectCast(txtMannitol, IAttributeAccessor).SetAttribute("maxlength", "2000")
            DirectCast(txtMannitol, IAttributeAccessor).SetAttribute("style", "width: 95%")
            DirectCast(txtMannitol, IAttributeAccessor).SetAttribute("class", "Dictionary ")
            Dim parser As IParserAccessor = txtMannitol
            parser.AddParsedSubObject(__BuildControl__control198())
            Return txtMannitol
        End Function

        ''' <summary>
        ''' Builds the details part of the checklist. It starts with a static resource block, then
        ''' adds each answer's Yes/No pair and hidden field, then the Mannitol text area, all
        ''' separated by row markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control184() As HtmlGenericControl
            Dim divraddetails As New HtmlGenericControl("div")
            divraddetails.ID = "divraddetails"
            DirectCast(divraddetails, IAttributeAccessor).SetAttribute("style", "padding: 8px; border: 1px solid #d2cbcb;box-sizing: border-box;")
            Dim parser As IParserAccessor = divraddetails
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8866, 337, True))
            parser.AddParsedSubObject(__BuildControl__control185())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkPlainYes"">Yes</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control186())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkPlainNo"">No</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control187())
            ' Each separator literal closes the current value cell and row, then opens the next
            ' row with its caption. The controls between two separators therefore fill one row's
            ' third cell.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                </tr>" & vbCrLf & "                                                                <tr>" & vbCrLf & "                                                                    <td> IV Contrast</td><td>:</td><td>"))
            parser.AddParsedSubObject(__BuildControl__control188())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkIVContrastYes"">Yes</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control189())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkIVContrastNo"">No</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control190())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                </tr>" & vbCrLf & "                                                                <tr>" & vbCrLf & "                                                                    <td> Rectal Contrast</td><td>:</td><td>"))
            parser.AddParsedSubObject(__BuildControl__control191())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkRectalContrastYes"">Yes</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control192())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkRectalContrastNo"">No</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control193())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                </tr>" & vbCrLf & "                                                                <tr>" & vbCrLf & "                                                                    <td> Oral Contrast</td><td>:</td><td>"))
            parser.AddParsedSubObject(__BuildControl__control194())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkOralContrastYes"">Yes</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control195())
            parser.AddParsedSubObject(New LiteralControl("<label for=""chkOralContrastNo"">No</label>" & vbCrLf & "                                                                    "))
            parser.AddParsedSubObject(__BuildControl__control196())
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                </tr>" & vbCrLf & "                                                                <tr>" & vbCrLf & "                                                                    <td> Mannitol</td> <td>:</td> <td>"))
            parser.AddParsedSubObject(__BuildControl__control197())
            ' Closes the last row and the table. The table's opening tags and the first row's
            ' caption are not in these literals, so the markup balances only together with the
            ' resource block emitted at the start of this div.
            parser.AddParsedSubObject(New LiteralControl("</td>" & vbCrLf & "                                                                </tr>" & vbCrLf & "                " & vbCrLf & "                                                                </table>" & vbCrLf & "                                                            "))
            Return divraddetails
        End Function

        ''' <summary>
        ''' The Clear button is type=button and has no ServerClick handler attached here, so
        ''' clicking it does not submit the form. It also starts hidden through display:none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control199() As HtmlInputButton
            Dim clearButton As New HtmlInputButton()
            DirectCast(clearButton, IAttributeAccessor).SetAttribute("type", "button")
            clearButton.Value = "Clear"
            DirectCast(clearButton, IAttributeAccessor).SetAttribute("class", "NewButton btnCheckListClear")
            DirectCast(clearButton, IAttributeAccessor).SetAttribute("style", "width: 80px;display:none;")
            Return clearButton
        End Function

        ''' <summary>
        ''' Neither button gets an ID, so their CSS classes are the only marks that tell OK and
        ''' Clear apart in the rendered page.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control200() As HtmlInputButton
            Dim okButton As New HtmlInputButton()
            DirectCast(okButton, IAttributeAccessor).SetAttribute("type", "button")
            okButton.Value = "OK"
            DirectCast(okButton, IAttributeAccessor).SetAttribute("class", "NewButton btnCheckListOK")
            DirectCast(okButton, IAttributeAccessor).SetAttribute("style", "width: 80px;")
            Return okButton
        End Function

        ''' <summary>
        ''' The checklist panel is built and rendered in every row, but the inline display:none
        ''' keeps it hidden. No server code in this file changes that style. The z-index of 1000
        ''' places it above content with a lower z-index once it is displayed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control182() As HtmlGenericControl
            Dim divRadChecklist As New HtmlGenericControl("div")
            divRadChecklist.TemplateControl = Me
            divRadChecklist.ID = "divRadChecklist"
            DirectCast(divRadChecklist, IAttributeAccessor).SetAttribute("style", "display:none; z-index: 1000;")
            DirectCast(divRadChecklist, IAttributeAccessor).SetAttribute("class", "divRadChecklist LGBorder ")
            Dim parser As IParserAccessor = divRadChecklist
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control183())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                            "))
            parser.AddParsedSubObject(__BuildControl__control184())
            ' A second static resource block sits between the details table and the two buttons,
            ' so the buttons render after it.
            parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9203, 303, True))
            parser.AddParsedSubObject(__BuildControl__control199())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                                "))
            parser.AddParsedSubObject(__BuildControl__control200())
            parser.AddParsedSubObject(New LiteralControl("                        " & vbCrLf & "                                                                " & vbCrLf & "                                                            </div>" & vbCrLf & "                                                        "))
            Return divRadChecklist
        End Function

        ''' <summary>
        ''' Template build method for the second column. It renders the pathology button, then the
        ''' checklist button, then the checklist panel. Because the panel is part of the item
        ''' template, each row carries its own copy of the checklist and its own stored answers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control179(ByVal __ctrl As Control)
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            parser.AddParsedSubObject(__BuildControl__control180())
            parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                                    "))
            parser.AddParsedSubObject(__BuildControl__control181())
            parser.AddParsedSubObject(New LiteralControl("   " & vbCrLf & "                                                        "))
            parser.AddParsedSubObject(__BuildControl__control182())
            parser.AddParsedSubObject(New LiteralControl("     " & vbCrLf & "                                                "))
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control178() As TemplateField
            Dim field As New TemplateField()
            ' Built the same way as the first column's field, with no value extraction. The grid
            ' instantiates the second template through this builder for each row.
            field.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control179), Nothing)
            Return field
        End Function

    End Class
End Namespace
