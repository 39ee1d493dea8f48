' Extends the typed PlayerInfoRow of the BF2DS data set with strongly typed accessors for
' per-vehicle and per-weapon statistic columns. Each property reads and writes one column of the
' row through the column objects held by tablePlayerInfo. Two read policies are used. The String
' time and Single accuracy properties convert the stored object and turn an InvalidCastException,
' such as the one raised for DBNull, into a StrongTypingException, while every Long count property
' asks its Is...Null check first and returns 0 for a null column. Setters of both kinds write the
' value straight into the row with no checks, and each numbered index is its own property and
' column.
Imports System
Imports System.Runtime.Serialization.Formatters.Soap
Imports System.Data


Partial Public Class BF2DS
    Inherits DataSet
    
    Partial Public Class PlayerInfoRow
        Inherits DataRow
        
		'// Time_using_vehicles
		Public Property _Time_using_vehicle_0() As String
			Get
				' Reading is wrapped because CType from a DBNull cell to String raises
				' InvalidCastException; the catch below gives callers one exception type for a
				' missing value instead of a raw cast failure.
				Try
					' CType on the Object from the row indexer uses Visual Basic runtime
					' conversion, so a stored number would come back as its text; the value is
					' returned as stored, with no parsing into a time span or number.
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_0Column),String)
				Catch e As InvalidCastException
					' Any InvalidCastException lands here, not only one caused by DBNull, and it
					' is kept as the inner exception so the underlying cause stays visible to
					' whoever catches the StrongTypingException.
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				' The setter writes whatever string it is given with no format check, so any later
				' reader must accept the text exactly as written.
				Me(Me.tablePlayerInfo._Time_using_vehicle_0Column) = Value
			End Set
		End Property

		''' <summary>
		''' Each vehicle index has its own property and column rather than an indexed lookup, so
		''' adding an index means adding a property here and a matching column member on
		''' tablePlayerInfo.
		''' </summary>
		Public Property _Time_using_vehicle_1() As String
			Get
				Try
					' Getters keep no cached copy; each read converts the current cell again, so a
					' change made through the row indexer is seen on the next read.
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_1Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_1Column) = Value
			End Set
		End Property

		Public Property _Time_using_vehicle_2() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_2Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_2Column) = Value
			End Set
		End Property

		Public Property _Time_using_vehicle_3() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_3Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_3Column) = Value
			End Set
		End Property

		Public Property _Time_using_vehicle_4() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_4Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_4Column) = Value
			End Set
		End Property

		Public Property _Time_using_vehicle_5() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_5Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_5Column) = Value
			End Set
		End Property

		Public Property _Time_using_vehicle_6() As String
			Get
				Try
					' Index 6 is the last vehicle time property, giving seven slots numbered 0 to
					' 6, the same range the other vehicle groups use.
					Return CType(Me(Me.tablePlayerInfo._Time_using_vehicle_6Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_vehicle_6Column) = Value
			End Set
		End Property

		' //  Kills with vehicles
		Public Property _kills_with_vehicle_0() As Long
			Get
				' Count getters test for null before reading, so a null column reads as 0 instead
				' of throwing; for example, row._kills_with_vehicle_0 += 1 on a null column reads
				' 0 and then stores 1, which lets counters be incremented without first
				' initialising them.
				If (Me.Is_kills_with_vehicle_0Null) Then
					Return 0
				Else
					' Reached only for a non-null value; CType converts the boxed value to Long,
					' and a value that cannot convert raises an InvalidCastException that, unlike
					' in the time and accuracy getters, is not caught here.
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_0Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				' Value is a Long and so can never be DBNull; storing 0 makes the column non-null,
				' yet the getter returns 0 in both cases, so a caller that must tell no data from
				' a real zero has to use the Is...Null check instead of this property.
				Me(Me.tablePlayerInfo._kills_with_vehicle_0Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_1() As Long
			Get
				If (Me.Is_kills_with_vehicle_1Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_1Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_1Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_2() As Long
			Get
				If (Me.Is_kills_with_vehicle_2Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_2Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_2Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_3() As Long
			Get
				If (Me.Is_kills_with_vehicle_3Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_3Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_3Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_4() As Long
			Get
				If (Me.Is_kills_with_vehicle_4Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_4Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_4Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_5() As Long
			Get
				If (Me.Is_kills_with_vehicle_5Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_5Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_5Column) = Value
			End Set
		End Property

		Public Property _kills_with_vehicle_6() As Long
			Get
				If (Me.Is_kills_with_vehicle_6Null) Then
					Return 0
				Else
					' Last of the seven vehicle kill slots, 0 to 6, matching the vehicle time and
					' accuracy groups index for index.
					Return CType(Me(Me.tablePlayerInfo._kills_with_vehicle_6Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_vehicle_6Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_0() As Long
			Get
				' Deaths use the same zero default as kills, so summing over indexes 0 to 6 works
				' even when some columns were never written; stored values 1 and 2 plus a null
				' slot read as 1, 2 and 0 and sum to 3.
				If (Me.Is_deaths_by_vehicle_0Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_0Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				' Negative values are stored as given; no range check guards the count.
				Me(Me.tablePlayerInfo._deaths_by_vehicle_0Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_1() As Long
			Get
				If (Me.Is_deaths_by_vehicle_1Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_1Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_1Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_2() As Long
			Get
				If (Me.Is_deaths_by_vehicle_2Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_2Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_2Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_3() As Long
			Get
				If (Me.Is_deaths_by_vehicle_3Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_3Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_3Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_4() As Long
			Get
				If (Me.Is_deaths_by_vehicle_4Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_4Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_4Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_5() As Long
			Get
				If (Me.Is_deaths_by_vehicle_5Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_5Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_5Column) = Value
			End Set
		End Property

		Public Property _deaths_by_vehicle_6() As Long
			Get
				If (Me.Is_deaths_by_vehicle_6Null) Then
					Return 0
				Else
					' Reached only when Is_deaths_by_vehicle_6Null reports that a value is
					' present.
					Return CType(Me(Me.tablePlayerInfo._deaths_by_vehicle_6Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._deaths_by_vehicle_6Column) = Value
			End Set
		End Property

		' // Accuracy with vehciles
		Public Property _Accuracy_with_vehicle_0() As Single
			Get
				' Accuracy follows the throwing pattern of the time properties, not the zero
				' default of the counts, so an unset accuracy surfaces as a StrongTypingException
				' instead of reading as 0; callers summing accuracies must check for null first.
				Try
					' CType to Single goes through runtime conversion, so a stored Double or
					' numeric text is narrowed to Single, which keeps only about seven significant
					' digits.
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_0Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				' No clamping or range check is applied; the Single is stored exactly as passed.
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_0Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_1() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_1Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_1Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_2() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_2Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_2Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_3() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_3Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_3Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_4() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_4Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_4Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_5() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_5Column),Single)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_5Column) = Value
			End Set
		End Property

		Public Property _Accuracy_with_vehicle_6() As Single
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Accuracy_with_vehicle_6Column),Single)
				Catch e As InvalidCastException
					' Same wrapping as in the time getters; the inner exception keeps the original
					' cast failure.
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As Single)
				Me(Me.tablePlayerInfo._Accuracy_with_vehicle_6Column) = Value
			End Set
		End Property

		' // Road kills
		Public Property _roadkills_with_vehicle_0() As Long
			Get
				' Road kill counts share the zero default of the other counts, so an unwritten
				' slot reads as 0.
				If (Me.Is_roadkills_with_vehicle_0Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_0Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_0Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_1() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_1Null) Then
					Return 0
				Else
					' Read only after the null check has reported a stored value.
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_1Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_1Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_2() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_2Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_2Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_2Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_3() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_3Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_3Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_3Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_4() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_4Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_4Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_4Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_5() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_5Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_5Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_5Column) = Value
			End Set
		End Property

		Public Property _roadkills_with_vehicle_6() As Long
			Get
				If (Me.Is_roadkills_with_vehicle_6Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._roadkills_with_vehicle_6Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._roadkills_with_vehicle_6Column) = Value
			End Set
		End Property

		''' <summary>
		''' This un-indexed property reads and writes its own column; nothing here derives it from
		''' the seven indexed road kill properties or keeps them in step, so updating one leaves the
		''' others unchanged.
		''' </summary>
		Public Property Road_kill_with_vehicle_() As Long
			Get
				' Same null-to-zero rule as the indexed road kill getters.
				If (Me.IsRoad_kill_with_vehicle_Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo.Road_kill_with_vehicle_Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo.Road_kill_with_vehicle_Column) = Value
			End Set
		End Property

		' // Weapon Tracking
		Public Property _Time_using_weapon_0() As String
			Get
				' Weapon time uses the throwing pattern, so reading a never-written weapon time
				' raises StrongTypingException while reading an unwritten weapon kill count
				' returns 0.
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_0Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_0Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_1() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_1Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_1Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_2() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_2Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_2Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_3() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_3Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_3Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_4() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_4Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_4Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_5() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_5Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_5Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_6() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_6Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_6Column) = Value
			End Set
		End Property

		''' <summary>
		''' Weapon time indexes run past the vehicle range up to 12, thirteen slots in all; code
		''' looping over weapons has to use 0 to 12 for times but 0 to 10 for weapon kills.
		''' </summary>
		Public Property _Time_using_weapon_7() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_7Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_7Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_8() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_8Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_8Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_9() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_9Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_9Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_10() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_10Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_10Column) = Value
			End Set
		End Property

		Public Property _Time_using_weapon_11() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_11Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_11Column) = Value
			End Set
		End Property

		''' <summary>
		''' Index 12 is the highest weapon time property; no weapon kill property exists for indexes
		''' 11 and 12.
		''' </summary>
		Public Property _Time_using_weapon_12() As String
			Get
				Try
					Return CType(Me(Me.tablePlayerInfo._Time_using_weapon_12Column),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set(ByVal Value As String)
				Me(Me.tablePlayerInfo._Time_using_weapon_12Column) = Value
			End Set
		End Property

		' // Kills with weapon 
		Public Property _kills_with_weapon_0() As Long
			Get
				' Weapon kills use the zero default, so a sum over indexes 0 to 10 treats
				' unwritten slots as 0.
				If (Me.Is_kills_with_weapon_0Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_0Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_0Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_1() As Long
			Get
				If (Me.Is_kills_with_weapon_1Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_1Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_1Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_2() As Long
			Get
				If (Me.Is_kills_with_weapon_2Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_2Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_2Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_3() As Long
			Get
				If (Me.Is_kills_with_weapon_3Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_3Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_3Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_4() As Long
			Get
				If (Me.Is_kills_with_weapon_4Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_4Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_4Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_5() As Long
			Get
				If (Me.Is_kills_with_weapon_5Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_5Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_5Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_6() As Long
			Get
				If (Me.Is_kills_with_weapon_6Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_6Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_6Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_7() As Long
			Get
				If (Me.Is_kills_with_weapon_7Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_7Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_7Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_8() As Long
			Get
				If (Me.Is_kills_with_weapon_8Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_8Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_8Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_9() As Long
			Get
				If (Me.Is_kills_with_weapon_9Null) Then
					Return 0
				Else
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_9Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				Me(Me.tablePlayerInfo._kills_with_weapon_9Column) = Value
			End Set
		End Property

		Public Property _kills_with_weapon_10() As Long
			Get
				If (Me.Is_kills_with_weapon_10Null) Then
					Return 0
				Else
					' Converted only when the column holds a value; a non-convertible value throws
					' InvalidCastException uncaught.
					Return CType(Me(Me.tablePlayerInfo._kills_with_weapon_10Column),Long)
				End If
			End Get
			Set(ByVal Value As Long)
				' Index 10 is the last weapon kill slot; like every setter here it overwrites the
				' stored count rather than adding to it.
				Me(Me.tablePlayerInfo._kills_with_weapon_10Column) = Value
			End Set
		End Property

    End Class
    
End Class
