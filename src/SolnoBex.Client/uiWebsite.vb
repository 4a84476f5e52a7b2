''' <summary>
''' Shows a web page, the vendor's news site, in a WebBrowser that fills the control.
''' </summary>
Public Class uiWebsite
    Inherits UserControl

    Private ReadOnly Browser As New WebBrowser

    Public Sub New()
        Browser.Dock = DockStyle.Fill
        Controls.Add(Browser)
    End Sub

    ''' <summary>
    ''' Shows the page at url
    ''' </summary>
    Public Sub SetBrowser(ByVal url As String)
        Browser.Navigate(url)
    End Sub

End Class
