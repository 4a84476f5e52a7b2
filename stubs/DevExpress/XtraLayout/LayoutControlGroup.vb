' Stand-in for DevExpress.XtraLayout.LayoutControlGroup, a group of DevExpress layout items. Used as
' a LayoutControl's Root: its Spacing is the margin around the items, and its Text is shown above
' them when TextVisible is on. The other settings are only stored.
Imports System.ComponentModel

Namespace DevExpress.XtraLayout
    Public Class LayoutControlGroup
        Implements ISupportInitialize

        Private _customizationFormText As String = ""
        Private _location As Point
        Private _name As String = ""
        Private _size As System.Drawing.Size
        Private _spacing As Utils.Padding
        Private _text As String = ""
        Private _textVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Property CustomizationFormText As String
            Get
                Return _customizationFormText
            End Get
            Set(ByVal value As String)
                _customizationFormText = If(value, "")
            End Set
        End Property

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(ByVal value As Point)
                _location = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        Public Property Size As System.Drawing.Size
            Get
                Return _size
            End Get
            Set(ByVal value As System.Drawing.Size)
                _size = value
            End Set
        End Property

        ''' <summary>The margin around the group's items.</summary>
        Public Property Spacing As Utils.Padding
            Get
                Return _spacing
            End Get
            Set(ByVal value As Utils.Padding)
                _spacing = value
            End Set
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(ByVal value As Boolean)
                _textVisible = value
            End Set
        End Property

        ''' <summary>
        ''' Both do nothing in this stub, unlike DevExpress, where BeginInit and EndInit bracket
        ''' initialization and hold off layout updates until EndInit.
        ''' </summary>
        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
