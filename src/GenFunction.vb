''' <summary>
''' Helpers shared by the TV pages.
''' </summary>
Public Class GenFunction
    ''' <summary>
    ''' A request whose session holds no TV sign-in is redirected to the TV sign-in page (appSettings
    ''' "TVLoginUrl") with ReturnUrl set to the address asked for; a signed-in request goes on.
    ''' </summary>
    Public Sub CheckTVSession()
        Dim context As HttpContext = HttpContext.Current
        If context.Session("TVUser") Is Nothing Then
            context.Response.Redirect(System.Web.Configuration.WebConfigurationManager.AppSettings("TVLoginUrl") &
                                      "?ReturnUrl=" & HttpUtility.UrlEncode(context.Request.RawUrl))
        End If
    End Sub
End Class
