Imports System
Imports SD.LLBLGen.Pro.ORMSupportClasses

Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.RelationClasses
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses

''' <summary>Enum definition for the fields of entity 'Template'.</summary>
Public Enum TemplateFieldIndex As Integer
	''' <summary>Member for field 'Templateid'.<br/><br/></summary>
	Templateid = 0
	''' <summary>Member for field 'Layout'</summary>
	Layout = 1
	''' <summary>
	''' DO NOT USE THIS ONE IT'S JUST A HELPER ENUM.
	''' </summary>
	AmountOfFields = 2
End Enum
