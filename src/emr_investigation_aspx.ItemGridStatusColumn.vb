Namespace ASP
Partial Public Class emr_investigation_aspx
    Inherits Global.EMR_Investigation

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control98() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Each call creates a new hidden input, so every data row that instantiates the template
        ' gets its own copy of this field instead of sharing one control across rows.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Pointing TemplateControl at this page ties the field to the page's template context, so
        ' path resolution and template lookups go through this page even though the field sits
        ' inside a row and not directly in the page's control tree.
        ctrl.TemplateControl = Me
        ' Writing type="hidden" through IAttributeAccessor puts the attribute into the control's
        ' attribute collection, so the rendered input tag carries it. The value is posted back
        ' with the form but is not shown on screen.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID is scoped by the row's naming container, so each repeated row renders a distinct
        ' client id and name. Server code working inside one row can still find the field by this
        ' short ID.
        ctrl.ID = "hdnGDirection"
        ' The value is filled only when DataBinding fires. If rows are rebuilt from view state
        ' without a new DataBind, this handler does not run and the field takes its value from the
        ' posted form instead.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control98
        ' The control is returned unattached. The template builder method adds it to the row's
        ' children, and the binding handler runs only after that, once the row is data-bound.
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control98(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        ' Sender is the control this handler was attached to in __BuildControl__control98, so the
        ' cast holds for that wiring. Attaching the handler to a control of another type would
        ' throw InvalidCastException here.
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        ' BindingContainer is the nearest data item container above the field, normally the row.
        ' If that container does not implement IDataItemContainer, CType throws
        ' InvalidCastException rather than giving Nothing.
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' DataItem is typed Object, so ("GDirection") is a late-bound default-property lookup on
        ' the row's item, such as a DataRowView indexed by column name, and an item without that
        ' field fails here. Convert.ToString turns Nothing and DBNull into an empty string, so a
        ' null column yields Value = "" rather than an error.
        target.Value = Global.System.Convert.ToString(Container.DataItem("GDirection"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control99() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This method has the same shape as __BuildControl__control98; only the ID and the handler
        ' it wires differ.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Nothing ties this ID to the data field except the handler wired on the next line.
        ' Renaming the ID leaves the column read by __DataBinding__control99 unchanged.
        ctrl.ID = "hdnGClinicalInfo"
        ' The numeric suffix pairs each build method with its binding method. Wiring the wrong
        ' handler would silently fill this field with another column's value.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control99
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control99(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        ' The same cast rule applies: this handler expects only the HtmlInputHidden built by
        ' __BuildControl__control99.
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' The text from GClinicalInfo is copied as is into the hidden value. A multi-line or long
        ' value is stored unchanged, so any script reading it back must cope with line breaks.
        target.Value = Global.System.Convert.ToString(Container.DataItem("GClinicalInfo"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control100() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This method builds the row field whose ID does not match the field name it reads, so
        ' trace the handler rather than the ID when looking for its source column.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID says DPoSlno, but __DataBinding__control100 reads the field "PO_SLNO". Search by
        ' the handler, not by this ID, to find the column.
        ctrl.ID = "hdnDPoSlno"
        ' Without this wiring the field would still render, but always with an empty value,
        ' because nothing else assigns it here.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control100
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control100(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        ' A null BindingContainer would also fail at this point, so the field must be bound only
        ' as part of a data-bound row.
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' Worked case: if PO_SLNO holds the integer 3, Value becomes "3"; if it holds DBNull,
        ' Value becomes "". The field always carries text, so readers must parse it back to a
        ' number.
        target.Value = Global.System.Convert.ToString(Container.DataItem("PO_SLNO"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control101() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This method is identical in form to the other builders; it yields one hidden field per
        ' row for the ToothNo value.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Within one row this ID must stay distinct from the other 40 hidden IDs added by
        ' __BuildControl__control70, or a lookup by ID inside the row would return the wrong
        ' field.
        ctrl.ID = "hdnDToothNo"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control101
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control101(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' A whole number converts the same way in most cultures, but a negative value takes the
        ' current culture's negative sign. Code reading the field back should parse with the same
        ' culture it was written in.
        target.Value = Global.System.Convert.ToString(Container.DataItem("ToothNo"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control102() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This method builds the field for the ToothSlno column, following the same create,
        ' attribute, ID and wire pattern.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID spells "SlNo" while the field read in __DataBinding__control102 is "ToothSlno".
        ' Whether the differing case still matches depends on the data source's own name lookup
        ' rules.
        ctrl.ID = "hdnDToothSlNo"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control102
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control102(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' The lookup passes the string "ToothSlno" to the item's indexer. For a DataRowView that
        ' string must name a column in the bound table, or the call throws at bind time.
        target.Value = Global.System.Convert.ToString(Container.DataItem("ToothSlno"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control103() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' Same pattern as the other builders, producing the field for the Surface column.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Nothing in this file parses the Surface value; it is only stored. Its format is whatever
        ' the data source supplies.
        ctrl.ID = "hdnDSurface"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control103
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control103(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' Convert.ToString of a string returns the same string, so a text Surface value passes
        ' through unchanged, and null or DBNull becomes "".
        target.Value = Global.System.Convert.ToString(Container.DataItem("Surface"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control104() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field for the DETCOORDS column, whose name differs from the ID
        ' it sets.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID ends in DCoords, but the value comes from the field named "DETCOORDS" in
        ' __DataBinding__control104.
        ctrl.ID = "hdnDCoords"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control104
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control104(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' Whatever text DETCOORDS holds is copied whole into one hidden value. If it packs several
        ' numbers, splitting them is left to whoever reads the field.
        target.Value = Global.System.Convert.ToString(Container.DataItem("DETCOORDS"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control105() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field for the DPocPdCode column; here the ID suffix and the
        ' field name match.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' Both this ID and the field "DPocPdCode" read below carry the same suffix. Renaming one
        ' still does not rename the other.
        ctrl.ID = "hdnDPocPdCode"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control105
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control105(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' An empty result here can mean either a null column or a genuinely empty string. The
        ' hidden field cannot tell the two apart.
        target.Value = Global.System.Convert.ToString(Container.DataItem("DPocPdCode"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field that carries the row's tax amount as text.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID says SelectedTaxAmount, while __DataBinding__control106 reads the field
        ' "taxAmount"; the field is filled per row, not per selection.
        ctrl.ID = "hdnSelectedTaxAmount"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control106
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control106(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' The culture matters for fractional numbers. A decimal 12.5 becomes "12.5" under a
        ' culture with a dot separator and "12,5" under one with a comma, so a reader parsing with
        ' another culture can misread or reject it.
        target.Value = Global.System.Convert.ToString(Container.DataItem("taxAmount"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control107() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field for the TaxPer value, in the same shape as the tax
        ' amount field above.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ctrl.ID = "hdnSelectedTaxPer"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control107
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control107(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' As with taxAmount, a fractional TaxPer such as 5.5 is written with the current culture's
        ' decimal separator, so "5,5" is possible under a comma culture.
        target.Value = Global.System.Convert.ToString(Container.DataItem("TaxPer"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control108() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field for the CessPer value.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID uses SelectedCessPer, but __DataBinding__control108 reads "CessPer".
        ctrl.ID = "hdnSelectedCessPer"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control108
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control108(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' A fractional CessPer is formatted with the current culture's separator, so the same
        ' culture caution applies as for TaxPer.
        target.Value = Global.System.Convert.ToString(Container.DataItem("CessPer"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control109() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field that holds the row's order checklist text.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID hdnChecklist maps to the field "pgc_OrderChecklist", not to a field named
        ' Checklist.
        ctrl.ID = "hdnChecklist"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control109
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control109(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' The checklist value is stored as one string, so an empty or null column gives "" and is
        ' indistinguishable from an empty checklist.
        target.Value = Global.System.Convert.ToString(Container.DataItem("pgc_OrderChecklist"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control110() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field that holds the pgc_checklistmandat value, paired with
        ' the checklist field built just above.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID hdnChecklistmandat is filled from "pgc_checklistmandat". Its allowed values are
        ' not constrained here; whatever the source holds is written.
        ctrl.ID = "hdnChecklistmandat"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control110
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control110(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' A Boolean column here would become the text "True" or "False" through Convert.ToString,
        ' not 1 or 0, which matters to any reader comparing strings.
        target.Value = Global.System.Convert.ToString(Container.DataItem("pgc_checklistmandat"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the field for the testGroup value.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The ID hdntestGroup uses a lower-case "test", matching the field name "testGroup" read
        ' below.
        ctrl.ID = "hdntestGroup"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control111
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control111(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' A null testGroup becomes "", so rows without a group carry an empty hidden value rather
        ' than no field at all.
        target.Value = Global.System.Convert.ToString(Container.DataItem("testGroup"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control112() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ' This builder produces the last hidden field of the template, holding the TestDuration
        ' value.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputHidden
        ctrl.TemplateControl = Me
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' As the last hidden field added by __BuildControl__control70, this one sits at child
        ' index 83 of the cell, just before the closing whitespace literal.
        ctrl.ID = "hdnTestDuration"
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control112
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control112(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Container As Global.System.Web.UI.IDataItemContainer
        target = CType(sender,Global.System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(target.BindingContainer,Global.System.Web.UI.IDataItemContainer)
        ' A numeric duration is written with the current culture. A TimeSpan value would be
        ' written in its standard text form, which is also left for the reader to parse.
        target.Value = Global.System.Convert.ToString(Container.DataItem("TestDuration"), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' This method fills one cell instance each time the template is applied to a row. It adds an
    ''' image followed by 41 hidden fields, each separated by a whitespace literal, so the order of
    ''' calls fixes the child order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control70(ByVal __ctrl As System.Web.UI.Control)

        ' Control implements IParserAccessor, so this implicit conversion lets children be added
        ' the same way markup parsing would add them, in sequence, to the container passed in.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The whitespace literals only reproduce the markup's line breaks and indentation.
        ' Removing them changes the rendered spacing but also shifts the position of every later
        ' child.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        ' The image built by __BuildControl__control71 is the first real control, at child index
        ' 1, after the leading literal at index 0.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlImage
        __ctrl1 = Me.__BuildControl__control71()
        __parser.AddParsedSubObject(__ctrl1)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        ' With a literal before each control, the control added kth sits at child index 2k − 1.
        ' For example, this first hidden field is at index 3, and anything that indexes the cell's
        ' Controls by position depends on this exact order.
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl2 = Me.__BuildControl__control72()
        __parser.AddParsedSubObject(__ctrl2)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl3 = Me.__BuildControl__control73()
        __parser.AddParsedSubObject(__ctrl3)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl4 = Me.__BuildControl__control74()
        __parser.AddParsedSubObject(__ctrl4)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl5 = Me.__BuildControl__control75()
        __parser.AddParsedSubObject(__ctrl5)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl6 = Me.__BuildControl__control76()
        __parser.AddParsedSubObject(__ctrl6)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl7 = Me.__BuildControl__control77()
        __parser.AddParsedSubObject(__ctrl7)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl8 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl8 = Me.__BuildControl__control78()
        __parser.AddParsedSubObject(__ctrl8)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl9 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl9 = Me.__BuildControl__control79()
        __parser.AddParsedSubObject(__ctrl9)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl10 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl10 = Me.__BuildControl__control80()
        __parser.AddParsedSubObject(__ctrl10)

        ' This literal has slightly wider indentation than the others; only the rendered
        ' whitespace differs.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                      "))

        Dim __ctrl11 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl11 = Me.__BuildControl__control81()
        __parser.AddParsedSubObject(__ctrl11)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl12 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl12 = Me.__BuildControl__control82()
        __parser.AddParsedSubObject(__ctrl12)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl13 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl13 = Me.__BuildControl__control83()
        __parser.AddParsedSubObject(__ctrl13)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl14 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl14 = Me.__BuildControl__control84()
        __parser.AddParsedSubObject(__ctrl14)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl15 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl15 = Me.__BuildControl__control85()
        __parser.AddParsedSubObject(__ctrl15)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl16 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl16 = Me.__BuildControl__control86()
        __parser.AddParsedSubObject(__ctrl16)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl17 = Me.__BuildControl__control87()
        __parser.AddParsedSubObject(__ctrl17)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                     "))

        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl18 = Me.__BuildControl__control88()
        __parser.AddParsedSubObject(__ctrl18)

        ' The double line break adds a blank line to the output between the two hidden fields,
        ' nothing more.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                    "))

        Dim __ctrl19 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl19 = Me.__BuildControl__control89()
        __parser.AddParsedSubObject(__ctrl19)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl20 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl20 = Me.__BuildControl__control90()
        __parser.AddParsedSubObject(__ctrl20)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl21 = Me.__BuildControl__control91()
        __parser.AddParsedSubObject(__ctrl21)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl22 = Me.__BuildControl__control92()
        __parser.AddParsedSubObject(__ctrl22)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl23 = Me.__BuildControl__control93()
        __parser.AddParsedSubObject(__ctrl23)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl24 = Me.__BuildControl__control94()
        __parser.AddParsedSubObject(__ctrl24)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl25 = Me.__BuildControl__control95()
        __parser.AddParsedSubObject(__ctrl25)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl26 = Me.__BuildControl__control96()
        __parser.AddParsedSubObject(__ctrl26)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl27 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl27 = Me.__BuildControl__control97()
        __parser.AddParsedSubObject(__ctrl27)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl28 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' From here on, the hidden fields come from builders in this file, each bound per row
        ' through its own DataBinding handler.
        __ctrl28 = Me.__BuildControl__control98()
        __parser.AddParsedSubObject(__ctrl28)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl29 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl29 = Me.__BuildControl__control99()
        __parser.AddParsedSubObject(__ctrl29)

        ' Another double line break, which affects only spacing in the rendered markup.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                                    "))

        Dim __ctrl30 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' The PO_SLNO field is __ctrl30, so its child index is 2 × 30 − 1 = 59.
        __ctrl30 = Me.__BuildControl__control100()
        __parser.AddParsedSubObject(__ctrl30)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl31 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl31 = Me.__BuildControl__control101()
        __parser.AddParsedSubObject(__ctrl31)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl32 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl32 = Me.__BuildControl__control102()
        __parser.AddParsedSubObject(__ctrl32)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl33 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl33 = Me.__BuildControl__control103()
        __parser.AddParsedSubObject(__ctrl33)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl34 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl34 = Me.__BuildControl__control104()
        __parser.AddParsedSubObject(__ctrl34)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl35 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl35 = Me.__BuildControl__control105()
        __parser.AddParsedSubObject(__ctrl35)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl36 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl36 = Me.__BuildControl__control106()
        __parser.AddParsedSubObject(__ctrl36)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl37 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl37 = Me.__BuildControl__control107()
        __parser.AddParsedSubObject(__ctrl37)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl38 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl38 = Me.__BuildControl__control108()
        __parser.AddParsedSubObject(__ctrl38)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl39 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl39 = Me.__BuildControl__control109()
        __parser.AddParsedSubObject(__ctrl39)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl40 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl40 = Me.__BuildControl__control110()
        __parser.AddParsedSubObject(__ctrl40)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl41 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl41 = Me.__BuildControl__control111()
        __parser.AddParsedSubObject(__ctrl41)

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                                    "))

        Dim __ctrl42 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl42 = Me.__BuildControl__control112()
        ' __ctrl42 is the last control added. With 43 literals and 42 controls, the cell ends with
        ' 85 children.
        __parser.AddParsedSubObject(__ctrl42)

        ' The trailing literal closes the cell's markup indentation and is child index 84, the
        ' last one.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                             "))

    End Sub

    ''' <summary>
    ''' This method builds the grid column that hosts the template. Every row's cell is filled by
    ''' __BuildControl__control70, and the image and hidden fields are created per row, not once per
    ''' column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control69() As System.Web.UI.WebControls.TemplateField

        Dim __ctrl As System.Web.UI.WebControls.TemplateField

        ' A new TemplateField is created on each call, so callers get an independent column object
        ' to add to the grid's column collection.
        __ctrl = New System.Web.UI.WebControls.TemplateField()

        ' CompiledBindableTemplateBuilder calls __BuildControl__control70 whenever the template is
        ' instantiated in a row. Passing Nothing as the extract method means this template returns
        ' no values for two-way binding, so the hidden fields do not feed update or insert data
        ' through the column.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control70), Nothing)

        ' Only the header cell is left-aligned; item cells keep their default alignment because
        ' ItemStyle sets only a width.
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' An empty header text leaves the header cell blank, so the column has no visible title.
        __ctrl.HeaderText = ""
        ' The 150.0R literal is a Double, so Unit(150.0, Pixel) yields a width of 150px applied to
        ' each item cell of this column.
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(150.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' The finished column is returned to the caller, which decides where it is placed among
        ' the grid's columns.
        Return __ctrl

    End Function

End Class
End Namespace
