' Wraps one row of a document table so each column can be read and written as a typed value
' instead of through raw column lookups. The shared TableUtils table object supplies the column
' descriptors, and every accessor hands one of them to the inherited GetValue or SetValue so the
' correct field of this record is touched. Each column has up to four routes: a getter returning
' the ColumnValue, a getter that converts it, setter overloads, and a property. Reads and writes
' on the same column go through the same descriptor, so a value set by any route is what every
' getter for that column sees afterwards. TableUtils is a Shared field, so the type's shared
' initialization assigns it before any constructor can pass it to the base class.
#Region "Imports statements"

Option Strict On

Imports System
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider


#End Region

Namespace Business

''' <summary>
''' Record type for the document table built on PrimaryKeyRecord. Text, integer, date and flag
''' columns each get typed accessors, all bound to the columns of one shared DocumentTable instance.
''' </summary>
Public Class BaseDocumentRecord
	Inherits PrimaryKeyRecord

#Region "Constructors"

	''' <summary>
	''' Both constructors are Protected, so only this class or a subclass can create an instance. A
	''' subclass normally calls one of them instead of using New directly.
	''' </summary>
	Protected Sub New()
		' Hands the shared table to the base class, so this record is bound to the same column set
		' the accessors below use. TableUtils is already assigned at this point because shared
		' initialization runs before the first instance is built.
		MyBase.New(TableUtils)
	End Sub

	''' <summary>
	''' Builds on an existing PrimaryKeyRecord and passes both it and this table to the base
	''' constructor. Column reads below then go through the base storage set up from that record.
	''' </summary>
	Protected Sub New(ByVal record As PrimaryKeyRecord)
		MyBase.New(record, TableUtils)
	End Sub

#End Region

