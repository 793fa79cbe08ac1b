Option Strict Off
Imports System
Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Data
Imports System.Data.SqlTypes

Namespace Business

''' <summary>
''' The generated base class for records of the <see cref="QualityInspectionsView"></see> view.
''' </summary>
''' <remarks>
''' This class is not intended to be instantiated directly.  To obtain an instance of this class, 
''' use methods of the <see cref="QualityInspectionsView"></see> class.
''' </remarks>
''' <seealso cref="QualityInspectionsView"></seealso>

Public Class BaseQualityInspectionsRecord
	Inherits KeylessRecord

#Region "Constructors"

		Protected Sub New()
			MyBase.New(TableUtils)
		End Sub

		Protected Sub New(ByVal record As KeylessRecord)
			MyBase.New(record, TableUtils)
		End Sub

#End Region

#Region "Convenience methods to get/set values of fields"

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="TypeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetTypeValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.TypeColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="TypeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetTypeFieldValue() As String
			Return Me.GetValue(TableUtils.TypeColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="TypeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetTypeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetTypeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.TypeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="TypeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetTypeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetTypeFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.TypeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="OrderNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetOrderNoValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.OrderNoColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="OrderNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetOrderNoFieldValue() As String
			Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="OrderNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetOrderNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetOrderNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.OrderNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="OrderNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetOrderNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetOrderNoFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.OrderNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ArrivingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetArrivingDateValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.ArrivingDateColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ArrivingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetArrivingDateFieldValue() As DateTime
			Return Me.GetValue(TableUtils.ArrivingDateColumn).ToDateTime()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ArrivingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetArrivingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetArrivingDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.ArrivingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ArrivingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetArrivingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetArrivingDateFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.ArrivingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ArrivingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetArrivingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetArrivingDateFieldValue(ByVal val As DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.ArrivingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PartNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPartNoValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.PartNoColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PartNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPartNoFieldValue() As String
			Return Me.GetValue(TableUtils.PartNoColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PartNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPartNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPartNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.PartNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PartNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPartNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPartNoFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.PartNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DocumentDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDocumentDateValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.DocumentDateColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DocumentDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDocumentDateFieldValue() As DateTime
			Return Me.GetValue(TableUtils.DocumentDateColumn).ToDateTime()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DocumentDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDocumentDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDocumentDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.DocumentDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DocumentDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDocumentDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDocumentDateFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.DocumentDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DocumentDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDocumentDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDocumentDateFieldValue(ByVal val As DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.DocumentDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="CustomerSupplierCodeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetCustomerSupplierCodeValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="CustomerSupplierCodeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetCustomerSupplierCodeFieldValue() As String
			Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="CustomerSupplierCodeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetCustomerSupplierCodeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetCustomerSupplierCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.CustomerSupplierCodeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="CustomerSupplierCodeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetCustomerSupplierCodeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetCustomerSupplierCodeFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.CustomerSupplierCodeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="LotNumberColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetLotNumberValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.LotNumberColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="LotNumberColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetLotNumberFieldValue() As String
			Return Me.GetValue(TableUtils.LotNumberColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="LotNumberColumn"/> column.
		''' </summary>
		''' <seealso cref="GetLotNumberValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetLotNumberFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.LotNumberColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="LotNumberColumn"/> column.
		''' </summary>
		''' <seealso cref="GetLotNumberValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetLotNumberFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.LotNumberColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectionAreaColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectionAreaValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.InspectionAreaColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectionAreaColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectionAreaFieldValue() As String
			Return Me.GetValue(TableUtils.InspectionAreaColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectionAreaColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectionAreaValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectionAreaFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.InspectionAreaColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectionAreaColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectionAreaValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectionAreaFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.InspectionAreaColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetAmountValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.AmountColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetAmountFieldValue() As Double
			Return Me.GetValue(TableUtils.AmountColumn).ToDouble()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetAmountFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.AmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetAmountFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.AmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetAmountFieldValue(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetAmountFieldValue(ByVal val As Decimal)
			Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="AmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetAmountFieldValue(ByVal val As Long)
			Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DepartmentNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDepartmentNoValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.DepartmentNoColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DepartmentNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDepartmentNoFieldValue() As String
			Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DepartmentNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDepartmentNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDepartmentNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.DepartmentNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DepartmentNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDepartmentNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDepartmentNoFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="RecordedByColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetRecordedByValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.RecordedByColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="RecordedByColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetRecordedByFieldValue() As String
			Return Me.GetValue(TableUtils.RecordedByColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RecordedByColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRecordedByValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRecordedByFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.RecordedByColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RecordedByColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRecordedByValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRecordedByFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.RecordedByColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectionPlanColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectionPlanValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.InspectionPlanColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectionPlanColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectionPlanFieldValue() As String
			Return Me.GetValue(TableUtils.InspectionPlanColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectionPlanColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectionPlanValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectionPlanFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.InspectionPlanColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectionPlanColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectionPlanValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectionPlanFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.InspectionPlanColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K1Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK1Value() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.K1Column)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K1Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK1FieldValue() As Short
			Return Me.GetValue(TableUtils.K1Column).ToInt16()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K1Column"/> column.
		''' </summary>
		''' <seealso cref="GetK1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.K1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K1Column"/> column.
		''' </summary>
		''' <seealso cref="GetK1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK1FieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.K1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K1Column"/> column.
		''' </summary>
		''' <seealso cref="GetK1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK1FieldValue(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K1Column"/> column.
		''' </summary>
		''' <seealso cref="GetK1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK1FieldValue(ByVal val As Decimal)
			Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K1Column"/> column.
		''' </summary>
		''' <seealso cref="GetK1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK1FieldValue(ByVal val As Long)
			Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K2Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK2Value() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.K2Column)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K2Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK2FieldValue() As Short
			Return Me.GetValue(TableUtils.K2Column).ToInt16()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K2Column"/> column.
		''' </summary>
		''' <seealso cref="GetK2Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK2FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.K2Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K2Column"/> column.
		''' </summary>
		''' <seealso cref="GetK2Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK2FieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.K2Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K2Column"/> column.
		''' </summary>
		''' <seealso cref="GetK2Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK2FieldValue(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K2Column"/> column.
		''' </summary>
		''' <seealso cref="GetK2Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK2FieldValue(ByVal val As Decimal)
			Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K2Column"/> column.
		''' </summary>
		''' <seealso cref="GetK2Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK2FieldValue(ByVal val As Long)
			Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K3Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK3Value() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.K3Column)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="K3Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetK3FieldValue() As Short
			Return Me.GetValue(TableUtils.K3Column).ToInt16()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K3Column"/> column.
		''' </summary>
		''' <seealso cref="GetK3Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK3FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.K3Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K3Column"/> column.
		''' </summary>
		''' <seealso cref="GetK3Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK3FieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.K3Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K3Column"/> column.
		''' </summary>
		''' <seealso cref="GetK3Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK3FieldValue(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K3Column"/> column.
		''' </summary>
		''' <seealso cref="GetK3Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK3FieldValue(ByVal val As Decimal)
			Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="K3Column"/> column.
		''' </summary>
		''' <seealso cref="GetK3Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetK3FieldValue(ByVal val As Long)
			Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PriorityColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPriorityValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.PriorityColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PriorityColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPriorityFieldValue() As String
			Return Me.GetValue(TableUtils.PriorityColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PriorityColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPriorityValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPriorityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.PriorityColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PriorityColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPriorityValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPriorityFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectedColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectedValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.InspectedColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectedColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectedFieldValue() As Boolean
			Return Me.GetValue(TableUtils.InspectedColumn).ToBoolean()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectedColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectedValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectedFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.InspectedColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectedColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectedValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectedFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.InspectedColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectedColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectedValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectedFieldValue(ByVal val As Boolean)
			Me.SetValue(New ColumnValue(val), TableUtils.InspectedColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="EntryNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetEntryNoValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.EntryNoColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="EntryNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetEntryNoFieldValue() As String
			Return Me.GetValue(TableUtils.EntryNoColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="EntryNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetEntryNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetEntryNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.EntryNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="EntryNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetEntryNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetEntryNoFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.EntryNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ReportNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetReportNoValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.ReportNoColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ReportNoColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetReportNoFieldValue() As String
			Return Me.GetValue(TableUtils.ReportNoColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ReportNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetReportNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetReportNoFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.ReportNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ReportNoColumn"/> column.
		''' </summary>
		''' <seealso cref="GetReportNoValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetReportNoFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ReportNoColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="StartingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetStartingDateValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.StartingDateColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="StartingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetStartingDateFieldValue() As DateTime
			Return Me.GetValue(TableUtils.StartingDateColumn).ToDateTime()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="StartingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetStartingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetStartingDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.StartingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="StartingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetStartingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetStartingDateFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.StartingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="StartingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetStartingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetStartingDateFieldValue(ByVal val As DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.StartingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="EndingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetEndingDateValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.EndingDateColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="EndingDateColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetEndingDateFieldValue() As DateTime
			Return Me.GetValue(TableUtils.EndingDateColumn).ToDateTime()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="EndingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetEndingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetEndingDateFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.EndingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="EndingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetEndingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetEndingDateFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.EndingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="EndingDateColumn"/> column.
		''' </summary>
		''' <seealso cref="GetEndingDateValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetEndingDateFieldValue(ByVal val As DateTime)
			Me.SetValue(New ColumnValue(val), TableUtils.EndingDateColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetRejectedAmountValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.RejectedAmountColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetRejectedAmountFieldValue() As Double
			Return Me.GetValue(TableUtils.RejectedAmountColumn).ToDouble()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRejectedAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRejectedAmountFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.RejectedAmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRejectedAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRejectedAmountFieldValue(ByVal val As String)
			Me.SetString(val, TableUtils.RejectedAmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRejectedAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRejectedAmountFieldValue(ByVal val As Double)
			Me.SetValue(New ColumnValue(val), TableUtils.RejectedAmountColumn)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRejectedAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRejectedAmountFieldValue(ByVal val As Decimal)
			Me.SetValue(New ColumnValue(val), TableUtils.RejectedAmountColumn)
		End Sub
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="RejectedAmountColumn"/> column.
		''' </summary>
		''' <seealso cref="GetRejectedAmountValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetRejectedAmountFieldValue(ByVal val As Long)
			Me.SetValue(New ColumnValue(val), TableUtils.RejectedAmountColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ResultColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetResultValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.ResultColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ResultColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetResultFieldValue() As String
			Return Me.GetValue(TableUtils.ResultColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ResultColumn"/> column.
		''' </summary>
		''' <seealso cref="GetResultValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetResultFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.ResultColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ResultColumn"/> column.
		''' </summary>
		''' <seealso cref="GetResultValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetResultFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ResultColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectedByColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectedByValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.InspectedByColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="InspectedByColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetInspectedByFieldValue() As String
			Return Me.GetValue(TableUtils.InspectedByColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectedByColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectedByValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectedByFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.InspectedByColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="InspectedByColumn"/> column.
		''' </summary>
		''' <seealso cref="GetInspectedByValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetInspectedByFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.InspectedByColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ResponsibilityColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetResponsibilityValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.ResponsibilityColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="ResponsibilityColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetResponsibilityFieldValue() As String
			Return Me.GetValue(TableUtils.ResponsibilityColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ResponsibilityColumn"/> column.
		''' </summary>
		''' <seealso cref="GetResponsibilityValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetResponsibilityFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.ResponsibilityColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="ResponsibilityColumn"/> column.
		''' </summary>
		''' <seealso cref="GetResponsibilityValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetResponsibilityFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.ResponsibilityColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="CustomersPartCodeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetCustomersPartCodeValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.CustomersPartCodeColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="CustomersPartCodeColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetCustomersPartCodeFieldValue() As String
			Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="CustomersPartCodeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetCustomersPartCodeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetCustomersPartCodeFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.CustomersPartCodeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="CustomersPartCodeColumn"/> column.
		''' </summary>
		''' <seealso cref="GetCustomersPartCodeValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetCustomersPartCodeFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PartNameColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPartNameValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.PartNameColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="PartNameColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetPartNameFieldValue() As String
			Return Me.GetValue(TableUtils.PartNameColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PartNameColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPartNameValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPartNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.PartNameColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="PartNameColumn"/> column.
		''' </summary>
		''' <seealso cref="GetPartNameValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetPartNameFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.PartNameColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="UnitColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetUnitValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.UnitColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="UnitColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetUnitFieldValue() As String
			Return Me.GetValue(TableUtils.UnitColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="UnitColumn"/> column.
		''' </summary>
		''' <seealso cref="GetUnitValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetUnitFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.UnitColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="UnitColumn"/> column.
		''' </summary>
		''' <seealso cref="GetUnitValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetUnitFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.UnitColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="BusinessTitleColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetBusinessTitleValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.BusinessTitleColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="BusinessTitleColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetBusinessTitleFieldValue() As String
			Return Me.GetValue(TableUtils.BusinessTitleColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="BusinessTitleColumn"/> column.
		''' </summary>
		''' <seealso cref="GetBusinessTitleValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetBusinessTitleFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.BusinessTitleColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="BusinessTitleColumn"/> column.
		''' </summary>
		''' <seealso cref="GetBusinessTitleValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetBusinessTitleFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.BusinessTitleColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="Expr1Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetExpr1Value() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.Expr1Column)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="Expr1Column"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetExpr1FieldValue() As String
			Return Me.GetValue(TableUtils.Expr1Column).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="Expr1Column"/> column.
		''' </summary>
		''' <seealso cref="GetExpr1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetExpr1FieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.Expr1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="Expr1Column"/> column.
		''' </summary>
		''' <seealso cref="GetExpr1Value"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetExpr1FieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.Expr1Column)
		End Sub
	
		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DepartmentNameColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDepartmentNameValue() As BaseClasses.Data.ColumnValue
			Return Me.GetValue(TableUtils.DepartmentNameColumn)
		End Function

		''' <summary>
		''' This is a convenience method that provides direct access to the value associated with the <see cref="DepartmentNameColumn"/> column.
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Function GetDepartmentNameFieldValue() As String
			Return Me.GetValue(TableUtils.DepartmentNameColumn).ToString()
		End Function

		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DepartmentNameColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDepartmentNameValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDepartmentNameFieldValue(ByVal val As BaseClasses.Data.ColumnValue)
			Me.SetValue(val, TableUtils.DepartmentNameColumn)
		End Sub
	
		''' <summary>
		''' This is a convenience method that allows direct modification of the value of the <see cref="DepartmentNameColumn"/> column.
		''' </summary>
		''' <seealso cref="GetDepartmentNameValue"></seealso>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Sub SetDepartmentNameFieldValue(ByVal val As String)
			Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)
		End Sub
	

#End Region  

#Region "Convenience properties to get/set values of fields"

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Type field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Type() As String
			Get
				Return Me.GetValue(TableUtils.TypeColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.TypeColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's OrderNo field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property OrderNo() As String
			Get
				Return Me.GetValue(TableUtils.OrderNoColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.OrderNoColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's ArrivingDate field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property ArrivingDate() As DateTime
			Get
				Return Me.GetValue(TableUtils.ArrivingDateColumn).ToDateTime()
			End Get
			Set(ByVal val As DateTime)
				Me.SetValue(New ColumnValue(val), TableUtils.ArrivingDateColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's PartNo field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property PartNo() As String
			Get
				Return Me.GetValue(TableUtils.PartNoColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.PartNoColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's DocumentDate field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property DocumentDate() As DateTime
			Get
				Return Me.GetValue(TableUtils.DocumentDateColumn).ToDateTime()
			End Get
			Set(ByVal val As DateTime)
				Me.SetValue(New ColumnValue(val), TableUtils.DocumentDateColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's CustomerSupplierCode field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property CustomerSupplierCode() As String
			Get
				Return Me.GetValue(TableUtils.CustomerSupplierCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.CustomerSupplierCodeColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's LotNumber field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property LotNumber() As String
			Get
				Return Me.GetValue(TableUtils.LotNumberColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.LotNumberColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's InspectionArea field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property InspectionArea() As String
			Get
				Return Me.GetValue(TableUtils.InspectionAreaColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.InspectionAreaColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Amount field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Amount() As Double
			Get
				Return Me.GetValue(TableUtils.AmountColumn).ToDouble()
			End Get
			Set(ByVal val As Double)
				Me.SetValue(New ColumnValue(val), TableUtils.AmountColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's DepartmentNo field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property DepartmentNo() As String
			Get
				Return Me.GetValue(TableUtils.DepartmentNoColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNoColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's RecordedBy field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property RecordedBy() As String
			Get
				Return Me.GetValue(TableUtils.RecordedByColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.RecordedByColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's InspectionPlan field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property InspectionPlan() As String
			Get
				Return Me.GetValue(TableUtils.InspectionPlanColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.InspectionPlanColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's K1 field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property K1() As Short
			Get
				Return Me.GetValue(TableUtils.K1Column).ToInt16()
			End Get
			Set(ByVal val As Short)
				Me.SetValue(New ColumnValue(val), TableUtils.K1Column)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's K2 field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property K2() As Short
			Get
				Return Me.GetValue(TableUtils.K2Column).ToInt16()
			End Get
			Set(ByVal val As Short)
				Me.SetValue(New ColumnValue(val), TableUtils.K2Column)
			End Set
		End Property

	
		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's K3 field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property K3() As Short
			Get
				Return Me.GetValue(TableUtils.K3Column).ToInt16()
			End Get
			Set(ByVal val As Short)
				Me.SetValue(New ColumnValue(val), TableUtils.K3Column)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Priority field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Priority() As String
			Get
				Return Me.GetValue(TableUtils.PriorityColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.PriorityColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Inspected field 
		''' </summary>
		''' <value>This is a boolean type field.</value>
		''' <remarks>This column's access level is Read Write.</remarks>
		Public Property Inspected() As Boolean
			Get
				Return Me.GetValue(TableUtils.InspectedColumn).ToBoolean()
			End Get
			Set(ByVal val As Boolean)
				Me.SetValue(New ColumnValue(val), TableUtils.InspectedColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's EntryNo field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property EntryNo() As String
			Get
				Return Me.GetValue(TableUtils.EntryNoColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.EntryNoColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's ReportNo field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property ReportNo() As String
			Get
				Return Me.GetValue(TableUtils.ReportNoColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.ReportNoColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's StartingDate field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property StartingDate() As DateTime
			Get
				Return Me.GetValue(TableUtils.StartingDateColumn).ToDateTime()
			End Get
			Set(ByVal val As DateTime)
				Me.SetValue(New ColumnValue(val), TableUtils.StartingDateColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's EndingDate field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property EndingDate() As DateTime
			Get
				Return Me.GetValue(TableUtils.EndingDateColumn).ToDateTime()
			End Get
			Set(ByVal val As DateTime)
				Me.SetValue(New ColumnValue(val), TableUtils.EndingDateColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's RejectedAmount field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property RejectedAmount() As Double
			Get
				Return Me.GetValue(TableUtils.RejectedAmountColumn).ToDouble()
			End Get
			Set(ByVal val As Double)
				Me.SetValue(New ColumnValue(val), TableUtils.RejectedAmountColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Result field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Result() As String
			Get
				Return Me.GetValue(TableUtils.ResultColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.ResultColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's InspectedBy field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property InspectedBy() As String
			Get
				Return Me.GetValue(TableUtils.InspectedByColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.InspectedByColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Responsibility field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Responsibility() As String
			Get
				Return Me.GetValue(TableUtils.ResponsibilityColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.ResponsibilityColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's CustomersPartCode field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property CustomersPartCode() As String
			Get
				Return Me.GetValue(TableUtils.CustomersPartCodeColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.CustomersPartCodeColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's PartName field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property PartName() As String
			Get
				Return Me.GetValue(TableUtils.PartNameColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.PartNameColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Unit field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Unit() As String
			Get
				Return Me.GetValue(TableUtils.UnitColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.UnitColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's BusinessTitle field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property BusinessTitle() As String
			Get
				Return Me.GetValue(TableUtils.BusinessTitleColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.BusinessTitleColumn)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's Expr1 field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property Expr1() As String
			Get
				Return Me.GetValue(TableUtils.Expr1Column).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.Expr1Column)
			End Set
		End Property

		''' <summary>
		''' This is a convenience property that provides direct access to the value of the record's DepartmentName field 
		''' </summary>
		''' <remarks>This column's access level is Read Write</remarks>
		Public Property DepartmentName() As String
			Get
				Return Me.GetValue(TableUtils.DepartmentNameColumn).ToString()
			End Get
			Set(ByVal val As String)
				Me.SetValue(New ColumnValue(val), TableUtils.DepartmentNameColumn)
			End Set
		End Property

#End Region

#Region "Shared Members"

		Public Shared ReadOnly TableUtils As QualityInspectionsView = QualityInspectionsView.Instance
#End Region

End Class

End Namespace
