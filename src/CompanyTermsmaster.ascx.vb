' Gives the control references to its hosting page and that page's CompanyTerms object, both set
' during load.
Imports System

Public Class CompanyTermsmaster
    Inherits System.Web.UI.UserControl

    Public ParentPage As AspNetMaker9_Travel_System_Centralized
    Public CompanyTerms As AspNetMaker9_Travel_System_Centralized.cCompanyTerms

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' On any other host page, both public fields are left as they were rather than set.
        If TypeOf (Page) Is AspNetMaker9_Travel_System_Centralized Then
            ParentPage = CType(Page, AspNetMaker9_Travel_System_Centralized)
            CompanyTerms = ParentPage.CompanyTerms
        End If
    End Sub
End Class