#Region "Access to table data"

	''' <summary>
	''' One table object is shared by every instance and never reassigned. All column descriptors
	''' such as DocumentNoColumn come from it, so changing it would redirect every accessor in the
	''' class.
	''' </summary>
	Public Shared ReadOnly TableUtils As DocumentTable = DocumentTable.Instance

#End Region

#Region "Field accessors"

	''' <summary>
	''' Returns the wrapped ColumnValue without conversion. Use it when the caller needs the column
	''' object itself rather than a .NET type.
	''' </summary>
	Public Function GetDocumentNoValue() As ColumnValue
		return Me.GetValue(TableUtils.DocumentNoColumn)
	End Function

	''' <summary>
	''' Text getters convert through ToString on the stored ColumnValue. The result depends on how
	''' the base class represents this column's content.
	''' </summary>
	Public Function GetDocumentNoFieldValue() As String
		return Me.GetValue(TableUtils.DocumentNoColumn).ToString()
	End Function

	''' <summary>
	''' The ColumnValue overload stores the given object as is. The String overload below wraps
	''' plain text in a new ColumnValue first.
	''' </summary>
	Public Overloads Sub SetDocumentNoFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DocumentNoColumn)
	End Sub

	''' <summary>
	''' Text columns take string input by wrapping it in a ColumnValue. Non-text columns further
	''' down pass raw strings to SetString instead.
	''' </summary>
	Public Overloads Sub SetDocumentNoFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.DocumentNoColumn)
	End Sub

	Public Function GetDocumentTitleValue() As ColumnValue
		return Me.GetValue(TableUtils.DocumentTitleColumn)
	End Function

	Public Function GetDocumentTitleFieldValue() As String
		return Me.GetValue(TableUtils.DocumentTitleColumn).ToString()
	End Function

	Public Overloads Sub SetDocumentTitleFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DocumentTitleColumn)
	End Sub

	Public Overloads Sub SetDocumentTitleFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.DocumentTitleColumn)
	End Sub

	Public Function GetCategoryIDValue() As ColumnValue
		return Me.GetValue(TableUtils.CategoryIDColumn)
	End Function

	''' <summary>
	''' Converts the stored value with ToInt32. The getter is typed Int32 while the setters accept
	''' Long, Double and Decimal, so a value outside the Int32 range can be stored but fails when
	''' read back.
	''' </summary>
	Public Function GetCategoryIDFieldValue() As Int32
		return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
	End Function

	Public Overloads Sub SetCategoryIDFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' Non-text columns route string input through the inherited SetString rather than New
	''' ColumnValue. Turning text such as "12" into a number is left to the base class instead of
	''' storing the text unchanged.
	''' </summary>
	Public Overloads Sub SetCategoryIDFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' Stores a Double for an integer column. Any fractional part, for example 3.7, is handled by
	''' the ColumnValue and base class, not rounded here.
	''' </summary>
	Public Overloads Sub SetCategoryIDFieldValue(ByVal val As Double)
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub

	Public Overloads Sub SetCategoryIDFieldValue(ByVal val As Decimal)
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub

	''' <summary>
	''' No Int32 overload exists. Under Option Strict On a call such as SetCategoryIDFieldValue(7)
	''' widens the Integer to the most specific candidate, which is Long, so this overload runs
	''' rather than the Double or Decimal one.
	''' </summary>
	Public Overloads Sub SetCategoryIDFieldValue(ByVal val As Long)
		Me.SetValue(New ColumnValue(val), TableUtils.CategoryIDColumn)
	End Sub

	Public Function GetDocumentTypeValue() As ColumnValue
		return Me.GetValue(TableUtils.DocumentTypeColumn)
	End Function

	Public Function GetDocumentTypeFieldValue() As String
		return Me.GetValue(TableUtils.DocumentTypeColumn).ToString()
	End Function

	Public Overloads Sub SetDocumentTypeFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DocumentTypeColumn)
	End Sub

	Public Overloads Sub SetDocumentTypeFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.DocumentTypeColumn)
	End Sub

	Public Function GetProjectNumberValue() As ColumnValue
		return Me.GetValue(TableUtils.ProjectNumberColumn)
	End Function

	Public Function GetProjectNumberFieldValue() As String
		return Me.GetValue(TableUtils.ProjectNumberColumn).ToString()
	End Function

	Public Overloads Sub SetProjectNumberFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectNumberColumn)
	End Sub

	Public Overloads Sub SetProjectNumberFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectNumberColumn)
	End Sub

	Public Function GetCode1Value() As ColumnValue
		return Me.GetValue(TableUtils.Code1Column)
	End Function

	Public Function GetCode1FieldValue() As String
		return Me.GetValue(TableUtils.Code1Column).ToString()
	End Function

	Public Overloads Sub SetCode1FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Code1Column)
	End Sub

	Public Overloads Sub SetCode1FieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.Code1Column)
	End Sub

	Public Function GetCode2Value() As ColumnValue
		return Me.GetValue(TableUtils.Code2Column)
	End Function

	Public Function GetCode2FieldValue() As String
		return Me.GetValue(TableUtils.Code2Column).ToString()
	End Function

	Public Overloads Sub SetCode2FieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.Code2Column)
	End Sub

	Public Overloads Sub SetCode2FieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.Code2Column)
	End Sub

	Public Function GetReleaseDateValue() As ColumnValue
		return Me.GetValue(TableUtils.ReleaseDateColumn)
	End Function

	''' <summary>
	''' Date getters convert with ToDateTime. ReleaseDate and LastUpdate behave the same way.
	''' </summary>
	Public Function GetReleaseDateFieldValue() As DateTime
		return Me.GetValue(TableUtils.ReleaseDateColumn).ToDateTime()
	End Function

	Public Overloads Sub SetReleaseDateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ReleaseDateColumn)
	End Sub

	''' <summary>
	''' Date text goes through SetString, so parsing a string such as a formatted date is done by
	''' the base class and follows its rules, not this class's.
	''' </summary>
	Public Overloads Sub SetReleaseDateFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.ReleaseDateColumn)
	End Sub

	''' <summary>
	''' Stores a DateTime unchanged by wrapping it in a ColumnValue. Prefer this overload when the
	''' caller already holds a parsed date.
	''' </summary>
	Public Overloads Sub SetReleaseDateFieldValue(ByVal val As DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.ReleaseDateColumn)
	End Sub

	Public Function GetLastUpdateValue() As ColumnValue
		return Me.GetValue(TableUtils.LastUpdateColumn)
	End Function

	''' <summary>
	''' Reads the last-update column with ToDateTime, exactly like GetReleaseDateFieldValue but for
	''' a different descriptor.
	''' </summary>
	Public Function GetLastUpdateFieldValue() As DateTime
		return Me.GetValue(TableUtils.LastUpdateColumn).ToDateTime()
	End Function

	Public Overloads Sub SetLastUpdateFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.LastUpdateColumn)
	End Sub

	''' <summary>
	''' Same SetString route as the release date: text is handed to the base class for conversion.
	''' </summary>
	Public Overloads Sub SetLastUpdateFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.LastUpdateColumn)
	End Sub

	Public Overloads Sub SetLastUpdateFieldValue(ByVal val As DateTime)
		Me.SetValue(New ColumnValue(val), TableUtils.LastUpdateColumn)
	End Sub

	Public Function GetFrequencyValue() As ColumnValue
		return Me.GetValue(TableUtils.FrequencyColumn)
	End Function

	Public Function GetFrequencyFieldValue() As String
		return Me.GetValue(TableUtils.FrequencyColumn).ToString()
	End Function

	Public Overloads Sub SetFrequencyFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.FrequencyColumn)
	End Sub

	Public Overloads Sub SetFrequencyFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.FrequencyColumn)
	End Sub

	Public Function GetRetainValue() As ColumnValue
		return Me.GetValue(TableUtils.RetainColumn)
	End Function

	Public Function GetRetainFieldValue() As String
		return Me.GetValue(TableUtils.RetainColumn).ToString()
	End Function

	Public Overloads Sub SetRetainFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.RetainColumn)
	End Sub

	Public Overloads Sub SetRetainFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.RetainColumn)
	End Sub

	Public Function GetAuthorNameValue() As ColumnValue
		return Me.GetValue(TableUtils.AuthorNameColumn)
	End Function

	Public Function GetAuthorNameFieldValue() As String
		return Me.GetValue(TableUtils.AuthorNameColumn).ToString()
	End Function

	Public Overloads Sub SetAuthorNameFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.AuthorNameColumn)
	End Sub

	Public Overloads Sub SetAuthorNameFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.AuthorNameColumn)
	End Sub

	Public Function GetDepartmentNoValue() As ColumnValue
		return Me.GetValue(TableUtils.DepartmentNoColumn)
	End Function

	Public Function GetDepartmentNoFieldValue() As String
		return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
	End Function

	Public Overloads Sub SetDepartmentNoFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DepartmentNoColumn)
	End Sub

	Public Overloads Sub SetDepartmentNoFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
	End Sub

	Public Function GetDocumentNoteValue() As ColumnValue
		return Me.GetValue(TableUtils.DocumentNoteColumn)
	End Function

	Public Function GetDocumentNoteFieldValue() As String
		return Me.GetValue(TableUtils.DocumentNoteColumn).ToString()
	End Function

	Public Overloads Sub SetDocumentNoteFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DocumentNoteColumn)
	End Sub

	Public Overloads Sub SetDocumentNoteFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.DocumentNoteColumn)
	End Sub

	Public Function GetSearchKeywordsValue() As ColumnValue
		return Me.GetValue(TableUtils.SearchKeywordsColumn)
	End Function

	Public Function GetSearchKeywordsFieldValue() As String
		return Me.GetValue(TableUtils.SearchKeywordsColumn).ToString()
	End Function

	Public Overloads Sub SetSearchKeywordsFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.SearchKeywordsColumn)
	End Sub

	Public Overloads Sub SetSearchKeywordsFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.SearchKeywordsColumn)
	End Sub

	Public Function GetCopyLocationsValue() As ColumnValue
		return Me.GetValue(TableUtils.CopyLocationsColumn)
	End Function

	Public Function GetCopyLocationsFieldValue() As String
		return Me.GetValue(TableUtils.CopyLocationsColumn).ToString()
	End Function

	Public Overloads Sub SetCopyLocationsFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.CopyLocationsColumn)
	End Sub

	Public Overloads Sub SetCopyLocationsFieldValue(ByVal val As String)
		Me.SetValue(New ColumnValue(val), TableUtils.CopyLocationsColumn)
	End Sub

	Public Function GetDraftValue() As ColumnValue
		return Me.GetValue(TableUtils.DraftColumn)
	End Function

	''' <summary>
	''' Flag getters convert with ToBoolean. The same pattern repeats for the Link, Scanned, Report,
	''' Diagram, Folder, Web, Project and Expired columns.
	''' </summary>
	Public Function GetDraftFieldValue() As Boolean
		return Me.GetValue(TableUtils.DraftColumn).ToBoolean()
	End Function

	Public Overloads Sub SetDraftFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DraftColumn)
	End Sub

	''' <summary>
	''' Flag text also goes through SetString. Whether a given string counts as true is decided by
	''' the base class.
	''' </summary>
	Public Overloads Sub SetDraftFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.DraftColumn)
	End Sub

	''' <summary>
	''' Typed flag writes wrap the Boolean directly. Setting True here and then calling
	''' GetDraftFieldValue reads back the same column through ToBoolean.
	''' </summary>
	Public Overloads Sub SetDraftFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.DraftColumn)
	End Sub

	Public Function GetLinkValue() As ColumnValue
		return Me.GetValue(TableUtils.LinkColumn)
	End Function

	''' <summary>
	''' Same ColumnValue to Boolean read as Draft, only against the link column descriptor.
	''' </summary>
	Public Function GetLinkFieldValue() As Boolean
		return Me.GetValue(TableUtils.LinkColumn).ToBoolean()
	End Function

	Public Overloads Sub SetLinkFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.LinkColumn)
	End Sub

	Public Overloads Sub SetLinkFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.LinkColumn)
	End Sub

	Public Overloads Sub SetLinkFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.LinkColumn)
	End Sub

	Public Function GetScannedValue() As ColumnValue
		return Me.GetValue(TableUtils.ScannedColumn)
	End Function

	''' <summary>
	''' Each flag column pairs its getter with setters taking ColumnValue, String and Boolean. The
	''' String overload always goes through SetString.
	''' </summary>
	Public Function GetScannedFieldValue() As Boolean
		return Me.GetValue(TableUtils.ScannedColumn).ToBoolean()
	End Function

	Public Overloads Sub SetScannedFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ScannedColumn)
	End Sub

	Public Overloads Sub SetScannedFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.ScannedColumn)
	End Sub

	Public Overloads Sub SetScannedFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.ScannedColumn)
	End Sub

	Public Function GetReportValue() As ColumnValue
		return Me.GetValue(TableUtils.ReportColumn)
	End Function

	Public Function GetReportFieldValue() As Boolean
		return Me.GetValue(TableUtils.ReportColumn).ToBoolean()
	End Function

	Public Overloads Sub SetReportFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ReportColumn)
	End Sub

	Public Overloads Sub SetReportFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.ReportColumn)
	End Sub

	Public Overloads Sub SetReportFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.ReportColumn)
	End Sub

	Public Function GetDiagramValue() As ColumnValue
		return Me.GetValue(TableUtils.DiagramColumn)
	End Function

	Public Function GetDiagramFieldValue() As Boolean
		return Me.GetValue(TableUtils.DiagramColumn).ToBoolean()
	End Function

	Public Overloads Sub SetDiagramFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.DiagramColumn)
	End Sub

	Public Overloads Sub SetDiagramFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.DiagramColumn)
	End Sub

	Public Overloads Sub SetDiagramFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.DiagramColumn)
	End Sub

	Public Function GetFolderValue() As ColumnValue
		return Me.GetValue(TableUtils.FolderColumn)
	End Function

	''' <summary>
	''' Flag reads repeat the Draft pattern here and for Web, Project and Expired. Only the
	''' descriptor taken from TableUtils differs.
	''' </summary>
	Public Function GetFolderFieldValue() As Boolean
		return Me.GetValue(TableUtils.FolderColumn).ToBoolean()
	End Function

	Public Overloads Sub SetFolderFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.FolderColumn)
	End Sub

	Public Overloads Sub SetFolderFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.FolderColumn)
	End Sub

	Public Overloads Sub SetFolderFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.FolderColumn)
	End Sub

	Public Function GetWebValue() As ColumnValue
		return Me.GetValue(TableUtils.WebColumn)
	End Function

	Public Function GetWebFieldValue() As Boolean
		return Me.GetValue(TableUtils.WebColumn).ToBoolean()
	End Function

	Public Overloads Sub SetWebFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.WebColumn)
	End Sub

	Public Overloads Sub SetWebFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.WebColumn)
	End Sub

	Public Overloads Sub SetWebFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.WebColumn)
	End Sub

	Public Function GetProjectValue() As ColumnValue
		return Me.GetValue(TableUtils.ProjectColumn)
	End Function

	Public Function GetProjectFieldValue() As Boolean
		return Me.GetValue(TableUtils.ProjectColumn).ToBoolean()
	End Function

	Public Overloads Sub SetProjectFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ProjectColumn)
	End Sub

	Public Overloads Sub SetProjectFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.ProjectColumn)
	End Sub

	Public Overloads Sub SetProjectFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.ProjectColumn)
	End Sub

	Public Function GetExpiredValue() As ColumnValue
		return Me.GetValue(TableUtils.ExpiredColumn)
	End Function

	''' <summary>
	''' The last flag column follows the same three-setter shape. A new flag column would need a
	''' getter pair, three setters and a property added the same way.
	''' </summary>
	Public Function GetExpiredFieldValue() As Boolean
		return Me.GetValue(TableUtils.ExpiredColumn).ToBoolean()
	End Function

	Public Overloads Sub SetExpiredFieldValue(ByVal val As ColumnValue)
		Me.SetValue(val, TableUtils.ExpiredColumn)
	End Sub

	Public Overloads Sub SetExpiredFieldValue(ByVal val As String)
		Me.SetString(val, TableUtils.ExpiredColumn)
	End Sub

	Public Overloads Sub SetExpiredFieldValue(ByVal val As Boolean)
		Me.SetValue(New ColumnValue(val), TableUtils.ExpiredColumn)
	End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

	''' <summary>
	''' Properties duplicate the FieldValue getters and the typed setters. Each setter accepts only
	''' the column's .NET type, so callers with text for a date, integer or flag column must use the
	''' String overload of the matching Set method instead.
	''' </summary>
	Public Property DocumentNo() As String
		Get
			Return Me.GetValue(TableUtils.DocumentNoColumn).ToString()
		End Get
		Set(ByVal Value As String)
			' Builds a new ColumnValue on every assignment, the same path as the String overload
			' of SetDocumentNoFieldValue.
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DocumentNoColumn)
		End Set
	End Property

	Public Property DocumentTitle() As String
		Get
			Return Me.GetValue(TableUtils.DocumentTitleColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DocumentTitleColumn)
		End Set
	End Property

	''' <summary>
	''' The property exposes CategoryID as Int32 in both directions. This is narrower than the Set
	''' method overloads, which also accept Long, Double and Decimal.
	''' </summary>
	Public Property CategoryID() As Int32
		Get
			Return Me.GetValue(TableUtils.CategoryIDColumn).ToInt32()
		End Get
		Set(ByVal Value As Int32)
			' The Int32 is wrapped directly. Setting CategoryID = 7 stores a ColumnValue built
			' from an Integer, while SetCategoryIDFieldValue(7) builds it from a Long.
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.CategoryIDColumn)
		End Set
	End Property

	Public Property DocumentType() As String
		Get
			Return Me.GetValue(TableUtils.DocumentTypeColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DocumentTypeColumn)
		End Set
	End Property

	Public Property ProjectNumber() As String
		Get
			Return Me.GetValue(TableUtils.ProjectNumberColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ProjectNumberColumn)
		End Set
	End Property

	Public Property Code1() As String
		Get
			Return Me.GetValue(TableUtils.Code1Column).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.Code1Column)
		End Set
	End Property

	Public Property Code2() As String
		Get
			Return Me.GetValue(TableUtils.Code2Column).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.Code2Column)
		End Set
	End Property

	''' <summary>
	''' Reading returns ToDateTime of the stored value. Assigning stores the DateTime as given, with
	''' no parsing step.
	''' </summary>
	Public Property ReleaseDate() As DateTime
		Get
			Return Me.GetValue(TableUtils.ReleaseDateColumn).ToDateTime()
		End Get
		Set(ByVal Value As DateTime)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ReleaseDateColumn)
		End Set
	End Property

	''' <summary>
	''' Same shape as ReleaseDate. Both date properties share no state beyond the base record.
	''' </summary>
	Public Property LastUpdate() As DateTime
		Get
			Return Me.GetValue(TableUtils.LastUpdateColumn).ToDateTime()
		End Get
		Set(ByVal Value As DateTime)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.LastUpdateColumn)
		End Set
	End Property

	''' <summary>
	''' The text properties from here to CopyLocations repeat the DocumentNo pattern, each bound to
	''' its own column descriptor.
	''' </summary>
	Public Property Frequency() As String
		Get
			Return Me.GetValue(TableUtils.FrequencyColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.FrequencyColumn)
		End Set
	End Property

	Public Property Retain() As String
		Get
			Return Me.GetValue(TableUtils.RetainColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.RetainColumn)
		End Set
	End Property

	Public Property AuthorName() As String
		Get
			Return Me.GetValue(TableUtils.AuthorNameColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.AuthorNameColumn)
		End Set
	End Property

	Public Property DepartmentNo() As String
		Get
			Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DepartmentNoColumn)
		End Set
	End Property

	Public Property DocumentNote() As String
		Get
			Return Me.GetValue(TableUtils.DocumentNoteColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DocumentNoteColumn)
		End Set
	End Property

	Public Property SearchKeywords() As String
		Get
			Return Me.GetValue(TableUtils.SearchKeywordsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.SearchKeywordsColumn)
		End Set
	End Property

	Public Property CopyLocations() As String
		Get
			Return Me.GetValue(TableUtils.CopyLocationsColumn).ToString()
		End Get
		Set(ByVal Value As String)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.CopyLocationsColumn)
		End Set
	End Property

	''' <summary>
	''' Flag properties read through ToBoolean and write a wrapped Boolean. They match
	''' GetDraftFieldValue and the Boolean overload of SetDraftFieldValue.
	''' </summary>
	Public Property Draft() As Boolean
		Get
			Return Me.GetValue(TableUtils.DraftColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DraftColumn)
		End Set
	End Property

	Public Property Link() As Boolean
		Get
			Return Me.GetValue(TableUtils.LinkColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.LinkColumn)
		End Set
	End Property

	Public Property Scanned() As Boolean
		Get
			Return Me.GetValue(TableUtils.ScannedColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ScannedColumn)
		End Set
	End Property

	Public Property Report() As Boolean
		Get
			Return Me.GetValue(TableUtils.ReportColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ReportColumn)
		End Set
	End Property

	Public Property Diagram() As Boolean
		Get
			Return Me.GetValue(TableUtils.DiagramColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.DiagramColumn)
		End Set
	End Property

	Public Property Folder() As Boolean
		Get
			Return Me.GetValue(TableUtils.FolderColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.FolderColumn)
		End Set
	End Property

	Public Property Web() As Boolean
		Get
			Return Me.GetValue(TableUtils.WebColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.WebColumn)
		End Set
	End Property

	Public Property Project() As Boolean
		Get
			Return Me.GetValue(TableUtils.ProjectColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ProjectColumn)
		End Set
	End Property

	''' <summary>
	''' The final flag property. Like the others, its getter and setter act only on this record's
	''' own column through the shared descriptor.
	''' </summary>
	Public Property Expired() As Boolean
		Get
			Return Me.GetValue(TableUtils.ExpiredColumn).ToBoolean()
		End Get
		Set(ByVal Value As Boolean)
			' Wrapping then calling SetValue keeps the property on the same write path as
			' SetExpiredFieldValue(Boolean), so both routes store identical values.
			Dim setTo As New ColumnValue(Value)
			Me.SetValue(setTo, TableUtils.ExpiredColumn)
		End Set
	End Property

#End Region

End Class


End Namespace
