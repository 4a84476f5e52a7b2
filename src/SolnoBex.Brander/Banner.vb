Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses

''' <summary>
''' Shows a banner of the software in a picture item of the ribbon ("Click The Image"); a click on
''' the item opens that banner's web address in the browser.
''' </summary>
Public Class Banner
    Private Banners As EntityCollection(Of BannerEntity)
    ''' <summary>
    ''' Brand drops this object once the item is set: the handler of the item's click holds it, so it
    ''' lives as long as the item.
    ''' </summary>
    Private WithEvents Item As DevExpress.XtraBars.BarEditItem
    Private Shown As BannerEntity

    Public WriteOnly Property SoftwareBanners() As EntityCollection(Of BannerEntity)
        Set(ByVal value As EntityCollection(Of BannerEntity))
            Banners = value
        End Set
    End Property

    ''' <summary>
    ''' Set last: puts the first banner's image into the item. With no banners the item stays empty.
    ''' </summary>
    Public WriteOnly Property PictureBarItem() As DevExpress.XtraBars.BarEditItem
        Set(ByVal value As DevExpress.XtraBars.BarEditItem)
            Item = value
            If Banners.Count > 0 Then
                Shown = Banners(0)
                Item.EditValue = Shown.Bannerimage
            End If
        End Set
    End Property

    Private Sub Item_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles Item.ItemClick
        ' With no banner shown, a click does nothing.
        If Shown Is Nothing Then Exit Sub
        Process.Start(Shown.Bannerurl)
    End Sub

End Class
