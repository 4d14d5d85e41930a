' Stand-in for the AjaxControlToolkit assembly, which no package registry here serves: only the two
' extenders that the Contact Us page uses, with only the properties its markup sets, doing their
' work with plain HTML and ASP.NET's own validator script instead of the toolkit's.

''' <summary>An extender of the control that TargetControlID names beside it.</summary>
Public MustInherit Class Extender
    Inherits Control

    Public Property TargetControlID As String

    Protected ReadOnly Property TargetControl As Control
        Get
            Return NamingContainer.FindControl(TargetControlID)
        End Get
    End Property
End Class

''' <summary>Shows WatermarkText in the target box while it is empty, as the box's placeholder.</summary>
Public Class TextBoxWatermarkExtender
    Inherits Extender

    Public Property WatermarkText As String

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        CType(TargetControl, WebControl).Attributes("placeholder") = WatermarkText
    End Sub
End Class

''' <summary>Shows the target validator's ErrorMessage beside its field when the validator fails.
''' The markup hides the validator (Display="None") for the callout, so the callout shows it
''' where it stands, only while it fails.</summary>
Public Class ValidatorCalloutExtender
    Inherits Extender

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        CType(TargetControl, BaseValidator).Display = ValidatorDisplay.Dynamic
    End Sub
End Class
