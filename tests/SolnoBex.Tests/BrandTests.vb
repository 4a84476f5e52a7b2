Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports SolnoBex.Brander
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses

''' <summary>
''' Brand's shared instance is read when the class is first touched: this makes a database with a
''' software row and its banner, and an icon file beside the program, then touches Brand, before
''' any test runs.
''' </summary>
Public Class BrandingDatabase
    ''' <summary>
    ''' The designed layout is kept so the branding test can compare it byte for byte with the
    ''' SoftwareLayout that Brand reads back.
    ''' </summary>
    Public ReadOnly Layout As Byte() = DesignedLayout()
    ''' <summary>
    ''' A 6 by 1 bitmap. Both the branding and main-form tests compare the banner's EditValue with
    ''' these exact bytes.
    ''' </summary>
    Public ReadOnly BannerImage As Byte() = BrandTests.ImageBytes(6, 1, ImageFormat.Bmp)
    ''' <summary>The banner's URL is a script that leaves this file, so a test sees it opened.</summary>
    Public ReadOnly Opened As String = Path.Combine(BrandTests.Folder, "banner-opened")

    Public Sub New()
        Dim iconFile As String = Path.Combine(Application.StartupPath, "solnobex-test.ico")
        Dim opener As String = Path.Combine(BrandTests.Folder, "open-banner.sh")
        ' Any message box shown while the fixture saves or reads is answered OK, so setup does not
        ' wait for input.
        XtraMessageBox.TestAnswer = DialogResult.OK
        Directory.CreateDirectory(BrandTests.Folder)
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "touch '" & Opened & "'" & vbLf)
        ' The script is made executable, and the fixture waits for chmod to finish, so that
        ' opening the banner URL can run it; this relies on sh and chmod being present.
        Process.Start("chmod", "+x " & opener).WaitForExit()
        Dim sw As New SoftwareEntity()
        sw.Softwarename = "Tiger Contacts"
        sw.Softwareskin = "Blue"
        sw.Mainwebsite = "http://www.vendor-site.example/news"
        sw.Optinhtml = "<p>Join</p>"
        sw.Softwarelayout = Layout
        sw.Logoimage = BrandTests.ImageBytes(3, 2, ImageFormat.Png)
        sw.Splashimage = BrandTests.ImageBytes(4, 5, ImageFormat.Jpeg)
        sw.Iconname = Path.GetFileName(iconFile)
        Dim banner As New BannerEntity()
        banner.Bannerimage = BannerImage
        banner.Bannerurl = opener
        sw.Banner.Add(banner)
        BrandTests.UseDatabase(sw)
        ' The icon is written under the name stored in Iconname. It sits beside the program only
        ' until Brand has first been read.
        Using stream As New FileStream(iconFile, FileMode.Create)
            SystemIcons.Application.Save(stream)
        End Using
        ' Brand's shared instance is read here, over this database, before any test points
        ' Database.DataPath elsewhere. The Finally removes the icon file even if that read throws,
        ' so later tests only see the icon loaded here.
        Try
            Brand.GetCurrentBranding()
        Finally
            File.Delete(iconFile)
        End Try
    End Sub

    ''' <summary>A design with the Text1 field placed, as the layout example stores it.</summary>
    Private Shared Function DesignedLayout() As Byte()
        ' The control must sit on a shown form before customization is opened. Text1 is moved from
        ' the hidden items list to the layout by selecting it and pressing the customization
        ' form's show button, and GetLayout then returns the saved design.
        Using window As New Form(), ui As New SolnoBex.Layout.uiSoftwareLayout()
            window.Controls.Add(ui)
            window.Show()
            ui.OpenCustomization()
            Dim layout As DevExpress.XtraLayout.LayoutControl = ui.GetLayoutCntrl()
            layout.CustomizationForm.HiddenItemsList.SelectedItems.Add(layout.Items.First(Function(i) i.Text = "Text1 Field"))
            layout.CustomizationForm.ShowItemButton.PerformClick()
            ui.CloseCustomization()
            Return ui.GetLayout()
        End Using
    End Function
End Class

Public Class BrandTests
    Implements IClassFixture(Of BrandingDatabase)

    ''' <summary>
    ''' One temporary folder holds both the opener script and the marker file it touches.
    ''' </summary>
    Friend Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "solnobex-brand")
    Private ReadOnly Branding As BrandingDatabase

    ''' <summary>
    ''' xUnit builds a new test object for each test but passes the one fixture. Clearing Shown lets
    ''' each test assert only on the messages it caused.
    ''' </summary>
    Public Sub New(ByVal branding As BrandingDatabase)
        Me.Branding = branding
        XtraMessageBox.Shown.Clear()
    End Sub

    ''' <summary>Points Database.DataPath at a new database file holding this software row, if any.</summary>
    Friend Shared Sub UseDatabase(ByVal software As SoftwareEntity)
        TestDatabase.Create()
        ' When the save fails, the assertion message joins every text shown in a message box, so
        ' the failure explains itself.
        If software IsNot Nothing Then Assert.True(Database.SaveEntity(software), String.Join(vbLf, XtraMessageBox.Shown))
    End Sub

    ''' <summary>
    ''' Each image is a blank bitmap. Tests tell the logo, splash and banner apart by their distinct
    ''' sizes: 3x2, 4x5 and 6x1.
    ''' </summary>
    Friend Shared Function ImageBytes(ByVal width As Integer, ByVal height As Integer, ByVal format As ImageFormat) As Byte()
        Using picture As New Bitmap(width, height), stream As New MemoryStream()
            picture.Save(stream, format)
            Return stream.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub GetCurrentBranding_HoldsTheStoredBranding()
        Dim current As Brand = Brand.GetCurrentBranding()
        ' The second call must return the very same object, the shared instance fixed by the
        ' fixture.
        Assert.Same(current, Brand.GetCurrentBranding())
        Assert.Equal("Tiger Contacts", current.SoftwareTitle)
        Assert.Equal("Blue", current.SkinName)
        Assert.Equal("http://www.vendor-site.example/news", current.MainSiteURL)
        Assert.Equal("<p>Join</p>", current.OptinHTML)
        Assert.Equal(Branding.Layout, current.SoftwareLayout)
        Assert.Equal(New Size(3, 2), current.SoftwareLogo.Size)
        Assert.Equal(New Size(4, 5), current.Splashlogo.Size)
        ' The icon file has been deleted by now, so this passes only if the icon was read while
        ' the fixture's file existed.
        Assert.Equal(SystemIcons.Application.Size, current.SoftwareIcon.Size)
    End Sub

    <Fact>
    Public Sub AddPictureBarItem_ShowsTheBannerAndAClickOpensItsUrl()
        Dim item As New DevExpress.XtraBars.BarEditItem()
        ' Deleting the marker first keeps a file left by an earlier run or test from passing this
        ' one.
        File.Delete(Branding.Opened)
        Brand.GetCurrentBranding().AddPictureBarItem(item)
        Assert.Equal(Branding.BannerImage, CType(item.EditValue, Byte()))
        ' Forcing a collection before the click checks that the click still opens the URL after
        ' unreferenced objects have been reclaimed.
        GC.Collect()
        item.PerformClick()
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' The opened script runs in its own process, so the test polls every 50 ms for up to 10
        ' seconds.
        Do Until File.Exists(Branding.Opened) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(50)
        Loop
        Assert.True(File.Exists(Branding.Opened))
    End Sub

    <Fact>
    Public Sub NothingStored_LeavesPicturesIconAndBannerEmpty()
        Dim sw As New SoftwareEntity()
        ' The icon name points at a file that does not exist, and no images or banner are stored.
        ' A new Brand, not the shared one, reads this database, and clicking the empty banner must
        ' show no message.
        sw.Iconname = "missing.ico"
        UseDatabase(sw)
        Dim brand As New Brand
        Dim item As New DevExpress.XtraBars.BarEditItem()
        brand.AddPictureBarItem(item)
        item.PerformClick()
        Assert.Null(brand.SoftwareLogo)
        Assert.Null(brand.Splashlogo)
        Assert.Null(brand.SoftwareIcon)
        Assert.Null(item.EditValue)
        Assert.Empty(XtraMessageBox.Shown)
    End Sub

    <Fact>
    Public Sub NoSoftwareRow_LeavesBrandEmptyAndSavesNoTrial()
        ' Nothing makes an empty database with no software row. The Trial row is read after Brand
        ' is built, and staying IsNew shows that no trial was saved.
        UseDatabase(Nothing)
        Dim brand As New Brand
        Dim trial As New AppinfoEntity("Trial")
        Database.GetEntity(trial)
        Assert.Null(brand.SoftwareLogo)
        Assert.Null(brand.Splashlogo)
        Assert.Null(brand.SoftwareIcon)
        Assert.True(trial.IsNew)
        Assert.Empty(XtraMessageBox.Shown)
    End Sub

    <Fact>
    Public Sub UnreadableStoredImage_IsReportedAndLeftNothing()
        Dim sw As New SoftwareEntity()
        ' Three bytes that decode as no image; the test expects exactly one message, beginning
        ' "Software Error: ", and a logo of Nothing.
        sw.Logoimage = New Byte() {1, 2, 3}
        UseDatabase(sw)
        Dim brand As New Brand
        Assert.Null(brand.SoftwareLogo)
        Assert.StartsWith("Software Error: ", Assert.Single(XtraMessageBox.Shown))
    End Sub

    <Fact>
    Public Sub Trial_FirstRunSaves22AndLaterRunsReadUpdateTrial()
        UseDatabase(New SoftwareEntity())
        Dim first As New Brand
        ' The first Brand reports 22, and a second Brand also reads 22 from the database. After
        ' UpdateTrial(21), a third Brand reads 21, so the value persists.
        Assert.Equal(22, first.TrialNumber)
        Assert.Equal(22, New Brand().TrialNumber)
        first.UpdateTrial(21)
        Assert.Equal(21, New Brand().TrialNumber)
    End Sub

    <Fact>
    Public Sub SuccessfulActivation_ClearsTheStoredCode()
        Dim sw As New SoftwareEntity()
        sw.Activation = "stored-code"
        UseDatabase(sw)
        Dim brand As New Brand
        Assert.Equal("stored-code", brand.ActivationCode)
        Assert.Equal("stored-code", brand.SoftwareActivation)
        brand.SuccessfulActivation()
        ' A fresh Brand reads the stored code back as the empty string after the activation
        ' succeeds.
        Assert.Equal("", New Brand().ActivationCode)
    End Sub

    <Fact>
    Public Sub IsConnectionAvailable_IsFalseWhenTheVendorSiteDoesNotAnswer()
        ' There is no network here: the vendor's name does not resolve.
        Assert.False(Brand.GetCurrentBranding().IsConnectionAvailable())
    End Sub
End Class
