Option Strict Off
Option Explicit On
Friend NotInheritable Class DelimitedFieldWriter
	'
	' Used to do flat file parsing of data strings.
	'
	' MEMBER VARIABLES						   DESCRIPTIONS
	' ===================================================================
	Private numFields As Short 'Small int value from 0 to 32,767
	Private fields() As String 'Array to hold data
	Private parseChar As String 'Data is parsed at this character
	Private rawText As String 'String to be parsed
	Private paramDB As DAO.Database
	Private paramRS As DAO.Recordset

	' PROPERTY GET/LET/SET FUNCTIONS
	' ===================================================================
	' Input:	The string to be parsed (read from the entry form)
	' Returns:	Nothing
	' Does:		This routine sets up a data string to be parsed.  It
	'			searches for the parse character and stores the delimited
	'			sub strings into the fields array and into the database.
	Public Property Text() As String
		Get
			Text = rawText
		End Get
		Set(ByVal Value As String)
			Dim c, c1, c2, c3, c4, c5, c6, c7, c8, c9, c10, c11, c12 As String
			Dim bookmark, nextBookmark As Short
			Dim fieldText As String

			Try
				My.Forms.DataEntryForm.ErrorLabel.Text = ""

				'  PUT FIELDS INTO DB AND PARSE THE RAW STRING

				Me.paramDB = DaoEngine.Engine.OpenDatabase(My.Application.Info.DirectoryPath & "\UserData.mdb")
				Me.paramRS = Me.paramDB.OpenRecordset("SELECT Rawdata,field01,field02,field03,field04,field05,field06,field07,field08,field09,field10,field11,field12,field13 FROM RawdataFields")

				Value = My.Forms.DataEntryForm.Text_Input
				Me.rawText = Value

				Me.numFields = 0
				ReDim Preserve Me.fields(Me.numFields)
				Me.fields(0) = Me.rawText

				' Existence check for the raw data string...
				If Me.rawText <> "" Then
					' Step through the string looking for parse characters
					Me.numFields = 0
					ReDim Preserve Me.fields(Me.numFields)
					Me.fields(0) = Me.rawText
					If Me.parseChar <> "" Then
						bookmark = 0
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c1 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c2 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c3 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c4 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c5 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c6 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c7 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c8 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c9 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c10 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c11 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
						If nextBookmark = 0 Then
							GoTo StoreFields
						End If
						nextBookmark = InStr(bookmark + 1, Me.rawText & Me.parseChar, Me.parseChar)
						If nextBookmark > 0 Then
							fieldText = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							c12 = fieldText
							If fieldText = "" Then
								fieldText = "RECORD WITH NO FIELDS"
							End If
							If fieldText <> "" Then
								Me.numFields = Me.numFields + 1
								ReDim Preserve Me.fields(Me.numFields)
								Me.fields(Me.numFields) = Mid(Me.rawText, bookmark + 1, nextBookmark - 1 - bookmark)
							End If
						End If
						bookmark = nextBookmark
					Else
						Me.numFields = 1
						ReDim Preserve Me.fields(Me.numFields)
						Me.fields(1) = Me.rawText
					End If
				Else
					Me.numFields = 0
					ReDim Preserve Me.fields(Me.numFields)
					Me.fields(0) = ""
				End If
				' Store in DB
StoreFields:
				With Me.paramRS
					.AddNew()
					.Fields("field01").Value = c
					.Fields("field02").Value = c1
					.Fields("field03").Value = c2
					.Fields("field04").Value = c3
					.Fields("field05").Value = c4
					.Fields("field06").Value = c5
					.Fields("field07").Value = c6
					.Fields("field08").Value = c7
					.Fields("field09").Value = c8
					.Fields("field10").Value = c9
					.Fields("field11").Value = c10
					.Fields("field12").Value = c11
					.Fields("field13").Value = c12
					.Update(1, False)
				End With
			Catch eDupeInDB As System.Runtime.InteropServices.COMException
				My.Forms.DataEntryForm.ErrorLabel.Text = "Duplicate record to be stored in database table."
			Finally
				If Not Me.paramRS Is Nothing Then
					Me.paramRS.Close()
				End If
				If Not Me.paramDB Is Nothing Then
					Me.paramDB.Close()
				End If
				If Not Me.paramRS Is Nothing Then
					System.Runtime.InteropServices.Marshal.ReleaseComObject(Me.paramRS)
				End If
				If Not Me.paramDB Is Nothing Then
					System.Runtime.InteropServices.Marshal.ReleaseComObject(Me.paramDB)
				End If
			End Try
		End Set
	End Property
	' Input:	The parse character
	' Returns:	Parse character, i.e. TextString.Parse
	' Does:		Gets or sets the current parse character.
	Public Property Parse() As String
		Get
			Parse = parseChar
		End Get
		Set(ByVal Value As String)
			parseChar = Left(Value, 1)
		End Set
	End Property
	' Input:	Index of the field
	' Returns:	Array slot, i.e. TextString.GetField(n)
	' Does:		Gets the value at the particular array slot
	Public Function GetField(ByVal n As Short) As String
		GetField = fields(n)
	End Function
	' Input:	Nothing
	' Returns:	Number of fields parsed
	' Does:		Gets the number of fields parsed
	Public ReadOnly Property NumberOfFields() As Short
		Get
			NumberOfFields = numFields
		End Get
	End Property
	' Permit definition of the data source
	' TOBE OBSOLETE
	Public Function GetDataSource() As MSDATASRC.DataSource
		Return Nothing
	End Function
	' TOBE OBSOLETE
	Public Sub SetDataSource(ByVal source As MSDATASRC.DataSource)
	End Sub
	' Permit reading of the caption
	' TOBE OBSOLETE
	Public Function GetCaption() As String
		Return Nothing
	End Function
	' TOBE OBSOLETE
	Public Sub SetCaption(ByVal caption As String)
	End Sub
End Class
