' Stand-in for the TV sign-in page, a service outside this code. It asks for a user name only,
' checks no password, keeps the name in the session under the key that GenFunction.CheckTVSession
' reads and sends the browser back to ReturnUrl.
Public Class TVLogin
    Implements IHttpHandler, SessionState.IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim message As String = ""
        If context.Request.HttpMethod = "POST" Then
            Dim userName As String = context.Request.Form("UserName")
            If String.IsNullOrWhiteSpace(userName) Then
                message = "<p>Enter a user name.</p>"
            Else
                context.Session("TVUser") = userName
                context.Response.Redirect(context.Request.QueryString("ReturnUrl"))
                Return
            End If
        End If
        context.Response.Write("<!DOCTYPE html>" & vbCrLf & "<html><head><title>TV sign-in</title></head><body><form method=""post"">" &
                               message & "User name <input name=""UserName"" /> <input type=""submit"" value=""Sign in"" /></form></body></html>")
    End Sub
End Class
