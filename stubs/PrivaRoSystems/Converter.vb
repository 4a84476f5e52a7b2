' Stand-in for PrivaRoSystems.GraphicConverter.Converter, the image converter that Brand uses to
' turn the image bytes stored in the database (PNG, JPEG, BMP and the like) into a Bitmap.
Namespace PrivaRoSystems.GraphicConverter
    Public NotInheritable Class Converter
        Private Sub New()
        End Sub

        ''' <summary>The stored image as a Bitmap; throws when the bytes are not an image.</summary>
        Public Shared Function ConvertImage(ByVal imageBytes As Byte()) As Bitmap
            Using stream As New IO.MemoryStream(imageBytes)
                Using stored As Image = Image.FromStream(stream)
                    ' A copy, so the Bitmap does not need the stream kept open.
                    Return New Bitmap(stored)
                End Using
            End Using
        End Function
    End Class
End Namespace
