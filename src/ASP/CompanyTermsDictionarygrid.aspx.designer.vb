Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class CompanyTermsDictionarygrid
        Inherits Global.CompanyTermsDictionarygrid

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/admin/CompanyTermsDictionarygrid.aspx"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As CompanyTermsDictionarygrid)
            __ctrl.Controls.Add(New ASP.CompanyTermsmaster())
            __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control1))
        End Sub

        Private Sub __Render__control1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            __w.Write("<!DOCTYPE html>" & vbCrLf & "<html><body>" & vbCrLf)
            parameterContainer.Controls(0).RenderControl(__w)
            __w.Write("<table cellspacing=""0"" class=""ewTable"">" & vbCrLf)
            For Each Row As DataRow In CompanyTermsDictionary_grid.Rows.Rows
                __w.Write(vbTab & "<tr>")
                For Each Value In Row.ItemArray
                    __w.Write("<td>" & HttpUtility.HtmlEncode(Value) & "</td>")
                Next
                __w.Write("</tr>" & vbCrLf)
            Next
            __w.Write("</table>" & vbCrLf & "</body></html>" & vbCrLf)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            MyBase.FrameworkInitialize()
            Me.__BuildControlTree(Me)
        End Sub

    End Class

End Namespace
