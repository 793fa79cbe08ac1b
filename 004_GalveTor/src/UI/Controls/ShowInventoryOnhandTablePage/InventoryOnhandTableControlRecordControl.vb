' Represents one display row of an inventory on-hand table. It gives typed access to that row's
' read-only field literals and returns the bound record as an InventoryOnhandRecord. Every field
' is a FieldValueLiteral, so the row has no inputs or validators. Each property searches the child
' controls by ID on every read and keeps no state, and GetRecord narrows the inherited
' GetRecordData result.
#Region "Imports statements"

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports BaseClasses
Imports BaseClasses.Utils

#End Region


' Visual Studio seems to need the Namespace declaration on a separate line from the Partial Class declaration.

Namespace UI.Controls.ShowInventoryOnhandTablePage

#Region "Section 1: Do not modify this section."

  <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
  <System.Web.UI.PersistChildren(True)> _
  <System.Web.UI.ToolboxData("<{0}:InventoryOnhandTableControlRecordControl runat=server></{0}:InventoryOnhandTableControlRecordControl>")> _
  Public Class InventoryOnhandTableControlRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The hook-up routine runs during construction, before the row is placed in a page. Its
    ''' children may not exist yet at that point.
    ''' </summary>
    Public Sub New()
      Me.AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Section 2: You may modify this section."

#Region "EventSection"

#Region "EventHookupSection"


    Public Sub AddSpecialEventHookUps()

      ' Write any special event hookup statements in this function.

    End Sub

#End Region

#End Region

#End Region


#Region "Section 3: Do not modify this section."
#Region "Accessors"

    ''' <summary>
    ''' Each accessor repeats a recursive search by ID and casts the result. An ID that is not found
    ''' gives Nothing, and a control of another type with that ID throws InvalidCastException.
    ''' </summary>
    Public Shadows ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "StockCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property InventoryName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "InventoryName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property WarehouseName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "WarehouseName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property Location() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Location"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property VariantNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "VariantNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property PackageName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PackageName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property OnHand() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OnHand"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property UnitCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "UnitCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property Minimum() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Minimum"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property Maximum() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Maximum"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property OrderPoint() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "OrderPoint"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property FinishedProduct() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "FinishedProduct"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

    Public Shadows ReadOnly Property PurchasedMaterial() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
      Get
        Return CType(MiscUtils.FindControlRecursively(Me, "PurchasedMaterial"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
      End Get
    End Property

#End Region

  
    ' Basic properties
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.InventoryOnhandRecord

      ' GetRecordData decides how the row's record is obtained from the readWrite flag.
      Dim record As BaseClasses.IRecord = GetRecordData(readWrite)

      ' With no record bound to the row, the method returns Nothing.
      If record Is Nothing Then
        Return Nothing
      End If
      
      ' The cast throws InvalidCastException if the row holds any record other than an
      ' InventoryOnhandRecord.
      Return CType(record, GalveTor.Business.InventoryOnhandRecord)

    End Function

  
  ''' <summary>
  ''' Off-page, MyBase.Page is Nothing and so is this property. On a page that does not derive from
  ''' BasePage, the cast throws InvalidCastException.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
    Get
      Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
    End Get
  End Property

#End Region

End Class

End Namespace
