' Loads the application's branding from the database once and exposes it as read-only properties.
' A shared instance is created when the class is first used, and callers reach it through
' GetCurrentBranding. The constructor takes the first software record, loads or creates the trial
' counter record, and builds the icon, logo and splash images. UpdateTrial and
' SuccessfulActivation save changes back through the same entities.
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports DevExpress.XtraEditors
Imports System.Net

Public NotInheritable Class Brand
    Private Software As SoftwareEntity
    Private Trial As New AppinfoEntity()
    Private Logo As Bitmap
    Private FormIcon As Icon
    Private Splash As Bitmap
    ''' <summary>
    ''' This is built during type initialization, so the constructor's database work runs on first
    ''' use of a shared member, and every caller shares its entities.
    ''' </summary>
    Private Shared MyBrand As New Brand

    Public Sub New()
        Dim Reader As New EntityCollection(Of SoftwareEntity)
        Try
            Database.GetCollection(Reader)
            ' Only the first record is used. With none, the constructor returns and every field
            ' keeps its default, so the images stay Nothing and Trial is never fetched.
            If Reader.Count > 0 Then
                Software = Reader(0)
                Builder.GetSoftware(Software)
                Trial.Apppropertyname = "Trial"
                Database.GetEntity(Trial)
                ' IsNew after the fetch means no stored row matched, so a fresh entity keyed
                ' "Trial" is saved with the starting value.
                If Trial.IsNew = True Then
                    Trial = New AppinfoEntity("Trial")
                    Trial.Propertyvalue = CStr(22)
                    Database.SaveEntity(Trial)
                End If
            Else
                Exit Sub
            End If
            If Software.Iconname.Length > 0 Then
                ' A missing icon file leaves FormIcon Nothing instead of throwing.
                If System.IO.File.Exists(Application.StartupPath & "\" & Software.Iconname) Then
                    FormIcon = New Icon(Application.StartupPath & "\" & Software.Iconname)
                End If
            End If
            If Software.Logoimage.Length > 0 Then
                Logo = PrivaRoSystems.GraphicConverter.Converter.ConvertImage(Software.Logoimage)
            End If
            If Software.Splashimage.Length > 0 Then
                Splash = PrivaRoSystems.GraphicConverter.Converter.ConvertImage(Software.Splashimage)
            End If
        Catch ex As Exception
            ' A loading failure is shown to the user and swallowed, so the instance keeps whatever
            ' fields were set before the error.
            XtraMessageBox.Show(ex.ToString, "Software Error")
        Finally
            Reader = Nothing
        End Try
    End Sub

    Public Shared Function GetCurrentBranding() As Brand
        Return MyBrand
    End Function

    Public ReadOnly Property ActivationCode() As String
        Get
            Return Software.Activation
        End Get
    End Property

    Public Sub AddPictureBarItem(ByVal item As DevExpress.XtraBars.BarEditItem)
        Dim ABan As New SolnoBex.Brander.Banner
        ' The new Banner gets the record's banners and the target bar item, and this method keeps
        ' no reference to it.
        ABan.SoftwareBanners = Software.Banner
        ABan.PictureBarItem = item
    End Sub

    Public ReadOnly Property Splashlogo() As Bitmap
        Get
            Return Splash
        End Get
    End Property

    Public ReadOnly Property SoftwareLayout() As Byte()
        Get
            Return Software.Softwarelayout
        End Get
    End Property

    Public ReadOnly Property SoftwareLogo() As Bitmap
        Get
            Return Logo
        End Get
    End Property

    Public ReadOnly Property SoftwareIcon() As Icon
        Get
            Return FormIcon
        End Get
    End Property

    Public ReadOnly Property OptinHTML() As String
        Get
            Return Software.Optinhtml
        End Get
    End Property

    Public ReadOnly Property SoftwareActivation() As String
        Get
            Return Software.Activation
        End Get
    End Property

    Public ReadOnly Property MainSiteURL() As String
        Get
            Return Software.Mainwebsite
        End Get
    End Property

    Public ReadOnly Property SkinName() As String
        Get
            Return Software.Softwareskin
        End Get
    End Property

    Public ReadOnly Property TrialNumber() As Integer
        Get
            ' CInt parses the stored text, so a non-numeric value throws here.
            Return CInt(Trial.Propertyvalue)
        End Get
    End Property

    Public ReadOnly Property SoftwareTitle() As String
        Get
            Return Software.Softwarename
        End Get
    End Property

    Public Sub UpdateTrial(ByVal TrialNumber As Integer)
        ' TrialNumber reads this same entity, so it reflects the new count at once.
        Trial.Propertyvalue = CStr(TrialNumber)
        Database.SaveEntity(Trial)
    End Sub

    Public Sub SuccessfulActivation()
        ' After the activation text is cleared and saved, ActivationCode and SoftwareActivation
        ' return the empty string.
        Software.Activation = ""
        Database.SaveEntity(Software)
    End Sub
    Public Function IsConnectionAvailable() As Boolean
        Dim myURI As New Uri("http://www.vendor-site.example/")

        '  Set the request to that URI
        Dim myWebRequest As WebRequest = System.Net.WebRequest.Create(myURI)
        Dim myWebResponse As WebResponse
        ' Only a successful response returns True. An exception returns False, and that includes
        ' the exception thrown for an error status code.
        Try
            ' Get the response associated to that request
            myWebResponse = myWebRequest.GetResponse()

            'close the response
            myWebResponse.Close()
            myWebRequest = Nothing
            Return True
        Catch ex As Exception
            ' An error status still brings a response, which is closed to release its connection.
            If TypeOf ex Is WebException AndAlso CType(ex, WebException).Response IsNot Nothing Then CType(ex, WebException).Response.Close()
            myWebRequest = Nothing
            Return False
        End Try

    End Function

End Class
