''' <summary>
''' Drives the products page. On every load it colors each ddlColor entry with its own text as a CSS
''' color, then gives entries 7 and 8 fixed hex colors, so the list needs at least nine items. The
''' search button redirects back with the URL-encoded text in the search parameter. The power-search
''' button redirects with Power=1, Step, and each filter whose dropdown is not on its placeholder
''' text. For example, choosing only brand X with step 2 gives
''' products.aspx?Power=1&amp;Step=2&amp;Brand=X#review. Both buttons jump to the review anchor.
''' </summary>
Public Class products
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For i = 0 To ddlColor.Items.Count - 1
            ddlColor.Items(i).Attributes.Add("style", "color:" & ddlColor.Items(i).Text)
        Next
        ddlColor.Items(7).Attributes.Add("style", "color:#8e35ef")
        ddlColor.Items(8).Attributes.Add("style", "color:#F660AB")
    End Sub

    Protected Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Response.Redirect("products.aspx?search=" & Server.UrlEncode(txtSearch.Text) & "#review")
    End Sub

    Protected Sub btnPowerSearch_Click(sender As Object, e As EventArgs) Handles btnPowerSearch.Click
        Dim Color As String
        If ddlColor.Text = "---- เลือกสี ----" Then
            Color = ""
        Else
            Color = "&Color=" & ddlColor.Text
        End If
        Dim Brand As String
        If ddlBrand.Text = "---- ทุก ยี่ห้อ ----" Then
            Brand = ""
        Else
            Brand = "&Brand=" & ddlBrand.Text
        End If
        Dim Style As String
        If ddlStyle.Text = "--- ทุก Style ---" Then
            Style = ""
        Else
            Style = "&Style=" & ddlStyle.Text
        End If
        Dim Size As String
        If ddlSize.Text = "---- ทุก ขนาด ----" Then
            Size = ""
        Else
            Size = "&Size=" & ddlSize.Text
        End If
        Dim Status As String
        If ddlStatus.Text = "---- ทุก สถานะ ----" Then
            Status = ""
        Else
            Status = "&Status=" & ddlStatus.Text
        End If
        Response.Redirect("products.aspx?Power=1&Step=" & ddlStep.Text & Color & Brand & Style & Size & Status & "#review")
    End Sub
End Class
