Imports System
Imports System.Data
Imports System.Collections

Imports MyGeneration.dOOdads

''' <summary>
''' V_MD maps the read-only view of the same name. Typed properties read and write the loaded rows,
''' and the s_ properties do the same as text with empty meaning null. Where and Aggregate build
''' parameters on Query. The three command builders return Nothing, so no insert, update or delete
''' command is produced.
''' </summary>
Public Class V_MD
	Inherits SQLiteEntity

#Region "Parameters"
	''' <summary>
	''' Each property builds a new SQLiteParameter on every read, so changes one caller makes to it
	''' never reach another caller. Parameter names equal the names in ColumnNames. Integer columns
	''' use DbType.Int64 and text columns use DbType.String, matching the Long and String typed
	''' properties.
	''' </summary>
	Protected class Parameters 
	
		''' <summary>
		''' Both tear-off classes pass this property when they build an MDID condition or aggregate,
		''' so a where condition and an aggregate on MDID each get their own parameter object.
		''' </summary>
		Public Shared ReadOnly Property MDID As Finisar.SQLite.SQLiteParameter
			Get
				' The literal "MDID" repeats the value of ColumnNames.MDID rather than referring
				' to the constant, so renaming the column means editing both places. Only the name
				' and DbType are given; every other setting keeps the default from
				' SQLiteParameter's constructor.
				Return New Finisar.SQLite.SQLiteParameter("MDID", DbType.Int64)
			End Get
		End Property
		''' <summary>
		''' PlayerID1 and PlayerID2 are separate columns with separate parameter names, so a
		''' condition on each carries its own named parameter.
		''' </summary>
		Public Shared ReadOnly Property PlayerID1 As Finisar.SQLite.SQLiteParameter
			Get
				' Int64 pairs with the Long typed property PlayerID1, so a value set on a
				' condition for this column is declared to the provider as a 64-bit integer.
				Return New Finisar.SQLite.SQLiteParameter("PlayerID1", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID2 As Finisar.SQLite.SQLiteParameter
			Get
				' The trailing digit is part of the name, and it must match the view column and
				' ColumnNames.PlayerID2 exactly.
				Return New Finisar.SQLite.SQLiteParameter("PlayerID2", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Control As Finisar.SQLite.SQLiteParameter
			Get
				' Control is the only String parameter among the first thirteen columns, from MDID
				' through Performance; the rest are Int64. A type change on the view's Control
				' column would have to be made here, in the Control property and in s_Control's
				' GetStringAsString and SetStringAsString calls together.
				Return New Finisar.SQLite.SQLiteParameter("Control", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property MixCountry As Finisar.SQLite.SQLiteParameter
			Get
				' MixCountry is bound as Int64 like the ID columns, which matches its Long
				' property and the GetLongAsString path in s_MixCountry.
				Return New Finisar.SQLite.SQLiteParameter("MixCountry", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Speed As Finisar.SQLite.SQLiteParameter
			Get
				' Speed, Stamina, Serve, Warmup, Consistence, Netshot, Defensive and Performance,
				' eight columns in a row, are all bound as Int64. A condition such as Speed equal
				' to 7 therefore compares against an integer parameter, not text.
				Return New Finisar.SQLite.SQLiteParameter("Speed", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Stamina As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Stamina", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Serve As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Serve", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Warmup As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Warmup", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Consistence As Finisar.SQLite.SQLiteParameter
			Get
				' Consistence keeps the name exactly as the view spells it; the parameter name,
				' the column constant and the property name all use this same spelling.
				Return New Finisar.SQLite.SQLiteParameter("Consistence", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Netshot As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Netshot", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Defensive As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Defensive", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Performance As Finisar.SQLite.SQLiteParameter
			Get
				' Performance is the last of the eight Int64 columns in this run; PlayerID follows
				' it as another Int64 column.
				Return New Finisar.SQLite.SQLiteParameter("Performance", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID As Finisar.SQLite.SQLiteParameter
			Get
				' PlayerID is a separate column from PlayerID1, PlayerID2 and PlayerID_1. Each has
				' its own parameter name, and choosing the wrong one filters a different column.
				Return New Finisar.SQLite.SQLiteParameter("PlayerID", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName As Finisar.SQLite.SQLiteParameter
			Get
				' PlayerName is bound as String, so conditions on it compare against a text value.
				Return New Finisar.SQLite.SQLiteParameter("PlayerName", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property Gender As Finisar.SQLite.SQLiteParameter
			Get
				' Gender is text-typed here and in its property; nothing in this class limits
				' which strings it may hold.
				Return New Finisar.SQLite.SQLiteParameter("Gender", DbType.String)
			End Get
		End Property
		''' <summary>
		''' Birthday is bound as text, so conditions on it compare against a text value, not a date.
		''' </summary>
		Public Shared ReadOnly Property Birthday As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Birthday", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID As Finisar.SQLite.SQLiteParameter
			Get
				' CountryID is the first of four CountryID columns, together with CountryID_1,
				' CountryID_2 and CountryID_3. Each has its own Int64 parameter and its own cache
				' fields in both clause classes.
				Return New Finisar.SQLite.SQLiteParameter("CountryID", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Injure As Finisar.SQLite.SQLiteParameter
			Get
				' Injure is bound as Int64 like Retire below, matching their Long properties, so
				' conditions on either compare integers.
				Return New Finisar.SQLite.SQLiteParameter("Injure", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Retire As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Retire", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerID_1 As Finisar.SQLite.SQLiteParameter
			Get
				' The suffix _1 is part of the name. PlayerID_1 and PlayerID1 are different
				' columns with different parameters, and ToPropertyName maps each one only to
				' itself.
				Return New Finisar.SQLite.SQLiteParameter("PlayerID_1", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property PlayerName_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("PlayerName_1", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property Gender_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Gender_1", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property Birthday_1 As Finisar.SQLite.SQLiteParameter
			Get
				' Birthday_1 is bound as String, the same as Birthday, so conditions on it also
				' compare text rather than dates.
				Return New Finisar.SQLite.SQLiteParameter("Birthday_1", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryID_1", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Injure_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Injure_1", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property Retire_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("Retire_1", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID_2 As Finisar.SQLite.SQLiteParameter
			Get
				' CountryID_2 uses the same Int64 binding as CountryID. The numeric suffix is the
				' only thing that tells the four country ID columns apart in every table and
				' property.
				Return New Finisar.SQLite.SQLiteParameter("CountryID_2", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName As Finisar.SQLite.SQLiteParameter
			Get
				' CountryName and CountryCode are both String parameters; CountryName_1 and
				' CountryCode_1 below repeat the same types under their own names.
				Return New Finisar.SQLite.SQLiteParameter("CountryName", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryCode", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryID_3 As Finisar.SQLite.SQLiteParameter
			Get
				' CountryID_3 is the last of the four country ID parameters and is bound as Int64
				' like the other three.
				Return New Finisar.SQLite.SQLiteParameter("CountryID_3", DbType.Int64)
			End Get
		End Property
		Public Shared ReadOnly Property CountryName_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryName_1", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property CountryCode_1 As Finisar.SQLite.SQLiteParameter
			Get
				Return New Finisar.SQLite.SQLiteParameter("CountryCode_1", DbType.String)
			End Get
		End Property
		Public Shared ReadOnly Property EndParthner As Finisar.SQLite.SQLiteParameter
			Get
				' The name is spelled EndParthner here and in every other list in this class. A
				' parameter built under any other spelling would not match this column's constant.
				Return New Finisar.SQLite.SQLiteParameter("EndParthner", DbType.Int64)
			End Get
		End Property
		
	End Class
#End Region	

#Region "ColumnNames"
	''' <summary>
	''' Column names and property names are identical for every column, so ToPropertyName maps each
	''' name to itself. Renaming a column means changing this constant, the matching one in
	''' PropertyNames, and the entries in both lookup tables.
	''' </summary>
	Public class ColumnNames
		
		''' <summary>
		''' These strings are passed as column keys to GetLong, GetString, IsColumnNull and
		''' SetColumnNull. Each one must match the view's column name exactly.
		''' </summary>
		Public Const MDID As String = "MDID"
		''' <summary>
		''' PlayerID1 (no underscore) and PlayerID_1 (with underscore) are different keys. Mixing
		''' them up reads or filters a different column, and the compiler cannot notice because both
		''' are plain strings.
		''' </summary>
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		''' <summary>
		''' Control is one of the text columns, so this key is used with GetString and
		''' GetStringAsString rather than with the Long accessors.
		''' </summary>
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		''' <summary>
		''' PlayerID is a fourth key, distinct from PlayerID1, PlayerID2 and PlayerID_1, and it has
		''' its own value.
		''' </summary>
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const CountryID As String = "CountryID"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"
		Public Const PlayerID_1 As String = "PlayerID_1"
		Public Const PlayerName_1 As String = "PlayerName_1"
		Public Const Gender_1 As String = "Gender_1"
		Public Const Birthday_1 As String = "Birthday_1"
		Public Const CountryID_1 As String = "CountryID_1"
		Public Const Injure_1 As String = "Injure_1"
		Public Const Retire_1 As String = "Retire_1"
		''' <summary>
		''' CountryID_2 and CountryID_3 below continue the CountryID series; each constant keys its
		''' own column.
		''' </summary>
		Public Const CountryID_2 As String = "CountryID_2"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
		Public Const CountryID_3 As String = "CountryID_3"
		Public Const CountryName_1 As String = "CountryName_1"
		Public Const CountryCode_1 As String = "CountryCode_1"
		''' <summary>
		''' EndParthner must equal the view's column name character for character, since
		''' ToPropertyName compares keys case-sensitively.
		''' </summary>
		Public Const EndParthner As String = "EndParthner"
        ''' <summary>
        ''' Shared by all V_MD instances and stays Nothing until ToPropertyName first runs.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing


        ''' <summary>
        ''' Returns the property name for a column name, or Nothing when the name matches none of
        ''' the constants above. The Hashtable uses default key comparison, so the lookup is
        ''' case-sensitive and "speed" returns Nothing. Passing Nothing as columnName throws
        ''' ArgumentNullException from the Hashtable indexer.
        ''' </summary>
        Public Shared Function ToPropertyName(ByVal columnName As String) As String
            ' The table is filled on the first call only; later calls just read it.
            If ht Is Nothing Then
                ' The new table gets 34 entries, one for each constant above. Lookups never add to
                ' it, so a name that is left out stays unmapped for as long as the shared field
                ' lives.
                ht = New Hashtable
                ' Key and value are the same constant. The Hashtable indexer adds a new key or
                ' replaces an existing one, so a constant listed twice overwrites its own entry
                ' instead of throwing.
                ht(MDID) = MDID
                ht(PlayerID1) = PlayerID1
                ht(PlayerID2) = PlayerID2
                ht(Control) = Control
                ht(MixCountry) = MixCountry
                ht(Speed) = Speed
                ht(Stamina) = Stamina
                ht(Serve) = Serve
                ht(Warmup) = Warmup
                ht(Consistence) = Consistence
                ht(Netshot) = Netshot
                ht(Defensive) = Defensive
                ' Each entry keys on the constant's value, so "Performance" maps to "Performance";
                ' changing one constant changes both its key and its value here.
                ht(Performance) = Performance
                ht(PlayerID) = PlayerID
                ht(PlayerName) = PlayerName
                ht(Gender) = Gender
                ht(Birthday) = Birthday
                ht(CountryID) = CountryID
                ht(Injure) = Injure
                ht(Retire) = Retire
                ht(PlayerID_1) = PlayerID_1
                ht(PlayerName_1) = PlayerName_1
                ht(Gender_1) = Gender_1
                ht(Birthday_1) = Birthday_1
                ht(CountryID_1) = CountryID_1
                ht(Injure_1) = Injure_1
                ht(Retire_1) = Retire_1
                ht(CountryID_2) = CountryID_2
                ht(CountryName) = CountryName
                ht(CountryCode) = CountryCode
                ht(CountryID_3) = CountryID_3
                ht(CountryName_1) = CountryName_1
                ht(CountryCode_1) = CountryCode_1
                ' EndParthner is the last entry. A column added to the view needs a line here, a
                ' matching line in ToColumnName's table, and constants in all three name classes.
                ht(EndParthner) = EndParthner

            End If

            ' CType of a missing entry gives Nothing, not an empty string. Callers must check for
            ' Nothing before using the result.
            Return CType(ht(columnName), String)
        End Function


	End Class
#End Region	

#Region "PropertyNames"
	''' <summary>
	''' Same values as ColumnNames. These name the typed properties of V_MD and must stay equal to
	''' them, since they carry the names only as text and the compiler will not catch a mismatch.
	''' </summary>
	Public class PropertyNames
		
		Public Const MDID As String = "MDID"
		Public Const PlayerID1 As String = "PlayerID1"
		Public Const PlayerID2 As String = "PlayerID2"
		Public Const Control As String = "Control"
		Public Const MixCountry As String = "MixCountry"
		Public Const Speed As String = "Speed"
		Public Const Stamina As String = "Stamina"
		Public Const Serve As String = "Serve"
		Public Const Warmup As String = "Warmup"
		Public Const Consistence As String = "Consistence"
		Public Const Netshot As String = "Netshot"
		Public Const Defensive As String = "Defensive"
		Public Const Performance As String = "Performance"
		Public Const PlayerID As String = "PlayerID"
		Public Const PlayerName As String = "PlayerName"
		Public Const Gender As String = "Gender"
		Public Const Birthday As String = "Birthday"
		Public Const CountryID As String = "CountryID"
		Public Const Injure As String = "Injure"
		Public Const Retire As String = "Retire"
		Public Const PlayerID_1 As String = "PlayerID_1"
		Public Const PlayerName_1 As String = "PlayerName_1"
		Public Const Gender_1 As String = "Gender_1"
		Public Const Birthday_1 As String = "Birthday_1"
		Public Const CountryID_1 As String = "CountryID_1"
		Public Const Injure_1 As String = "Injure_1"
		Public Const Retire_1 As String = "Retire_1"
		Public Const CountryID_2 As String = "CountryID_2"
		Public Const CountryName As String = "CountryName"
		Public Const CountryCode As String = "CountryCode"
		Public Const CountryID_3 As String = "CountryID_3"
		Public Const CountryName_1 As String = "CountryName_1"
		Public Const CountryCode_1 As String = "CountryCode_1"
		Public Const EndParthner As String = "EndParthner"
        ''' <summary>
        ''' A separate shared table from the one in ColumnNames. It is filled on the first call to
        ''' ToColumnName.
        ''' </summary>
        Private Shared ht As Hashtable = Nothing


        ''' <summary>
        ''' Inverse of ColumnNames.ToPropertyName. Both tables map each name to itself, so either
        ''' function returns its input for a known name. Any other input, including a differently
        ''' cased name, gives Nothing, and Nothing as propertyName throws ArgumentNullException.
        ''' </summary>
        Public Shared Function ToColumnName(ByVal propertyName As String) As String
            ' This table fills independently of the one in ColumnNames, so calling ToPropertyName
            ' first does not fill it; each table is filled on the first call to its own function.
            If ht Is Nothing Then
                ht = New Hashtable
                ht(MDID) = MDID
                ht(PlayerID1) = PlayerID1
                ht(PlayerID2) = PlayerID2
                ht(Control) = Control
                ht(MixCountry) = MixCountry
                ht(Speed) = Speed
                ht(Stamina) = Stamina
                ht(Serve) = Serve
                ht(Warmup) = Warmup
                ht(Consistence) = Consistence
                ht(Netshot) = Netshot
                ht(Defensive) = Defensive
                ht(Performance) = Performance
                ht(PlayerID) = PlayerID
                ht(PlayerName) = PlayerName
                ht(Gender) = Gender
                ht(Birthday) = Birthday
                ht(CountryID) = CountryID
                ' Keys and values here come from the PropertyNames constants, not the ColumnNames
                ' ones, so a constant renamed in only one class makes the two tables disagree.
                ht(Injure) = Injure
                ht(Retire) = Retire
                ht(PlayerID_1) = PlayerID_1
                ht(PlayerName_1) = PlayerName_1
                ht(Gender_1) = Gender_1
                ht(Birthday_1) = Birthday_1
                ht(CountryID_1) = CountryID_1
                ht(Injure_1) = Injure_1
                ht(Retire_1) = Retire_1
                ht(CountryID_2) = CountryID_2
                ht(CountryName) = CountryName
                ht(CountryCode) = CountryCode
                ht(CountryID_3) = CountryID_3
                ht(CountryName_1) = CountryName_1
                ht(CountryCode_1) = CountryCode_1
                ' These are the same 34 names in the same order as ToPropertyName's table. Both
                ' lists must stay equal, or the two lookups stop being inverses.
                ht(EndParthner) = EndParthner

            End If

            ' Worked example: ToColumnName("Speed") returns "Speed", while ToColumnName("s_Speed")
            ' returns Nothing, because the StringPropertyNames values are never keys in this
            ' table.
            Return CType(ht(propertyName), String)
        End Function

	End Class
#End Region	

#Region "StringPropertyNames"
	''' <summary>
	''' Each value is the name of a text-access property: the typed name with the prefix "s_". Keep
	''' them in step with the s_ properties when renaming, since they are plain strings.
	''' </summary>
	Public class StringPropertyNames
		
		''' <summary>
		''' Example: StringPropertyNames.MDID holds "s_MDID", which names the s_MDID property
		''' declared further down in V_MD.
		''' </summary>
		Public Const MDID As String = "s_MDID"
		Public Const PlayerID1 As String = "s_PlayerID1"
		Public Const PlayerID2 As String = "s_PlayerID2"
		Public Const Control As String = "s_Control"
		Public Const MixCountry As String = "s_MixCountry"
		Public Const Speed As String = "s_Speed"
		Public Const Stamina As String = "s_Stamina"
		Public Const Serve As String = "s_Serve"
		Public Const Warmup As String = "s_Warmup"
		Public Const Consistence As String = "s_Consistence"
		Public Const Netshot As String = "s_Netshot"
		Public Const Defensive As String = "s_Defensive"
		Public Const Performance As String = "s_Performance"
		''' <summary>
		''' "s_PlayerID" and "s_PlayerID1" differ only by the final digit, so each names a different
		''' text property.
		''' </summary>
		Public Const PlayerID As String = "s_PlayerID"
		Public Const PlayerName As String = "s_PlayerName"
		Public Const Gender As String = "s_Gender"
		Public Const Birthday As String = "s_Birthday"
		Public Const CountryID As String = "s_CountryID"
		Public Const Injure As String = "s_Injure"
		Public Const Retire As String = "s_Retire"
		Public Const PlayerID_1 As String = "s_PlayerID_1"
		Public Const PlayerName_1 As String = "s_PlayerName_1"
		Public Const Gender_1 As String = "s_Gender_1"
		Public Const Birthday_1 As String = "s_Birthday_1"
		Public Const CountryID_1 As String = "s_CountryID_1"
		Public Const Injure_1 As String = "s_Injure_1"
		Public Const Retire_1 As String = "s_Retire_1"
		Public Const CountryID_2 As String = "s_CountryID_2"
		Public Const CountryName As String = "s_CountryName"
		Public Const CountryCode As String = "s_CountryCode"
		Public Const CountryID_3 As String = "s_CountryID_3"
		Public Const CountryName_1 As String = "s_CountryName_1"
		Public Const CountryCode_1 As String = "s_CountryCode_1"
		''' <summary>
		''' The prefix is added to the property name exactly as written, so the text form is
		''' s_EndParthner.
		''' </summary>
		Public Const EndParthner As String = "s_EndParthner"

	End Class
#End Region	
	
#Region "Where Clause"
    ''' <summary>
    ''' Builds filter conditions on the entity's Query. Each column property hands out one cached
    ''' WhereParameter, created through TearOff on its first read.
    ''' </summary>
    Public Class WhereClause

        ''' <summary>
        ''' The entity is kept only to reach its Query. Parameters are registered there and held
        ''' here only through the cache fields.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' No check for Nothing is made here. A WhereClause built with Nothing fails with
            ' NullReferenceException on the first column read, when the tear-off reaches
            ' _entity.Query.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' The tear-off object is created once per WhereClause and then reused. Use it directly
		''' when one column needs more than one condition, for example reading Where.TearOff.Speed
		''' twice to bound a range. The column properties of WhereClause always return the first
		''' parameter they created.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffWhereParameter
			Get
				' Only this getter creates the tear-off. Every column property below reaches it
				' through TearOff, so all of them share one instance per clause.
				If _tearOff Is Nothing Then
					' The tear-off is given this clause, not the entity, and reaches the entity
					' through the clause's private _entity field.
					_tearOff = new TearOffWhereParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The first read registers a new WhereParameter on Query and keeps it in the cache field.
		''' Later reads return that same object and register nothing. Changing the returned
		''' parameter twice therefore edits one condition and does not add a second one. Every
		''' column property below follows this pattern.
		''' </summary>
		Public ReadOnly Property MDID() As WhereParameter
			Get
				If _MDID_W Is Nothing Then
					' TearOff is read here, not the _tearOff field, so on the clause's first use
					' this line also creates the tear-off.
					_MDID_W = TearOff.MDID
				End If
				Return _MDID_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As WhereParameter
			Get
				If _PlayerID1_W Is Nothing Then
					' PlayerID1 has its own cache field, so a condition on it is independent of
					' the one on PlayerID2.
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As WhereParameter
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Control() As WhereParameter
			Get
				If _Control_W Is Nothing Then
					' Control's cached condition holds the String parameter that the tear-off
					' takes from Parameters.Control.
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property MixCountry() As WhereParameter
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
			End Get
		End Property

		Public ReadOnly Property Speed() As WhereParameter
			Get
				If _Speed_W Is Nothing Then
					' Where.Speed together with Where.TearOff.Speed puts two Speed conditions on
					' Query: the cached one from here and a fresh, uncached one from the tear-off.
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As WhereParameter
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As WhereParameter
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As WhereParameter
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As WhereParameter
			Get
				If _Consistence_W Is Nothing Then
					' Until this getter is first read, no Consistence condition exists on Query at
					' all.
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As WhereParameter
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As WhereParameter
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As WhereParameter
			Get
				If _Performance_W Is Nothing Then
					' Reading Where.Performance only to look at it still registers a condition,
					' because the first read always goes through the tear-off.
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
			End Get
		End Property

		Public ReadOnly Property PlayerID() As WhereParameter
			Get
				If _PlayerID_W Is Nothing Then
					' PlayerID's field is separate from those of PlayerID1 and PlayerID_1, so a
					' filter on one never reuses a condition built for another.
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As WhereParameter
			Get
				If _PlayerName_W Is Nothing Then
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
			End Get
		End Property

		Public ReadOnly Property Gender() As WhereParameter
			Get
				If _Gender_W Is Nothing Then
					_Gender_W = TearOff.Gender
				End If
				Return _Gender_W
			End Get
		End Property

		Public ReadOnly Property Birthday() As WhereParameter
			Get
				If _Birthday_W Is Nothing Then
					_Birthday_W = TearOff.Birthday
				End If
				Return _Birthday_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As WhereParameter
			Get
				If _CountryID_W Is Nothing Then
					' CountryID, CountryID_1, CountryID_2 and CountryID_3 each have their own
					' cache, so four different country filters can be held at once.
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property Injure() As WhereParameter
			Get
				If _Injure_W Is Nothing Then
					_Injure_W = TearOff.Injure
				End If
				Return _Injure_W
			End Get
		End Property

		Public ReadOnly Property Retire() As WhereParameter
			Get
				If _Retire_W Is Nothing Then
					_Retire_W = TearOff.Retire
				End If
				Return _Retire_W
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As WhereParameter
			Get
				If _PlayerID_1_W Is Nothing Then
					' The underscore form has its own field, _PlayerID_1_W, which is separate from
					' _PlayerID1_W.
					_PlayerID_1_W = TearOff.PlayerID_1
				End If
				Return _PlayerID_1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName_1() As WhereParameter
			Get
				If _PlayerName_1_W Is Nothing Then
					_PlayerName_1_W = TearOff.PlayerName_1
				End If
				Return _PlayerName_1_W
			End Get
		End Property

		Public ReadOnly Property Gender_1() As WhereParameter
			Get
				If _Gender_1_W Is Nothing Then
					_Gender_1_W = TearOff.Gender_1
				End If
				Return _Gender_1_W
			End Get
		End Property

		Public ReadOnly Property Birthday_1() As WhereParameter
			Get
				If _Birthday_1_W Is Nothing Then
					_Birthday_1_W = TearOff.Birthday_1
				End If
				Return _Birthday_1_W
			End Get
		End Property

		Public ReadOnly Property CountryID_1() As WhereParameter
			Get
				If _CountryID_1_W Is Nothing Then
					_CountryID_1_W = TearOff.CountryID_1
				End If
				Return _CountryID_1_W
			End Get
		End Property

		Public ReadOnly Property Injure_1() As WhereParameter
			Get
				If _Injure_1_W Is Nothing Then
					_Injure_1_W = TearOff.Injure_1
				End If
				Return _Injure_1_W
			End Get
		End Property

		Public ReadOnly Property Retire_1() As WhereParameter
			Get
				If _Retire_1_W Is Nothing Then
					_Retire_1_W = TearOff.Retire_1
				End If
				Return _Retire_1_W
			End Get
		End Property

		Public ReadOnly Property CountryID_2() As WhereParameter
			Get
				If _CountryID_2_W Is Nothing Then
					_CountryID_2_W = TearOff.CountryID_2
				End If
				Return _CountryID_2_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As WhereParameter
			Get
				If _CountryName_W Is Nothing Then
					' CountryName's condition uses a String parameter. The text columns in this
					' run are CountryName, CountryCode and their _1 forms.
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As WhereParameter
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Public ReadOnly Property CountryID_3() As WhereParameter
			Get
				If _CountryID_3_W Is Nothing Then
					_CountryID_3_W = TearOff.CountryID_3
				End If
				Return _CountryID_3_W
			End Get
		End Property

		Public ReadOnly Property CountryName_1() As WhereParameter
			Get
				If _CountryName_1_W Is Nothing Then
					_CountryName_1_W = TearOff.CountryName_1
				End If
				Return _CountryName_1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode_1() As WhereParameter
			Get
				If _CountryCode_1_W Is Nothing Then
					_CountryCode_1_W = TearOff.CountryCode_1
				End If
				Return _CountryCode_1_W
			End Get
		End Property

		Public ReadOnly Property EndParthner() As WhereParameter
			Get
				If _EndParthner_W Is Nothing Then
					' EndParthner is the last cached property. A column added later needs its own
					' property here, a cache field and a line in WhereClauseReset.
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' One cache field per column. Each is filled on the first read of the matching property
		''' and cleared only by WhereClauseReset, or by FlushData dropping the whole clause.
		''' </summary>
		Private _MDID_W As WhereParameter = Nothing
		''' <summary>
		''' The 34 fields match the 34 column properties one to one. A property that read the wrong
		''' field would return another column's condition.
		''' </summary>
		Private _PlayerID1_W As WhereParameter = Nothing
		Private _PlayerID2_W As WhereParameter = Nothing
		Private _Control_W As WhereParameter = Nothing
		Private _MixCountry_W As WhereParameter = Nothing
		Private _Speed_W As WhereParameter = Nothing
		Private _Stamina_W As WhereParameter = Nothing
		Private _Serve_W As WhereParameter = Nothing
		Private _Warmup_W As WhereParameter = Nothing
		Private _Consistence_W As WhereParameter = Nothing
		Private _Netshot_W As WhereParameter = Nothing
		Private _Defensive_W As WhereParameter = Nothing
		Private _Performance_W As WhereParameter = Nothing
		Private _PlayerID_W As WhereParameter = Nothing
		Private _PlayerName_W As WhereParameter = Nothing
		Private _Gender_W As WhereParameter = Nothing
		Private _Birthday_W As WhereParameter = Nothing
		Private _CountryID_W As WhereParameter = Nothing
		Private _Injure_W As WhereParameter = Nothing
		Private _Retire_W As WhereParameter = Nothing
		Private _PlayerID_1_W As WhereParameter = Nothing
		Private _PlayerName_1_W As WhereParameter = Nothing
		Private _Gender_1_W As WhereParameter = Nothing
		Private _Birthday_1_W As WhereParameter = Nothing
		Private _CountryID_1_W As WhereParameter = Nothing
		Private _Injure_1_W As WhereParameter = Nothing
		Private _Retire_1_W As WhereParameter = Nothing
		Private _CountryID_2_W As WhereParameter = Nothing
		Private _CountryName_W As WhereParameter = Nothing
		Private _CountryCode_W As WhereParameter = Nothing
		Private _CountryID_3_W As WhereParameter = Nothing
		Private _CountryName_1_W As WhereParameter = Nothing
		Private _CountryCode_1_W As WhereParameter = Nothing
		''' <summary>
		''' This is the last field, and WhereClauseReset must list every field declared here.
		''' </summary>
		Private _EndParthner_W As WhereParameter = Nothing

		''' <summary>
		''' Both halves are needed. If only the cache fields were cleared, the old conditions would
		''' stay registered on Query. If only Query were flushed, the fields would still point at
		''' parameters Query no longer holds. A filled field is returned without being registered
		''' again, so values set on it afterwards would never reach the query.
		''' </summary>
		Public Sub WhereClauseReset()

		' All 34 fields are set to Nothing here, one for each column property, so no property
		' hands back a parameter built before the reset.
		_MDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_CountryID_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing
		_PlayerID_1_W = Nothing
		_PlayerName_1_W = Nothing
		_Gender_1_W = Nothing
		_Birthday_1_W = Nothing
		_CountryID_1_W = Nothing
		_Injure_1_W = Nothing
		_Retire_1_W = Nothing
		_CountryID_2_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_CountryID_3_W = Nothing
		_CountryName_1_W = Nothing
		_CountryCode_1_W = Nothing
		_EndParthner_W = Nothing
			' This also removes conditions added through TearOff, which no cache field ever held.
			' After this, the next read of any column property registers a fresh parameter.
			Me._entity.Query.FlushWhereParameters()
		End Sub

		''' <summary>
		''' The entity whose Query receives the parameters. TearOffWhereParameter reads this private
		''' field directly through its clause reference.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' WhereClauseReset does not clear this field. It holds only the clause reference, so the
		''' same tear-off keeps working after a reset.
		''' </summary>
		Private _tearOff As TearOffWhereParameter

    ''' <summary>
    ''' Every property read here creates and registers a new condition, with no caching. Even
    ''' reading a property, for example in a debugger watch, adds a condition to the query.
    ''' </summary>
    Public class TearOffWhereParameter

		''' <summary>
		''' The constructor only stores the clause; no condition is registered until a property is
		''' read.
		''' </summary>
		Public Sub New(ByVal clause As WhereClause)
			' The clause is stored unchecked. Passing Nothing fails with NullReferenceException on
			' the first property read.
			Me._clause = clause
		End Sub
	
		''' <summary>
		''' Every condition built by this class starts with Operand.Equal.
		''' </summary>
		Public ReadOnly Property MDID() As WhereParameter
			Get
				' The column name comes from ColumnNames and the parameter from Parameters, both
				' for MDID. The two must name the same column, or the condition would pair one
				' column with another column's parameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MDID, Parameters.MDID, WhereParameter.Operand.Equal)
				' Registration happens inside the getter, before the caller sets any value. A
				' condition that is read but never given a value is still registered on Query.
				Me._clause._entity.Query.AddWhereParemeter(where)
				' Callers receive the same object that was just passed to AddWhereParemeter.
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As WhereParameter
			Get
				' PlayerID1 pairs ColumnNames.PlayerID1 with Parameters.PlayerID1, an Int64
				' parameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID1, Parameters.PlayerID1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID2, Parameters.PlayerID2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Control() As WhereParameter
			Get
				' Control pairs its text column name with the String parameter; it is the only
				' text column before PlayerName in this class.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Control, Parameters.Control, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MixCountry() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.MixCountry, Parameters.MixCountry, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Speed() As WhereParameter
			Get
				' Each read of this property adds one more Speed condition. Two reads, one given 3
				' and one given 8, leave two Speed conditions on Query.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Speed, Parameters.Speed, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Stamina() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Stamina, Parameters.Stamina, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Serve() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Serve, Parameters.Serve, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Warmup() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Warmup, Parameters.Warmup, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Consistence() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Consistence, Parameters.Consistence, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Netshot() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Netshot, Parameters.Netshot, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Defensive() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Defensive, Parameters.Defensive, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Performance() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Performance, Parameters.Performance, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID() As WhereParameter
			Get
				' PlayerID uses the name without a suffix for both the column and the parameter,
				' unlike PlayerID1 above and PlayerID_1 below.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID, Parameters.PlayerID, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName, Parameters.PlayerName, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Gender() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender, Parameters.Gender, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Birthday() As WhereParameter
			Get
				' Birthday's condition carries a String parameter, so the Equal test here is made
				' against text.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday, Parameters.Birthday, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID() As WhereParameter
			Get
				' This is one of four CountryID variants, and it uses the name without a suffix
				' for both the column and the parameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID, Parameters.CountryID, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Injure() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure, Parameters.Injure, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Retire() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire, Parameters.Retire, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As WhereParameter
			Get
				' PlayerID_1 keeps the underscore in both its column name and its parameter name.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.PlayerName_1, Parameters.PlayerName_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Gender_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Gender_1, Parameters.Gender_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Birthday_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Birthday_1, Parameters.Birthday_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID_1, Parameters.CountryID_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Injure_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Injure_1, Parameters.Injure_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Retire_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.Retire_1, Parameters.Retire_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_2() As WhereParameter
			Get
				' CountryID_2 pairs its column constant with its own Int64 parameter, not with
				' CountryID's.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID_2, Parameters.CountryID_2, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName, Parameters.CountryName, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode, Parameters.CountryCode, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_3() As WhereParameter
			Get
				' CountryID_3 follows the same pairing, with its own column constant and Int64
				' parameter.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryID_3, Parameters.CountryID_3, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryName_1, Parameters.CountryName_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode_1() As WhereParameter
			Get
				Dim where As WhereParameter = New WhereParameter(ColumnNames.CountryCode_1, Parameters.CountryCode_1, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property EndParthner() As WhereParameter
			Get
				' EndParthner uses an Int64 parameter, which matches the Long EndParthner
				' property.
				Dim where As WhereParameter = New WhereParameter(ColumnNames.EndParthner, Parameters.EndParthner, WhereParameter.Operand.Equal)
				Me._clause._entity.Query.AddWhereParemeter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Reference back to the owning clause, used only to reach that clause's entity and its
			''' Query.
			''' </summary>
			Private _clause as WhereClause
		End Class
	End Class
#End Region	

#Region "Aggregate Clause"
    ''' <summary>
    ''' Same pattern as WhereClause, but for aggregates. Column properties return one cached
    ''' AggregateParameter each, and TearOff gives a fresh registered one per read.
    ''' </summary>
    Public Class AggregateClause

        ''' <summary>
        ''' The entity is kept only to reach its Query, where the aggregate parameters are
        ''' registered.
        ''' </summary>
        Public Sub New(ByVal entity As BusinessEntity)
            ' The entity is stored without a check, as in WhereClause. A clause built with Nothing
            ' fails on the first column read, when the tear-off reaches _entity.Query.
            Me._entity = entity
        End Sub
		
		''' <summary>
		''' Created once per AggregateClause. Use it to aggregate one column more than once, because
		''' the column properties below always return the first parameter they created.
		''' </summary>
		Public ReadOnly Property TearOff As TearOffAggregateParameter
			Get
				If _tearOff Is Nothing Then
					' The tear-off is given this AggregateClause and reads the entity through its
					' private _entity field.
					_tearOff = new TearOffAggregateParameter(Me)
				End If

				Return _tearOff
			End Get
		End Property

		''' <summary>
		''' The cache fields end in _W like those in WhereClause but hold AggregateParameter
		''' objects. The first read registers a parameter on Query; later reads return the same
		''' object without registering again.
		''' </summary>
		Public ReadOnly Property MDID() As AggregateParameter
			Get
				If _MDID_W Is Nothing Then
					' TearOff.MDID registers a new AggregateParameter on Query, and the result is
					' kept so that later reads of Aggregate.MDID return this same one.
					_MDID_W = TearOff.MDID
				End If
				Return _MDID_W
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As AggregateParameter
			Get
				If _PlayerID1_W Is Nothing Then
					_PlayerID1_W = TearOff.PlayerID1
				End If
				Return _PlayerID1_W
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				If _PlayerID2_W Is Nothing Then
					_PlayerID2_W = TearOff.PlayerID2
				End If
				Return _PlayerID2_W
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter
			Get
				If _Control_W Is Nothing Then
					_Control_W = TearOff.Control
				End If
				Return _Control_W
			End Get
		End Property

		Public ReadOnly Property MixCountry() As AggregateParameter
			Get
				If _MixCountry_W Is Nothing Then
					_MixCountry_W = TearOff.MixCountry
				End If
				Return _MixCountry_W
			End Get
		End Property

		Public ReadOnly Property Speed() As AggregateParameter
			Get
				If _Speed_W Is Nothing Then
					' Example: reading Aggregate.Speed three times registers one aggregate, while
					' reading Aggregate.TearOff.Speed three times registers three.
					_Speed_W = TearOff.Speed
				End If
				Return _Speed_W
			End Get
		End Property

		Public ReadOnly Property Stamina() As AggregateParameter
			Get
				If _Stamina_W Is Nothing Then
					_Stamina_W = TearOff.Stamina
				End If
				Return _Stamina_W
			End Get
		End Property

		Public ReadOnly Property Serve() As AggregateParameter
			Get
				If _Serve_W Is Nothing Then
					_Serve_W = TearOff.Serve
				End If
				Return _Serve_W
			End Get
		End Property

		Public ReadOnly Property Warmup() As AggregateParameter
			Get
				If _Warmup_W Is Nothing Then
					_Warmup_W = TearOff.Warmup
				End If
				Return _Warmup_W
			End Get
		End Property

		Public ReadOnly Property Consistence() As AggregateParameter
			Get
				If _Consistence_W Is Nothing Then
					_Consistence_W = TearOff.Consistence
				End If
				Return _Consistence_W
			End Get
		End Property

		Public ReadOnly Property Netshot() As AggregateParameter
			Get
				If _Netshot_W Is Nothing Then
					_Netshot_W = TearOff.Netshot
				End If
				Return _Netshot_W
			End Get
		End Property

		Public ReadOnly Property Defensive() As AggregateParameter
			Get
				If _Defensive_W Is Nothing Then
					_Defensive_W = TearOff.Defensive
				End If
				Return _Defensive_W
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter
			Get
				If _Performance_W Is Nothing Then
					_Performance_W = TearOff.Performance
				End If
				Return _Performance_W
			End Get
		End Property

		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				If _PlayerID_W Is Nothing Then
					_PlayerID_W = TearOff.PlayerID
				End If
				Return _PlayerID_W
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter
			Get
				If _PlayerName_W Is Nothing Then
					' PlayerName is a text column, so the aggregate built for it holds the String
					' parameter from Parameters.
					_PlayerName_W = TearOff.PlayerName
				End If
				Return _PlayerName_W
			End Get
		End Property

		Public ReadOnly Property Gender() As AggregateParameter
			Get
				If _Gender_W Is Nothing Then
					_Gender_W = TearOff.Gender
				End If
				Return _Gender_W
			End Get
		End Property

		Public ReadOnly Property Birthday() As AggregateParameter
			Get
				If _Birthday_W Is Nothing Then
					_Birthday_W = TearOff.Birthday
				End If
				Return _Birthday_W
			End Get
		End Property

		Public ReadOnly Property CountryID() As AggregateParameter
			Get
				If _CountryID_W Is Nothing Then
					' CountryID's cache is separate from those of CountryID_1, _2 and _3, so
					' aggregates on different country columns never share a cached parameter.
					_CountryID_W = TearOff.CountryID
				End If
				Return _CountryID_W
			End Get
		End Property

		Public ReadOnly Property Injure() As AggregateParameter
			Get
				If _Injure_W Is Nothing Then
					_Injure_W = TearOff.Injure
				End If
				Return _Injure_W
			End Get
		End Property

		Public ReadOnly Property Retire() As AggregateParameter
			Get
				If _Retire_W Is Nothing Then
					_Retire_W = TearOff.Retire
				End If
				Return _Retire_W
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As AggregateParameter
			Get
				If _PlayerID_1_W Is Nothing Then
					_PlayerID_1_W = TearOff.PlayerID_1
				End If
				Return _PlayerID_1_W
			End Get
		End Property

		Public ReadOnly Property PlayerName_1() As AggregateParameter
			Get
				If _PlayerName_1_W Is Nothing Then
					_PlayerName_1_W = TearOff.PlayerName_1
				End If
				Return _PlayerName_1_W
			End Get
		End Property

		Public ReadOnly Property Gender_1() As AggregateParameter
			Get
				If _Gender_1_W Is Nothing Then
					_Gender_1_W = TearOff.Gender_1
				End If
				Return _Gender_1_W
			End Get
		End Property

		Public ReadOnly Property Birthday_1() As AggregateParameter
			Get
				If _Birthday_1_W Is Nothing Then
					_Birthday_1_W = TearOff.Birthday_1
				End If
				Return _Birthday_1_W
			End Get
		End Property

		Public ReadOnly Property CountryID_1() As AggregateParameter
			Get
				If _CountryID_1_W Is Nothing Then
					_CountryID_1_W = TearOff.CountryID_1
				End If
				Return _CountryID_1_W
			End Get
		End Property

		Public ReadOnly Property Injure_1() As AggregateParameter
			Get
				If _Injure_1_W Is Nothing Then
					_Injure_1_W = TearOff.Injure_1
				End If
				Return _Injure_1_W
			End Get
		End Property

		Public ReadOnly Property Retire_1() As AggregateParameter
			Get
				If _Retire_1_W Is Nothing Then
					' Retire_1 has its own field apart from Retire, so aggregating both columns
					' registers two parameters.
					_Retire_1_W = TearOff.Retire_1
				End If
				Return _Retire_1_W
			End Get
		End Property

		Public ReadOnly Property CountryID_2() As AggregateParameter
			Get
				If _CountryID_2_W Is Nothing Then
					_CountryID_2_W = TearOff.CountryID_2
				End If
				Return _CountryID_2_W
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				If _CountryName_W Is Nothing Then
					_CountryName_W = TearOff.CountryName
				End If
				Return _CountryName_W
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter
			Get
				If _CountryCode_W Is Nothing Then
					_CountryCode_W = TearOff.CountryCode
				End If
				Return _CountryCode_W
			End Get
		End Property

		Public ReadOnly Property CountryID_3() As AggregateParameter
			Get
				If _CountryID_3_W Is Nothing Then
					_CountryID_3_W = TearOff.CountryID_3
				End If
				Return _CountryID_3_W
			End Get
		End Property

		Public ReadOnly Property CountryName_1() As AggregateParameter
			Get
				If _CountryName_1_W Is Nothing Then
					_CountryName_1_W = TearOff.CountryName_1
				End If
				Return _CountryName_1_W
			End Get
		End Property

		Public ReadOnly Property CountryCode_1() As AggregateParameter
			Get
				If _CountryCode_1_W Is Nothing Then
					_CountryCode_1_W = TearOff.CountryCode_1
				End If
				Return _CountryCode_1_W
			End Get
		End Property

		Public ReadOnly Property EndParthner() As AggregateParameter
			Get
				If _EndParthner_W Is Nothing Then
					' EndParthner is the last cached aggregate. A new column needs a property
					' here, a field below and a line in AggregateClauseReset.
					_EndParthner_W = TearOff.EndParthner
				End If
				Return _EndParthner_W
			End Get
		End Property

		''' <summary>
		''' The 34 aggregate cache fields mirror the where fields name for name.
		''' AggregateClauseReset clears them, and FlushData drops them with the whole clause.
		''' </summary>
		Private _MDID_W As AggregateParameter = Nothing
		Private _PlayerID1_W As AggregateParameter = Nothing
		Private _PlayerID2_W As AggregateParameter = Nothing
		Private _Control_W As AggregateParameter = Nothing
		Private _MixCountry_W As AggregateParameter = Nothing
		Private _Speed_W As AggregateParameter = Nothing
		Private _Stamina_W As AggregateParameter = Nothing
		Private _Serve_W As AggregateParameter = Nothing
		Private _Warmup_W As AggregateParameter = Nothing
		Private _Consistence_W As AggregateParameter = Nothing
		Private _Netshot_W As AggregateParameter = Nothing
		Private _Defensive_W As AggregateParameter = Nothing
		Private _Performance_W As AggregateParameter = Nothing
		Private _PlayerID_W As AggregateParameter = Nothing
		Private _PlayerName_W As AggregateParameter = Nothing
		Private _Gender_W As AggregateParameter = Nothing
		Private _Birthday_W As AggregateParameter = Nothing
		Private _CountryID_W As AggregateParameter = Nothing
		Private _Injure_W As AggregateParameter = Nothing
		Private _Retire_W As AggregateParameter = Nothing
		Private _PlayerID_1_W As AggregateParameter = Nothing
		Private _PlayerName_1_W As AggregateParameter = Nothing
		Private _Gender_1_W As AggregateParameter = Nothing
		Private _Birthday_1_W As AggregateParameter = Nothing
		Private _CountryID_1_W As AggregateParameter = Nothing
		Private _Injure_1_W As AggregateParameter = Nothing
		Private _Retire_1_W As AggregateParameter = Nothing
		Private _CountryID_2_W As AggregateParameter = Nothing
		Private _CountryName_W As AggregateParameter = Nothing
		Private _CountryCode_W As AggregateParameter = Nothing
		Private _CountryID_3_W As AggregateParameter = Nothing
		Private _CountryName_1_W As AggregateParameter = Nothing
		Private _CountryCode_1_W As AggregateParameter = Nothing
		''' <summary>
		''' This is the last field, and every field down to here must appear in
		''' AggregateClauseReset.
		''' </summary>
		Private _EndParthner_W As AggregateParameter = Nothing

		''' <summary>
		''' Mirrors WhereClauseReset. The cache and Query are cleared together: clearing only the
		''' cache would leave stale aggregates registered, and flushing only Query would leave
		''' cached parameters that Query no longer holds.
		''' </summary>
		Public Sub AggregateClauseReset()

		' All 34 fields are set to Nothing, one for each column property. A field missing from
		' this list would keep handing back its old aggregate after the reset.
		_MDID_W = Nothing
		_PlayerID1_W = Nothing
		_PlayerID2_W = Nothing
		_Control_W = Nothing
		_MixCountry_W = Nothing
		_Speed_W = Nothing
		_Stamina_W = Nothing
		_Serve_W = Nothing
		_Warmup_W = Nothing
		_Consistence_W = Nothing
		_Netshot_W = Nothing
		_Defensive_W = Nothing
		_Performance_W = Nothing
		_PlayerID_W = Nothing
		_PlayerName_W = Nothing
		_Gender_W = Nothing
		_Birthday_W = Nothing
		_CountryID_W = Nothing
		_Injure_W = Nothing
		_Retire_W = Nothing
		_PlayerID_1_W = Nothing
		_PlayerName_1_W = Nothing
		_Gender_1_W = Nothing
		_Birthday_1_W = Nothing
		_CountryID_1_W = Nothing
		_Injure_1_W = Nothing
		_Retire_1_W = Nothing
		_CountryID_2_W = Nothing
		_CountryName_W = Nothing
		_CountryCode_W = Nothing
		_CountryID_3_W = Nothing
		_CountryName_1_W = Nothing
		_CountryCode_1_W = Nothing
		_EndParthner_W = Nothing
			' This also removes aggregates added through TearOff, which no cache field holds.
			Me._entity.Query.FlushAggregateParameters()

		End Sub
	
		''' <summary>
		''' The entity whose Query receives the aggregates. TearOffAggregateParameter reads it
		''' through its clause reference.
		''' </summary>
		Private _entity As BusinessEntity
		''' <summary>
		''' AggregateClauseReset does not clear this field. It holds no aggregates itself, only the
		''' clause reference.
		''' </summary>
		Private _tearOff As TearOffAggregateParameter

    ''' <summary>
    ''' Builds and registers a new AggregateParameter on every property read. Unlike the where
    ''' tear-off, no operand is passed.
    ''' </summary>
    Public class TearOffAggregateParameter

		''' <summary>
		''' This only stores the owning clause; aggregates are registered when a property is read,
		''' not here.
		''' </summary>
		Public Sub New(ByVal clause As AggregateClause)
			Me._clause = clause
		End Sub
		
	
		''' <summary>
		''' The local is named where but holds an aggregate parameter. It is registered on Query
		''' before being returned.
		''' </summary>
		Public ReadOnly Property MDID() As AggregateParameter
			Get
				' The constructor gets only the column name and a fresh parameter. No aggregate
				' function is chosen on this line.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MDID, Parameters.MDID)
				' AddAggregateParameter runs on every read, so each read adds one more aggregate
				' on MDID.
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID1, Parameters.PlayerID1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID2() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID2, Parameters.PlayerID2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Control() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Control, Parameters.Control)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property MixCountry() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.MixCountry, Parameters.MixCountry)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Speed() As AggregateParameter
			Get
				' Speed's aggregate holds an Int64 parameter, like the other skill columns.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Speed, Parameters.Speed)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Stamina() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Stamina, Parameters.Stamina)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Serve() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Serve, Parameters.Serve)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Warmup() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Warmup, Parameters.Warmup)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Consistence() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Consistence, Parameters.Consistence)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Netshot() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Netshot, Parameters.Netshot)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Defensive() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Defensive, Parameters.Defensive)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Performance() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Performance, Parameters.Performance)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID, Parameters.PlayerID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName() As AggregateParameter
			Get
				' PlayerName's aggregate holds the String parameter, since the column is text.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName, Parameters.PlayerName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Gender() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender, Parameters.Gender)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Birthday() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday, Parameters.Birthday)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID, Parameters.CountryID)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Injure() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure, Parameters.Injure)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Retire() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire, Parameters.Retire)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerID_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerID_1, Parameters.PlayerID_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property PlayerName_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.PlayerName_1, Parameters.PlayerName_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Gender_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Gender_1, Parameters.Gender_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Birthday_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Birthday_1, Parameters.Birthday_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID_1, Parameters.CountryID_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Injure_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Injure_1, Parameters.Injure_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property Retire_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.Retire_1, Parameters.Retire_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_2() As AggregateParameter
			Get
				' CountryID_2 gets its own parameter, separate from the other three CountryID
				' columns.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID_2, Parameters.CountryID_2)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName, Parameters.CountryName)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode, Parameters.CountryCode)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryID_3() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryID_3, Parameters.CountryID_3)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryName_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryName_1, Parameters.CountryName_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property CountryCode_1() As AggregateParameter
			Get
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.CountryCode_1, Parameters.CountryCode_1)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property

		Public ReadOnly Property EndParthner() As AggregateParameter
			Get
				' EndParthner is the last tear-off property. It pairs ColumnNames.EndParthner with
				' Parameters.EndParthner.
				Dim where As AggregateParameter = New AggregateParameter(ColumnNames.EndParthner, Parameters.EndParthner)
				Me._clause._entity.Query.AddAggregateParameter(where)
				Return where
			End Get
		End Property


			''' <summary>
			''' Reference back to the owning clause, used only to reach the entity's Query.
			''' </summary>
			Private _clause as AggregateClause
		End Class
	End Class
#End Region	

	''' <summary>
	''' QuerySource and MappingName both name the view V_MD and must match its name in the SQLite
	''' database.
	''' </summary>
	Public Sub New() 
		' QuerySource names what the entity's Query reads from; it is set before Where, Aggregate
		' or LoadAll can be used.
		Me.QuerySource = "V_MD"
		Me.MappingName = "V_MD"
	End Sub

	''' <summary>
	''' Only calls the base. A row added here has no insert command behind it, since
	''' GetInsertCommand returns Nothing.
	''' </summary>
	Public Overrides Sub AddNew()
		' No column gets a value after the base call, so a new row starts with whatever the base
		' AddNew gives it.
		MyBase.AddNew()
				
	End Sub
	
	''' <summary>
	''' Dropping both clause objects makes the next read of Where or Aggregate build new ones with
	''' empty caches. Without this, parameters cached before the flush could be handed back after
	''' it.
	''' </summary>
	Public Overrides Sub FlushData()
		' Dropping the WhereClause also drops its TearOffWhereParameter and all 34 cached
		' conditions; WhereClauseReset is not called here.
		Me._whereClause = nothing
		' The aggregate clause is dropped the same way, so the next read of Aggregate builds a new
		' AggregateClause.
		Me._aggregateClause = nothing		
		' The base flush runs after both clause references are cleared; neither clause is reset on
		' its own.
		MyBase.FlushData()
	End Sub
		
	''' <summary>
	''' Loads through Query with "AND" as its argument. Where parameters added through Where are
	''' registered on this same Query. Call Where.WhereClauseReset first when every row of the view
	''' is wanted.
	''' </summary>
	Public Function LoadAll() As Boolean
        ' The result of Query.Load is returned unchanged, and this method adds no check of its
        ' own.
        Return MyBase.Query.Load("AND")
    End Function

	''' <summary>
	''' Returns Nothing because the view is read-only. Changes made through the property setters
	''' have no insert command to carry them to the database.
	''' </summary>
	Protected Overrides Function GetInsertCommand() As IDbCommand
		' Any base code that asks for an insert command receives Nothing from here.
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing for the same reason. Values changed through the setters have no update
	''' command behind them.
	''' </summary>
	Protected Overrides Function GetUpdateCommand() As IDbCommand
		' Any base code that asks for an update command receives Nothing here as well.
		Return Nothing
	End Function
	
	''' <summary>
	''' Returns Nothing, so no delete command exists for rows of this view.
	''' </summary>
	Protected Overrides Function GetDeleteCommand() As IDbCommand
		' The delete command is Nothing too, so all three write commands are Nothing.
		Return Nothing
	End Function

	''' <summary>
	''' Holds the WhereClause built by Where. It is Nothing before the first read and again after
	''' FlushData.
	''' </summary>
	Private _whereClause As WhereClause
	''' <summary>
	''' Created on first read and kept until FlushData drops it. Its cached column parameters live
	''' exactly as long as it does.
	''' </summary>
	Public ReadOnly Property Where() As WhereClause
		Get
			' This null test alone decides between building a clause and reusing one. FlushData
			' setting the field back to Nothing is what makes the next read build a fresh clause.
			If _whereClause Is Nothing Then
				' The clause is given Me, so its conditions register on this entity's Query.
				_whereClause = New WhereClause(Me)
			End If
	
			Return _whereClause
		End Get
	End Property

	''' <summary>
	''' Holds the AggregateClause. It is Nothing until Aggregate is first read and again after
	''' FlushData.
	''' </summary>
	Private _aggregateClause As AggregateClause
	''' <summary>
	''' Same lifetime as Where: built on first read and dropped by FlushData.
	''' </summary>
	Public ReadOnly Property Aggregate() As AggregateClause
		Get
			If _aggregateClause Is Nothing Then
				' Passing Me makes the aggregates register on this entity's Query.
				_aggregateClause = New AggregateClause(Me)
			End If

			Return _aggregateClause
		End Get
	End Property	

	''' <summary>
	''' Typed access to the current row. These getters call GetLong or GetString with no null check.
	''' For a column that may hold null, read the s_ form, which checks IsColumnNull first.
	''' </summary>
	Public Overridable Property MDID As Long
		Get
			' The key is ColumnNames.MDID. This getter returns the value as a Long through
			' GetLong, while s_MDID returns the same column as text.
			Return MyBase.GetLong(ColumnNames.MDID)
		End Get
		Set(ByVal Value As Long)
			' Setting MDID = 0 stores 0, not null. A typed Long setter cannot write null; only the
			' s_MDID setter with an empty string can.
			MyBase.SetLong(ColumnNames.MDID, Value)            
		End Set
	End Property

	Public Overridable Property PlayerID1 As Long
		Get
			' PlayerID1 and PlayerID2 read different columns, and each getter passes its own
			' constant.
			Return MyBase.GetLong(ColumnNames.PlayerID1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID1, Value)            
		End Set
	End Property

	Public Overridable Property PlayerID2 As Long
		Get
			Return MyBase.GetLong(ColumnNames.PlayerID2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID2, Value)            
		End Set
	End Property

	''' <summary>
	''' Control is text-typed, unlike the integer columns around it, matching DbType.String in
	''' Parameters.
	''' </summary>
	Public Overridable Property Control As String
		Get
			' GetString is used here, not GetLong, because Control is a text column.
			Return MyBase.GetString(ColumnNames.Control)
		End Get
		Set(ByVal Value As String)
			' Setting Control to String.Empty through this setter passes it on to SetString. Only
			' s_Control turns an empty string into null.
			MyBase.SetString(ColumnNames.Control, Value)            
		End Set
	End Property

	Public Overridable Property MixCountry As Long
		Get
			' MixCountry is read through GetLong, like the ID columns.
			Return MyBase.GetLong(ColumnNames.MixCountry)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.MixCountry, Value)            
		End Set
	End Property

	Public Overridable Property Speed As Long
		Get
			' Speed and s_Speed read the same column, one as a Long and one as text.
			Return MyBase.GetLong(ColumnNames.Speed)
		End Get
		Set(ByVal Value As Long)
			' Example: assigning Speed = 12 stores 12 through SetLong, and s_Speed then reads it
			' back as text through GetLongAsString.
			MyBase.SetLong(ColumnNames.Speed, Value)            
		End Set
	End Property

	Public Overridable Property Stamina As Long
		Get
			Return MyBase.GetLong(ColumnNames.Stamina)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Stamina, Value)            
		End Set
	End Property

	Public Overridable Property Serve As Long
		Get
			Return MyBase.GetLong(ColumnNames.Serve)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Serve, Value)            
		End Set
	End Property

	Public Overridable Property Warmup As Long
		Get
			Return MyBase.GetLong(ColumnNames.Warmup)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Warmup, Value)            
		End Set
	End Property

	Public Overridable Property Consistence As Long
		Get
			Return MyBase.GetLong(ColumnNames.Consistence)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Consistence, Value)            
		End Set
	End Property

	Public Overridable Property Netshot As Long
		Get
			Return MyBase.GetLong(ColumnNames.Netshot)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Netshot, Value)            
		End Set
	End Property

	Public Overridable Property Defensive As Long
		Get
			Return MyBase.GetLong(ColumnNames.Defensive)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Defensive, Value)            
		End Set
	End Property

	Public Overridable Property Performance As Long
		Get
			' Performance is read as a Long with no null check; use s_Performance when the column
			' may be null.
			Return MyBase.GetLong(ColumnNames.Performance)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Performance, Value)            
		End Set
	End Property

	Public Overridable Property PlayerID As Long
		Get
			' The key is ColumnNames.PlayerID, not PlayerID1 or PlayerID_1.
			Return MyBase.GetLong(ColumnNames.PlayerID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID, Value)            
		End Set
	End Property

	Public Overridable Property PlayerName As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName)
		End Get
		Set(ByVal Value As String)
			' Nothing or empty text given to this setter goes straight to SetString and is not
			' turned into null.
			MyBase.SetString(ColumnNames.PlayerName, Value)            
		End Set
	End Property

	Public Overridable Property Gender As String
		Get
			Return MyBase.GetString(ColumnNames.Gender)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Gender, Value)            
		End Set
	End Property

	''' <summary>
	''' Birthday is held as a String, not a date. Any parsing or date arithmetic is left to the
	''' caller.
	''' </summary>
	Public Overridable Property Birthday As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday)
		End Get
		Set(ByVal Value As String)
			' The Birthday setter takes any string, and no format is checked here.
			MyBase.SetString(ColumnNames.Birthday, Value)            
		End Set
	End Property

	Public Overridable Property CountryID As Long
		Get
			' CountryID is one of four country ID properties, and each passes its own constant.
			Return MyBase.GetLong(ColumnNames.CountryID)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID, Value)            
		End Set
	End Property

	Public Overridable Property Injure As Long
		Get
			' Injure is read as a Long through GetLong.
			Return MyBase.GetLong(ColumnNames.Injure)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Injure, Value)            
		End Set
	End Property

	Public Overridable Property Retire As Long
		Get
			Return MyBase.GetLong(ColumnNames.Retire)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Retire, Value)            
		End Set
	End Property

	Public Overridable Property PlayerID_1 As Long
		Get
			' PlayerID_1 reads the underscore column, not PlayerID1.
			Return MyBase.GetLong(ColumnNames.PlayerID_1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.PlayerID_1, Value)            
		End Set
	End Property

	Public Overridable Property PlayerName_1 As String
		Get
			Return MyBase.GetString(ColumnNames.PlayerName_1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.PlayerName_1, Value)            
		End Set
	End Property

	Public Overridable Property Gender_1 As String
		Get
			' Gender_1 is a text column read through GetString, like Gender.
			Return MyBase.GetString(ColumnNames.Gender_1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Gender_1, Value)            
		End Set
	End Property

	Public Overridable Property Birthday_1 As String
		Get
			Return MyBase.GetString(ColumnNames.Birthday_1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.Birthday_1, Value)            
		End Set
	End Property

	Public Overridable Property CountryID_1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.CountryID_1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID_1, Value)            
		End Set
	End Property

	Public Overridable Property Injure_1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.Injure_1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Injure_1, Value)            
		End Set
	End Property

	Public Overridable Property Retire_1 As Long
		Get
			Return MyBase.GetLong(ColumnNames.Retire_1)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.Retire_1, Value)            
		End Set
	End Property

	Public Overridable Property CountryID_2 As Long
		Get
			' CountryID_2 is read as a Long, keyed by its own constant.
			Return MyBase.GetLong(ColumnNames.CountryID_2)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID_2, Value)            
		End Set
	End Property

	Public Overridable Property CountryName As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryName, Value)            
		End Set
	End Property

	Public Overridable Property CountryCode As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode, Value)            
		End Set
	End Property

	Public Overridable Property CountryID_3 As Long
		Get
			' CountryID_3 is read the same way under its own key.
			Return MyBase.GetLong(ColumnNames.CountryID_3)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.CountryID_3, Value)            
		End Set
	End Property

	Public Overridable Property CountryName_1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryName_1)
		End Get
		Set(ByVal Value As String)
			' CountryName_1 is written as text through SetString, with no conversion to null.
			MyBase.SetString(ColumnNames.CountryName_1, Value)            
		End Set
	End Property

	Public Overridable Property CountryCode_1 As String
		Get
			Return MyBase.GetString(ColumnNames.CountryCode_1)
		End Get
		Set(ByVal Value As String)
			MyBase.SetString(ColumnNames.CountryCode_1, Value)            
		End Set
	End Property

	Public Overridable Property EndParthner As Long
		Get
			' EndParthner is read as a Long through GetLong.
			Return MyBase.GetLong(ColumnNames.EndParthner)
		End Get
		Set(ByVal Value As Long)
			MyBase.SetLong(ColumnNames.EndParthner, Value)            
		End Set
	End Property


	''' <summary>
	''' Text form of MDID. A null column reads as String.Empty instead of going through GetLong.
	''' This makes the s_ properties the way to read columns that may be null.
	''' </summary>
	Public Overridable Property s_MDID As String
		Get
			' IsColumnNull is checked before any conversion, so a null MDID never reaches
			' GetLongAsString.
			If Me.IsColumnNull(ColumnNames.MDID) then
				Return String.Empty				
			Else
				' Only non-null values reach this line, and the text returned is what
				' GetLongAsString makes of the stored value.
				Return MyBase.GetLongAsString(ColumnNames.MDID)
			End If
		End Get
		Set(ByVal Value As String)
			' Under VB string comparison, Nothing compares equal to String.Empty, so either one
			' makes the column null. An empty value cannot be stored through this setter. For text
			' columns, an empty string round-trips as null and reads back as String.Empty.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MDID)
			Else
				' The parsed Long is assigned through the Overridable MDID property. A derived
				' class that overrides MDID therefore also sees values set as text. Example:
				' s_MDID = "42" ends with MDID = 42, and s_MDID = "" leaves the column null.
				Me.MDID = MyBase.SetLongAsString(ColumnNames.MDID, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerID1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID1) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID1)
			End If
		End Get
		Set(ByVal Value As String)
			' Worked example: s_PlayerID1 = "" and s_PlayerID1 = Nothing both take this branch and
			' null the column, while s_PlayerID1 = "7" takes the Else branch.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID1)
			Else
				' The converted value is assigned through the PlayerID1 property, so it ends up in
				' SetLong like any typed assignment.
				Me.PlayerID1 = MyBase.SetLongAsString(ColumnNames.PlayerID1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerID2 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID2) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID2)
			Else
				' PlayerID2 is set from text the same way, converted by SetLongAsString and then
				' assigned through the PlayerID2 property.
				Me.PlayerID2 = MyBase.SetLongAsString(ColumnNames.PlayerID2, Value)				
			End If         
		End Set
	End Property

	''' <summary>
	''' For text columns, the s_ form differs from the typed property only in null handling. Null
	''' reads as String.Empty, and String.Empty or Nothing writes null.
	''' </summary>
	Public Overridable Property s_Control As String
		Get
			If Me.IsColumnNull(ColumnNames.Control) then
				Return String.Empty				
			Else
				' GetStringAsString is used, not GetLongAsString, since Control is text.
				Return MyBase.GetStringAsString(ColumnNames.Control)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Control)
			Else
				' The value returned by SetStringAsString is written back through the Overridable
				' Control property. An override of Control therefore applies to text input too.
				Me.Control = MyBase.SetStringAsString(ColumnNames.Control, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_MixCountry As String
		Get
			If Me.IsColumnNull(ColumnNames.MixCountry) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.MixCountry)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.MixCountry)
			Else
				' MixCountry text is converted by SetLongAsString and then assigned through the
				' MixCountry property.
				Me.MixCountry = MyBase.SetLongAsString(ColumnNames.MixCountry, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Speed As String
		Get
			If Me.IsColumnNull(ColumnNames.Speed) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Speed)
			End If
		End Get
		Set(ByVal Value As String)
			' A single space is not String.Empty, so s_Speed = " " takes the Else branch and goes
			' to SetLongAsString instead of nulling the column.
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Speed)
			Else
				' No numeric check is made before SetLongAsString, so what happens to text that is
				' not a number is decided there.
				Me.Speed = MyBase.SetLongAsString(ColumnNames.Speed, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Stamina As String
		Get
			If Me.IsColumnNull(ColumnNames.Stamina) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Stamina)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Stamina)
			Else
				' Stamina follows the same path: empty or Nothing writes null, and any other text
				' goes through SetLongAsString into the Stamina property.
				Me.Stamina = MyBase.SetLongAsString(ColumnNames.Stamina, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Serve As String
		Get
			If Me.IsColumnNull(ColumnNames.Serve) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Serve)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Serve)
			Else
				' Serve's converted value is assigned through the Overridable Serve property.
				Me.Serve = MyBase.SetLongAsString(ColumnNames.Serve, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Warmup As String
		Get
			If Me.IsColumnNull(ColumnNames.Warmup) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Warmup)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Warmup)
			Else
				' Warmup text is converted and assigned through the Warmup property; an override
				' of Warmup sees it.
				Me.Warmup = MyBase.SetLongAsString(ColumnNames.Warmup, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Consistence As String
		Get
			If Me.IsColumnNull(ColumnNames.Consistence) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Consistence)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Consistence)
			Else
				' Consistence text is converted by SetLongAsString before it reaches the typed
				' property.
				Me.Consistence = MyBase.SetLongAsString(ColumnNames.Consistence, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Netshot As String
		Get
			If Me.IsColumnNull(ColumnNames.Netshot) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Netshot)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Netshot)
			Else
				' Netshot is set from text through the same SetLongAsString path.
				Me.Netshot = MyBase.SetLongAsString(ColumnNames.Netshot, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Defensive As String
		Get
			If Me.IsColumnNull(ColumnNames.Defensive) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Defensive)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Defensive)
			Else
				' Defensive text is converted and written through the Defensive property.
				Me.Defensive = MyBase.SetLongAsString(ColumnNames.Defensive, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Performance As String
		Get
			If Me.IsColumnNull(ColumnNames.Performance) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Performance)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Performance)
			Else
				' Performance set as "" becomes null here, while Performance = 0 through the typed
				' setter stores 0.
				Me.Performance = MyBase.SetLongAsString(ColumnNames.Performance, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerID As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID) then
				Return String.Empty				
			Else
				' The PlayerID text form is produced only when the column is not null.
				Return MyBase.GetLongAsString(ColumnNames.PlayerID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID)
			Else
				Me.PlayerID = MyBase.SetLongAsString(ColumnNames.PlayerID, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerName As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName)
			Else
				' SetStringAsString's result is written through PlayerName, which passes it on to
				' SetString.
				Me.PlayerName = MyBase.SetStringAsString(ColumnNames.PlayerName, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Gender As String
		Get
			If Me.IsColumnNull(ColumnNames.Gender) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.Gender)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Gender)
			Else
				' Gender text other than empty goes through SetStringAsString and the Gender
				' property.
				Me.Gender = MyBase.SetStringAsString(ColumnNames.Gender, Value)				
			End If         
		End Set
	End Property

	''' <summary>
	''' A cleared birthday is stored as null and reads back as String.Empty, the same as one that
	''' was never set.
	''' </summary>
	Public Overridable Property s_Birthday As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Birthday)
			Else
				' Birthday text passes through SetStringAsString and the Birthday property, and no
				' date format is checked on the way.
				Me.Birthday = MyBase.SetStringAsString(ColumnNames.Birthday, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryID As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID)
			Else
				' CountryID set as text is converted by SetLongAsString and assigned through the
				' CountryID property.
				Me.CountryID = MyBase.SetLongAsString(ColumnNames.CountryID, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Injure As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Injure)
			Else
				' s_Injure = "0" stores 0, while s_Injure = "" stores null. On reading back, only
				' the null one returns String.Empty through the IsColumnNull branch.
				Me.Injure = MyBase.SetLongAsString(ColumnNames.Injure, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Retire As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Retire)
			Else
				' Retire text is converted and assigned through the Retire property.
				Me.Retire = MyBase.SetLongAsString(ColumnNames.Retire, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerID_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerID_1) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.PlayerID_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerID_1)
			Else
				' PlayerID_1 text goes to the underscore column through its own property.
				Me.PlayerID_1 = MyBase.SetLongAsString(ColumnNames.PlayerID_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_PlayerName_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.PlayerName_1) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.PlayerName_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.PlayerName_1)
			Else
				' PlayerName_1 text goes through SetStringAsString and then the PlayerName_1
				' property.
				Me.PlayerName_1 = MyBase.SetStringAsString(ColumnNames.PlayerName_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Gender_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Gender_1) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.Gender_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Gender_1)
			Else
				' Gender_1 text follows the same path as Gender, under its own key.
				Me.Gender_1 = MyBase.SetStringAsString(ColumnNames.Gender_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Birthday_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Birthday_1) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.Birthday_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Birthday_1)
			Else
				' Birthday_1 text is stored as given after SetStringAsString, with no date check.
				Me.Birthday_1 = MyBase.SetStringAsString(ColumnNames.Birthday_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryID_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID_1) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID_1)
			Else
				' CountryID_1 text is converted by SetLongAsString and assigned through its
				' property.
				Me.CountryID_1 = MyBase.SetLongAsString(ColumnNames.CountryID_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Injure_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Injure_1) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Injure_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Injure_1)
			Else
				' Injure_1 set as "" becomes null, and any other text goes through
				' SetLongAsString.
				Me.Injure_1 = MyBase.SetLongAsString(ColumnNames.Injure_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_Retire_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.Retire_1) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.Retire_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.Retire_1)
			Else
				' Retire_1 is assigned through the Overridable Retire_1 property after conversion.
				Me.Retire_1 = MyBase.SetLongAsString(ColumnNames.Retire_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryID_2 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID_2) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID_2)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID_2)
			Else
				' CountryID_2 text goes through SetLongAsString into the CountryID_2 property.
				Me.CountryID_2 = MyBase.SetLongAsString(ColumnNames.CountryID_2, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryName As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName)
			Else
				' CountryName text other than empty is written through the CountryName property.
				Me.CountryName = MyBase.SetStringAsString(ColumnNames.CountryName, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryCode As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode)
			Else
				' CountryCode text is passed through SetStringAsString and the CountryCode
				' property.
				Me.CountryCode = MyBase.SetStringAsString(ColumnNames.CountryCode, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryID_3 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryID_3) then
				Return String.Empty				
			Else
				Return MyBase.GetLongAsString(ColumnNames.CountryID_3)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryID_3)
			Else
				' CountryID_3 text is converted and assigned under its own key.
				Me.CountryID_3 = MyBase.SetLongAsString(ColumnNames.CountryID_3, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryName_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryName_1) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryName_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryName_1)
			Else
				' CountryName_1 text goes through SetStringAsString and the CountryName_1
				' property.
				Me.CountryName_1 = MyBase.SetStringAsString(ColumnNames.CountryName_1, Value)				
			End If         
		End Set
	End Property

	Public Overridable Property s_CountryCode_1 As String
		Get
			If Me.IsColumnNull(ColumnNames.CountryCode_1) then
				Return String.Empty				
			Else
				Return MyBase.GetStringAsString(ColumnNames.CountryCode_1)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.CountryCode_1)
			Else
				' CountryCode_1 text is written through its own property.
				Me.CountryCode_1 = MyBase.SetStringAsString(ColumnNames.CountryCode_1, Value)				
			End If         
		End Set
	End Property

	''' <summary>
	''' Like the other text properties, a null column reads as String.Empty, and setting
	''' String.Empty makes it null again.
	''' </summary>
	Public Overridable Property s_EndParthner As String
		Get
			If Me.IsColumnNull(ColumnNames.EndParthner) then
				Return String.Empty				
			Else
				' A non-null EndParthner is returned as text through GetLongAsString.
				Return MyBase.GetLongAsString(ColumnNames.EndParthner)
			End If
		End Get
		Set(ByVal Value As String)
			If String.Empty = value Then
				Me.SetColumnNull(ColumnNames.EndParthner)
			Else
				' EndParthner text is converted by SetLongAsString and assigned through the
				' EndParthner property.
				Me.EndParthner = MyBase.SetLongAsString(ColumnNames.EndParthner, Value)				
			End If         
		End Set
	End Property


End Class
