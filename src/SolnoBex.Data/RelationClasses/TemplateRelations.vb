Imports System
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.Collections.Generic

Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.EntityClasses

Namespace RelationClasses
    ''' <summary>
    '''Implements the relations factory for the entity: Template. 
    ''' </summary>
    Public Class TemplateRelations

#Region "Class Property Declarations"
        ''' <summary>
        ''' CTor
        ''' </summary>
        Public Sub New()
        End Sub


        ''' <summary>
        ''' the collection of all relations of this entity 
        ''' </summary>
        Public Overridable Function GetAllRelations() As List(Of IEntityRelation)
            ' Template has no relations, so this list is always empty. A new list is returned on
            ' each call, so callers may add to it without affecting other callers.
            Dim toReturn As New List(Of IEntityRelation)()

            Return toReturn
        End Function

#End Region

#Region "SubTypes and SuperTypes relation generation function"
        ''' <summary>
        ''' Returns the IEntityRelation objects which specify how to relate this entity (the super-type in a type-subtype) with its subtype instances, 
        ''' identified with subTypeEntityName. Is recursively functioning. 
        ''' </summary>
        ''' <param name="subTypeEntityName">Name of the sub type entity.</param>
        ''' <returns>
        ''' IEntityRelation objects which
        ''' contains the information how to relate this entity with the entity of type subTypeEntityName. 
        ''' </returns>
        Public Overridable Function GetSubTypeRelation(ByVal subTypeEntityName As String) As IEntityRelation
            ' Template is in no inheritance hierarchy, so every subtype name, including Nothing,
            ' gives Nothing.
            Return Nothing
        End Function
        ''' <summary> Returns the IEntityRelation object which specifies how to relate this entity (the sub-type) with its super-type. If this type-subtype hierarchy
        ''' Is recursive than the super-type entity is of the same type as this entity, otherwise it's of a different type. </summary>
        ''' <returns>the IEntityRelation object which
        ''' contains the information how to relate this entity with the entity of type subTypeEntityName.</returns>
        Public Overridable Function GetSuperTypeRelation() As IEntityRelation
            ' For the same reason there is no supertype, and the result is always Nothing.
            Return Nothing
        End Function



#End Region

    End Class
End Namespace
