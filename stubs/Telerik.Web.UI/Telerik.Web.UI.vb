' Stand-in for Telerik.Web.UI: what Default.aspx uses of it.
Namespace Telerik.Web.UI

    ' A GridView with a check box in each data row.
    Public Class RadGrid
        Inherits GridView

        Public ReadOnly Property SelectedItems As List(Of GridViewRow)
            Get
                Return Rows.Cast(Of GridViewRow).Where(Function(row) CType(row.Cells(0).Controls(0), CheckBox).Checked).ToList()
            End Get
        End Property

        Protected Overrides Sub OnRowCreated(ByVal e As GridViewRowEventArgs)
            Dim cell As New TableCell
            If e.Row.RowType = DataControlRowType.DataRow Then cell.Controls.Add(New CheckBox)
            e.Row.Cells.AddAt(0, cell)
            MyBase.OnRowCreated(e)
        End Sub

    End Class

    ' With no partial-page updates these render nothing.
    Public Class RadStyleSheetManager
        Inherits Control
    End Class

    Public Class RadScriptManager
        Inherits Control
    End Class

    Public Class RadAjaxManager
        Inherits Control
    End Class

End Namespace
