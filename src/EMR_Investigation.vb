''' <summary>
''' Server code for an investigation ordering page. Each control the page uses is declared here as a
''' WithEvents field, and the hidden inputs carry values between the browser and the server on each
''' postback. The search handler reads the investigation catalogue from XML files under App_Data on
''' every call. It filters the rows against the chosen type and the search text, then binds the
''' matches to grdItemSelection. No state is kept between searches beyond what the controls
''' themselves post back.
''' </summary>
Public Class EMR_Investigation
    Inherits Page

    ''' <summary>
    ''' WithEvents lets a method take these controls' events through a Handles clause, as Loadtype
    ''' does for btnSearch.
    ''' </summary>
    Protected WithEvents btCanceleAuth As Button
    Protected WithEvents btnaddTemplate As HtmlInputButton
    Protected WithEvents btnAddTempMappedIcdPro As HtmlInputButton
    Protected WithEvents btnAddUnmappedICDProc As HtmlInputButton
    Protected WithEvents btnclosedosage As ImageButton
    Protected WithEvents btnCloseRequest As HtmlInputButton
    Protected WithEvents btnDSUser As HtmlInputButton
    Protected WithEvents btnhidItemCommand As HtmlInputButton
    Protected WithEvents btnSavePathRequest As HtmlInputButton
    Protected WithEvents btnSearch As HtmlInputSubmit
    Protected WithEvents btnShowPrint As HtmlButton
    Protected WithEvents btSave As Button
    Protected WithEvents chkDispAll As CheckBox
    Protected WithEvents chkPrivateTemplate As HtmlInputCheckBox
    Protected WithEvents chkSchemeOnly As CheckBox
    Protected WithEvents chkShowAll As HtmlInputCheckBox
    Protected WithEvents confirm_value As HtmlInputHidden
    Protected WithEvents divAddTemplate As HtmlGenericControl
    Protected WithEvents divconfirmInsFile As HtmlGenericControl
    Protected WithEvents divLegendICDMap As HtmlGenericControl
    ''' <summary>
    ''' Loadtype binds this grid to a new table on each search, so earlier results are replaced
    ''' rather than appended.
    ''' </summary>
    Protected WithEvents grdItemSelection As GridView
    ''' <summary>
    ''' Each HtmlInputHidden posts its Value back with the form, so values the browser sets are
    ''' readable on the server after a postback.
    ''' </summary>
    Protected WithEvents hdnActualRate As HtmlInputHidden
    Protected WithEvents hdnApplyAll As HtmlInputHidden
    Protected WithEvents hdnBedCode As HtmlInputHidden
    Protected WithEvents hdnChanged As HtmlInputHidden
    Protected WithEvents hdnCVSlno As HtmlInputHidden
    Protected WithEvents hdnDecimalVal As HtmlInputHidden
    Protected WithEvents hdnDigitalPrint As HtmlInputHidden
    Protected WithEvents hdnDraft As HtmlInputHidden
    Protected WithEvents hdnExtLabRequest As HtmlInputHidden
    Protected WithEvents hdnICDProMapBool As HtmlInputHidden
    Protected WithEvents hdnInSchemeCheck As HtmlInputHidden
    Protected WithEvents HdnInsSlNo As HtmlInputHidden
    Protected WithEvents hdnInsuranceNo As HtmlInputHidden
    Protected WithEvents hdnPrevDraft As HtmlInputHidden
    Protected WithEvents hdnprocdate As HtmlInputHidden
    Protected WithEvents hdnRateHide As HtmlInputHidden
    Protected WithEvents hdnRoomCode As HtmlInputHidden
    Protected WithEvents hdnSchemeCode As HtmlInputHidden
    Protected WithEvents hdnSelectedId As HtmlInputHidden
    Protected WithEvents hdnSelectedRow As HtmlInputHidden
    Protected WithEvents hdnSetICDMapping As HtmlInputHidden
    Protected WithEvents hdnShowDesc As HtmlInputHidden
    Protected WithEvents hdnShowHideRateField As HtmlInputHidden
    Protected WithEvents hdnToothNoEntry As HtmlInputHidden
    Protected WithEvents hdnTRSlno As HtmlInputHidden
    Protected WithEvents hiddelecteditem As HtmlInputHidden
    Protected WithEvents Hidden1 As HtmlInputHidden
    Protected WithEvents hidDurationcheck As HtmlInputHidden
    Protected WithEvents hidIndex As HtmlInputHidden
    Protected WithEvents hidInserttemplate As Button
    Protected WithEvents hidPdCode As HtmlInputHidden
    Protected WithEvents hidProcedureCode As HtmlInputHidden
    Protected WithEvents hidProdesc As HtmlInputHidden
    Protected WithEvents hidResultEntry As HtmlInputHidden
    Protected WithEvents hidSerailNo As HtmlInputHidden
    Protected WithEvents hidSlno As HtmlInputHidden
    Protected WithEvents hidValidationMessage As HtmlInputHidden
    Protected WithEvents InvgstTemplate As HtmlButton
    Protected WithEvents Laboratory As HtmlForm
    Protected WithEvents lblTitle As HtmlGenericControl
    Protected WithEvents pICDMapAlertMessage As HtmlGenericControl
    Protected WithEvents pTemplateUnmappedICDProMsg As HtmlGenericControl
    Protected WithEvents rbtnlbiopsy As RadioButtonList
    Protected WithEvents rbtnlPrevBiopsy As RadioButtonList
    Protected WithEvents rbtnlrequesttype As RadioButtonList
    ''' <summary>
    ''' Its SelectedValue filters the search: "0" matches every type, and any other value must equal
    ''' a row's Type exactly, case included.
    ''' </summary>
    Protected WithEvents rbtnlType As RadioButtonList
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents txtBiopsyDetails As HtmlTextArea
    Protected WithEvents txtClinicaldetail As HtmlTextArea
    Protected WithEvents txtDatetime As HtmlInputText
    Protected WithEvents txtDiagnosis As HtmlTextArea
    Protected WithEvents txtHaematology As HtmlTextArea
    Protected WithEvents txtothers As HtmlTextArea
    Protected WithEvents txtPreoperative As HtmlTextArea
    Protected WithEvents txtPrevBiopsy As HtmlTextArea
    Protected WithEvents txtRadioFindings As HtmlTextArea
    ''' <summary>
    ''' An empty search box matches every row, because IndexOf of an empty string returns 0.
    ''' </summary>
    Protected WithEvents txtSearch As HtmlInputText
    Protected WithEvents txtSpecimen As HtmlTextArea
    Protected WithEvents txttemplateDesc As HtmlInputText
    Protected WithEvents UpdatePanel1 As UpdatePanel
    Protected WithEvents UpdatePanel4 As UpdatePanel
    Protected WithEvents updateProgress1 As UpdateProgress

    ''' <summary>
    ''' Lists in grdItemSelection the catalogue rows of the type picked in rbtnlType (value "0", All,
    ''' keeps every type) whose code, CPT code, description or alias holds the text of txtSearch,
    ''' ignoring case. Picking a type posts back here, and so does the Search button.
    ''' </summary>
    Protected Sub Loadtype(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.ServerClick
        ' The catalogue is read from disk on every search and is not cached between requests.
        Dim catalogue As New DataSet()
        ' The schema is read before the data, so column types and the Investigation table shape
        ' are set before any rows load.
        catalogue.ReadXmlSchema(Server.MapPath("~/App_Data/Investigations.xsd"))
        catalogue.ReadXml(Server.MapPath("~/App_Data/Investigations.xml"))
        ' Tables returns Nothing when the XML has no Investigation table, and Clone below then
        ' throws.
        Dim items As DataTable = catalogue.Tables("Investigation")
        ' Clone copies the columns without any rows, so found has the same shape and ImportRow can
        ' copy matches into it.
        Dim found As DataTable = items.Clone()
        ' Each of these columns must exist in the table, or row(field) throws.
        Dim searchFields As String() = {"PdCode", "CPT", "Description", "AliasName"}
        For Each row As DataRow In items.Rows
            ' Example: with type "0" and search "xr", a Description of "Chest XRay" gives IndexOf
            ' 6, so the row matches. Any stops at the first hit, but a DBNull it reaches before a
            ' hit makes CStr throw.
            If (rbtnlType.SelectedValue = "0" OrElse CStr(row("Type")) = rbtnlType.SelectedValue) AndAlso
                    searchFields.Any(Function(field) CStr(row(field)).IndexOf(txtSearch.Value, StringComparison.OrdinalIgnoreCase) >= 0) Then
                ' ImportRow copies the row's values into found and leaves the source table
                ' unchanged.
                found.ImportRow(row)
            End If
        Next
        grdItemSelection.DataSource = found
        ' With no matches, found is empty and the grid renders no data rows.
        grdItemSelection.DataBind()
    End Sub
End Class
