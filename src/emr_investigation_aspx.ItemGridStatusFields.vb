Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    ''' <summary>
    ''' Fills hidden form fields from the data item of each data-bound template row, so every row's
    ''' rendered markup carries that record's values as plain strings. Each builder function creates
    ''' one hidden input, records this page as its template control, gives it a fixed ID and
    ''' attaches the matching DataBinding handler. A handler runs only when data binding reaches its
    ''' control. It then reads one named field from the binding container's current data item and
    ''' writes it to Value, formatted with the current culture. Builders must finish before binding,
    ''' and every handler expects its control to sit inside an IDataItemContainer.
    ''' </summary>
    Public Sub __DataBinding__control76(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("Billed"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the hdnStatus input. Each call returns a new control whose Value stays empty until
    ''' the handler for control77 runs during data binding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control77() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        ' Goes through IAttributeAccessor so that type is stored in the control's attribute
        ' collection. HtmlInputHidden already renders as a hidden input, so this makes the
        ' attribute explicit rather than changing behaviour.
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID is the name other code uses to find this field in a row, so renaming it breaks
        ' any lookup by the string hdnStatus.
        control.ID = "hdnStatus"
        ' The handler must be attached before the container calls DataBind. If it were attached
        ' later, that binding pass would skip it and Value would stay empty.
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control77
        Return control
    End Function

    ''' <summary>
    ''' Copies the row's Status field into the hdnStatus input. This handler has the same shape as
    ''' every other handler in the class; only the field name differs.
    ''' </summary>
    Public Sub __DataBinding__control77(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender is the control the handler was attached to, so the cast holds as long as this
        ' handler is attached only to HtmlInputHidden controls.
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        ' BindingContainer is the nearest container that binding goes through. CType throws
        ' InvalidCastException if that container does not implement IDataItemContainer, for
        ' example when the control sits outside a data-bound template.
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' DataItem is typed Object, so ("Status") is resolved at run time through the data item's
        ' default indexer. Convert.ToString returns an empty string for Nothing or DBNull, so a
        ' missing value and an empty one look the same.
        target.Value = System.Convert.ToString(container.DataItem("Status"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the txtItemSlno input, which is bound to the ItemSlno field by the handler for
    ''' control78.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control78() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "txtItemSlno"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control78
        Return control
    End Function

    ''' <summary>
    ''' Copies ItemSlno. A numeric value is formatted with CurrentCulture, so any group or decimal
    ''' separators follow the server thread's culture.
    ''' </summary>
    Public Sub __DataBinding__control78(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("ItemSlno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnFutureRequest, whose handler copies IsFutureRequest as a string.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control79() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnFutureRequest"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control79
        Return control
    End Function

    Public Sub __DataBinding__control79(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' A Boolean value converts to "True" or "False", while DBNull gives an empty string.
        ' Client code reading this field has to handle all three.
        target.Value = System.Convert.ToString(container.DataItem("IsFutureRequest"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnReqestedDate (ID spelled as shown), which the handler for control80 fills from
    ''' RequestedDate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control80() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnReqestedDate"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control80
        Return control
    End Function

    Public Sub __DataBinding__control80(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' A DateTime value is converted with the general format of the current culture, so the
        ' text's date order and time pattern change with the thread culture. Any code that parses
        ' this field back must use the same culture.
        target.Value = System.Convert.ToString(container.DataItem("RequestedDate"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnOrderDate for the ORDER_DATE field. The ID and the field name differ in form, so
    ''' both strings must be kept in step separately.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control81() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnOrderDate"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control81
        Return control
    End Function

    Public Sub __DataBinding__control81(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' Formatted like the requested date above. A null ORDER_DATE leaves the field empty rather
        ' than holding a default date.
        target.Value = System.Convert.ToString(container.DataItem("ORDER_DATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnPrSlno, which is bound to the PRSlno field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control82() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnPrSlno"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control82
        Return control
    End Function

    Public Sub __DataBinding__control82(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("PRSlno"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnProcType. Its handler reads the field named type, not one named after the ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control83() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnProcType"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control83
        Return control
    End Function

    Public Sub __DataBinding__control83(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The lookup uses the exact field name "type". If the data source renames that column,
        ' this handler fails at bind time instead of writing an empty value.
        target.Value = System.Convert.ToString(container.DataItem("type"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnReportType, which is bound to ReportType by the handler for control84.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control84() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnReportType"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control84
        Return control
    End Function

    Public Sub __DataBinding__control84(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("ReportType"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnApprReqRequest. Its handler reads the differently named field OPC_APPReqRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control85() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnApprReqRequest"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control85
        Return control
    End Function

    Public Sub __DataBinding__control85(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The field name OPC_APPReqRequest is taken exactly as written. The control ID does not
        ' reflect it.
        target.Value = System.Convert.ToString(container.DataItem("OPC_APPReqRequest"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnFutureRequestDate. Despite the ID, its handler stores a Y or N flag derived from
    ''' FUTUREDATE, not the date itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control86() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnFutureRequestDate"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control86
        Return control
    End Function

    Public Sub __DataBinding__control86(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The equality test against Nothing is late bound because DataItem returns Object and
        ' Option Strict is not on. If the value compares equal to Nothing the field gets "Y",
        ' otherwise "N". IIf evaluates both branches, which is harmless here because both are
        ' constants, and Convert.ToString passes the chosen letter through unchanged.
        target.Value = System.Convert.ToString(IIf(container.DataItem("FUTUREDATE") = Nothing, "Y", "N"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnFutureDate, which receives the raw FUTUREDATE value, while hdnFutureRequestDate
    ''' receives the flag computed from that same field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control87() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnFutureDate"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control87
        Return control
    End Function

    Public Sub __DataBinding__control87(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The date is formatted with CurrentCulture as above. A null FUTUREDATE gives an empty
        ' string here, and the sibling flag is computed from the same value.
        target.Value = System.Convert.ToString(container.DataItem("FUTUREDATE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnExcludeCreditLmit (ID spelled as shown), which the handler for control88 fills
    ''' from ExcludeCreditLimit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control88() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnExcludeCreditLmit"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control88
        Return control
    End Function

    Public Sub __DataBinding__control88(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The value is copied as the data source's own string form, with no mapping to a flag. A
        ' Boolean becomes "True" or "False".
        target.Value = System.Convert.ToString(container.DataItem("ExcludeCreditLimit"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnPECODE, which is bound to the PECODE field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control89() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnPECODE"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control89
        Return control
    End Function

    Public Sub __DataBinding__control89(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("PECODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnPOCODE, which is bound to the POCODE field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control90() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnPOCODE"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control90
        Return control
    End Function

    Public Sub __DataBinding__control90(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("POCODE"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnOUCODE. Its handler reads OuCode, whose casing differs from the ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control91() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnOUCODE"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control91
        Return control
    End Function

    Public Sub __DataBinding__control91(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' Whether "OuCode" matches a column named differently in case depends on the data item's
        ' indexer, not on this code.
        target.Value = System.Convert.ToString(container.DataItem("OuCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGincslno, which is bound to GIncSlNo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control92() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGincslno"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control92
        Return control
    End Function

    Public Sub __DataBinding__control92(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("GIncSlNo"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGprslno, which is bound to GPrSlNO.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control93() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGprslno"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control93
        Return control
    End Function

    Public Sub __DataBinding__control93(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("GPrSlNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGInsSlno. Its handler reads INS_SLNO, a name that shares no prefix with the ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control94() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGInsSlno"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control94
        Return control
    End Function

    Public Sub __DataBinding__control94(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' The field is INS_SLNO, so any rename of that column must be matched here rather than in
        ' the ID.
        target.Value = System.Convert.ToString(container.DataItem("INS_SLNO"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGPRCCode, which is bound to GPrcCode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control95() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGPRCCode"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control95
        Return control
    End Function

    Public Sub __DataBinding__control95(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        target.Value = System.Convert.ToString(container.DataItem("GPrcCode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGInstrns, which is bound to GInstrns. Any text is copied as is into the hidden
    ''' Value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control96() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGInstrns"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control96
        Return control
    End Function

    Public Sub __DataBinding__control96(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' Long or multi-line text is kept whole in Value. The hidden input does not trim it.
        target.Value = System.Convert.ToString(container.DataItem("GInstrns"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds hdnGPecDesc, which is bound to GPecDesc. It is the last field set up in this group.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control97() As HtmlInputHidden
        Dim control As New HtmlInputHidden()
        control.TemplateControl = Me
        CType(control, IAttributeAccessor).SetAttribute("type", "hidden")
        control.ID = "hdnGPecDesc"
        AddHandler control.DataBinding, AddressOf Me.__DataBinding__control97
        Return control
    End Function

    Public Sub __DataBinding__control97(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As HtmlInputHidden = CType(sender, HtmlInputHidden)
        Dim container As IDataItemContainer = CType(target.BindingContainer, IDataItemContainer)
        ' As with every handler here, a null description becomes an empty string, and text values
        ' pass through Convert.ToString unchanged.
        target.Value = System.Convert.ToString(container.DataItem("GPecDesc"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
