Imports System.DirectoryServices
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports PasswordManagerBLL
Imports System.Web
Imports PasswordManagerBLL.Tools

Partial Class passwords_Shared_editpassword
    Inherits System.Web.UI.Page

End Class
