Imports System
Imports SD.LLBLGen.Pro.ORMSupportClasses

Imports SolnoBex.Data.EntityClasses

Namespace FactoryClasses
    ''' <summary>Factory class for the creation of new entity objects of type TemplateEntity</summary>
    <Serializable()> _
    Public Class TemplateEntityFactory
        Inherits EntityFactoryBase2
        ''' <summary>CTor</summary>
        Public Sub New()
            ' The name and type must match the ones TemplateEntity passes to its base constructor.
            MyBase.New("TemplateEntity", EntityType.TemplateEntity)
        End Sub

        ''' <summary>Creates a new, empty entity.</summary>
        ''' <returns>A new, empty entity.</returns>
        Public Overrides Function [Create]() As IEntity2
            ' Uses the default constructor, so the entity has fresh fields and IsNew = True.
            Return New TemplateEntity()
        End Function

        ''' <summary>creates a new entity with the fields object specified</summary>
        ''' <param name="fields">Fields object to set into the new entity</param>
        ''' <returns>The new entity</returns>
        Public Overrides Function [Create](ByVal fields As IEntityFields2) As IEntity2
            ' The fields object is passed through unchanged.
            Return New TemplateEntity(fields)
        End Function

    End Class
End Namespace
