''' <summary>
''' Code-behind for a page whose only handler, Page_Load, is empty.
''' </summary>
Public Class List
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
