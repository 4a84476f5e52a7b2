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

''' <summary>Enum definition for all the entity types defined in this namespace. Used by the entityfields factory.</summary>
Public Enum EntityType As Integer
	''' <summary>Appinfo</summary>
	AppinfoEntity = 0
	''' <summary>Banner</summary>
	BannerEntity = 1
	''' <summary>Software</summary>
	SoftwareEntity = 2
	''' <summary>Softwarefield</summary>
	SoftwarefieldEntity = 3
	''' <summary>Template</summary>
	TemplateEntity = 4
End Enum

''' <summary>Enum definition for the fields of entity 'Appinfo'.</summary>
Public Enum AppinfoFieldIndex As Integer
	''' <summary>
	''' Values here start at 0 and run without gaps up to AmountOfFields, so each member is a
	''' position in the Appinfo field list. With two members, AmountOfFields is 2, and adding a
	''' field means giving it the next number and raising AmountOfFields by one.
	''' </summary>
	Apppropertyname = 0
	Propertyvalue = 1
	''' <summary>
	''' DO NOT USE THIS ONE IT'S JUST A HELPER ENUM.
	''' </summary>
	AmountOfFields = 2
End Enum

''' <summary>Enum definition for the fields of entity 'Banner'.</summary>
Public Enum BannerFieldIndex As Integer
	''' <summary>
	''' Bannerimage through Softwareid take positions 0 to 3, which is why AmountOfFields is 4.
	''' Moving a member changes the position every caller reaches through it.
	''' </summary>
	Bannerimage = 0
	Bannerurl = 1
	Bannerid = 2
	''' <summary>
	''' Each enum numbers its own entity's fields, so this Softwareid (3) is a different value from
	''' Software's Softwareid (21) and Softwarefield's Softwareid (151). Casting an index from one
	''' enum to another selects an unrelated field.
	''' </summary>
	Softwareid = 3
	''' <summary>
	''' DO NOT USE THIS ONE IT'S JUST A HELPER ENUM.
	''' </summary>
	AmountOfFields = 4
End Enum

''' <summary>Enum definition for the fields of entity 'Software'.</summary>
Public Enum SoftwareFieldIndex As Integer
	''' <summary>
	''' The 22 Software fields occupy positions 0 through 21 in the order listed, so a field's value
	''' is its place in this list and nothing fixed by its name.
	''' </summary>
	Softwarename = 0
	Softwareskin = 1
	Mainwebsite = 2
	Companyname = 3
	Companycontact = 4
	Helpurl = 5
	Updateurl = 6
	Desktopshortcut = 7
	Quicklaunchshortcut = 8
	Comments = 9
	Logoimage = 10
	Splashimage = 11
	Showtrial = 12
	Optinhtml = 13
	Activation = 14
	Description = 15
	Setuppassword = 16
	Softwaredescription = 17
	Projectname = 18
	Iconname = 19
	Softwarelayout = 20
	''' <summary>
	''' Softwareid sits last here at 21, one below AmountOfFields (22). A field appended after it
	''' must take 22 and push AmountOfFields to 23.
	''' </summary>
	Softwareid = 21
	''' <summary>
	''' DO NOT USE THIS ONE IT'S JUST A HELPER ENUM.
	''' </summary>
	AmountOfFields = 22
End Enum

''' <summary>Enum definition for the fields of entity 'Softwarefield'.</summary>
Public Enum SoftwarefieldFieldIndex As Integer
	''' <summary>
	''' Fields come in numbered blocks laid end to end, so TextN has the value N minus 1. For
	''' example, Text90 is 89, the last of the 90 text slots.
	''' </summary>
	Text1 = 0
	Text2 = 1
	Text3 = 2
	Text4 = 3
	Text5 = 4
	Text6 = 5
	Text7 = 6
	Text8 = 7
	Text9 = 8
	Text10 = 9
	Text11 = 10
	Text12 = 11
	Text13 = 12
	Text14 = 13
	Text15 = 14
	Text16 = 15
	Text17 = 16
	Text18 = 17
	Text19 = 18
	Text20 = 19
	Text21 = 20
	Text22 = 21
	Text23 = 22
	Text24 = 23
	Text25 = 24
	Text26 = 25
	Text27 = 26
	Text28 = 27
	Text29 = 28
	Text30 = 29
	Text31 = 30
	Text32 = 31
	Text33 = 32
	Text34 = 33
	Text35 = 34
	Text36 = 35
	Text37 = 36
	Text38 = 37
	Text39 = 38
	Text40 = 39
	Text41 = 40
	Text42 = 41
	Text43 = 42
	Text44 = 43
	Text45 = 44
	Text46 = 45
	Text47 = 46
	Text48 = 47
	Text49 = 48
	Text50 = 49
	Text51 = 50
	Text52 = 51
	Text53 = 52
	Text54 = 53
	Text55 = 54
	Text56 = 55
	Text57 = 56
	Text58 = 57
	Text59 = 58
	Text60 = 59
	Text61 = 60
	Text62 = 61
	Text63 = 62
	Text64 = 63
	Text65 = 64
	Text66 = 65
	Text67 = 66
	Text68 = 67
	Text69 = 68
	Text70 = 69
	Text71 = 70
	Text72 = 71
	Text73 = 72
	Text74 = 73
	Text75 = 74
	Text76 = 75
	Text77 = 76
	Text78 = 77
	Text79 = 78
	Text80 = 79
	Text81 = 80
	Text82 = 81
	Text83 = 82
	Text84 = 83
	Text85 = 84
	Text86 = 85
	Text87 = 86
	Text88 = 87
	Text89 = 88
	Text90 = 89
	''' <summary>
	''' The Number block begins right after Text90, so NumberN is 89 plus N; Number1 is 90 and
	''' Number40 is 129.
	''' </summary>
	Number1 = 90
	Number2 = 91
	Number3 = 92
	Number4 = 93
	Number5 = 94
	Number6 = 95
	Number7 = 96
	Number8 = 97
	Number9 = 98
	Number10 = 99
	Number11 = 100
	Number12 = 101
	Number13 = 102
	Number14 = 103
	Number15 = 104
	Number16 = 105
	Number17 = 106
	Number18 = 107
	Number19 = 108
	Number20 = 109
	Number21 = 110
	Number22 = 111
	Number23 = 112
	Number24 = 113
	Number25 = 114
	Number26 = 115
	Number27 = 116
	Number28 = 117
	Number29 = 118
	Number30 = 119
	Number31 = 120
	Number32 = 121
	Number33 = 122
	Number34 = 123
	Number35 = 124
	Number36 = 125
	Number37 = 126
	Number38 = 127
	Number39 = 128
	Number40 = 129
	''' <summary>
	''' MemoN is 129 plus N, giving Memo1 = 130 through Memo20 = 149.
	''' </summary>
	Memo1 = 130
	Memo2 = 131
	Memo3 = 132
	Memo4 = 133
	Memo5 = 134
	Memo6 = 135
	Memo7 = 136
	Memo8 = 137
	Memo9 = 138
	Memo10 = 139
	Memo11 = 140
	Memo12 = 141
	Memo13 = 142
	Memo14 = 143
	Memo15 = 144
	Memo16 = 145
	Memo17 = 146
	Memo18 = 147
	Memo19 = 148
	Memo20 = 149
	''' <summary>
	''' The two id members sit between the Memo and Currency blocks at 150 and 151 rather than at
	''' the start or end, so every block after them is shifted up by two.
	''' </summary>
	Softwarefieldid = 150
	Softwareid = 151
	''' <summary>
	''' CurrencyN is 151 plus N, so Currency1 is 152 and Currency40 is 191.
	''' </summary>
	Currency1 = 152
	Currency2 = 153
	Currency3 = 154
	Currency4 = 155
	Currency5 = 156
	Currency6 = 157
	Currency7 = 158
	Currency8 = 159
	Currency9 = 160
	Currency10 = 161
	Currency11 = 162
	Currency12 = 163
	Currency13 = 164
	Currency14 = 165
	Currency15 = 166
	Currency16 = 167
	Currency17 = 168
	Currency18 = 169
	Currency19 = 170
	Currency20 = 171
	Currency21 = 172
	Currency22 = 173
	Currency23 = 174
	Currency24 = 175
	Currency25 = 176
	Currency26 = 177
	Currency27 = 178
	Currency28 = 179
	Currency29 = 180
	Currency30 = 181
	Currency31 = 182
	Currency32 = 183
	Currency33 = 184
	Currency34 = 185
	Currency35 = 186
	Currency36 = 187
	Currency37 = 188
	Currency38 = 189
	Currency39 = 190
	Currency40 = 191
	''' <summary>
	''' PercentageN is 191 plus N; for example, Percentage10 is 201.
	''' </summary>
	Percentage1 = 192
	Percentage2 = 193
	Percentage3 = 194
	Percentage4 = 195
	Percentage5 = 196
	Percentage6 = 197
	Percentage7 = 198
	Percentage8 = 199
	Percentage9 = 200
	Percentage10 = 201
	Percentage11 = 202
	Percentage12 = 203
	Percentage13 = 204
	Percentage14 = 205
	Percentage15 = 206
	Percentage16 = 207
	Percentage17 = 208
	Percentage18 = 209
	Percentage19 = 210
	Percentage20 = 211
	Percentage21 = 212
	Percentage22 = 213
	Percentage23 = 214
	Percentage24 = 215
	Percentage25 = 216
	Percentage26 = 217
	Percentage27 = 218
	Percentage28 = 219
	Percentage29 = 220
	Percentage30 = 221
	Percentage31 = 222
	Percentage32 = 223
	Percentage33 = 224
	Percentage34 = 225
	Percentage35 = 226
	Percentage36 = 227
	Percentage37 = 228
	Percentage38 = 229
	Percentage39 = 230
	Percentage40 = 231
	''' <summary>
	''' DecimalN is 231 plus N; for example, Decimal40 is 271.
	''' </summary>
	Decimal1 = 232
	Decimal2 = 233
	Decimal3 = 234
	Decimal4 = 235
	Decimal5 = 236
	Decimal6 = 237
	Decimal7 = 238
	Decimal8 = 239
	Decimal9 = 240
	Decimal10 = 241
	Decimal11 = 242
	Decimal12 = 243
	Decimal13 = 244
	Decimal14 = 245
	Decimal15 = 246
	Decimal16 = 247
	Decimal17 = 248
	Decimal18 = 249
	Decimal19 = 250
	Decimal20 = 251
	Decimal21 = 252
	Decimal22 = 253
	Decimal23 = 254
	Decimal24 = 255
	Decimal25 = 256
	Decimal26 = 257
	Decimal27 = 258
	Decimal28 = 259
	Decimal29 = 260
	Decimal30 = 261
	Decimal31 = 262
	Decimal32 = 263
	Decimal33 = 264
	Decimal34 = 265
	Decimal35 = 266
	Decimal36 = 267
	Decimal37 = 268
	Decimal38 = 269
	Decimal39 = 270
	Decimal40 = 271
	''' <summary>
	''' DateN is 271 plus N; Date1 is 272 and Date40 is 311.
	''' </summary>
	Date1 = 272
	Date2 = 273
	Date3 = 274
	Date4 = 275
	Date5 = 276
	Date6 = 277
	Date7 = 278
	Date8 = 279
	Date9 = 280
	Date10 = 281
	Date11 = 282
	Date12 = 283
	Date13 = 284
	Date14 = 285
	Date15 = 286
	Date16 = 287
	Date17 = 288
	Date18 = 289
	Date19 = 290
	Date20 = 291
	Date21 = 292
	Date22 = 293
	Date23 = 294
	Date24 = 295
	Date25 = 296
	Date26 = 297
	Date27 = 298
	Date28 = 299
	Date29 = 300
	Date30 = 301
	Date31 = 302
	Date32 = 303
	Date33 = 304
	Date34 = 305
	Date35 = 306
	Date36 = 307
	Date37 = 308
	Date38 = 309
	Date39 = 310
	Date40 = 311
	''' <summary>
	''' PictureN is 311 plus N, so Picture20 ends the list at 331.
	''' </summary>
	Picture1 = 312
	Picture2 = 313
	Picture3 = 314
	Picture4 = 315
	Picture5 = 316
	Picture6 = 317
	Picture7 = 318
	Picture8 = 319
	Picture9 = 320
	Picture10 = 321
	Picture11 = 322
	Picture12 = 323
	Picture13 = 324
	Picture14 = 325
	Picture15 = 326
	Picture16 = 327
	Picture17 = 328
	Picture18 = 329
	Picture19 = 330
	''' <summary>
	''' The block sizes add up to the count that follows: 90 + 40 + 20 + 2 + 40 + 40 + 40 + 40 + 20
	''' = 332, matching AmountOfFields. Resizing any block means renumbering every later member and
	''' this total.
	''' </summary>
	Picture20 = 331
	''' <summary>
	''' DO NOT USE THIS ONE IT'S JUST A HELPER ENUM.
	''' </summary>
	AmountOfFields = 332
End Enum
