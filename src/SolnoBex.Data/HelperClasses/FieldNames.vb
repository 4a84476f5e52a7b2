Imports System

Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.FactoryClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses


Namespace HelperClasses
	''' <summary>Field aggregator class for entity field information of AppinfoEntity.</summary>
	Public Class AppinfoFields
		''' <summary>Empty ctor</summary>
		Public Sub New()
		End Sub

		''' <summary>Static field object which points directly to the AppinfoEntity.Apppropertyname field. Useful for AppinfoEntity.Apppropertyname field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Apppropertyname() As EntityField2 
			Get
				' Every read builds a new EntityField2. Setting an alias, aggregate or expression
				' on the returned object therefore does not carry over to the next read, so keep a
				' local reference when the same configured field is needed twice. Each read also
				' goes through the field-info singleton, so read once outside loops. The cast
				' always succeeds because EntityFieldFactory.Create constructs an EntityField2.
				Return CType(EntityFieldFactory.Create(AppinfoFieldIndex.Apppropertyname), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the AppinfoEntity.Propertyvalue field. Useful for AppinfoEntity.Propertyvalue field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Propertyvalue() As EntityField2 
			Get
				' These properties are Shared, so no AppinfoFields instance is needed to use them.
				' The public constructor plays no part in obtaining a field.
				Return CType(EntityFieldFactory.Create(AppinfoFieldIndex.Propertyvalue), EntityField2)
			End Get
		End Property

	End Class

	''' <summary>Field aggregator class for entity field information of BannerEntity.</summary>
	Public Class BannerFields
		''' <summary>Empty ctor</summary>
		Public Sub New()
		End Sub

		''' <summary>Static field object which points directly to the BannerEntity.Bannerimage field. Useful for BannerEntity.Bannerimage field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Bannerimage() As EntityField2 
			Get
				' Each Banner descriptor resolves through BannerFieldIndex. Renaming or reordering
				' that enum silently changes which field this property returns.
				Return CType(EntityFieldFactory.Create(BannerFieldIndex.Bannerimage), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the BannerEntity.Bannerurl field. Useful for BannerEntity.Bannerurl field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Bannerurl() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(BannerFieldIndex.Bannerurl), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the BannerEntity.Bannerid field. Useful for BannerEntity.Bannerid field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Bannerid() As EntityField2 
			Get
				' Like the other descriptors, this is only a field reference for building queries.
				' Reading it neither loads nor changes any BannerEntity data.
				Return CType(EntityFieldFactory.Create(BannerFieldIndex.Bannerid), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the BannerEntity.Softwareid field. Useful for BannerEntity.Softwareid field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwareid() As EntityField2 
			Get
				' BannerFields.Softwareid and SoftwareFields.Softwareid share a name but resolve
				' under different entity names, so they are different fields. A filter must use
				' the one that belongs to the entity being fetched.
				Return CType(EntityFieldFactory.Create(BannerFieldIndex.Softwareid), EntityField2)
			End Get
		End Property

	End Class

	''' <summary>Field aggregator class for entity field information of SoftwareEntity.</summary>
	Public Class SoftwareFields
		''' <summary>Empty ctor</summary>
		Public Sub New()
		End Sub

		''' <summary>Static field object which points directly to the SoftwareEntity.Softwarename field. Useful for SoftwareEntity.Softwarename field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwarename() As EntityField2 
			Get
				' Every SoftwareFields property goes through SoftwareFieldIndex. A member of that
				' enum that has no property here can still be reached through
				' EntityFieldFactory.Create with the enum value.
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Softwarename), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Softwareskin field. Useful for SoftwareEntity.Softwareskin field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwareskin() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Softwareskin), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Mainwebsite field. Useful for SoftwareEntity.Mainwebsite field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Mainwebsite() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Mainwebsite), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Companyname field. Useful for SoftwareEntity.Companyname field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Companyname() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Companyname), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Companycontact field. Useful for SoftwareEntity.Companycontact field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Companycontact() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Companycontact), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Helpurl field. Useful for SoftwareEntity.Helpurl field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Helpurl() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Helpurl), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Updateurl field. Useful for SoftwareEntity.Updateurl field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Updateurl() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Updateurl), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Desktopshortcut field. Useful for SoftwareEntity.Desktopshortcut field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Desktopshortcut() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Desktopshortcut), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Quicklaunchshortcut field. Useful for SoftwareEntity.Quicklaunchshortcut field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Quicklaunchshortcut() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Quicklaunchshortcut), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Comments field. Useful for SoftwareEntity.Comments field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Comments() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Comments), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Logoimage field. Useful for SoftwareEntity.Logoimage field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Logoimage() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Logoimage), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Splashimage field. Useful for SoftwareEntity.Splashimage field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Splashimage() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Splashimage), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Showtrial field. Useful for SoftwareEntity.Showtrial field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Showtrial() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Showtrial), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Optinhtml field. Useful for SoftwareEntity.Optinhtml field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Optinhtml() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Optinhtml), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Activation field. Useful for SoftwareEntity.Activation field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Activation() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Activation), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Description field. Useful for SoftwareEntity.Description field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Description() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Description), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Setuppassword field. Useful for SoftwareEntity.Setuppassword field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Setuppassword() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Setuppassword), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Softwaredescription field. Useful for SoftwareEntity.Softwaredescription field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwaredescription() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Softwaredescription), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Projectname field. Useful for SoftwareEntity.Projectname field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Projectname() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Projectname), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Iconname field. Useful for SoftwareEntity.Iconname field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Iconname() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Iconname), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Softwarelayout field. Useful for SoftwareEntity.Softwarelayout field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwarelayout() As EntityField2 
			Get
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Softwarelayout), EntityField2)
			End Get
		End Property

		''' <summary>Static field object which points directly to the SoftwareEntity.Softwareid field. Useful for SoftwareEntity.Softwareid field based aggregates / projections / filters, etc.</summary>
		Public Shared ReadOnly Property Softwareid() As EntityField2 
			Get
				' This is SoftwareEntity's Softwareid. The same-named property in BannerFields
				' points at BannerEntity's field instead.
				Return CType(EntityFieldFactory.Create(SoftwareFieldIndex.Softwareid), EntityField2)
			End Get
		End Property

	End Class

End Namespace
