' Stand-in for DevExpress.XtraEditors.BaseEdit, the base of the DevExpress editors. It holds the
' bindable EditValue: the EditValueChanged event follows the WinForms "<Property>Changed" binding
' convention, so Binding("EditValue", source, member, True) fills the editor from the data; and
' whenever EditValue changes (typed by the user or set in code) the editor writes the new value to
' the bound data member itself, because WinForms' own Binding writes nothing for a control whose
' handle is not yet created.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors
    Public MustInherit Class BaseEdit
        Inherits Control

        Private _editValue As Object
        Private _styleController As DevExpress.XtraLayout.LayoutControl

        Public Event EditValueChanged As EventHandler

        Protected Sub New()
        End Sub

        ''' <summary>The editor's value (String, Double, Date, Byte() or Image, depending on the editor).</summary>
        <Bindable(True)>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If EditValues.AreEqual(_editValue, value) Then Return
                _editValue = value
                ShowEditValue()
                OnEditValueChanged()
            End Set
        End Property

        ''' <summary>The layout control whose style the editor follows; only stored.</summary>
        Public Property StyleController As DevExpress.XtraLayout.LayoutControl
            Get
                Return _styleController
            End Get
            Set(ByVal value As DevExpress.XtraLayout.LayoutControl)
                _styleController = value
            End Set
        End Property

        ''' <summary>Lays the inner controls out again on showing: a hidden control may have been resized unseen.</summary>
        Protected Overrides Sub OnVisibleChanged(ByVal e As EventArgs)
            MyBase.OnVisibleChanged(e)
            If Visible Then PerformLayout()
        End Sub

        ''' <summary>Takes a value the user entered; the inner control already shows it, so it is not redrawn.</summary>
        Friend Sub SetEditValueFromUser(ByVal value As Object)
            If EditValues.AreEqual(_editValue, value) Then Return
            _editValue = value
            OnEditValueChanged()
        End Sub

        ''' <summary>Shows the current EditValue in the editor.</summary>
        Friend MustOverride Sub ShowEditValue()

        ''' <summary>The value as text, as the editor shows it when it does not have the focus.</summary>
        Friend Overridable Function GetDisplayText() As String
            If EditValues.IsNull(_editValue) Then Return ""
            Return Convert.ToString(_editValue, Globalization.CultureInfo.CurrentCulture)
        End Function

        Private Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            WriteToDataSource()
        End Sub

        ''' <summary>
        ''' Writes EditValue to the current item of each "EditValue" binding when the item holds a
        ''' different value. Nothing is written as it is, for a data source whose members take it as
        ''' NULL. A value the member cannot take is left unwritten.
        ''' </summary>
        Private Sub WriteToDataSource()
            For Each b As Binding In DataBindings
                If Not String.Equals(b.PropertyName, "EditValue", StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim manager As BindingManagerBase = b.BindingManagerBase
                If manager Is Nothing OrElse manager.Count = 0 OrElse manager.Position < 0 Then Continue For
                Try
                    Dim item As Object = manager.Current
                    Dim member As PropertyDescriptor = manager.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)
                    If item Is Nothing OrElse member Is Nothing OrElse member.IsReadOnly Then Continue For
                    Dim value As Object = EditValues.ConvertTo(_editValue, member.PropertyType)
                    If Not EditValues.AreEqual(member.GetValue(item), value) Then member.SetValue(item, value)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse
                                           TypeOf ex Is ArgumentException OrElse TypeOf ex Is OverflowException OrElse
                                           TypeOf ex Is NotSupportedException OrElse TypeOf ex Is Reflection.TargetInvocationException
                    ' The member keeps its value; the binding shows it again on the next move.
                End Try
            Next
        End Sub
    End Class

    ''' <summary>Value helpers shared by the editors and the ribbon's picture item.</summary>
    Friend Module EditValues

        Public Function IsNull(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse TypeOf value Is DBNull
        End Function

        ''' <summary>Nothing equals DBNull; byte arrays compare by content.</summary>
        Public Function AreEqual(ByVal a As Object, ByVal b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then
                Return DirectCast(a, Byte()).SequenceEqual(DirectCast(b, Byte()))
            End If
            Return a.Equals(b)
        End Function

        ''' <summary>Converts an editor value for a data member of the given type.</summary>
        Public Function ConvertTo(ByVal value As Object, ByVal targetType As Type) As Object
            Dim underlying As Type = Nullable.GetUnderlyingType(targetType)
            If IsNull(value) OrElse (TypeOf value Is String AndAlso CStr(value).Length = 0 AndAlso targetType IsNot GetType(String)) Then Return Nothing
            If underlying IsNot Nothing Then targetType = underlying
            If targetType.IsInstanceOfType(value) Then Return value
            If targetType Is GetType(Byte()) AndAlso TypeOf value Is Image Then
                Using stream As New IO.MemoryStream()
                    DirectCast(value, Image).Save(stream, Imaging.ImageFormat.Png)
                    Return stream.ToArray()
                End Using
            End If
            If targetType Is GetType(String) Then Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
            Dim converter As TypeConverter = TypeDescriptor.GetConverter(targetType)
            If converter.CanConvertFrom(value.GetType()) Then
                Return converter.ConvertFrom(Nothing, Globalization.CultureInfo.CurrentCulture, value)
            End If
            Return Convert.ChangeType(value, targetType, Globalization.CultureInfo.CurrentCulture)
        End Function

        ''' <summary>
        ''' Makes an image from a value: an Image is used as it is; a Byte() is decoded into a new
        ''' Bitmap (ownsImage True, so the caller disposes it). Empty or unreadable bytes give Nothing.
        ''' </summary>
        Public Function ToImage(ByVal value As Object, ByRef ownsImage As Boolean) As Image
            ownsImage = False
            If TypeOf value Is Image Then Return DirectCast(value, Image)
            Dim bytes As Byte() = TryCast(value, Byte())
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Try
                Using stream As New IO.MemoryStream(bytes)
                    Using decoded As Image = Image.FromStream(stream)
                        ownsImage = True
                        Return New Bitmap(decoded)
                    End Using
                End Using
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function

        ''' <summary>Squeeze: the picture keeps its size if it fits, else shrinks keeping proportions; centred.</summary>
        Public Function SqueezeBounds(ByVal picture As System.Drawing.Size, ByVal area As Rectangle) As Rectangle
            If picture.Width <= 0 OrElse picture.Height <= 0 OrElse area.Width <= 0 OrElse area.Height <= 0 Then Return Rectangle.Empty
            Dim scale As Double = Math.Min(1.0, Math.Min(area.Width / picture.Width, area.Height / picture.Height))
            Dim width As Integer = Math.Max(1, CInt(Math.Floor(picture.Width * scale)))
            Dim height As Integer = Math.Max(1, CInt(Math.Floor(picture.Height * scale)))
            Return New Rectangle(area.X + (area.Width - width) \ 2, area.Y + (area.Height - height) \ 2, width, height)
        End Function
    End Module
End Namespace
