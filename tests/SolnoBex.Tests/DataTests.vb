Imports System.IO
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Public Class DataTests
    <Fact>
    Public Sub Smoke()
        DevExpress.XtraEditors.XtraMessageBox.TestAnswer = DialogResult.OK
        Dim folder As String = Path.Combine(Path.GetTempPath(), "solnobex-smoke")
        Directory.CreateDirectory(folder)
        Database.DataPath = Path.Combine(folder, "test.tgr")
        Assert.True(Database.CreateDatabase(), String.Join(vbLf, DevExpress.XtraEditors.XtraMessageBox.Shown))
        Dim sw As New SoftwareEntity()
        sw.Softwarename = "Demo"
        Dim b As New BannerEntity()
        b.Bannerurl = "http://x"
        sw.Banner.Add(b)
        Assert.True(Database.SaveEntity(sw), String.Join(vbLf, DevExpress.XtraEditors.XtraMessageBox.Shown))
        Dim again As New SoftwareEntity(sw.Softwareid)
        Builder.GetSoftware(again)
        Assert.False(again.IsNew)
        Assert.Equal("Demo", again.Softwarename)
        Assert.Equal(1, again.Banner.Count)
    End Sub
End Class
