Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class CompanyTermsmaster
        Inherits Global.CompanyTermsmaster

        Private Shared __initialized As Boolean
        Private Shared __stringResource As Object

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/CompanyTermsmaster.ascx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                __initialized = True
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As CompanyTermsmaster)
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write(vbCrLf & "<table cellspacing=""0"" class=""ewGrid""><tr><td class=""ewGridContent"">" & vbCrLf & "<div class=""ewGridMiddlePanel"">" & vbCrLf & "<table cellspacing=""0"" class=""ewTable ewTableSeparate"">" & vbCrLf & vbTab & "<tbody>" & vbCrLf & vbTab & vbTab & "<tr>" & vbCrLf & vbTab & vbTab & vbTab & "<td class=""ewTableHeader"">")
            __w.Write(CompanyTerms.CompanyID.FldCaption)
            __w.Write("</td>" & vbCrLf & vbTab & vbTab & vbTab & "<td")
            __w.Write(CompanyTerms.CompanyID.CellAttributes)
            __w.Write(">" & vbCrLf & "<div")
            __w.Write(CompanyTerms.CompanyID.ViewAttributes)
            __w.Write(">")
            __w.Write(CompanyTerms.CompanyID.ListViewValue)
            __w.Write("</div>" & vbCrLf & "</td>" & vbCrLf & vbTab & vbTab & "</tr>" & vbCrLf & vbTab & vbTab & "<tr>" & vbCrLf & vbTab & vbTab & vbTab & "<td class=""ewTableHeader"">")
            __w.Write(CompanyTerms.Name_Unused.FldCaption)
            __w.Write("</td>" & vbCrLf & vbTab & vbTab & vbTab & "<td")
            __w.Write(CompanyTerms.Name_Unused.CellAttributes)
            __w.Write(">" & vbCrLf & "<div")
            __w.Write(CompanyTerms.Name_Unused.ViewAttributes)
            __w.Write(">")
            __w.Write(CompanyTerms.Name_Unused.ListViewValue)
            __w.Write("</div>" & vbCrLf & "</td>" & vbCrLf & vbTab & vbTab & "</tr>" & vbCrLf & vbTab & "</tbody>" & vbCrLf & "</table>" & vbCrLf & "</div>" & vbCrLf & "</td></tr></table>" & vbCrLf & "<br />" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
