' Guards the password edit page and fills its account type picker. The permission check reads the
' record ID from Session("PasswordID") and sends the user to an error page when the ACL query
' returns no rows; otherwise it stores the granted permissions in Session("Permission"). The
' account type routine rebuilds ImageComboBox from a query whose flag follows the
' PasswordResetEnabled and HeartbeatEnabled checkboxes. It then sets the domain label and script
' list from the chosen type.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.DirectoryServices
Imports System.IO
Imports Telerik.Web.UI
Imports System.Web
Imports System.Security
Imports System.Security.Cryptography
Imports System.Data.SqlClient

Partial Public Class passwords_Shared_editpassword
    Inherits Page
    Implements System.Web.SessionState.IRequiresSessionState

    Private Sub QueryIfUserHasPermissions()
        Dim dt As New DataTable
        Dim dr As DataRow
        ' The ACL query takes an array of IDs, so the single session ID is wrapped in a
        ' one-element array.
        Dim PasswordID(0) As String
        PasswordID(0) = Session("PasswordID")
        dt = Passwordstate.Password.QueryPasswordsACLForUser(PasswordID)

        If dt.Rows.Count = 0 Then

            ' Only a ViewPassword value that converts to True leads to the page that also receives
            ' the original query string; a missing or False value leads to the generic page.
            If Not Request.QueryString("ViewPassword") Is Nothing Then
                If CBool(Request.QueryString("ViewPassword")) Then
                    Response.Redirect("/error/insufficientpermissions4.aspx?" & Request.QueryString.ToString)
                Else
                    Response.Redirect("/error/insufficientpermissions2.aspx")
                End If
            Else
                Response.Redirect("/error/insufficientpermissions2.aspx")
            End If
        Else
            ' When several rows come back, each overwrites the session value, so the last row's
            ' permissions are kept.
            For Each dr In dt.Rows
                Session("Permission") = dr("Permissions")
            Next
        End If

        dt.Dispose()
    End Sub

    Private Sub QueryAccountTypes(ByVal strAccountTypeID As String)
        Dim rcbCombo As RadComboBoxItem
        Dim intCount As Integer = 1
        Dim dr As DataRow
        Dim strLookupImageFileName As String = ""
        Dim dt As New DataTable

        ImageComboBox.Items.Clear()

        ' Add First value
        rcbCombo = New RadComboBoxItem
        rcbCombo.Text = "- Select Account Type -"
        rcbCombo.Value = "-"
        rcbCombo.Font.Italic = True
        ' Index 0 holds a placeholder whose value "-" is treated below the same as no selection.
        ImageComboBox.Items.Insert(0, rcbCombo)

        ' query for values related to this Password Record
        Try
            If PasswordResetEnabled.Checked Or HeartbeatEnabled.Checked Then
                dt = Passwordstate.AccountType.QueryAccountTypes("", True)
            Else
                dt = Passwordstate.AccountType.QueryAccountTypes("", False)
            End If

            For Each dr In dt.Rows
                rcbCombo = New RadComboBoxItem
                rcbCombo.Text = dr("AccountType")
                rcbCombo.Value = dr("AccountTypeID")
                rcbCombo.ImageUrl = "/images/LookupImages/" & dr("ImageFileName").ToString
                ' IDs are compared as text; a matching row is selected, widens the combo to 392
                ' and shows its image in NodeImage.
                If strAccountTypeID = dr("AccountTypeID").ToString Then
                    rcbCombo.Selected = True
                    ImageComboBox.Width = 392
                    NodeImage.ImageUrl = rcbCombo.ImageUrl
                    NodeImage.Visible = True
                End If
                ImageComboBox.Items.Insert(intCount, rcbCombo)
                intCount += 1
            Next

            If ImageComboBox.SelectedValue <> "" And ImageComboBox.SelectedValue <> "-" Then
                ' Only the exact text "Active Directory" sets Scripts to "0" and disables it; any
                ' other type re-enables it under the label "Host Name".
                If ImageComboBox.SelectedItem.Text = "Active Directory" Then
                    DomainHostLabel.Text = "Domain"
                    Scripts.SelectedValue = "0"
                    Scripts.Enabled = False
                    Scripts.ToolTip = "You do not need to select a Password Reset Script for Active Directory Accounts"
                Else
                    DomainHostLabel.Text = "Host Name"
                    Scripts.Enabled = True
                    Scripts.ToolTip = ""
                End If
            Else
                DomainHostLabel.Text = "Domain Or Host"
                Scripts.Enabled = True
                Scripts.ToolTip = ""
            End If
        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Passwordstate.Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString & ", StackTrace = " & ex.StackTrace.ToString, "Error")
        Finally
            dt.Dispose()
        End Try
    End Sub
End Class
