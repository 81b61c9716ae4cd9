Public Class GenFunction

    ''' <summary>Sends a visitor who has not signed in to the sign-in page and ends the response.</summary>
    Public Sub CheckSession()
        Dim context As HttpContext = HttpContext.Current
        If Len(context.Session("UserCode")) = 0 Then
            context.Response.Redirect("~/Login.aspx", True)
        End If
    End Sub

End Class
