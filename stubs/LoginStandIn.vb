' STAND-IN: the sign-in page of the larger hospital program, served at ~/Login.aspx (web.config httpHandlers).
' It checks nothing: it stores the user code and hospital code it is given in the session, as the real sign-in does,
' and goes on to the remittance page.
Imports System.Web.SessionState

Public Class LoginStandIn
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If context.Request.HttpMethod = "POST" AndAlso context.Request.Form("UserCode") <> "" Then
            context.Session("UserCode") = context.Request.Form("UserCode")
            context.Session("HoCode") = context.Request.Form("HoCode")
            context.Response.Redirect("~/Insurance/EClaimRemittanceDownload.aspx", False)
            Return
        End If
        context.Response.ContentType = "text/html"
        context.Response.Write("<!DOCTYPE html><html><head><title>Sign in (stand-in)</title></head><body>" &
                               "<form method=""post"" action=""" & VirtualPathUtility.ToAbsolute("~/Login.aspx") & """>" &
                               "<p>Sign-in stand-in</p>" &
                               "<label>User code <input name=""UserCode"" /></label> " &
                               "<label>Hospital code <input name=""HoCode"" /></label> " &
                               "<input type=""submit"" value=""Sign in"" /></form></body></html>")
    End Sub

End Class
