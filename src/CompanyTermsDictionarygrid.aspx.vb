''' <summary>
''' Hosts a grid object for the page: Page_Load creates it, makes it CurrentPage while saving the
''' previous page in MasterPage, then runs its init and main steps; Page_Unload disposes it and
''' restores CurrentPage.
''' </summary>
Public Class CompanyTermsDictionarygrid
    Inherits AspNetMaker9_Travel_System_Centralized

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        CompanyTermsDictionary_grid = New cCompanyTermsDictionary_grid(Me)
        MasterPage = CurrentPage
        CurrentPage = CompanyTermsDictionary_grid
        CompanyTermsDictionary_grid.Page_Init()

        ' Page init processing
        Response.Buffer = True

        ' Page main processing
        CompanyTermsDictionary_grid.Page_Main()

    End Sub

    Protected Shadows Sub Page_Unload(ByVal sender As Object, ByVal e As System.EventArgs)
        If CompanyTermsDictionary_grid IsNot Nothing Then CompanyTermsDictionary_grid.Dispose()
        ' This restore runs even when the grid was never created.
        CurrentPage = MasterPage
    End Sub

End Class
