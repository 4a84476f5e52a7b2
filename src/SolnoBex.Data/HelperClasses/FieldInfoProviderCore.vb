Option Strict Off
Option Explicit On
Imports System
Imports System.Data.SqlTypes

Imports FirebirdSql.Data.FirebirdClient
Imports SolnoBex.Data.CollectionClasses
Imports SolnoBex.Data.DaoClasses
Imports SolnoBex.Data.FactoryClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Data.RelationClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace HelperClasses
	''' <summary>Implements the field info provider core for the FieldInfoProvider class. This class is used to prefetch field objects (<see cref="T:EntityFieldInfo"/>) per entity in the {LLBLGen Pro} runtime framework.</summary>
	Friend Class FieldInfoProviderCore
		Inherits FieldInfoProviderBase

		''' <summary>Initializes the class</summary>
		Friend Sub New()
			' All field metadata is registered here in the constructor, so an instance is fully
			' populated before any caller can query it.
			Init()
		End Sub

		''' <summary>Initializes this class by setting up the field list.</summary>
		Private Sub Init()
			' The argument is the number of entities this provider registers, one per
			' Init...EntityInfos call below, so it stays 4 only while there are exactly four. This
			' call must come before any AddElementFieldInfo call.
			InitClass(4)
			' Every field index below is written out as a literal rather than counted, so the
			' order of these four calls, and the order of lines inside each one, changes no index.
			InitAppinfoEntityInfos()
			' Banner's indexes start again at 0 rather than carrying on from Appinfo's 0 and 1,
			' because each entity numbers its own fields. Banner uses 0 to 3, and an index is only
			' meaningful together with the entity name it was registered under.
			InitBannerEntityInfos()
			' Software adds 22 fields, so the four entities together register 2 + 4 + 22 + 332 =
			' 360 fields. Software has no foreign key of its own, but its 38-character key matches
			' the width of the Softwareid fields on Banner and Softwarefield.
			InitSoftwareEntityInfos()
			' Softwarefield's 332 fields add up block by block. 90 Text + 40 Number + 20 Memo
			' gives 150. The two key fields make 152, four blocks of 40 bring the total to 312,
			' and 20 Pictures end it at 332.
			InitSoftwarefieldEntityInfos()
			' Must run last: it builds each entity's field structures from everything registered
			' above, so a field added after this call is not part of them. The inheritance info
			' provider is passed in so the structures it builds take entity inheritance into
			' account.
			ConstructElementFieldStructures(InheritanceInfoProviderSingleton.GetInstance())
		End Sub

		''' <summary>Inits Appinfo's FieldInfo objects</summary>
		Private Sub InitAppinfoEntityInfos()
			' Arguments of AddElementFieldInfo, in order: entity name, field name, .NET type,
			' primary key, foreign key, read-only, nullable, field index, maximum length, scale,
			' precision. The entity name string must be spelled the same in every call for an
			' entity, since fields are grouped under it. Apppropertyname is Appinfo's primary key
			' and the only non-nullable field here, up to 100 characters.
			AddElementFieldInfo("AppinfoEntity", "Apppropertyname", GetType(System.String), true, false, false, false, 0, 100, 0, 0)
			' 2147483647 is Int32.MaxValue. It is used here and for every image, layout, HTML,
			' description and memo field as the length of a column with no practical size cap. A
			' .NET string or array length can never exceed it.
			AddElementFieldInfo("AppinfoEntity", "Propertyvalue", GetType(System.String), false, false, false, true, 1, 2147483647, 0, 0)
		End Sub

		''' <summary>Inits Banner's FieldInfo objects</summary>
		Private Sub InitBannerEntityInfos()
			' Banner's four fields take indexes 0 to 3 in the order they are listed, not with the
			' key first, so the primary key Bannerid sits at index 2. Code that reads fields by
			' index must not assume the key is field 0.
			AddElementFieldInfo("BannerEntity", "Bannerimage", GetType(System.Byte()), false, false, false, true, 0, 2147483647, 0, 0)
			' Bannerurl is a nullable string with no practical length cap. The URL fields on
			' Software, such as Helpurl and Updateurl, are instead capped at 200 characters, so
			' the same address may fit one entity and not the other.
			AddElementFieldInfo("BannerEntity", "Bannerurl", GetType(System.String), false, false, false, true, 1, 2147483647, 0, 0)
			' Like every field registered in this class, Bannerid is not flagged read-only (sixth
			' argument false), so the metadata does not stop code from setting the key. Its width
			' of 38 matches the keys of Software and Softwarefield, while Appinfo's key is 100
			' characters.
			AddElementFieldInfo("BannerEntity", "Bannerid", GetType(System.String), true, false, false, false, 2, 38, 0, 0)
			' Softwareid is flagged as a foreign key (fifth argument) but, unlike the key
			' Bannerid, it is nullable, so the metadata allows a banner with no Softwareid. Its
			' length of 38 equals that of SoftwareEntity.Softwareid.
			AddElementFieldInfo("BannerEntity", "Softwareid", GetType(System.String), false, true, false, true, 3, 38, 0, 0)
		End Sub

		''' <summary>Inits Software's FieldInfo objects</summary>
		Private Sub InitSoftwareEntityInfos()
			' Software has 22 fields, indexes 0 to 21. None is a foreign key, and every field
			' except the key Softwareid is nullable.
			AddElementFieldInfo("SoftwareEntity", "Softwarename", GetType(System.String), false, false, false, true, 0, 200, 0, 0)
			' Softwareskin is capped at 100 characters, half the 200 allowed for Softwarename at
			' index 0 just above.
			AddElementFieldInfo("SoftwareEntity", "Softwareskin", GetType(System.String), false, false, false, true, 1, 100, 0, 0)
			' Mainwebsite, Helpurl and Updateurl share a 200-character cap, and a longer address
			' does not fit the registered length.
			AddElementFieldInfo("SoftwareEntity", "Mainwebsite", GetType(System.String), false, false, false, true, 2, 200, 0, 0)
			' Companyname and Companycontact, at indexes 3 and 4, are the only fields in this
			' class registered with a length of 150.
			AddElementFieldInfo("SoftwareEntity", "Companyname", GetType(System.String), false, false, false, true, 3, 150, 0, 0)
			' Companycontact is nullable like its neighbours, so a Software entity may have no
			' value here.
			AddElementFieldInfo("SoftwareEntity", "Companycontact", GetType(System.String), false, false, false, true, 4, 150, 0, 0)
			' Helpurl at index 5 and Updateurl at index 6 sit next to each other. Inserting a
			' field between them and keeping the indexes in sequence would mean changing every
			' later literal index, up to Softwareid at 21.
			AddElementFieldInfo("SoftwareEntity", "Helpurl", GetType(System.String), false, false, false, true, 5, 200, 0, 0)
			' Updateurl, at index 6, is the last of the 200-character URL fields before the
			' 20-character shortcut fields start at index 7.
			AddElementFieldInfo("SoftwareEntity", "Updateurl", GetType(System.String), false, false, false, true, 6, 200, 0, 0)
			' Desktopshortcut, Quicklaunchshortcut and Showtrial are strings capped at 20
			' characters, not Booleans. Whatever text is stored in them must fit that length.
			AddElementFieldInfo("SoftwareEntity", "Desktopshortcut", GetType(System.String), false, false, false, true, 7, 20, 0, 0)
			' Quicklaunchshortcut, at index 8, takes the same 20-character string form as
			' Desktopshortcut at index 7.
			AddElementFieldInfo("SoftwareEntity", "Quicklaunchshortcut", GetType(System.String), false, false, false, true, 8, 20, 0, 0)
			' Comments is capped at 200 characters. Description and Optinhtml, registered later in
			' this method, have no practical cap, so text too long for Comments can still fit
			' them.
			AddElementFieldInfo("SoftwareEntity", "Comments", GetType(System.String), false, false, false, true, 9, 200, 0, 0)
			' Logoimage, Splashimage and Softwarelayout are Byte() fields with no practical length
			' cap. They are nullable, so a Software entity may carry none of them.
			AddElementFieldInfo("SoftwareEntity", "Logoimage", GetType(System.Byte()), false, false, false, true, 10, 2147483647, 0, 0)
			' Splashimage, at index 11, is the second of three Byte() fields. The third,
			' Softwarelayout at index 20, is separated from these two by eight string fields at
			' indexes 12 to 19.
			AddElementFieldInfo("SoftwareEntity", "Splashimage", GetType(System.Byte()), false, false, false, true, 11, 2147483647, 0, 0)
			' Showtrial sits between Splashimage and Optinhtml. It shares the 20-character cap of
			' the two shortcut fields, so whatever text it holds must fit in 20 characters.
			AddElementFieldInfo("SoftwareEntity", "Showtrial", GetType(System.String), false, false, false, true, 12, 20, 0, 0)
			' Optinhtml and Description, like Propertyvalue, are strings with no practical length
			' cap, unlike the other Software strings, which are capped between 20 and 200
			' characters.
			AddElementFieldInfo("SoftwareEntity", "Optinhtml", GetType(System.String), false, false, false, true, 13, 2147483647, 0, 0)
			' Activation is a nullable string of up to 200 characters, the same cap as
			' Softwarename, Comments and the URL fields.
			AddElementFieldInfo("SoftwareEntity", "Activation", GetType(System.String), false, false, false, true, 14, 200, 0, 0)
			' Description at index 15 has no practical cap, while Softwaredescription at index 17
			' is capped at 200 characters. The names are close, but the limits differ.
			AddElementFieldInfo("SoftwareEntity", "Description", GetType(System.String), false, false, false, true, 15, 2147483647, 0, 0)
			' Setuppassword is registered as a nullable string of up to 100 characters, the same
			' size as Softwareskin and Projectname.
			AddElementFieldInfo("SoftwareEntity", "Setuppassword", GetType(System.String), false, false, false, true, 16, 100, 0, 0)
			' Softwaredescription, at index 17, uses the 200-character cap, unlike Description two
			' indexes earlier.
			AddElementFieldInfo("SoftwareEntity", "Softwaredescription", GetType(System.String), false, false, false, true, 17, 200, 0, 0)
			' Projectname, at index 18, is capped at 100 characters.
			AddElementFieldInfo("SoftwareEntity", "Projectname", GetType(System.String), false, false, false, true, 18, 100, 0, 0)
			' Iconname is the fourth field with a 20-character cap, after Desktopshortcut,
			' Quicklaunchshortcut and Showtrial.
			AddElementFieldInfo("SoftwareEntity", "Iconname", GetType(System.String), false, false, false, true, 19, 20, 0, 0)
			' Softwarelayout, at index 20, is the last non-key Software field and the third Byte()
			' field. Code that reads Software fields by index finds the key directly after it, at
			' 21.
			AddElementFieldInfo("SoftwareEntity", "Softwarelayout", GetType(System.Byte()), false, false, false, true, 20, 2147483647, 0, 0)
			' The primary key is registered last, at index 21. It is the only non-nullable
			' Software field and is 38 characters wide, the same width as both foreign keys named
			' Softwareid.
			AddElementFieldInfo("SoftwareEntity", "Softwareid", GetType(System.String), true, false, false, false, 21, 38, 0, 0)
		End Sub

		''' <summary>Inits Softwarefield's FieldInfo objects</summary>
		Private Sub InitSoftwarefieldEntityInfos()
			' Softwarefield has 332 fields, indexes 0 to 331, grouped by kind. Text1 to Text90 are
			' at 0 to 89, Number1 to Number40 at 90 to 129, and Memo1 to Memo20 at 130 to 149. The
			' primary key and foreign key follow at 150 and 151. Currency, Percentage, Decimal and
			' Date come next in blocks of 40, and Picture1 to Picture20 end the list at 312 to
			' 331. TextN sits at index N - 1, for example Text90 at 89, and each Text field holds
			' up to 200 characters.
			AddElementFieldInfo("SoftwarefieldEntity", "Text1", GetType(System.String), false, false, false, true, 0, 200, 0, 0)
			' Text2 takes index 1, one past Text1. Through this block the name suffix and the
			' index rise together by one on each line.
			AddElementFieldInfo("SoftwarefieldEntity", "Text2", GetType(System.String), false, false, false, true, 1, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text3", GetType(System.String), false, false, false, true, 2, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text4", GetType(System.String), false, false, false, true, 3, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text5", GetType(System.String), false, false, false, true, 4, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text6", GetType(System.String), false, false, false, true, 5, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text7", GetType(System.String), false, false, false, true, 6, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text8", GetType(System.String), false, false, false, true, 7, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text9", GetType(System.String), false, false, false, true, 8, 200, 0, 0)
			' Text10 takes index 9. From here the names have two digits, but the index is still
			' the number minus one.
			AddElementFieldInfo("SoftwarefieldEntity", "Text10", GetType(System.String), false, false, false, true, 9, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text11", GetType(System.String), false, false, false, true, 10, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text12", GetType(System.String), false, false, false, true, 11, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text13", GetType(System.String), false, false, false, true, 12, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text14", GetType(System.String), false, false, false, true, 13, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text15", GetType(System.String), false, false, false, true, 14, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text16", GetType(System.String), false, false, false, true, 15, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text17", GetType(System.String), false, false, false, true, 16, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text18", GetType(System.String), false, false, false, true, 17, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text19", GetType(System.String), false, false, false, true, 18, 200, 0, 0)
			' Text20 at index 19 closes the first twenty of the ninety Text fields.
			AddElementFieldInfo("SoftwarefieldEntity", "Text20", GetType(System.String), false, false, false, true, 19, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text21", GetType(System.String), false, false, false, true, 20, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text22", GetType(System.String), false, false, false, true, 21, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text23", GetType(System.String), false, false, false, true, 22, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text24", GetType(System.String), false, false, false, true, 23, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text25", GetType(System.String), false, false, false, true, 24, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text26", GetType(System.String), false, false, false, true, 25, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text27", GetType(System.String), false, false, false, true, 26, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text28", GetType(System.String), false, false, false, true, 27, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text29", GetType(System.String), false, false, false, true, 28, 200, 0, 0)
			' Text30 takes index 29. All ninety Text fields have the same type, the same flags and
			' the same 200-character cap, so they differ only in name and index.
			AddElementFieldInfo("SoftwarefieldEntity", "Text30", GetType(System.String), false, false, false, true, 29, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text31", GetType(System.String), false, false, false, true, 30, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text32", GetType(System.String), false, false, false, true, 31, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text33", GetType(System.String), false, false, false, true, 32, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text34", GetType(System.String), false, false, false, true, 33, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text35", GetType(System.String), false, false, false, true, 34, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text36", GetType(System.String), false, false, false, true, 35, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text37", GetType(System.String), false, false, false, true, 36, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text38", GetType(System.String), false, false, false, true, 37, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text39", GetType(System.String), false, false, false, true, 38, 200, 0, 0)
			' Text40 takes index 39, following the N - 1 rule (40 - 1 = 39).
			AddElementFieldInfo("SoftwarefieldEntity", "Text40", GetType(System.String), false, false, false, true, 39, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text41", GetType(System.String), false, false, false, true, 40, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text42", GetType(System.String), false, false, false, true, 41, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text43", GetType(System.String), false, false, false, true, 42, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text44", GetType(System.String), false, false, false, true, 43, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text45", GetType(System.String), false, false, false, true, 44, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text46", GetType(System.String), false, false, false, true, 45, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text47", GetType(System.String), false, false, false, true, 46, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text48", GetType(System.String), false, false, false, true, 47, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text49", GetType(System.String), false, false, false, true, 48, 200, 0, 0)
			' Text50 takes index 49. Changing any one of these literals without the others would
			' give two fields the same index or leave a gap.
			AddElementFieldInfo("SoftwarefieldEntity", "Text50", GetType(System.String), false, false, false, true, 49, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text51", GetType(System.String), false, false, false, true, 50, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text52", GetType(System.String), false, false, false, true, 51, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text53", GetType(System.String), false, false, false, true, 52, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text54", GetType(System.String), false, false, false, true, 53, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text55", GetType(System.String), false, false, false, true, 54, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text56", GetType(System.String), false, false, false, true, 55, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text57", GetType(System.String), false, false, false, true, 56, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text58", GetType(System.String), false, false, false, true, 57, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text59", GetType(System.String), false, false, false, true, 58, 200, 0, 0)
			' Text60 takes index 59.
			AddElementFieldInfo("SoftwarefieldEntity", "Text60", GetType(System.String), false, false, false, true, 59, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text61", GetType(System.String), false, false, false, true, 60, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text62", GetType(System.String), false, false, false, true, 61, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text63", GetType(System.String), false, false, false, true, 62, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text64", GetType(System.String), false, false, false, true, 63, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text65", GetType(System.String), false, false, false, true, 64, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text66", GetType(System.String), false, false, false, true, 65, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text67", GetType(System.String), false, false, false, true, 66, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text68", GetType(System.String), false, false, false, true, 67, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text69", GetType(System.String), false, false, false, true, 68, 200, 0, 0)
			' Text70 takes index 69.
			AddElementFieldInfo("SoftwarefieldEntity", "Text70", GetType(System.String), false, false, false, true, 69, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text71", GetType(System.String), false, false, false, true, 70, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text72", GetType(System.String), false, false, false, true, 71, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text73", GetType(System.String), false, false, false, true, 72, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text74", GetType(System.String), false, false, false, true, 73, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text75", GetType(System.String), false, false, false, true, 74, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text76", GetType(System.String), false, false, false, true, 75, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text77", GetType(System.String), false, false, false, true, 76, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text78", GetType(System.String), false, false, false, true, 77, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text79", GetType(System.String), false, false, false, true, 78, 200, 0, 0)
			' Text80 takes index 79. Ten Text fields remain before the block ends at index 89.
			AddElementFieldInfo("SoftwarefieldEntity", "Text80", GetType(System.String), false, false, false, true, 79, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text81", GetType(System.String), false, false, false, true, 80, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text82", GetType(System.String), false, false, false, true, 81, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text83", GetType(System.String), false, false, false, true, 82, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text84", GetType(System.String), false, false, false, true, 83, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text85", GetType(System.String), false, false, false, true, 84, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text86", GetType(System.String), false, false, false, true, 85, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text87", GetType(System.String), false, false, false, true, 86, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text88", GetType(System.String), false, false, false, true, 87, 200, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Text89", GetType(System.String), false, false, false, true, 88, 200, 0, 0)
			' Text90 at index 89 is the last Text field. The next index, 90, goes to Number1, so
			' the Number block starts exactly where the Text block ends.
			AddElementFieldInfo("SoftwarefieldEntity", "Text90", GetType(System.String), false, false, false, true, 89, 200, 0, 0)
			' NumberN sits at index 89 + N, for example Number1 at 90 and Number40 at 129. Every
			' numeric kind in this entity (Number, Currency, Percentage and Decimal) is mapped to
			' System.Double with length 8, scale 4 and precision 0. The field names do not change
			' the .NET type, so none of them uses System.Decimal.
			AddElementFieldInfo("SoftwarefieldEntity", "Number1", GetType(System.Double), false, false, false, true, 90, 8, 4, 0)
			' Number2 takes index 91, which is 89 + 2. The length of 8 registered for every Number
			' field equals the size in bytes of a .NET Double.
			AddElementFieldInfo("SoftwarefieldEntity", "Number2", GetType(System.Double), false, false, false, true, 91, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number3", GetType(System.Double), false, false, false, true, 92, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number4", GetType(System.Double), false, false, false, true, 93, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number5", GetType(System.Double), false, false, false, true, 94, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number6", GetType(System.Double), false, false, false, true, 95, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number7", GetType(System.Double), false, false, false, true, 96, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number8", GetType(System.Double), false, false, false, true, 97, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number9", GetType(System.Double), false, false, false, true, 98, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number10", GetType(System.Double), false, false, false, true, 99, 8, 4, 0)
			' Number11 takes index 100. It is the first Softwarefield field with a three-digit
			' index, and the 89 + N rule still holds (89 + 11 = 100).
			AddElementFieldInfo("SoftwarefieldEntity", "Number11", GetType(System.Double), false, false, false, true, 100, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number12", GetType(System.Double), false, false, false, true, 101, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number13", GetType(System.Double), false, false, false, true, 102, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number14", GetType(System.Double), false, false, false, true, 103, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number15", GetType(System.Double), false, false, false, true, 104, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number16", GetType(System.Double), false, false, false, true, 105, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number17", GetType(System.Double), false, false, false, true, 106, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number18", GetType(System.Double), false, false, false, true, 107, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number19", GetType(System.Double), false, false, false, true, 108, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number20", GetType(System.Double), false, false, false, true, 109, 8, 4, 0)
			' Number21 takes index 110 (89 + 21).
			AddElementFieldInfo("SoftwarefieldEntity", "Number21", GetType(System.Double), false, false, false, true, 110, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number22", GetType(System.Double), false, false, false, true, 111, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number23", GetType(System.Double), false, false, false, true, 112, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number24", GetType(System.Double), false, false, false, true, 113, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number25", GetType(System.Double), false, false, false, true, 114, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number26", GetType(System.Double), false, false, false, true, 115, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number27", GetType(System.Double), false, false, false, true, 116, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number28", GetType(System.Double), false, false, false, true, 117, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number29", GetType(System.Double), false, false, false, true, 118, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number30", GetType(System.Double), false, false, false, true, 119, 8, 4, 0)
			' Number31 takes index 120 (89 + 31). The forty Number fields share identical flags,
			' type, length and scale, and only the name and index change.
			AddElementFieldInfo("SoftwarefieldEntity", "Number31", GetType(System.Double), false, false, false, true, 120, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number32", GetType(System.Double), false, false, false, true, 121, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number33", GetType(System.Double), false, false, false, true, 122, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number34", GetType(System.Double), false, false, false, true, 123, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number35", GetType(System.Double), false, false, false, true, 124, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number36", GetType(System.Double), false, false, false, true, 125, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number37", GetType(System.Double), false, false, false, true, 126, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number38", GetType(System.Double), false, false, false, true, 127, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Number39", GetType(System.Double), false, false, false, true, 128, 8, 4, 0)
			' Number40 at index 129 ends the Number block. Memo1 takes the next index, 130.
			AddElementFieldInfo("SoftwarefieldEntity", "Number40", GetType(System.Double), false, false, false, true, 129, 8, 4, 0)
			' MemoN sits at index 129 + N, for example Memo20 at 149. Unlike the Text fields, Memo
			' fields have no practical length cap.
			AddElementFieldInfo("SoftwarefieldEntity", "Memo1", GetType(System.String), false, false, false, true, 130, 2147483647, 0, 0)
			' Memo2 takes index 131, which is 129 + 2. The offset 129 is the Number offset 89 plus
			' the 40 Number fields.
			AddElementFieldInfo("SoftwarefieldEntity", "Memo2", GetType(System.String), false, false, false, true, 131, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo3", GetType(System.String), false, false, false, true, 132, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo4", GetType(System.String), false, false, false, true, 133, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo5", GetType(System.String), false, false, false, true, 134, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo6", GetType(System.String), false, false, false, true, 135, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo7", GetType(System.String), false, false, false, true, 136, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo8", GetType(System.String), false, false, false, true, 137, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo9", GetType(System.String), false, false, false, true, 138, 2147483647, 0, 0)
			' Memo10 takes index 139 (129 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Memo10", GetType(System.String), false, false, false, true, 139, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo11", GetType(System.String), false, false, false, true, 140, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo12", GetType(System.String), false, false, false, true, 141, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo13", GetType(System.String), false, false, false, true, 142, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo14", GetType(System.String), false, false, false, true, 143, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo15", GetType(System.String), false, false, false, true, 144, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo16", GetType(System.String), false, false, false, true, 145, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo17", GetType(System.String), false, false, false, true, 146, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo18", GetType(System.String), false, false, false, true, 147, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Memo19", GetType(System.String), false, false, false, true, 148, 2147483647, 0, 0)
			' Memo20 at index 149 is the last field before the two key fields, which take indexes
			' 150 and 151.
			AddElementFieldInfo("SoftwarefieldEntity", "Memo20", GetType(System.String), false, false, false, true, 149, 2147483647, 0, 0)
			' The primary key comes after Memo20 rather than at 0, and it is the only non-nullable
			' Softwarefield field. Because the two key fields take 150 and 151, the blocks after
			' them do not line up with the blocks before: Currency1 starts at 152, not 150.
			AddElementFieldInfo("SoftwarefieldEntity", "Softwarefieldid", GetType(System.String), true, false, false, false, 150, 38, 0, 0)
			' Softwareid is a nullable foreign key, as on Banner. Its length of 38 matches the
			' Software primary key.
			AddElementFieldInfo("SoftwarefieldEntity", "Softwareid", GetType(System.String), false, true, false, true, 151, 38, 0, 0)
			' CurrencyN sits at index 151 + N, for example Currency1 at 152 and Currency40 at 191.
			AddElementFieldInfo("SoftwarefieldEntity", "Currency1", GetType(System.Double), false, false, false, true, 152, 8, 4, 0)
			' Currency2 takes index 153 (151 + 2). The Currency offset, 151, is 62 more than the
			' Number offset, 89. That covers the 40 Number fields, the 20 Memo fields and the 2
			' key fields between the two blocks.
			AddElementFieldInfo("SoftwarefieldEntity", "Currency2", GetType(System.Double), false, false, false, true, 153, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency3", GetType(System.Double), false, false, false, true, 154, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency4", GetType(System.Double), false, false, false, true, 155, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency5", GetType(System.Double), false, false, false, true, 156, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency6", GetType(System.Double), false, false, false, true, 157, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency7", GetType(System.Double), false, false, false, true, 158, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency8", GetType(System.Double), false, false, false, true, 159, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency9", GetType(System.Double), false, false, false, true, 160, 8, 4, 0)
			' Currency10 takes index 161 (151 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Currency10", GetType(System.Double), false, false, false, true, 161, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency11", GetType(System.Double), false, false, false, true, 162, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency12", GetType(System.Double), false, false, false, true, 163, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency13", GetType(System.Double), false, false, false, true, 164, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency14", GetType(System.Double), false, false, false, true, 165, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency15", GetType(System.Double), false, false, false, true, 166, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency16", GetType(System.Double), false, false, false, true, 167, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency17", GetType(System.Double), false, false, false, true, 168, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency18", GetType(System.Double), false, false, false, true, 169, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency19", GetType(System.Double), false, false, false, true, 170, 8, 4, 0)
			' Currency20 takes index 171 (151 + 20), halfway through the Currency block.
			AddElementFieldInfo("SoftwarefieldEntity", "Currency20", GetType(System.Double), false, false, false, true, 171, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency21", GetType(System.Double), false, false, false, true, 172, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency22", GetType(System.Double), false, false, false, true, 173, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency23", GetType(System.Double), false, false, false, true, 174, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency24", GetType(System.Double), false, false, false, true, 175, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency25", GetType(System.Double), false, false, false, true, 176, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency26", GetType(System.Double), false, false, false, true, 177, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency27", GetType(System.Double), false, false, false, true, 178, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency28", GetType(System.Double), false, false, false, true, 179, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency29", GetType(System.Double), false, false, false, true, 180, 8, 4, 0)
			' Currency30 takes index 181 (151 + 30).
			AddElementFieldInfo("SoftwarefieldEntity", "Currency30", GetType(System.Double), false, false, false, true, 181, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency31", GetType(System.Double), false, false, false, true, 182, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency32", GetType(System.Double), false, false, false, true, 183, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency33", GetType(System.Double), false, false, false, true, 184, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency34", GetType(System.Double), false, false, false, true, 185, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency35", GetType(System.Double), false, false, false, true, 186, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency36", GetType(System.Double), false, false, false, true, 187, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency37", GetType(System.Double), false, false, false, true, 188, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency38", GetType(System.Double), false, false, false, true, 189, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Currency39", GetType(System.Double), false, false, false, true, 190, 8, 4, 0)
			' Currency40 at index 191 ends the Currency block. Percentage1 takes 192 next.
			AddElementFieldInfo("SoftwarefieldEntity", "Currency40", GetType(System.Double), false, false, false, true, 191, 8, 4, 0)
			' PercentageN sits at index 191 + N, for example Percentage1 at 192 and Percentage40
			' at 231.
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage1", GetType(System.Double), false, false, false, true, 192, 8, 4, 0)
			' Percentage2 takes index 193 (191 + 2). The offset 191 is the Currency offset 151
			' plus the 40 Currency fields, and the blocks of 40 that follow each add 40 in the
			' same way.
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage2", GetType(System.Double), false, false, false, true, 193, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage3", GetType(System.Double), false, false, false, true, 194, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage4", GetType(System.Double), false, false, false, true, 195, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage5", GetType(System.Double), false, false, false, true, 196, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage6", GetType(System.Double), false, false, false, true, 197, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage7", GetType(System.Double), false, false, false, true, 198, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage8", GetType(System.Double), false, false, false, true, 199, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage9", GetType(System.Double), false, false, false, true, 200, 8, 4, 0)
			' Percentage10 takes index 201 (191 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage10", GetType(System.Double), false, false, false, true, 201, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage11", GetType(System.Double), false, false, false, true, 202, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage12", GetType(System.Double), false, false, false, true, 203, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage13", GetType(System.Double), false, false, false, true, 204, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage14", GetType(System.Double), false, false, false, true, 205, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage15", GetType(System.Double), false, false, false, true, 206, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage16", GetType(System.Double), false, false, false, true, 207, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage17", GetType(System.Double), false, false, false, true, 208, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage18", GetType(System.Double), false, false, false, true, 209, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage19", GetType(System.Double), false, false, false, true, 210, 8, 4, 0)
			' Percentage20 takes index 211 (191 + 20).
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage20", GetType(System.Double), false, false, false, true, 211, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage21", GetType(System.Double), false, false, false, true, 212, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage22", GetType(System.Double), false, false, false, true, 213, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage23", GetType(System.Double), false, false, false, true, 214, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage24", GetType(System.Double), false, false, false, true, 215, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage25", GetType(System.Double), false, false, false, true, 216, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage26", GetType(System.Double), false, false, false, true, 217, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage27", GetType(System.Double), false, false, false, true, 218, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage28", GetType(System.Double), false, false, false, true, 219, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage29", GetType(System.Double), false, false, false, true, 220, 8, 4, 0)
			' Percentage30 takes index 221 (191 + 30).
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage30", GetType(System.Double), false, false, false, true, 221, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage31", GetType(System.Double), false, false, false, true, 222, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage32", GetType(System.Double), false, false, false, true, 223, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage33", GetType(System.Double), false, false, false, true, 224, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage34", GetType(System.Double), false, false, false, true, 225, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage35", GetType(System.Double), false, false, false, true, 226, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage36", GetType(System.Double), false, false, false, true, 227, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage37", GetType(System.Double), false, false, false, true, 228, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage38", GetType(System.Double), false, false, false, true, 229, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage39", GetType(System.Double), false, false, false, true, 230, 8, 4, 0)
			' Percentage40 at index 231 ends the Percentage block. Decimal1 takes 232 next.
			AddElementFieldInfo("SoftwarefieldEntity", "Percentage40", GetType(System.Double), false, false, false, true, 231, 8, 4, 0)
			' DecimalN sits at index 231 + N, for example Decimal1 at 232 and Decimal40 at 271.
			' Despite the name, the type is Double, the same as the Number fields.
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal1", GetType(System.Double), false, false, false, true, 232, 8, 4, 0)
			' Decimal2 takes index 233 (231 + 2). The offset 231 is the Percentage offset 191 plus
			' 40.
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal2", GetType(System.Double), false, false, false, true, 233, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal3", GetType(System.Double), false, false, false, true, 234, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal4", GetType(System.Double), false, false, false, true, 235, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal5", GetType(System.Double), false, false, false, true, 236, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal6", GetType(System.Double), false, false, false, true, 237, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal7", GetType(System.Double), false, false, false, true, 238, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal8", GetType(System.Double), false, false, false, true, 239, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal9", GetType(System.Double), false, false, false, true, 240, 8, 4, 0)
			' Decimal10 takes index 241 (231 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal10", GetType(System.Double), false, false, false, true, 241, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal11", GetType(System.Double), false, false, false, true, 242, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal12", GetType(System.Double), false, false, false, true, 243, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal13", GetType(System.Double), false, false, false, true, 244, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal14", GetType(System.Double), false, false, false, true, 245, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal15", GetType(System.Double), false, false, false, true, 246, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal16", GetType(System.Double), false, false, false, true, 247, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal17", GetType(System.Double), false, false, false, true, 248, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal18", GetType(System.Double), false, false, false, true, 249, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal19", GetType(System.Double), false, false, false, true, 250, 8, 4, 0)
			' Decimal20 takes index 251 (231 + 20).
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal20", GetType(System.Double), false, false, false, true, 251, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal21", GetType(System.Double), false, false, false, true, 252, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal22", GetType(System.Double), false, false, false, true, 253, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal23", GetType(System.Double), false, false, false, true, 254, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal24", GetType(System.Double), false, false, false, true, 255, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal25", GetType(System.Double), false, false, false, true, 256, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal26", GetType(System.Double), false, false, false, true, 257, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal27", GetType(System.Double), false, false, false, true, 258, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal28", GetType(System.Double), false, false, false, true, 259, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal29", GetType(System.Double), false, false, false, true, 260, 8, 4, 0)
			' Decimal30 takes index 261 (231 + 30).
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal30", GetType(System.Double), false, false, false, true, 261, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal31", GetType(System.Double), false, false, false, true, 262, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal32", GetType(System.Double), false, false, false, true, 263, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal33", GetType(System.Double), false, false, false, true, 264, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal34", GetType(System.Double), false, false, false, true, 265, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal35", GetType(System.Double), false, false, false, true, 266, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal36", GetType(System.Double), false, false, false, true, 267, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal37", GetType(System.Double), false, false, false, true, 268, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal38", GetType(System.Double), false, false, false, true, 269, 8, 4, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal39", GetType(System.Double), false, false, false, true, 270, 8, 4, 0)
			' Decimal40 at index 271 is the last Double field in this entity. Date1 takes 272
			' next.
			AddElementFieldInfo("SoftwarefieldEntity", "Decimal40", GetType(System.Double), false, false, false, true, 271, 8, 4, 0)
			' DateN sits at index 271 + N, for example Date1 at 272 and Date40 at 311. DateTime
			' fields use length 8 and scale 0, where the Double fields use scale 4.
			AddElementFieldInfo("SoftwarefieldEntity", "Date1", GetType(System.DateTime), false, false, false, true, 272, 8, 0, 0)
			' Date2 takes index 273 (271 + 2). The offset 271 is the Decimal offset 231 plus 40.
			' The length of 8 matches the size in bytes of a .NET DateTime.
			AddElementFieldInfo("SoftwarefieldEntity", "Date2", GetType(System.DateTime), false, false, false, true, 273, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date3", GetType(System.DateTime), false, false, false, true, 274, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date4", GetType(System.DateTime), false, false, false, true, 275, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date5", GetType(System.DateTime), false, false, false, true, 276, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date6", GetType(System.DateTime), false, false, false, true, 277, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date7", GetType(System.DateTime), false, false, false, true, 278, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date8", GetType(System.DateTime), false, false, false, true, 279, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date9", GetType(System.DateTime), false, false, false, true, 280, 8, 0, 0)
			' Date10 takes index 281 (271 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Date10", GetType(System.DateTime), false, false, false, true, 281, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date11", GetType(System.DateTime), false, false, false, true, 282, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date12", GetType(System.DateTime), false, false, false, true, 283, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date13", GetType(System.DateTime), false, false, false, true, 284, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date14", GetType(System.DateTime), false, false, false, true, 285, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date15", GetType(System.DateTime), false, false, false, true, 286, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date16", GetType(System.DateTime), false, false, false, true, 287, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date17", GetType(System.DateTime), false, false, false, true, 288, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date18", GetType(System.DateTime), false, false, false, true, 289, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date19", GetType(System.DateTime), false, false, false, true, 290, 8, 0, 0)
			' Date20 takes index 291 (271 + 20). Like every Date field, it is nullable, so a
			' Softwarefield entity may leave any of the forty dates without a value.
			AddElementFieldInfo("SoftwarefieldEntity", "Date20", GetType(System.DateTime), false, false, false, true, 291, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date21", GetType(System.DateTime), false, false, false, true, 292, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date22", GetType(System.DateTime), false, false, false, true, 293, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date23", GetType(System.DateTime), false, false, false, true, 294, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date24", GetType(System.DateTime), false, false, false, true, 295, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date25", GetType(System.DateTime), false, false, false, true, 296, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date26", GetType(System.DateTime), false, false, false, true, 297, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date27", GetType(System.DateTime), false, false, false, true, 298, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date28", GetType(System.DateTime), false, false, false, true, 299, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date29", GetType(System.DateTime), false, false, false, true, 300, 8, 0, 0)
			' Date30 takes index 301 (271 + 30).
			AddElementFieldInfo("SoftwarefieldEntity", "Date30", GetType(System.DateTime), false, false, false, true, 301, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date31", GetType(System.DateTime), false, false, false, true, 302, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date32", GetType(System.DateTime), false, false, false, true, 303, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date33", GetType(System.DateTime), false, false, false, true, 304, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date34", GetType(System.DateTime), false, false, false, true, 305, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date35", GetType(System.DateTime), false, false, false, true, 306, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date36", GetType(System.DateTime), false, false, false, true, 307, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date37", GetType(System.DateTime), false, false, false, true, 308, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date38", GetType(System.DateTime), false, false, false, true, 309, 8, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Date39", GetType(System.DateTime), false, false, false, true, 310, 8, 0, 0)
			' Date40 at index 311 ends the Date block and the last of the four blocks of 40.
			' Picture1 takes 312 next.
			AddElementFieldInfo("SoftwarefieldEntity", "Date40", GetType(System.DateTime), false, false, false, true, 311, 8, 0, 0)
			' PictureN sits at index 311 + N, so Picture20 at 331 is the last Softwarefield field,
			' and a field added to this entity would take index 332. Pictures are nullable Byte()
			' fields with no practical length cap.
			AddElementFieldInfo("SoftwarefieldEntity", "Picture1", GetType(System.Byte()), false, false, false, true, 312, 2147483647, 0, 0)
			' Picture2 takes index 313 (311 + 2). The offset 311 is the Date offset 271 plus 40.
			AddElementFieldInfo("SoftwarefieldEntity", "Picture2", GetType(System.Byte()), false, false, false, true, 313, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture3", GetType(System.Byte()), false, false, false, true, 314, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture4", GetType(System.Byte()), false, false, false, true, 315, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture5", GetType(System.Byte()), false, false, false, true, 316, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture6", GetType(System.Byte()), false, false, false, true, 317, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture7", GetType(System.Byte()), false, false, false, true, 318, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture8", GetType(System.Byte()), false, false, false, true, 319, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture9", GetType(System.Byte()), false, false, false, true, 320, 2147483647, 0, 0)
			' Picture10 takes index 321 (311 + 10).
			AddElementFieldInfo("SoftwarefieldEntity", "Picture10", GetType(System.Byte()), false, false, false, true, 321, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture11", GetType(System.Byte()), false, false, false, true, 322, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture12", GetType(System.Byte()), false, false, false, true, 323, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture13", GetType(System.Byte()), false, false, false, true, 324, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture14", GetType(System.Byte()), false, false, false, true, 325, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture15", GetType(System.Byte()), false, false, false, true, 326, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture16", GetType(System.Byte()), false, false, false, true, 327, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture17", GetType(System.Byte()), false, false, false, true, 328, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture18", GetType(System.Byte()), false, false, false, true, 329, 2147483647, 0, 0)
			AddElementFieldInfo("SoftwarefieldEntity", "Picture19", GetType(System.Byte()), false, false, false, true, 330, 2147483647, 0, 0)
			' Picture20 takes index 331 (311 + 20). It must stay the highest Softwarefield index,
			' since 332 fields numbered from 0 end at 331.
			AddElementFieldInfo("SoftwarefieldEntity", "Picture20", GetType(System.Byte()), false, false, false, true, 331, 2147483647, 0, 0)
		End Sub
	End Class
End Namespace
