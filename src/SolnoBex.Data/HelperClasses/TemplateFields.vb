' Exposes TemplateEntity's Templateid and Layout fields as EntityField2 objects, each built by
' EntityFieldFactory from its TemplateFieldIndex value.
Imports System

Imports SD.LLBLGen.Pro.ORMSupportClasses


Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.EntityClasses

Namespace HelperClasses
    ''' <summary>Field Creation Class for entity TemplateEntity</summary>
    Public Class TemplateFields
        ''' <summary>CTor</summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Each read calls the factory again; nothing is cached here.
        ''' </summary>
        Public Shared ReadOnly Property Templateid As EntityField2
            Get
                ' DirectCast throws InvalidCastException if the factory's result is not an
                ' EntityField2.
                Return DirectCast(EntityFieldFactory.Create(TemplateFieldIndex.Templateid), EntityField2)
            End Get
        End Property
        ''' <summary>
        ''' Layout follows the same factory path; the entity reads this field's value as a byte
        ''' array.
        ''' </summary>
        Public Shared ReadOnly Property Layout As EntityField2
            Get
                Return DirectCast(EntityFieldFactory.Create(TemplateFieldIndex.Layout), EntityField2)
            End Get
        End Property

    End Class

End Namespace
