Imports System
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.RelationClasses


Namespace HelperClasses
	''' <summary>
	''' Field Creation Class for entity SoftwarefieldEntity
	''' </summary>
	Public Class SoftwarefieldFields
	
		''' <summary>
		''' Creates a new Text1 field instance
		''' </summary>
		Public Shared ReadOnly Property Text1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' This class keeps no state of its own. Every read of a property here calls
				' EntityFieldFactory.Create again, so two reads of Text1 are two separate factory
				' calls. Whatever the factory returns at that moment is what the caller gets.
				' Nothing is remembered between reads.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text2 field instance
		''' </summary>
		Public Shared ReadOnly Property Text2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Each property is a copy of the same block. If a copy keeps the previous index,
				' for example Text2 still passing SoftwarefieldFieldIndex.Text1, it still
				' compiles. Two properties would then return the same column, and Text2 would be
				' unreachable through this class.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text3 field instance
		''' </summary>
		Public Shared ReadOnly Property Text3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text4 field instance
		''' </summary>
		Public Shared ReadOnly Property Text4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text5 field instance
		''' </summary>
		Public Shared ReadOnly Property Text5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text6 field instance
		''' </summary>
		Public Shared ReadOnly Property Text6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text7 field instance
		''' </summary>
		Public Shared ReadOnly Property Text7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text8 field instance
		''' </summary>
		Public Shared ReadOnly Property Text8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text9 field instance
		''' </summary>
		Public Shared ReadOnly Property Text9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text10 field instance
		''' </summary>
		Public Shared ReadOnly Property Text10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text11 field instance
		''' </summary>
		Public Shared ReadOnly Property Text11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text12 field instance
		''' </summary>
		Public Shared ReadOnly Property Text12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text13 field instance
		''' </summary>
		Public Shared ReadOnly Property Text13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text14 field instance
		''' </summary>
		Public Shared ReadOnly Property Text14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text15 field instance
		''' </summary>
		Public Shared ReadOnly Property Text15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text16 field instance
		''' </summary>
		Public Shared ReadOnly Property Text16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text17 field instance
		''' </summary>
		Public Shared ReadOnly Property Text17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text18 field instance
		''' </summary>
		Public Shared ReadOnly Property Text18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text19 field instance
		''' </summary>
		Public Shared ReadOnly Property Text19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text20 field instance
		''' </summary>
		Public Shared ReadOnly Property Text20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text21 field instance
		''' </summary>
		Public Shared ReadOnly Property Text21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text22 field instance
		''' </summary>
		Public Shared ReadOnly Property Text22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text23 field instance
		''' </summary>
		Public Shared ReadOnly Property Text23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text24 field instance
		''' </summary>
		Public Shared ReadOnly Property Text24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text25 field instance
		''' </summary>
		Public Shared ReadOnly Property Text25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text26 field instance
		''' </summary>
		Public Shared ReadOnly Property Text26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text27 field instance
		''' </summary>
		Public Shared ReadOnly Property Text27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text28 field instance
		''' </summary>
		Public Shared ReadOnly Property Text28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text29 field instance
		''' </summary>
		Public Shared ReadOnly Property Text29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text30 field instance
		''' </summary>
		Public Shared ReadOnly Property Text30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text31 field instance
		''' </summary>
		Public Shared ReadOnly Property Text31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text32 field instance
		''' </summary>
		Public Shared ReadOnly Property Text32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text33 field instance
		''' </summary>
		Public Shared ReadOnly Property Text33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text34 field instance
		''' </summary>
		Public Shared ReadOnly Property Text34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text35 field instance
		''' </summary>
		Public Shared ReadOnly Property Text35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text36 field instance
		''' </summary>
		Public Shared ReadOnly Property Text36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text37 field instance
		''' </summary>
		Public Shared ReadOnly Property Text37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text38 field instance
		''' </summary>
		Public Shared ReadOnly Property Text38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text39 field instance
		''' </summary>
		Public Shared ReadOnly Property Text39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text40 field instance
		''' </summary>
		Public Shared ReadOnly Property Text40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Text1 to Text40 form an unbroken run. A gap here would not show up as an error.
				' It would only show as a missing property, so check the numbering when editing
				' this run.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text41 field instance
		''' </summary>
		Public Shared ReadOnly Property Text41() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text41), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text42 field instance
		''' </summary>
		Public Shared ReadOnly Property Text42() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text42), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text43 field instance
		''' </summary>
		Public Shared ReadOnly Property Text43() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text43), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text44 field instance
		''' </summary>
		Public Shared ReadOnly Property Text44() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text44), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text45 field instance
		''' </summary>
		Public Shared ReadOnly Property Text45() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text45), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text46 field instance
		''' </summary>
		Public Shared ReadOnly Property Text46() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text46), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text47 field instance
		''' </summary>
		Public Shared ReadOnly Property Text47() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text47), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text48 field instance
		''' </summary>
		Public Shared ReadOnly Property Text48() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text48), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text49 field instance
		''' </summary>
		Public Shared ReadOnly Property Text49() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text49), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text50 field instance
		''' </summary>
		Public Shared ReadOnly Property Text50() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text50), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text51 field instance
		''' </summary>
		Public Shared ReadOnly Property Text51() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text51), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text52 field instance
		''' </summary>
		Public Shared ReadOnly Property Text52() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text52), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text53 field instance
		''' </summary>
		Public Shared ReadOnly Property Text53() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text53), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text54 field instance
		''' </summary>
		Public Shared ReadOnly Property Text54() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text54), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text55 field instance
		''' </summary>
		Public Shared ReadOnly Property Text55() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text55), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text56 field instance
		''' </summary>
		Public Shared ReadOnly Property Text56() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text56), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text57 field instance
		''' </summary>
		Public Shared ReadOnly Property Text57() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text57), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text58 field instance
		''' </summary>
		Public Shared ReadOnly Property Text58() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text58), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text59 field instance
		''' </summary>
		Public Shared ReadOnly Property Text59() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text59), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text60 field instance
		''' </summary>
		Public Shared ReadOnly Property Text60() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text60), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text61 field instance
		''' </summary>
		Public Shared ReadOnly Property Text61() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text61), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text62 field instance
		''' </summary>
		Public Shared ReadOnly Property Text62() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text62), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text63 field instance
		''' </summary>
		Public Shared ReadOnly Property Text63() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text63), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text64 field instance
		''' </summary>
		Public Shared ReadOnly Property Text64() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text64), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text65 field instance
		''' </summary>
		Public Shared ReadOnly Property Text65() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text65), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text66 field instance
		''' </summary>
		Public Shared ReadOnly Property Text66() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text66), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text67 field instance
		''' </summary>
		Public Shared ReadOnly Property Text67() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text67), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text68 field instance
		''' </summary>
		Public Shared ReadOnly Property Text68() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text68), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text69 field instance
		''' </summary>
		Public Shared ReadOnly Property Text69() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text69), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text70 field instance
		''' </summary>
		Public Shared ReadOnly Property Text70() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text70), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text71 field instance
		''' </summary>
		Public Shared ReadOnly Property Text71() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text71), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text72 field instance
		''' </summary>
		Public Shared ReadOnly Property Text72() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text72), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text73 field instance
		''' </summary>
		Public Shared ReadOnly Property Text73() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text73), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text74 field instance
		''' </summary>
		Public Shared ReadOnly Property Text74() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text74), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text75 field instance
		''' </summary>
		Public Shared ReadOnly Property Text75() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text75), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text76 field instance
		''' </summary>
		Public Shared ReadOnly Property Text76() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text76), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text77 field instance
		''' </summary>
		Public Shared ReadOnly Property Text77() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text77), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text78 field instance
		''' </summary>
		Public Shared ReadOnly Property Text78() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text78), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text79 field instance
		''' </summary>
		Public Shared ReadOnly Property Text79() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text79), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text80 field instance
		''' </summary>
		Public Shared ReadOnly Property Text80() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text80), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text81 field instance
		''' </summary>
		Public Shared ReadOnly Property Text81() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text81), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text82 field instance
		''' </summary>
		Public Shared ReadOnly Property Text82() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text82), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text83 field instance
		''' </summary>
		Public Shared ReadOnly Property Text83() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text83), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text84 field instance
		''' </summary>
		Public Shared ReadOnly Property Text84() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text84), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text85 field instance
		''' </summary>
		Public Shared ReadOnly Property Text85() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text85), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text86 field instance
		''' </summary>
		Public Shared ReadOnly Property Text86() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text86), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text87 field instance
		''' </summary>
		Public Shared ReadOnly Property Text87() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text87), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text88 field instance
		''' </summary>
		Public Shared ReadOnly Property Text88() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text88), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text89 field instance
		''' </summary>
		Public Shared ReadOnly Property Text89() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text89), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Text90 field instance
		''' </summary>
		Public Shared ReadOnly Property Text90() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Text90 is the last text property. To add Text91, add the SoftwarefieldFieldIndex
				' member and a property here that passes it. An enum member with no property is
				' still valid, but it cannot be reached through this class.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Text90), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number1 field instance
		''' </summary>
		Public Shared ReadOnly Property Number1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The number run starts here and goes to Number40. It is built the same way as the
				' text run. This class does not look at the column's data type; any type handling
				' comes from what EntityFieldFactory.Create returns for the index.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number2 field instance
		''' </summary>
		Public Shared ReadOnly Property Number2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number3 field instance
		''' </summary>
		Public Shared ReadOnly Property Number3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number4 field instance
		''' </summary>
		Public Shared ReadOnly Property Number4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number5 field instance
		''' </summary>
		Public Shared ReadOnly Property Number5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number6 field instance
		''' </summary>
		Public Shared ReadOnly Property Number6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number7 field instance
		''' </summary>
		Public Shared ReadOnly Property Number7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number8 field instance
		''' </summary>
		Public Shared ReadOnly Property Number8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number9 field instance
		''' </summary>
		Public Shared ReadOnly Property Number9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number10 field instance
		''' </summary>
		Public Shared ReadOnly Property Number10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number11 field instance
		''' </summary>
		Public Shared ReadOnly Property Number11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number12 field instance
		''' </summary>
		Public Shared ReadOnly Property Number12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number13 field instance
		''' </summary>
		Public Shared ReadOnly Property Number13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number14 field instance
		''' </summary>
		Public Shared ReadOnly Property Number14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number15 field instance
		''' </summary>
		Public Shared ReadOnly Property Number15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number16 field instance
		''' </summary>
		Public Shared ReadOnly Property Number16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number17 field instance
		''' </summary>
		Public Shared ReadOnly Property Number17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number18 field instance
		''' </summary>
		Public Shared ReadOnly Property Number18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number19 field instance
		''' </summary>
		Public Shared ReadOnly Property Number19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number20 field instance
		''' </summary>
		Public Shared ReadOnly Property Number20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number21 field instance
		''' </summary>
		Public Shared ReadOnly Property Number21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number22 field instance
		''' </summary>
		Public Shared ReadOnly Property Number22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number23 field instance
		''' </summary>
		Public Shared ReadOnly Property Number23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number24 field instance
		''' </summary>
		Public Shared ReadOnly Property Number24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number25 field instance
		''' </summary>
		Public Shared ReadOnly Property Number25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number26 field instance
		''' </summary>
		Public Shared ReadOnly Property Number26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number27 field instance
		''' </summary>
		Public Shared ReadOnly Property Number27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number28 field instance
		''' </summary>
		Public Shared ReadOnly Property Number28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number29 field instance
		''' </summary>
		Public Shared ReadOnly Property Number29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number30 field instance
		''' </summary>
		Public Shared ReadOnly Property Number30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number31 field instance
		''' </summary>
		Public Shared ReadOnly Property Number31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number32 field instance
		''' </summary>
		Public Shared ReadOnly Property Number32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number33 field instance
		''' </summary>
		Public Shared ReadOnly Property Number33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number34 field instance
		''' </summary>
		Public Shared ReadOnly Property Number34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number35 field instance
		''' </summary>
		Public Shared ReadOnly Property Number35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number36 field instance
		''' </summary>
		Public Shared ReadOnly Property Number36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number37 field instance
		''' </summary>
		Public Shared ReadOnly Property Number37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number38 field instance
		''' </summary>
		Public Shared ReadOnly Property Number38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number39 field instance
		''' </summary>
		Public Shared ReadOnly Property Number39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Number40 field instance
		''' </summary>
		Public Shared ReadOnly Property Number40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Number40 ends the number run. Each of the five 40-wide runs in this class
				' (number, currency, percentage, decimal, date) should match its
				' SoftwarefieldFieldIndex members one for one.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Number40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo1 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The memo run holds 20 properties, Memo1 to Memo20, not 40. Do not copy the
				' 40-wide runs when extending it, or the extra properties will name index members
				' that do not exist and fail to compile.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo2 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo3 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo4 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo5 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo6 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo7 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo8 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo9 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo10 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo11 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo12 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo13 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo14 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo15 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo16 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo17 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo18 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo19 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Memo20 field instance
		''' </summary>
		Public Shared ReadOnly Property Memo20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Memo20 is the last memo property. The two key fields come next, even though the
				' currency run follows them. The order of properties in this class has no effect
				' on what the factory receives; only the index value does.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Memo20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Softwarefieldid field instance
		''' </summary>
		Public Shared ReadOnly Property Softwarefieldid() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Softwarefieldid is built exactly like the custom-field properties. Nothing in
				' this class marks it as the record's key. That is decided by what the factory
				' returns for SoftwarefieldFieldIndex.Softwarefieldid.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Softwarefieldid), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Softwareid field instance
		''' </summary>
		Public Shared ReadOnly Property Softwareid() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Softwareid is also built the same way as every other property. Any link to a
				' software record comes from the metadata behind the index, not from this getter.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Softwareid), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency1 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The currency run starts here and goes to Currency40. Like the number run, this
				' class applies no scale or rounding. A returned field carries only what the
				' factory gives it.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency2 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency3 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency4 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency5 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency6 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency7 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency8 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency9 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency10 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency11 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency12 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency13 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency14 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency15 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency16 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency17 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency18 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency19 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency20 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency21 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency22 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency23 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency24 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency25 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency26 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency27 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency28 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency29 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency30 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency31 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency32 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency33 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency34 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency35 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency36 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency37 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency38 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency39 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Currency40 field instance
		''' </summary>
		Public Shared ReadOnly Property Currency40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Currency40 ends the currency run. The percentage run that follows uses the same
				' one-to-one rule between property and index member.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Currency40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage1 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The percentage run starts here and goes to Percentage40. This getter does no
				' conversion. Whether a stored value means 0.25 or 25 is not decided here.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage2 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage3 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage4 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage5 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage6 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage7 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage8 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage9 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage10 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage11 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage12 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage13 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage14 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage15 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage16 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage17 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage18 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage19 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage20 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage21 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage22 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage23 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage24 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage25 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage26 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage27 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage28 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage29 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage30 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage31 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage32 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage33 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage34 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage35 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage36 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage37 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage38 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage39 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Percentage40 field instance
		''' </summary>
		Public Shared ReadOnly Property Percentage40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Percentage40 ends the percentage run.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Percentage40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal1 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The decimal run starts here and goes to Decimal40. It is built the same way as
				' the number and currency runs.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal2 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal3 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal4 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal5 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal6 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal7 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal8 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal9 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal10 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal11 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal12 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal13 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal14 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal15 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal16 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal17 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal18 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal19 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal20 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal21 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal22 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal23 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal24 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal25 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal26 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal27 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal28 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal29 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal30 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal31 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal32 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal33 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal34 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal35 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal36 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal37 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal38 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal39 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Decimal40 field instance
		''' </summary>
		Public Shared ReadOnly Property Decimal40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Decimal40 ends the decimal run.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Decimal40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date1 field instance
		''' </summary>
		Public Shared ReadOnly Property Date1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The date run starts here and goes to Date40. This class passes no time zone or
				' date format. The returned field is used as the factory produced it.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date2 field instance
		''' </summary>
		Public Shared ReadOnly Property Date2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date3 field instance
		''' </summary>
		Public Shared ReadOnly Property Date3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date4 field instance
		''' </summary>
		Public Shared ReadOnly Property Date4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date5 field instance
		''' </summary>
		Public Shared ReadOnly Property Date5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date6 field instance
		''' </summary>
		Public Shared ReadOnly Property Date6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date7 field instance
		''' </summary>
		Public Shared ReadOnly Property Date7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date8 field instance
		''' </summary>
		Public Shared ReadOnly Property Date8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date9 field instance
		''' </summary>
		Public Shared ReadOnly Property Date9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date10 field instance
		''' </summary>
		Public Shared ReadOnly Property Date10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date11 field instance
		''' </summary>
		Public Shared ReadOnly Property Date11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date12 field instance
		''' </summary>
		Public Shared ReadOnly Property Date12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date13 field instance
		''' </summary>
		Public Shared ReadOnly Property Date13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date14 field instance
		''' </summary>
		Public Shared ReadOnly Property Date14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date15 field instance
		''' </summary>
		Public Shared ReadOnly Property Date15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date16 field instance
		''' </summary>
		Public Shared ReadOnly Property Date16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date17 field instance
		''' </summary>
		Public Shared ReadOnly Property Date17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date18 field instance
		''' </summary>
		Public Shared ReadOnly Property Date18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date19 field instance
		''' </summary>
		Public Shared ReadOnly Property Date19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date20 field instance
		''' </summary>
		Public Shared ReadOnly Property Date20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date21 field instance
		''' </summary>
		Public Shared ReadOnly Property Date21() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date21), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date22 field instance
		''' </summary>
		Public Shared ReadOnly Property Date22() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date22), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date23 field instance
		''' </summary>
		Public Shared ReadOnly Property Date23() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date23), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date24 field instance
		''' </summary>
		Public Shared ReadOnly Property Date24() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date24), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date25 field instance
		''' </summary>
		Public Shared ReadOnly Property Date25() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date25), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date26 field instance
		''' </summary>
		Public Shared ReadOnly Property Date26() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date26), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date27 field instance
		''' </summary>
		Public Shared ReadOnly Property Date27() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date27), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date28 field instance
		''' </summary>
		Public Shared ReadOnly Property Date28() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date28), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date29 field instance
		''' </summary>
		Public Shared ReadOnly Property Date29() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date29), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date30 field instance
		''' </summary>
		Public Shared ReadOnly Property Date30() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date30), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date31 field instance
		''' </summary>
		Public Shared ReadOnly Property Date31() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date31), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date32 field instance
		''' </summary>
		Public Shared ReadOnly Property Date32() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date32), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date33 field instance
		''' </summary>
		Public Shared ReadOnly Property Date33() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date33), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date34 field instance
		''' </summary>
		Public Shared ReadOnly Property Date34() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date34), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date35 field instance
		''' </summary>
		Public Shared ReadOnly Property Date35() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date35), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date36 field instance
		''' </summary>
		Public Shared ReadOnly Property Date36() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date36), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date37 field instance
		''' </summary>
		Public Shared ReadOnly Property Date37() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date37), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date38 field instance
		''' </summary>
		Public Shared ReadOnly Property Date38() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date38), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date39 field instance
		''' </summary>
		Public Shared ReadOnly Property Date39() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date39), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Date40 field instance
		''' </summary>
		Public Shared ReadOnly Property Date40() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Date40 ends the date run.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Date40), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture1 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture1() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' The picture run holds 20 properties, Picture1 to Picture20, like the memo run.
				' This getter returns the same kind of field object as for the text columns. How
				' picture data is read or written is not handled here.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture1), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture2 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture2() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture2), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture3 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture3() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture3), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture4 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture4() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture4), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture5 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture5() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture5), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture6 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture6() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture6), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture7 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture7() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture7), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture8 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture8() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture8), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture9 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture9() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture9), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture10 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture10() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture10), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture11 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture11() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture11), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture12 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture12() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture12), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture13 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture13() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture13), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture14 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture14() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture14), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture15 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture15() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture15), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture16 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture16() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture16), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture17 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture17() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture17), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture18 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture18() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture18), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture19 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture19() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture19), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

		''' <summary>
		''' Creates a new Picture20 field instance
		''' </summary>
		Public Shared ReadOnly Property Picture20() As SD.LLBLGen.Pro.ORMSupportClasses.EntityField2
			Get
				' Picture20 is the last property in the class. A new SoftwarefieldFieldIndex
				' member for another custom field needs its own property added above, following
				' the same one-line pattern.
				Return CType(EntityFieldFactory.Create(SoftwarefieldFieldIndex.Picture20), SD.LLBLGen.Pro.ORMSupportClasses.EntityField2)
			End Get
		End Property

	End Class
End Namespace
