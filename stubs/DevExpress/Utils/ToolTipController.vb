' Stand-in for DevExpress.Utils.ToolTipController, the DevExpress component that shows hints
' for controls. It wraps a plain WinForms ToolTip; super tips are only stored.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _toolTip As New ToolTip()
        Private ReadOnly _superTips As New Dictionary(Of Control, Object)
        Private _rounded As Boolean
        Private _showBeak As Boolean

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Whether hints are drawn with rounded corners (shown as a balloon with ShowBeak).</summary>
        Public Property Rounded As Boolean
            Get
                Return _rounded
            End Get
            Set(ByVal value As Boolean)
                _rounded = value
                _toolTip.IsBalloon = _rounded AndAlso _showBeak
            End Set
        End Property

        ''' <summary>Whether hints point at their control (shown as a balloon with Rounded).</summary>
        Public Property ShowBeak As Boolean
            Get
                Return _showBeak
            End Get
            Set(ByVal value As Boolean)
                _showBeak = value
                _toolTip.IsBalloon = _rounded AndAlso _showBeak
            End Set
        End Property

        ''' <summary>Stores a super tip for the control; Nothing removes it.</summary>
        Public Sub SetSuperTip(ByVal control As Control, ByVal superTip As Object)
            If control Is Nothing Then Return
            If superTip Is Nothing Then
                _superTips.Remove(control)
            Else
                _superTips(control) = superTip
            End If
        End Sub

        ''' <summary>Shows the text as a plain hint for the control (used by DataNavigator's buttons).</summary>
        Friend Sub SetToolTip(ByVal control As Control, ByVal text As String)
            _toolTip.SetToolTip(control, text)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _toolTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
