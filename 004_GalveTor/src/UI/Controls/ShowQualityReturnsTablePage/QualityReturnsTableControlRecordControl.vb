' Represents one row of the quality returns listing: each property finds the row's display literal
' for one field by ID, and GetRecord turns the base class's record data into a typed
' QualityReturnsRecord. The table control reaches rows through this type, both when collecting all
' rows and when loading the selected row's record. The readWrite flag from those callers arrives
' here unchanged.
#Region "Imports statements"

Option Strict On
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Utils.MiscUtils
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI
Imports GalveTor.UI.Controls.ShowQualityReturnsTablePage

#End Region
  
Namespace UI.Controls.ShowQualityReturnsTablePage

#Region "QualityReturnsTableControlRecordControl Class"

  ''' <summary>
  ''' Derives from BaseApplicationRecordControl, which supplies the GetRecordData call used by
  ''' GetRecord.
  ''' </summary>
  <PersistChildren(True), _
  ToolboxData("<{0}:QualityReturnsTableControlRecordControl runat=server></{0}:QualityReturnsTableControlRecordControl>"), _
  Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  Public Class QualityReturnsTableControlRecordControl
    Inherits BaseApplicationRecordControl


#Region "Default Constructor"
    
    ''' <summary>
    ''' As on the table control, the hook-up runs during construction, before the row has a page or
    ''' children, and the method it calls has no statements.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
      
    End Sub

#End Region
  
#Region "Control Properties."
    
    ''' <summary>
    ''' Each field property repeats one pattern: a recursive ID search on every read, then a cast to
    ''' FieldValueLiteral. Nothing passes through the cast, while a control of another type under
    ''' the same ID raises InvalidCastException. Rooting the search at Me keeps it within this row,
    ''' so rows that share an ID do not pick up each other's literals.
    ''' </summary>
    Public ReadOnly Property ReturnNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "ReturnNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ReturnDate() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "ReturnDate")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Source() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Source")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property PartNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "PartNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property PartName() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "PartName")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CustomersPartCode() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "CustomersPartCode")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Amount() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Amount")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Unit() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Unit")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property BusinessTitle() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "BusinessTitle")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ArrivingDate() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "ArrivingDate")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property EntryNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "EntryNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Type() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Type")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property Priority() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Priority")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property ReportNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "ReportNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property OrderNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "OrderNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property CARNo() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "CARNo")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property LotNumber() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "LotNumber")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property DepartmentName() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "DepartmentName")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property InspectionPlan() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "InspectionPlan")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property K1() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "K1")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property K2() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "K2")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property K3() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "K3")), FieldValueLiteral)
      End Get
    End Property

    Public ReadOnly Property InspectedBy() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "InspectedBy")), FieldValueLiteral)
      End Get
    End Property

    ''' <summary>
    ''' Last field accessor; the literals in this region match the table control's sort headers name
    ''' for name.
    ''' </summary>
    Public ReadOnly Property Result() As FieldValueLiteral
      Get
        Return CType((FindControlRecursively(Me, "Result")), FieldValueLiteral)
      End Get
    End Property
  
#End Region
  
#Region "Public Methods."

    ''' <summary>
    ''' Returns Nothing when the base class has no record for this row. Otherwise the IRecord is
    ''' cast, so data of another record type raises InvalidCastException instead of returning
    ''' Nothing.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As QualityReturnsRecord
      ' readWrite is forwarded untouched, so GetRecordData alone decides what the flag changes in
      ' the loaded record.
      Dim record As IRecord = Me.GetRecordData(readWrite)
      If record Is Nothing Then Return Nothing
      Return CType(record, QualityReturnsRecord)
    End Function

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' Same shadowing as on the table control: only references typed as this row class see the
    ''' BasePage type, and a page of any other type fails the cast.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
      Get
        Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
      End Get
    End Property
#End Region

  End Class

#End Region

End Namespace
