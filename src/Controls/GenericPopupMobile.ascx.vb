Partial Class GenericPopupMobile
    Inherits System.Web.UI.UserControl

    Public Enum PopUpButton
        OK
    End Enum

    ' Each icon's value is the code point of the character shown for it.
    Public Enum PopUpIcon
        Information = &H2139
    End Enum

    ' Shows the popup modally over the page until its button is pressed. okUrl, if given, is where
    ' that button then leads instead of only closing the popup; cssClass, if given, styles its box.
    Public Sub ShowPopup(ByVal button As PopUpButton, ByVal icon As PopUpIcon, ByVal title As String, ByVal message As String, ByVal okUrl As String, ByVal cssClass As String)
        lblIcon.Text = ChrW(icon)
        lblTitle.Text = title
        lblMessage.Text = message
        btnOK.Value = button.ToString()
        If okUrl <> String.Empty Then btnOK.Attributes("onclick") = "location.href='" & ResolveClientUrl(okUrl) & "'"
        pnlBox.CssClass = cssClass
        pnlPopup.Visible = True
    End Sub
End Class
