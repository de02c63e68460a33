Imports Telerik.Web.UI
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Class addressbook_add
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            Passwordstate.Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine & Passwordstate.Common.ReturnCSSStyling()

            Dim RequestedContactType As String = Request.QueryString("ContactType")
            ' A requested "Global" type is preselected only for sessions with GlobalContacts set
            ' to "True". Any other requested value is applied as given.
            If RequestedContactType <> "Global" OrElse Session("GlobalContacts") = "True" Then
                ContactType.SelectedValue = RequestedContactType
            End If
            FirstName.Focus()

            ' The contact-type list is enabled only for sessions with GlobalContacts set to
            ' "True". Otherwise it keeps the state it had on page load.
            If Session("GlobalContacts") = "True" Then
                ContactType.Enabled = True
            End If

        End If

    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        ' Returns to the list with the contact type from the original query string, not the one
        ' selected in the form.
        Response.Redirect("default.aspx?contacttype=" & Request.QueryString("ContactType"))
    End Sub

    Protected Sub VisibilityButton_Click(sender As Object, e As ImageClickEventArgs) Handles VisibilityButton.Click
        ' Toggles the passphrase between masked and plain text and swaps the icon to match.
        If Passphrase.TextMode = TextBoxMode.SingleLine Then
            Passphrase.TextMode = TextBoxMode.Password
            VisibilityButton.ImageUrl = "~/images/zoomin.png"
            ' A password-mode TextBox does not render its Text. Copying the text into the value
            ' attribute keeps the typed passphrase across the postback.
            Passphrase.Attributes.Add("value", Passphrase.Text)
        Else
            Passphrase.TextMode = TextBoxMode.SingleLine
            VisibilityButton.ImageUrl = "~/images/zoomout.png"
            Passphrase.Attributes.Add("value", Passphrase.Text)
        End If
    End Sub


    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click

        Dim OwnerUserID As String = ""
        ' Global contacts are saved with an empty owner. Every other type is owned by the
        ' session's user.
        If ContactType.SelectedValue <> "Global" Then
            OwnerUserID = Session("UserID")
        End If

        Passwordstate.AddressBook.AddAddressBookContact(FirstName.Text, Surname.Text, EmailAddress.Text, Company.Text, BusinessPhone.Text, PersonalPhone.Text, Street.Text, City.Text, State.Text, Zipcode.Text, Country.Text, Notes.Text, Passphrase.Text, ContactType.SelectedValue, OwnerUserID)

        Response.Redirect("default.aspx?contacttype=" & Request.QueryString("ContactType"))

    End Sub

End Class
