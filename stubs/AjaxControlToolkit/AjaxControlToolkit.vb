' Stand-in for AjaxControlToolkit: the popup stays hidden until the target is clicked.
Namespace AjaxControlToolkit

    Public Class ModalPopupExtender
        Inherits Control

        Public Property TargetControlID As String
        Public Property PopupControlID As String

        Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
            Dim popup = CType(NamingContainer.FindControl(PopupControlID), WebControl)
            popup.Style("display") = "none"
            ' Unlike the toolkit, which attaches a client behavior through a script manager and
            ' adds a modal background, this stub only writes an inline onclick, and nothing hides
            ' the popup again.
            CType(NamingContainer.FindControl(TargetControlID), WebControl).Attributes("onclick") =
                "document.getElementById('" & popup.ClientID & "').style.display='block';return false;"
            MyBase.OnPreRender(e)
        End Sub

    End Class

End Namespace
