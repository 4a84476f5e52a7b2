' Stand-in for DevExpress.XtraEditors.CalcEdit, the DevExpress number editor. EditValue is a Double
' shown through Properties.Mask.EditMask (a .NET format such as "c2", "p", "n2", "n0"), or
' Properties.NullText while it is Nothing. Typed text is read back as a Double; with a percent
' mask the number typed is in percent, so "15" is 0.15.
Imports System.Globalization

Namespace DevExpress.XtraEditors
    Public Class CalcEdit
        Inherits TextEdit

        ''' <summary>
        ''' A RepositoryItemTextEdit is used here and the editor is a plain text box; the DevExpress
        ''' CalcEdit's Properties is a RepositoryItemCalcEdit, and it opens a calculator drop-down.
        ''' </summary>
        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()

        Public Sub New()
            Box.TextAlign = HorizontalAlignment.Right
            AddHandler _properties.PropertiesChanged, AddressOf Properties_Changed
            ShowEditValue()
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Private ReadOnly Property IsPercent As Boolean
            Get
                Return _properties.Mask.EditMask.StartsWith("p", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

        Friend Overrides Function TryParseText(ByVal text As String, ByRef value As Object) As Boolean
            Dim culture As CultureInfo = CultureInfo.CurrentCulture
            text = text.Trim()
            If text.Length = 0 Then
                value = Nothing
                Return True
            End If
            If IsPercent Then text = text.Replace(culture.NumberFormat.PercentSymbol, "").Trim()
            Dim number As Double
            If Not Double.TryParse(text, NumberStyles.Any, culture, number) Then Return False
            If IsPercent Then number /= 100.0
            ' The number is kept as a Double here; the DevExpress CalcEdit keeps its number as a
            ' Decimal, its Value property.
            value = number
            Return True
        End Function

        Friend Overrides Function FormatValue(ByVal editing As Boolean) As String
            If EditValues.IsNull(EditValue) Then Return If(editing, "", _properties.NullText)
            Dim number As Double
            If Not TryGetNumber(EditValue, number) Then Return Convert.ToString(EditValue, CultureInfo.CurrentCulture)
            Dim mask As String = _properties.Mask.EditMask
            If mask.Length > 0 AndAlso (editing OrElse _properties.Mask.UseMaskAsDisplayFormat) Then
                Return number.ToString(mask, CultureInfo.CurrentCulture)
            End If
            Return number.ToString(CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function GetDisplayText() As String
            Return FormatValue(False)
        End Function

        Private Shared Function TryGetNumber(ByVal value As Object, ByRef number As Double) As Boolean
            If TypeOf value Is String Then
                Return Double.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, number)
            End If
            Try
                number = Convert.ToDouble(value, CultureInfo.CurrentCulture)
                Return True
            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Return False
            End Try
        End Function

        Private Sub Properties_Changed(ByVal sender As Object, ByVal e As EventArgs)
            ShowEditValue()
        End Sub
    End Class
End Namespace
