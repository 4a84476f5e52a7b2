' Stand-in for Syncfusion.Windows.Forms.Tools.SplashControl, Syncfusion's splash screen component,
' which no registry serves. When its host form first shows and AutoMode is on, it shows
' SplashImage, with FormIcon as its window's icon, centred over the host form for a few seconds
' or until it is clicked.
Imports System.ComponentModel

Namespace Syncfusion.Windows.Forms.Tools

    Public Class SplashControl
        Inherits Component

        Private Const DisplaySeconds As Integer = 3
        Private _hostForm As Form

        Public Property AutoMode As Boolean = True
        Public Property SplashImage As Image
        Public Property FormIcon As Icon

        Public Property HostForm As Form
            Get
                Return _hostForm
            End Get
            Set(ByVal value As Form)
                If _hostForm IsNot Nothing Then RemoveHandler _hostForm.Shown, AddressOf OnHostShown
                _hostForm = value
                If _hostForm IsNot Nothing Then AddHandler _hostForm.Shown, AddressOf OnHostShown
            End Set
        End Property

        Private Sub OnHostShown(ByVal sender As Object, ByVal e As EventArgs)
            RemoveHandler _hostForm.Shown, AddressOf OnHostShown
            If Not AutoMode OrElse SplashImage Is Nothing Then Exit Sub
            Dim splash As New Form With {
                .FormBorderStyle = FormBorderStyle.None,
                .ShowInTaskbar = False,
                .StartPosition = FormStartPosition.Manual,
                .ClientSize = SplashImage.Size,
                .Icon = FormIcon,
                .TopMost = True}
            Dim picture As New PictureBox With {.Dock = DockStyle.Fill, .Image = SplashImage, .SizeMode = PictureBoxSizeMode.Zoom}
            splash.Controls.Add(picture)
            splash.Location = New Point(_hostForm.Left + (_hostForm.Width - splash.Width) \ 2, _hostForm.Top + (_hostForm.Height - splash.Height) \ 2)
            Dim timer As New Timer With {.Interval = DisplaySeconds * 1000}
            AddHandler timer.Tick, Sub() splash.Close()
            AddHandler picture.Click, Sub() splash.Close()
            AddHandler splash.FormClosed, Sub() timer.Dispose()
            splash.Show(_hostForm)
            timer.Start()
        End Sub
    End Class

End Namespace
