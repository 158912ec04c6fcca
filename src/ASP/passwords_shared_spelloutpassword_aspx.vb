Namespace ASP

    ''' <summary>
    ''' The spell-out window that SpellButton_Click opens (/passwords/shared/spelloutpassword.aspx,
    ''' precompiled through bin/passwords_shared_spelloutpassword.aspx.compiled): the password and its
    ''' spelt-out form, which that handler puts in the session, HTML-encoded.
    ''' </summary>
    Public Class passwords_shared_spelloutpassword_aspx
        Inherits Page
        Implements System.Web.SessionState.IRequiresSessionState

        Protected Overrides Sub Render(ByVal writer As HtmlTextWriter)
            writer.Write("<!DOCTYPE html>" & vbCrLf & "<html><head><title>Spell Out Password</title>" &
                         "<link href=""/App_Themes/stylesheet-8000.css"" rel=""stylesheet"" type=""text/css"" /></head><body>")
            writer.Write("<p id=""Password""><strong>" & HttpUtility.HtmlEncode(Session("tmpPassword")) & "</strong></p>")
            writer.Write("<p id=""SpeltOut"">" & HttpUtility.HtmlEncode(Session("tmpSpeltOut")) & "</p></body></html>")
        End Sub

    End Class

End Namespace
