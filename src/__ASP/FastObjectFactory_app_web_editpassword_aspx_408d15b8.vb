' Creates a new ASP.passwords_shared_editpassword_aspx through a shared method and returns it
' typed as Object.
Option Strict On
Option Explicit On

Namespace __ASP
Friend Class FastObjectFactory_app_web_editpassword_aspx_408d15b8
    ''' <summary>
    ''' Private, so code outside this class cannot create an instance of it.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function Create_ASP_passwords_shared_editpassword_aspx() As Object
        Return New ASP.passwords_shared_editpassword_aspx
    End Function
End Class
End Namespace
