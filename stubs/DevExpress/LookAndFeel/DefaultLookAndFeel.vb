' Stand-in for DevExpress.LookAndFeel.DefaultLookAndFeel, the component holding the application's
' default skin. Its LookAndFeel is the shared default that controls follow.
Imports System.ComponentModel

Namespace DevExpress.LookAndFeel
    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace
