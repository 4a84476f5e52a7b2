' Registers, when an instance is built, how four entities map onto database tables and columns,
' using the persistence-info base class from the LLBLGen Pro ORM support library. The constructor
' runs Init, which first sizes the base class's storage for four entities and then calls one
' helper per entity. Each helper makes one AddElementMapping call that names the entity, two
' container names, the table and a field count. It then makes one AddElementFieldMapping call per
' field, passing the field name, column name, nullability, a numeric type code, size values,
' identity settings, the .NET type and the field's position index. Across each entity, the
' declared field count must equal the number of field calls, and the indices must run without gaps
' from 0.
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace DatabaseSpecific
	''' <summary>Generates the runtime persistent meta structures for Firebird databases. The meta data runtime objects are used by various parts of the
	''' general ORM framework.</summary>
	Friend Class PersistenceInfoProviderCore
		Inherits PersistenceInfoProviderBase

		''' <summary>CTor. Will initialize the meta data for the framework. </summary>
		Friend Sub New()
			' Init runs inside the constructor, so a caller never receives an instance whose
			' entity and field mappings are still being added. Both the class and its constructor
			' are Friend, so only code in the same assembly can create one. Every new instance
			' repeats the whole registration: one InitClass call, 4 element calls and 360 field
			' calls (2 + 4 + 22 + 332). Nothing here caches or shares a table built earlier.
			Init()
		End Sub


		''' <summary>Method which initializes all IPersistenceInfo objects. </summary>
		Private Sub Init()
			' first allocate the right size of arrays for the PersistenceInfo objects
			Me.InitClass( 4 )

			' now initialize the mappings for each entity
			InitAppinfoEntityMappings()
			' The four helper calls have to stay after InitClass, and there must be as many of
			' them as the 4 passed to it. Adding a fifth entity means adding its helper call here
			' and raising that argument to 5, so the storage sized first matches the entities
			' registered afterwards. Each helper keys its data by a literal entity name such as
			' "BannerEntity", so that string must be spelled the same way in the element call and
			' in every field call of that helper.
			InitBannerEntityMappings()
			' No helper reads another's mappings, so the order of these calls creates no data
			' dependency in this code. Banner is registered before Software even though the BANNER
			' table has a SOFTWAREID column, because each call describes only its own columns.
			InitSoftwareEntityMappings()
			' Softwarefield is by far the largest registration: 332 fields in nine repeated
			' blocks. Its helper is where keeping the declared count and the running indices in
			' step takes the most care when columns are added or removed.
			InitSoftwarefieldEntityMappings()
		End Sub


		''' <summary>Initializes the PersistenceInfoObject for the Appinfo entity.</summary>
		Private Sub InitAppinfoEntityMappings()
			' PersistenceInfo object for entity: Appinfo. Will be initialized with field- and relationmapping information and filter
			' information, including the primary key fields of Appinfo. 
			Me.AddElementMapping("AppinfoEntity", "SOLNOBEX", "Default", "APPINFO", 2)
			' ElementField per field: EntityField -> DBField
			Me.AddElementFieldMapping("AppinfoEntity", "Apppropertyname", "APPPROPERTYNAME", False, 16, 100, 0, 0, False, "", Nothing, GetType(System.String), 0)
			' The element call declares 2 fields, and the two field calls use indices 0 and 1, so
			' the count equals the highest index plus one. Apppropertyname is the only field here
			' passed False for nullability; it uses type code 16 with length 100. Propertyvalue is
			' nullable, uses type code 13 and passes Integer.MaxValue (2147483647) as its length
			' instead of a finite size. Both fields map to String. A new Appinfo field would take
			' index 2, and the count would become 3.
			Me.AddElementFieldMapping("AppinfoEntity", "Propertyvalue", "PROPERTYVALUE", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 1)
		End Sub

		''' <summary>Initializes the PersistenceInfoObject for the Banner entity.</summary>
		Private Sub InitBannerEntityMappings()
			' PersistenceInfo object for entity: Banner. Will be initialized with field- and relationmapping information and filter
			' information, including the primary key fields of Banner. 
			Me.AddElementMapping("BannerEntity", "SOLNOBEX", "Default", "BANNER", 4)
			' ElementField per field: EntityField -> DBField
			Me.AddElementFieldMapping("BannerEntity", "Bannerimage", "BANNERIMAGE", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 0)
			' Field indices follow the order of these calls, not which column is the identifier:
			' Bannerimage takes 0, Bannerurl 1, Bannerid 2 and Softwareid 3, matching the count of
			' 4 declared for Banner. Bannerimage maps to a Byte array with type code 2. Bannerurl,
			' like every other long text column in this file, pairs type code 13 with the
			' Integer.MaxValue length and maps to String.
			Me.AddElementFieldMapping("BannerEntity", "Bannerurl", "BANNERURL", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 1)
			' Bannerid is the only non-nullable field of Banner. It uses type code 4 with length
			' 38 but maps to System.String. Every id column in this file uses that same pair:
			' BANNERID, both SOFTWAREID columns and SOFTWAREFIELDID. So the ORM hands all of these
			' values to the entity as String, not as a numeric type.
			Me.AddElementFieldMapping("BannerEntity", "Bannerid", "BANNERID", False, 4, 38, 0, 0, False, "", Nothing, GetType(System.String), 2)
			' This Softwareid is nullable, and otherwise it repeats the type code 4, length 38 and
			' String type of the non-nullable SOFTWAREID field in the Software mapping. Keeping
			' the two definitions identical keeps values read from BANNER in the same form as
			' those read from SOFTWARE. These calls register columns only and declare no link
			' between the two tables.
			Me.AddElementFieldMapping("BannerEntity", "Softwareid", "SOFTWAREID", True, 4, 38, 0, 0, False, "", Nothing, GetType(System.String), 3)
		End Sub

		''' <summary>Initializes the PersistenceInfoObject for the Software entity.</summary>
		Private Sub InitSoftwareEntityMappings()
			' PersistenceInfo object for entity: Software. Will be initialized with field- and relationmapping information and filter
			' information, including the primary key fields of Software. 
			Me.AddElementMapping("SoftwareEntity", "SOLNOBEX", "Default", "SOFTWARE", 22)
			' ElementField per field: EntityField -> DBField
			Me.AddElementFieldMapping("SoftwareEntity", "Softwarename", "SOFTWARENAME", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 0)
			' Software declares 22 fields, indexed 0 to 21 in call order. Most are nullable String
			' columns with type code 16 and a finite length of 20, 100, 150 or 200; Softwarename
			' takes 200 and Softwareskin 100. The only exceptions are three Byte-array fields, two
			' code-13 text fields and the non-nullable id at the end.
			Me.AddElementFieldMapping("SoftwareEntity", "Softwareskin", "SOFTWARESKIN", True, 16, 100, 0, 0, False, "", Nothing, GetType(System.String), 1)
			Me.AddElementFieldMapping("SoftwareEntity", "Mainwebsite", "MAINWEBSITE", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 2)
			' Companyname and Companycontact are the only Software columns with length 150.
			' Mainwebsite, Helpurl and Updateurl share the 200 length used by Softwarename,
			' Comments, Activation and Softwaredescription. A change to any of these sizes is made
			' per call, since each call carries its own length argument.
			Me.AddElementFieldMapping("SoftwareEntity", "Companyname", "COMPANYNAME", True, 16, 150, 0, 0, False, "", Nothing, GetType(System.String), 3)
			Me.AddElementFieldMapping("SoftwareEntity", "Companycontact", "COMPANYCONTACT", True, 16, 150, 0, 0, False, "", Nothing, GetType(System.String), 4)
			Me.AddElementFieldMapping("SoftwareEntity", "Helpurl", "HELPURL", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 5)
			Me.AddElementFieldMapping("SoftwareEntity", "Updateurl", "UPDATEURL", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 6)
			' Desktopshortcut (index 7) and Quicklaunchshortcut (index 8) both take the shortest
			' length used in this file, 20. Showtrial (index 12) and Iconname (index 19) use that
			' same length. All four are nullable code-16 String fields.
			Me.AddElementFieldMapping("SoftwareEntity", "Desktopshortcut", "DESKTOPSHORTCUT", True, 16, 20, 0, 0, False, "", Nothing, GetType(System.String), 7)
			Me.AddElementFieldMapping("SoftwareEntity", "Quicklaunchshortcut", "QUICKLAUNCHSHORTCUT", True, 16, 20, 0, 0, False, "", Nothing, GetType(System.String), 8)
			Me.AddElementFieldMapping("SoftwareEntity", "Comments", "COMMENTS", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 9)
			' Logoimage (index 10), Splashimage (index 11) and Softwarelayout (index 20) are the
			' three Byte-array fields of Software. All three use type code 2 with the
			' Integer.MaxValue length and are nullable, the same shape as Bannerimage and the
			' Picture block further down.
			Me.AddElementFieldMapping("SoftwareEntity", "Logoimage", "LOGOIMAGE", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 10)
			Me.AddElementFieldMapping("SoftwareEntity", "Splashimage", "SPLASHIMAGE", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 11)
			Me.AddElementFieldMapping("SoftwareEntity", "Showtrial", "SHOWTRIAL", True, 16, 20, 0, 0, False, "", Nothing, GetType(System.String), 12)
			' Optinhtml (index 13) and Description (index 15) are the only Software fields with
			' type code 13 and the Integer.MaxValue length. Every other String field in this
			' entity is given a finite length with code 16.
			Me.AddElementFieldMapping("SoftwareEntity", "Optinhtml", "OPTINHTML", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 13)
			Me.AddElementFieldMapping("SoftwareEntity", "Activation", "ACTIVATION", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 14)
			Me.AddElementFieldMapping("SoftwareEntity", "Description", "DESCRIPTION", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 15)
			' Setuppassword, Softwaredescription and Projectname occupy indices 16, 17 and 18.
			' Setuppassword and Projectname share length 100, while Softwaredescription takes 200.
			' All three are nullable String fields with type code 16.
			Me.AddElementFieldMapping("SoftwareEntity", "Setuppassword", "SETUPPASSWORD", True, 16, 100, 0, 0, False, "", Nothing, GetType(System.String), 16)
			Me.AddElementFieldMapping("SoftwareEntity", "Softwaredescription", "SOFTWAREDESCRIPTION", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 17)
			Me.AddElementFieldMapping("SoftwareEntity", "Projectname", "PROJECTNAME", True, 16, 100, 0, 0, False, "", Nothing, GetType(System.String), 18)
			Me.AddElementFieldMapping("SoftwareEntity", "Iconname", "ICONNAME", True, 16, 20, 0, 0, False, "", Nothing, GetType(System.String), 19)
			' Softwarelayout at index 20 sits just before Softwareid. A field appended after
			' Softwareid would take index 22 and raise the declared count to 23. A field inserted
			' anywhere earlier shifts the index of every call after it, including Softwareid's.
			Me.AddElementFieldMapping("SoftwareEntity", "Softwarelayout", "SOFTWARELAYOUT", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 20)
			' Softwareid is the last Software field, at index 21, one below the declared count of
			' 22. It is the only field of this entity passed False for nullability, and it uses
			' the id pair of type code 4 and length 38, mapped to String.
			Me.AddElementFieldMapping("SoftwareEntity", "Softwareid", "SOFTWAREID", False, 4, 38, 0, 0, False, "", Nothing, GetType(System.String), 21)
		End Sub

		''' <summary>Initializes the PersistenceInfoObject for the Softwarefield entity.</summary>
		Private Sub InitSoftwarefieldEntityMappings()
			' PersistenceInfo object for entity: Softwarefield. Will be initialized with field- and relationmapping information and filter
			' information, including the primary key fields of Softwarefield. 
			Me.AddElementMapping("SoftwarefieldEntity", "SOLNOBEX", "Default", "SOFTWAREFIELD", 332)
			' ElementField per field: EntityField -> DBField
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text1", "TEXT1", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 0)
			' Softwarefield's 332 fields fall into fixed blocks. Text 1–90 use indices 0–89,
			' Number 1–40 use 90–129 and Memo 1–20 use 130–149. The two ids take 150–151.
			' Currency, Percentage and Decimal 1–40 take 152–191, 192–231 and 232–271, Date 1–40
			' takes 272–311 and Picture 1–20 takes 312–331. Adding 90 + 40 + 20 + 2 + 40 + 40 + 40
			' + 40 + 20 gives the 332 passed to the element call. Within the Text block, TextN
			' always has index N − 1; for example, Text1 is 0.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text2", "TEXT2", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 1)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text3", "TEXT3", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 2)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text4", "TEXT4", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 3)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text5", "TEXT5", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 4)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text6", "TEXT6", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 5)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text7", "TEXT7", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 6)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text8", "TEXT8", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 7)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text9", "TEXT9", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 8)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text10", "TEXT10", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 9)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text11", "TEXT11", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 10)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text12", "TEXT12", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 11)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text13", "TEXT13", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 12)
			' Every Text field is nullable, uses type code 16 with length 200 and maps to String.
			' The calls in this block differ only in the number carried in the field name, the
			' column name and the index.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text14", "TEXT14", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 13)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text15", "TEXT15", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 14)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text16", "TEXT16", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 15)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text17", "TEXT17", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 16)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text18", "TEXT18", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 17)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text19", "TEXT19", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 18)
			' Text20 takes index 19, following the N − 1 rule of this block. To find the Text
			' field for a given index i between 0 and 89, take Text(i + 1); for example, index 44
			' is Text45.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text20", "TEXT20", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 19)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text21", "TEXT21", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 20)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text22", "TEXT22", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 21)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text23", "TEXT23", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 22)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text24", "TEXT24", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 23)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text25", "TEXT25", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 24)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text26", "TEXT26", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 25)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text27", "TEXT27", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 26)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text28", "TEXT28", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 27)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text29", "TEXT29", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 28)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text30", "TEXT30", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 29)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text31", "TEXT31", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 30)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text32", "TEXT32", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 31)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text33", "TEXT33", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 32)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text34", "TEXT34", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 33)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text35", "TEXT35", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 34)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text36", "TEXT36", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 35)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text37", "TEXT37", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 36)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text38", "TEXT38", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 37)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text39", "TEXT39", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 38)
			' Text40 takes index 39. A change to the length of the Text columns has to be made in
			' each of the 90 calls, because each passes its own 200 rather than sharing one value.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text40", "TEXT40", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 39)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text41", "TEXT41", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 40)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text42", "TEXT42", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 41)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text43", "TEXT43", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 42)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text44", "TEXT44", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 43)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text45", "TEXT45", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 44)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text46", "TEXT46", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 45)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text47", "TEXT47", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 46)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text48", "TEXT48", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 47)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text49", "TEXT49", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 48)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text50", "TEXT50", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 49)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text51", "TEXT51", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 50)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text52", "TEXT52", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 51)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text53", "TEXT53", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 52)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text54", "TEXT54", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 53)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text55", "TEXT55", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 54)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text56", "TEXT56", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 55)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text57", "TEXT57", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 56)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text58", "TEXT58", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 57)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text59", "TEXT59", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 58)
			' Text60 takes index 59. This block alone contributes 90 of the 332 declared fields,
			' so it sets the starting index, 90, of every block that follows.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text60", "TEXT60", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 59)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text61", "TEXT61", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 60)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text62", "TEXT62", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 61)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text63", "TEXT63", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 62)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text64", "TEXT64", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 63)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text65", "TEXT65", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 64)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text66", "TEXT66", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 65)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text67", "TEXT67", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 66)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text68", "TEXT68", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 67)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text69", "TEXT69", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 68)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text70", "TEXT70", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 69)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text71", "TEXT71", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 70)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text72", "TEXT72", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 71)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text73", "TEXT73", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 72)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text74", "TEXT74", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 73)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text75", "TEXT75", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 74)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text76", "TEXT76", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 75)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text77", "TEXT77", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 76)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text78", "TEXT78", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 77)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text79", "TEXT79", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 78)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text80", "TEXT80", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 79)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text81", "TEXT81", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 80)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text82", "TEXT82", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 81)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text83", "TEXT83", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 82)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text84", "TEXT84", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 83)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text85", "TEXT85", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 84)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text86", "TEXT86", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 85)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text87", "TEXT87", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 86)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text88", "TEXT88", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 87)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text89", "TEXT89", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 88)
			' Text90 closes the Text block at index 89, and the next index, 90, goes to Number1.
			' Inserting a Text91 here would push every later index up by one and raise the
			' declared count to 333.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Text90", "TEXT90", True, 16, 200, 0, 0, False, "", Nothing, GetType(System.String), 89)
			' NumberN takes index 89 + N, so Number1 is 90 and Number40 is 129. Each Number field
			' is nullable, uses type code 7 and maps to System.Double. It passes 8 and 4 in the
			' two size slots after the type code, where the String fields pass their length and 0.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number1", "NUMBER1", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 90)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number2", "NUMBER2", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 91)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number3", "NUMBER3", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 92)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number4", "NUMBER4", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 93)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number5", "NUMBER5", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 94)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number6", "NUMBER6", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 95)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number7", "NUMBER7", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 96)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number8", "NUMBER8", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 97)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number9", "NUMBER9", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 98)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number10", "NUMBER10", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 99)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number11", "NUMBER11", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 100)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number12", "NUMBER12", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 101)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number13", "NUMBER13", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 102)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number14", "NUMBER14", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 103)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number15", "NUMBER15", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 104)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number16", "NUMBER16", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 105)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number17", "NUMBER17", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 106)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number18", "NUMBER18", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 107)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number19", "NUMBER19", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 108)
			' Number20 takes index 109 (89 + 20). To map an index i between 90 and 129 back to its
			' field, subtract 89; for example, 115 is Number26.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number20", "NUMBER20", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 109)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number21", "NUMBER21", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 110)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number22", "NUMBER22", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 111)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number23", "NUMBER23", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 112)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number24", "NUMBER24", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 113)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number25", "NUMBER25", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 114)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number26", "NUMBER26", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 115)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number27", "NUMBER27", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 116)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number28", "NUMBER28", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 117)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number29", "NUMBER29", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 118)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number30", "NUMBER30", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 119)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number31", "NUMBER31", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 120)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number32", "NUMBER32", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 121)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number33", "NUMBER33", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 122)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number34", "NUMBER34", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 123)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number35", "NUMBER35", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 124)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number36", "NUMBER36", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 125)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number37", "NUMBER37", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 126)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number38", "NUMBER38", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 127)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number39", "NUMBER39", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 128)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Number40", "NUMBER40", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 129)
			' MemoN takes index 129 + N, so Memo1 is 130 and Memo20 is 149. The Memo fields use
			' type code 13 with the Integer.MaxValue length, the same pair as Propertyvalue,
			' Bannerurl, Optinhtml and Description. The Text block instead uses code 16 with
			' length 200. Both blocks map to String.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo1", "MEMO1", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 130)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo2", "MEMO2", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 131)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo3", "MEMO3", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 132)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo4", "MEMO4", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 133)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo5", "MEMO5", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 134)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo6", "MEMO6", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 135)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo7", "MEMO7", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 136)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo8", "MEMO8", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 137)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo9", "MEMO9", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 138)
			' Memo10 takes index 139 (129 + 10). The Memo block has 20 fields, half as many as
			' each numeric, Date or Currency block.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo10", "MEMO10", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 139)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo11", "MEMO11", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 140)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo12", "MEMO12", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 141)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo13", "MEMO13", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 142)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo14", "MEMO14", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 143)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo15", "MEMO15", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 144)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo16", "MEMO16", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 145)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo17", "MEMO17", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 146)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo18", "MEMO18", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 147)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo19", "MEMO19", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 148)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Memo20", "MEMO20", True, 13, 2147483647, 0, 0, False, "", Nothing, GetType(System.String), 149)
			' Softwarefieldid, at index 150, is the only non-nullable field of this entity. It
			' uses the id pair of type code 4 and length 38, mapped to String. It sits between the
			' Memo and Currency blocks rather than first or last, so its index depends on the 150
			' fields registered before it.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Softwarefieldid", "SOFTWAREFIELDID", False, 4, 38, 0, 0, False, "", Nothing, GetType(System.String), 150)
			' Softwareid, at index 151, is nullable and uses the same type code, length and String
			' type as the SOFTWAREID mappings in Software and Banner.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Softwareid", "SOFTWAREID", True, 4, 38, 0, 0, False, "", Nothing, GetType(System.String), 151)
			' CurrencyN takes index 151 + N, so Currency1 is 152 and Currency40 is 191. The
			' Currency, Percentage and Decimal blocks are mapped exactly like the Number block:
			' nullable, System.Double, type code 7 and size values 8 and 4. These calls give the
			' four blocks no difference in type, size or nullability; only the names set them
			' apart.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency1", "CURRENCY1", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 152)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency2", "CURRENCY2", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 153)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency3", "CURRENCY3", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 154)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency4", "CURRENCY4", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 155)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency5", "CURRENCY5", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 156)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency6", "CURRENCY6", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 157)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency7", "CURRENCY7", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 158)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency8", "CURRENCY8", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 159)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency9", "CURRENCY9", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 160)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency10", "CURRENCY10", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 161)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency11", "CURRENCY11", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 162)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency12", "CURRENCY12", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 163)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency13", "CURRENCY13", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 164)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency14", "CURRENCY14", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 165)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency15", "CURRENCY15", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 166)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency16", "CURRENCY16", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 167)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency17", "CURRENCY17", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 168)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency18", "CURRENCY18", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 169)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency19", "CURRENCY19", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 170)
			' Currency20 takes index 171 (151 + 20). To map an index i between 152 and 191 back to
			' its field, subtract 151; for example, 170 is Currency19.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency20", "CURRENCY20", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 171)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency21", "CURRENCY21", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 172)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency22", "CURRENCY22", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 173)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency23", "CURRENCY23", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 174)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency24", "CURRENCY24", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 175)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency25", "CURRENCY25", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 176)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency26", "CURRENCY26", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 177)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency27", "CURRENCY27", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 178)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency28", "CURRENCY28", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 179)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency29", "CURRENCY29", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 180)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency30", "CURRENCY30", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 181)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency31", "CURRENCY31", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 182)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency32", "CURRENCY32", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 183)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency33", "CURRENCY33", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 184)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency34", "CURRENCY34", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 185)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency35", "CURRENCY35", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 186)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency36", "CURRENCY36", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 187)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency37", "CURRENCY37", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 188)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency38", "CURRENCY38", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 189)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency39", "CURRENCY39", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 190)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Currency40", "CURRENCY40", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 191)
			' PercentageN takes index 191 + N, so Percentage1 is 192, Percentage20 is 211 and
			' Percentage40 is 231. These calls carry no bounds for the values, so nothing in this
			' mapping limits their range.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage1", "PERCENTAGE1", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 192)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage2", "PERCENTAGE2", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 193)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage3", "PERCENTAGE3", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 194)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage4", "PERCENTAGE4", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 195)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage5", "PERCENTAGE5", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 196)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage6", "PERCENTAGE6", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 197)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage7", "PERCENTAGE7", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 198)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage8", "PERCENTAGE8", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 199)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage9", "PERCENTAGE9", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 200)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage10", "PERCENTAGE10", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 201)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage11", "PERCENTAGE11", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 202)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage12", "PERCENTAGE12", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 203)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage13", "PERCENTAGE13", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 204)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage14", "PERCENTAGE14", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 205)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage15", "PERCENTAGE15", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 206)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage16", "PERCENTAGE16", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 207)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage17", "PERCENTAGE17", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 208)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage18", "PERCENTAGE18", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 209)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage19", "PERCENTAGE19", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 210)
			' Percentage20 takes index 211. Any index from 192 to 231 belongs to this block;
			' subtracting 191 gives the field number, so 220 is Percentage29.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage20", "PERCENTAGE20", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 211)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage21", "PERCENTAGE21", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 212)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage22", "PERCENTAGE22", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 213)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage23", "PERCENTAGE23", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 214)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage24", "PERCENTAGE24", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 215)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage25", "PERCENTAGE25", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 216)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage26", "PERCENTAGE26", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 217)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage27", "PERCENTAGE27", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 218)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage28", "PERCENTAGE28", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 219)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage29", "PERCENTAGE29", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 220)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage30", "PERCENTAGE30", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 221)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage31", "PERCENTAGE31", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 222)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage32", "PERCENTAGE32", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 223)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage33", "PERCENTAGE33", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 224)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage34", "PERCENTAGE34", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 225)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage35", "PERCENTAGE35", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 226)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage36", "PERCENTAGE36", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 227)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage37", "PERCENTAGE37", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 228)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage38", "PERCENTAGE38", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 229)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage39", "PERCENTAGE39", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 230)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Percentage40", "PERCENTAGE40", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 231)
			' DecimalN takes index 231 + N, so Decimal1 is 232 and Decimal40 is 271. These fields
			' map to System.Double, not System.Decimal, with the same type code 7 and size values
			' 8 and 4 as the other numeric blocks, so their values reach the entity as Double.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal1", "DECIMAL1", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 232)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal2", "DECIMAL2", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 233)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal3", "DECIMAL3", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 234)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal4", "DECIMAL4", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 235)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal5", "DECIMAL5", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 236)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal6", "DECIMAL6", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 237)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal7", "DECIMAL7", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 238)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal8", "DECIMAL8", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 239)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal9", "DECIMAL9", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 240)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal10", "DECIMAL10", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 241)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal11", "DECIMAL11", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 242)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal12", "DECIMAL12", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 243)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal13", "DECIMAL13", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 244)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal14", "DECIMAL14", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 245)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal15", "DECIMAL15", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 246)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal16", "DECIMAL16", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 247)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal17", "DECIMAL17", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 248)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal18", "DECIMAL18", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 249)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal19", "DECIMAL19", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 250)
			' Decimal20 takes index 251. Any index from 232 to 271 belongs to this block;
			' subtracting 231 gives the field number, so 260 is Decimal29.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal20", "DECIMAL20", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 251)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal21", "DECIMAL21", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 252)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal22", "DECIMAL22", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 253)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal23", "DECIMAL23", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 254)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal24", "DECIMAL24", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 255)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal25", "DECIMAL25", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 256)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal26", "DECIMAL26", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 257)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal27", "DECIMAL27", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 258)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal28", "DECIMAL28", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 259)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal29", "DECIMAL29", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 260)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal30", "DECIMAL30", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 261)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal31", "DECIMAL31", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 262)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal32", "DECIMAL32", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 263)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal33", "DECIMAL33", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 264)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal34", "DECIMAL34", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 265)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal35", "DECIMAL35", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 266)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal36", "DECIMAL36", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 267)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal37", "DECIMAL37", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 268)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal38", "DECIMAL38", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 269)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal39", "DECIMAL39", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 270)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Decimal40", "DECIMAL40", True, 7, 8, 4, 0, False, "", Nothing, GetType(System.Double), 271)
			' DateN takes index 271 + N, so Date1 is 272 and Date40 is 311. Each Date field is
			' nullable, uses type code 15 with size 8 followed by 0, and maps to System.DateTime.
			' These are the only DateTime fields in the file.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date1", "DATE1", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 272)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date2", "DATE2", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 273)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date3", "DATE3", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 274)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date4", "DATE4", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 275)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date5", "DATE5", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 276)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date6", "DATE6", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 277)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date7", "DATE7", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 278)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date8", "DATE8", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 279)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date9", "DATE9", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 280)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date10", "DATE10", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 281)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date11", "DATE11", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 282)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date12", "DATE12", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 283)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date13", "DATE13", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 284)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date14", "DATE14", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 285)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date15", "DATE15", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 286)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date16", "DATE16", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 287)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date17", "DATE17", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 288)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date18", "DATE18", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 289)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date19", "DATE19", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 290)
			' Date20 takes index 291. Any index from 272 to 311 belongs to this block; subtracting
			' 271 gives the field number, so 300 is Date29.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date20", "DATE20", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 291)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date21", "DATE21", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 292)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date22", "DATE22", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 293)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date23", "DATE23", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 294)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date24", "DATE24", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 295)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date25", "DATE25", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 296)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date26", "DATE26", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 297)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date27", "DATE27", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 298)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date28", "DATE28", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 299)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date29", "DATE29", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 300)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date30", "DATE30", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 301)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date31", "DATE31", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 302)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date32", "DATE32", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 303)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date33", "DATE33", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 304)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date34", "DATE34", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 305)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date35", "DATE35", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 306)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date36", "DATE36", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 307)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date37", "DATE37", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 308)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date38", "DATE38", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 309)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date39", "DATE39", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 310)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Date40", "DATE40", True, 15, 8, 0, 0, False, "", Nothing, GetType(System.DateTime), 311)
			' PictureN takes index 311 + N, so Picture1 is 312 and Picture20 is 331. Each Picture
			' field is nullable and maps to a Byte array with type code 2 and the Integer.MaxValue
			' length, the same as Bannerimage, Logoimage, Splashimage and Softwarelayout.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture1", "PICTURE1", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 312)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture2", "PICTURE2", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 313)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture3", "PICTURE3", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 314)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture4", "PICTURE4", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 315)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture5", "PICTURE5", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 316)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture6", "PICTURE6", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 317)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture7", "PICTURE7", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 318)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture8", "PICTURE8", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 319)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture9", "PICTURE9", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 320)
			' Picture10 takes index 321. Like the Memo block, the Picture block has 20 fields, and
			' together they account for 40 of the 332 declared fields.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture10", "PICTURE10", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 321)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture11", "PICTURE11", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 322)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture12", "PICTURE12", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 323)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture13", "PICTURE13", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 324)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture14", "PICTURE14", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 325)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture15", "PICTURE15", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 326)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture16", "PICTURE16", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 327)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture17", "PICTURE17", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 328)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture18", "PICTURE18", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 329)
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture19", "PICTURE19", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 330)
			' Picture20 holds index 331, the last one and one less than the 332 declared for
			' Softwarefield. A field appended after it would take index 332 and need the count
			' raised to 333. Removing a field means renumbering every later call so the indices
			' stay contiguous from 0 and the count still equals the highest index plus one.
			Me.AddElementFieldMapping("SoftwarefieldEntity", "Picture20", "PICTURE20", True, 2, 2147483647, 0, 0, False, "", Nothing, GetType(System.Byte()), 331)
		End Sub
	End Class
End Namespace
