Imports SolnoBex.Layout
Imports SolnoBex.Data
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.EntityClasses

Public Class frmSoftwareMain
    Private SoftwareLayout As LayoutBuilder
    ''' <summary>
    ''' One collection instance serves the form's whole life; Refresh reloads it through LoadData
    ''' and assigns the same object to the layout again.
    ''' </summary>
    Private Fields As New EntityCollection(Of SoftwareFieldEntity) 'field collection class


    'Constuctor
    Public Sub New()
        MyBase.New()

        '1.  Initialize the components.
        InitializeComponent()

        '2. Set the Softarelayout To
        SoftwareLayout = New LayoutBuilder(UiLayout1.GetLayoutCntrl)

        '3. So lets load the Data
        LoadData()

        '4. So lets populate the form layout
        UiLayout1.LoadLayout(Brander.Brand.GetCurrentBranding.SoftwareLayout)

        '5.  Lock the layout against customization
        UiLayout1.Customization = False

        '6 Lets Load up the Branding For the Software

        'set the splash
        If Brander.Brand.GetCurrentBranding.Splashlogo Is Nothing Then
            'Stays With No Graphic 
            SplashControl1.AutoMode = False
        Else
            'Changes The Image
            SplashControl1.SplashImage = Brander.Brand.GetCurrentBranding.Splashlogo
            ' The splash icon is set only when a splash logo exists; with no logo, AutoMode is
            ' turned off instead.
            SplashControl1.FormIcon = Brander.Brand.GetCurrentBranding.SoftwareIcon
        End If

        'Set The Stylename
        DefaultLookAndFeel1.LookAndFeel.SetSkinStyle(Brander.Brand.GetCurrentBranding.SkinName)

        'Set The Icon, Description and Then the Controls
        Me.Icon = Brander.Brand.GetCurrentBranding.SoftwareIcon
        Me.Text = Brander.Brand.GetCurrentBranding.SoftwareTitle
        RibbonControl.ApplicationIcon = Brander.Brand.GetCurrentBranding.SoftwareLogo
        UiWebsite1.SetBrowser(Brander.Brand.GetCurrentBranding.MainSiteURL)

        'set the image on the home ribbon
        Brander.Brand.GetCurrentBranding.AddPictureBarItem(itmBanner)


        ' The designer selects Home; News is selected here and the website raised directly so the
        ' form opens on the news page.
        RibbonControl.SelectedPage = rbpNews
        UiWebsite1.BringToFront()


    End Sub

    Public Sub LoadData()
        'new code to check for type security with the earlier code ( undependable)
        Database.GetCollection(Fields)

        UiLayout1.FieldCollection = Fields
    End Sub

    Private Sub itmDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmDelete.ItemClick
        UiLayout1.Remove()
    End Sub

    Private Sub itmNew_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmNew.ItemClick
        UiLayout1.AddNew()
    End Sub

    Private Sub itmRefresh_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmRefresh.ItemClick
        LoadData()
    End Sub

    Private Sub itmSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmSave.ItemClick
        UiLayout1.Save()
    End Sub

    Private Sub itmClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmClose.ItemClick
        Me.Close()
    End Sub


    Private Sub RibbonControl_SelectedPageChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RibbonControl.SelectedPageChanged

        ' Pages are matched by caption, so two pages with the same Text would both run the first
        ' matching case, and any other page leaves the front control unchanged.
        Dim SelectedPage As String = RibbonControl.SelectedPage.Text

        Select Case SelectedPage

            Case rbpHome.Text
                UiLayout1.BringToFront()
            Case rbpNews.Text
                UiWebsite1.BringToFront()

        End Select

    End Sub

    Private Sub itmPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmPrint.ItemClick
        UiLayout1.Print()
    End Sub
End Class
