Imports System.Web.UI.WebControls

Partial Class MasterPage_Landing
    Inherits System.Web.UI.MasterPage

#Region "Events"

    ''' <summary>
    ''' Runs on every request, so the year follows the server's local clock.
    ''' </summary>
    Protected Sub MasterPage_Landing_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        lblCatCopyFooter.Text = "&copy; " & DatePart(DateInterval.Year, Now) & " Example Tire Corp., All rights reserved. 100 Sample Road, Anytown ST 00000 USA 1-800-555-0100"
        lblCopyFooter.Text = "&copy; " & DatePart(DateInterval.Year, Now) & " Powered by Sample Web Studio"
    End Sub

#End Region
End Class
