''' <summary>
''' Loads the page with query values and checks the form's controls and how its script embeds those
''' values.
''' </summary>
Public Class PageTests
    <Fact>
    Public Sub RendersTheLaboratoryFormWithItsSearchPanelAndEscapesRequestValuesInItsScript()
        Dim page As String = GetPage("?pt_No=O'Neil&VisitNo=V1&DoCode=D1")

        Assert.Matches("<form [^>]*id=""Laboratory""", page)
        For Each id As String In {"rbtnlType", "txtSearch", "btnSearch", "chkDispAll"}
            Assert.Contains("id=""" & id & """", page)
        Next
        ' The exact match also fixes the line break and indentation before VisitNo.
        Assert.Contains("'O\u0027Neil';" & vbCrLf & "                var VisitNo = 'V1';", page)
    End Sub
End Class
