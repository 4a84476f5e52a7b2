<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSoftwareMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSoftwareMain))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.itmNew = New DevExpress.XtraBars.BarButtonItem()
        Me.itmDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.itmRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.itmClose = New DevExpress.XtraBars.BarButtonItem()
        Me.itmPrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.itmNext = New DevExpress.XtraBars.BarButtonItem()
        Me.itmBanner = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.itmSave = New DevExpress.XtraBars.BarButtonItem()
        Me.itmPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbpNews = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rbpHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.UiWebsite1 = New SolnoBex.Client.uiWebsite()
        Me.UiLayout1 = New SolnoBex.Layout.uiSoftwareLayout()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.SplashControl1 = New Syncfusion.Windows.Forms.Tools.SplashControl()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonKeyTip = ""
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.TigerBlue32
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.itmNew, Me.itmDelete, Me.itmRefresh, Me.itmClose, Me.itmPrevious, Me.itmNext, Me.itmBanner, Me.itmSave, Me.itmPrint})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 9
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rbpNews, Me.rbpHome})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit1})
        Me.RibbonControl.SelectedPage = Me.rbpHome
        Me.RibbonControl.Size = New System.Drawing.Size(762, 149)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'itmNew
        '
        Me.itmNew.Caption = "New"
        Me.itmNew.Id = 0
        Me.itmNew.LargeGlyph = My.Resources.Resources.New32
        Me.itmNew.Name = "itmNew"
        '
        'itmDelete
        '
        Me.itmDelete.Caption = "Delete"
        Me.itmDelete.Id = 1
        Me.itmDelete.LargeGlyph = My.Resources.Resources.Delete32
        Me.itmDelete.Name = "itmDelete"
        '
        'itmRefresh
        '
        Me.itmRefresh.Caption = "Refresh"
        Me.itmRefresh.Id = 2
        Me.itmRefresh.LargeGlyph = My.Resources.Resources.Refresh32
        Me.itmRefresh.Name = "itmRefresh"
        '
        'itmClose
        '
        Me.itmClose.Caption = "Close"
        Me.itmClose.Id = 3
        Me.itmClose.LargeGlyph = My.Resources.Resources.Close32
        Me.itmClose.Name = "itmClose"
        '
        'itmPrevious
        '
        Me.itmPrevious.Caption = "Previous"
        Me.itmPrevious.Id = 4
        Me.itmPrevious.LargeGlyph = My.Resources.Resources.Prev32
        Me.itmPrevious.Name = "itmPrevious"
        '
        'itmNext
        '
        Me.itmNext.Caption = "Next"
        Me.itmNext.Id = 5
        Me.itmNext.LargeGlyph = My.Resources.Resources.Next32
        Me.itmNext.Name = "itmNext"
        '
        'itmBanner
        '
        Me.itmBanner.Edit = Me.RepositoryItemPictureEdit1
        Me.itmBanner.EditHeight = 100
        Me.itmBanner.Id = 98
        Me.itmBanner.Name = "itmBanner"
        Me.itmBanner.Width = 300
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.ShowMenu = False
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        '
        'itmSave
        '
        Me.itmSave.Caption = "Save"
        Me.itmSave.Id = 7
        Me.itmSave.LargeGlyph = My.Resources.Resources.Save32
        Me.itmSave.Name = "itmSave"
        '
        'itmPrint
        '
        Me.itmPrint.Caption = "Print"
        Me.itmPrint.Id = 8
        Me.itmPrint.LargeGlyph = My.Resources.Resources.Print32
        Me.itmPrint.Name = "itmPrint"
        '
        'rbpNews
        '
        Me.rbpNews.KeyTip = ""
        Me.rbpNews.Name = "rbpNews"
        Me.rbpNews.Text = "News"
        '
        'rbpHome
        '
        Me.rbpHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3})
        Me.rbpHome.KeyTip = ""
        Me.rbpHome.Name = "rbpHome"
        Me.rbpHome.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowMinimize = False
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmNew)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmSave)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmRefresh)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmPrint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmDelete)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.itmClose)
        Me.RibbonPageGroup1.KeyTip = ""
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Records"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.AllowMinimize = False
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.itmBanner)
        Me.RibbonPageGroup3.KeyTip = ""
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Click The Image"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 573)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(762, 23)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.UiWebsite1)
        Me.ClientPanel.Controls.Add(Me.UiLayout1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 149)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(762, 424)
        Me.ClientPanel.TabIndex = 2
        '
        'UiWebsite1
        '
        Me.UiWebsite1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiWebsite1.Location = New System.Drawing.Point(0, 0)
        Me.UiWebsite1.Name = "UiWebsite1"
        Me.UiWebsite1.Size = New System.Drawing.Size(762, 424)
        Me.UiWebsite1.TabIndex = 2
        '
        'UiLayout1
        '
        Me.UiLayout1.Appearance.BackColor = System.Drawing.Color.Silver
        Me.UiLayout1.Appearance.Options.UseBackColor = True
        Me.UiLayout1.Customization = True
        Me.UiLayout1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiLayout1.Location = New System.Drawing.Point(0, 0)
        Me.UiLayout1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.UiLayout1.LookAndFeel.UseWindowsXPTheme = True
        Me.UiLayout1.Name = "UiLayout1"
        Me.UiLayout1.Size = New System.Drawing.Size(762, 424)
        Me.UiLayout1.TabIndex = 3
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2007 Black"
        '
        'SplashControl1
        '
        Me.SplashControl1.HostForm = Me
        '
        'frmSoftwareMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(762, 596)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSoftwareMain"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Tiger SolnoBex"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rbpHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents itmNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents itmPrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmBanner As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents itmSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplashControl1 As Syncfusion.Windows.Forms.Tools.SplashControl
    Friend WithEvents rbpNews As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents UiWebsite1 As SolnoBex.Client.uiWebsite
    Friend WithEvents UiLayout1 As SolnoBex.Layout.uiSoftwareLayout
    Friend WithEvents itmPrint As DevExpress.XtraBars.BarButtonItem

End Class
