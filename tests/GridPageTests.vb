' Requests the grid page from the site that run.sh serves.
Public Class GridPageTests
    ''' <summary>
    ''' One shared client serves every test, so connections are reused across requests.
    ''' </summary>
    Private Shared ReadOnly Client As New System.Net.Http.HttpClient

    Private Shared Function GetPage(ByVal Query As String) As String
        ' Result blocks until the body arrives, and a failed request surfaces as an exception that
        ' fails the test.
        Return Client.GetStringAsync("http://127.0.0.1:8080/admin/CompanyTermsDictionarygrid.aspx" & Query).Result
    End Function

    <Fact>
    Public Sub ShowsTheCompanySummaryAboveItsOwnRows()
        Dim Html = GetPage("?CompanyID=1")
        Assert.Contains("<div>Acme &amp; Co Travel</div>", Html)
        Assert.Contains("<td>Per diem</td>", Html)
        Assert.DoesNotContain("Mileage", Html)
        ' The company summary must come before the first term row in the markup.
        Assert.True(Html.IndexOf("Acme") < Html.IndexOf("Per diem"))
    End Sub

    <Fact>
    Public Sub WithoutCompanyIdShowsThePageWithNoRows()
        Dim Html = GetPage("")
        ' The caption comes from the field definition, so it appears even when no record is
        ' loaded.
        Assert.Contains("Name Unused", Html)
        Assert.DoesNotContain("Per diem", Html)
        Assert.DoesNotContain("Mileage", Html)
    End Sub
End Class
