' The base page of the site's pages: the page objects and records that their views show.
Partial Public Class AspNetMaker9_Travel_System_Centralized
    Inherits System.Web.UI.Page

    Public CurrentPage As Object
    Public MasterPage As Object
    ''' <summary>
    ''' Created along with the page, so the field captions exist even when no record loads; the grid
    ''' writes its view values into these fields.
    ''' </summary>
    Public CompanyTerms As New cCompanyTerms
    Public CompanyTermsDictionary_grid As cCompanyTermsDictionary_grid

    Public Class cField
        Public FldCaption As String
        Public CellAttributes As String = ""
        Public ViewAttributes As String = ""
        ''' <summary>
        ''' Stays empty unless Page_Main finds a CompanyTerms record.
        ''' </summary>
        Public ListViewValue As String = ""

        Public Sub New(ByVal Caption As String)
            FldCaption = Caption
        End Sub
    End Class

    Public Class cCompanyTerms
        Public CompanyID As New cField("Company ID")
        Public Name_Unused As New cField("Name Unused")
    End Class

    ' The CompanyTermsDictionary rows of the company named by the request's CompanyID.
    Public Class cCompanyTermsDictionary_grid
        Public Page As AspNetMaker9_Travel_System_Centralized
        Public Conn As OdbcConnection
        Public Rows As DataTable

        Public Sub New(ByVal APage As AspNetMaker9_Travel_System_Centralized)
            Page = APage
        End Sub

        ''' <summary>
        ''' Page_Init must run before Page_Main, because Query uses this open connection.
        ''' </summary>
        Public Sub Page_Init()
            Conn = New OdbcConnection(System.Configuration.ConfigurationManager.ConnectionStrings("Travel").ConnectionString)
            Conn.Open()
        End Sub

        ' Loads the CompanyTerms record into the fields' view values, and the company's rows.
        Public Sub Page_Main()
            Dim Record As DataTable = Query("SELECT CompanyID, Name_Unused FROM CompanyTerms WHERE CompanyID = ?")
            ' If no record matches, the fields keep their empty view values, but the term rows are
            ' still queried below.
            If Record.Rows.Count > 0 Then
                ' HTML-encoded before display, so a name such as "Acme & Co Travel" is rendered as
                ' "Acme &amp; Co Travel".
                Page.CompanyTerms.CompanyID.ListViewValue = HttpUtility.HtmlEncode(Record.Rows(0)(0))
                Page.CompanyTerms.Name_Unused.ListViewValue = HttpUtility.HtmlEncode(Record.Rows(0)(1))
            End If
            Rows = Query("SELECT Term, Meaning FROM CompanyTermsDictionary WHERE CompanyID = ? ORDER BY Term")
        End Sub

        Private Function Query(ByVal Sql As String) As DataTable
            Dim Cmd As New OdbcCommand(Sql, Conn)
            ' ODBC binds the ? placeholders by position, so the name here does not matter; each
            ' query in Page_Main has exactly one ?. Concatenating with "" turns a missing
            ' CompanyID into an empty string instead of Nothing.
            Cmd.Parameters.AddWithValue("CompanyID", "" & Page.Request.QueryString("CompanyID"))
            Query = New DataTable
            Call New OdbcDataAdapter(Cmd).Fill(Query)
        End Function

        Public Sub Dispose()
            ' Conn is Nothing if Page_Init never ran, so the check avoids calling Close on it.
            If Conn IsNot Nothing Then Conn.Close()
        End Sub
    End Class
End Class
