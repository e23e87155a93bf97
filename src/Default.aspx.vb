''' <summary>
''' Page code that writes the grid's selected-item count into a literal when the cancel button is
''' clicked.
''' </summary>
Public Class _Default
    Inherits System.Web.UI.Page


    Protected Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click

        ' With nothing selected, the literal keeps its previous text instead of being cleared.
        If RadGrid1.SelectedItems.Count > 0 Then
            Literal1.Text = "Selected items count: " & RadGrid1.SelectedItems.Count.ToString
        End If

    End Sub


End Class
