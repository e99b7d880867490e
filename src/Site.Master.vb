''' <summary>
''' Code-behind for the master page, whose Load handler does nothing.
''' </summary>
Public Class Site
    Inherits System.Web.UI.MasterPage

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
