' Builds and sends a contact-form email and sets up the phone-number boxes. On load, the page sets
' its title and hooks client-side key handlers onto the three phone boxes. On submit, the form
' values are HTML-encoded and merged into an HTML template through a MailDefinition. The merged
' body is then attached as an HTML view to a separate message whose sender is the visitor. That
' message goes to the configured contact address, and a thank-you popup follows.
Imports System.Configuration
Imports System.Collections.Specialized
Imports System.Net.Mail
Imports System.Web.UI
Imports System.Web.UI.WebControls


Partial Class mobile_Obsalia_contactus
    Inherits System.Web.UI.Page
    Protected Sub Obsalia_ContactUs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'add autotab script so questions dropdown list does not auto post back
        Page.Title = ConfigurationManager.AppSettings("WebSiteName") & "Contact Us"
        ' Registers autotab.js under the key "Global" so TabNext exists in the browser. The key
        ' keeps the script from being included twice.
        Page.ClientScript.RegisterClientScriptInclude(Page.GetType(), "Global", ResolveClientUrl("~/Controls/autotab.js"))
        txtArea.Attributes.Add("onKeyDown", "TabNext(this, 'down', 3)")
        ' Each keyup handler passes the next box's ClientID, chaining area to prefix to extension.
        ' ClientID is used because the rendered element IDs can differ from the server IDs.
        txtArea.Attributes.Add("onKeyUp", "TabNext(this, 'up', 3, this.form." & Me.txtPrefix.ClientID & ")")
        txtPrefix.Attributes.Add("onKeyDown", "TabNext(this, 'down', 3)")
        txtPrefix.Attributes.Add("onKeyUp", "TabNext(this, 'up', 3, this.form." & Me.txtExtension.ClientID & ")")
    End Sub

    Protected Sub btnSubmit_Click(ByVal sender As Object, ByVal e As EventArgs)
        Using MyMailMessage As New MailMessage()
            Dim MailDef As New MailDefinition

            'add the sender
            MyMailMessage.From = New MailAddress(txtEmail.Text.Trim(), txtFirstName.Text.Trim() & " " & txtLastName.Text.Trim())

            'add the receipent
            MyMailMessage.To.Add(New MailAddress(ConfigurationManager.AppSettings("ContactUsEmail"), "Obsalia Fulfillment Center"))

            'add the email title in the subject field
            MyMailMessage.Subject = "Obsalia Fulfillment Center Question"

            'Create the msg body 
            MailDef.BodyFileName = "~/Obsalia/Email/ContactUsEmail.htm"
            MailDef.From = ConfigurationManager.AppSettings("ContactUsEmail")
            MailDef.IsBodyHtml = True
            ' Keys must match the placeholder text in the template exactly. Values are
            ' HTML-encoded because the body is HTML, so any markup a visitor types shows as plain
            ' text.
            Dim listEmail As New ListDictionary
            listEmail.Add("<% FirstName %>", Server.HtmlEncode(txtFirstName.Text.Trim()))
            listEmail.Add("<% LastName %>", Server.HtmlEncode(txtLastName.Text.Trim()))
            listEmail.Add("<% Address %>", Server.HtmlEncode(txtAddress.Text.Trim()))
            listEmail.Add("<% Address2 %>", Server.HtmlEncode(txtAddress2.Text.Trim()))
            listEmail.Add("<% City %>", Server.HtmlEncode(txtCity.Text.Trim()))
            listEmail.Add("<% State %>", Server.HtmlEncode(ddlStates.SelectedValue))
            listEmail.Add("<% Zip %>", Server.HtmlEncode(txtZipcode.Text.Trim()))
            ' For example, "555", "123" and "4567" become "555-123-4567", and three empty boxes
            ' give "--".
            listEmail.Add("<% Phone %>", Server.HtmlEncode(txtArea.Text.Trim() & "-" & txtPrefix.Text.Trim() & "-" & txtExtension.Text.Trim()))
            listEmail.Add("<% Email %>", Server.HtmlEncode(txtEmail.Text.Trim()))
            listEmail.Add("<% DateSent %>", Server.HtmlEncode(Now.ToString))
            listEmail.Add("<% Question %>", Server.HtmlEncode(ddlQuestions.SelectedValue))
            listEmail.Add("<% QuestionText %>", Server.HtmlEncode(txtQuestion.Text.Trim()))

            ' The new Control is only an owner for resolving the "~" template path. This message
            ' is used only for its merged Body and is never sent.
            Dim message As MailMessage = MailDef.CreateMailMessage(ConfigurationManager.AppSettings("ContactUsEmail"), listEmail, New Control)

            'Create the HTML view and assign content to the MyMailMessage.AlternateViews property
            Dim myView As AlternateView = AlternateView.CreateAlternateViewFromString(message.Body, Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
            ' The alternate view is the only place the body is set, so MyMailMessage.Body stays
            ' empty.
            MyMailMessage.AlternateViews.Add(myView)

            'send the message
            Using smtp As New SmtpClient()
                ' The parameterless SmtpClient takes its host from configuration. If Send throws,
                ' the exception escapes and the popup is not shown.
                smtp.Send(MyMailMessage)
            End Using

        End Using

        myModalPopup.ShowPopup(GenericPopupMobile.PopUpButton.OK, GenericPopupMobile.PopUpIcon.Information, "Thank You", "Thank you for contacting the Obsalia Fulfillment Center! We received your question and will respond to your email within 72 hours.", String.Empty, String.Empty)
    End Sub
End Class
