' Host workaround: Mono 6.8 parses an HTML control's style attribute when the page builds the control and not again when
' view state restores it, so a later Style("display") = value that equals the markup's own value is dropped (the page's
' Close buttons would leave their panels shown). Before the page's handlers run, each style is parsed again from view state.
Partial Class EClaimRemittance

    Private Sub ReparseStyles(ByVal sender As Object, ByVal e As EventArgs) Handles Me.PreLoad
        If IsPostBack Then ReparseStyles(Me)
    End Sub

    Private Shared Sub ReparseStyles(ByVal parent As Control)
        For Each child As Control In parent.Controls
            Dim html As HtmlControl = TryCast(child, HtmlControl)
            If html IsNot Nothing AndAlso html.Attributes("style") IsNot Nothing Then
                html.Attributes("style") = html.Attributes("style")
            End If
            ReparseStyles(child)
        Next
    End Sub

End Class
