''' <summary>
''' Main window: a web browser below a row of six buttons. Five buttons drive WebBrowser1; the sixth
''' shows the store list, frmSites, which hands the chosen store's link back to WebBrowser1.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Goes back one page in the browser's history.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        WebBrowser1.GoBack()
    End Sub

    ''' <summary>
    ''' Goes forward one page in the browser's history.
    ''' </summary>
    Private Sub btnForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnForward.Click
        WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' Stops loading the current page.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        WebBrowser1.Stop()
    End Sub

    ''' <summary>
    ''' Loads the current page again.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        WebBrowser1.Refresh()
    End Sub

    ''' <summary>
    ''' Opens the browser's home page.
    ''' </summary>
    Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
        WebBrowser1.GoHome()
    End Sub

    ''' <summary>
    ''' Shows the store list. frmSites is the Visual Basic default instance, the same one whose
    ''' double-click handler navigates this form's WebBrowser1. It hides rather than closes, so the
    ''' same instance comes back with its selection.
    ''' </summary>
    Private Sub btnSites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSites.Click
        frmSites.Show()
    End Sub
End Class
