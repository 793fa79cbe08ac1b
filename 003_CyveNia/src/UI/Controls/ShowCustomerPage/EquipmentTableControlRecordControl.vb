' Gives code-behind typed access to the child controls of one row that shows an EquipmentRecord,
' plus that record and the hosting page. Each property finds its child by ID with a recursive
' search every time it is read. Nothing is cached, so an ID renamed in the markup breaks only that
' property, and only at run time. Option Strict On forbids implicit narrowing, which is why every
' lookup and the record and page results go through CType. The constructor runs the hook-up method
' once, before the control has been given any child controls.
Option Strict On
Option Explicit On

Imports CyveNia.Business
Imports CyveNia.UI

Namespace UI.Controls.ShowCustomerPage

''' <summary>
''' The Designer attribute lets a visual designer edit the control as a container, and the {0} in
''' the toolbox markup is replaced by the registered tag prefix. PersistChildren(True) keeps nested
''' controls as child markup, which is where the IDs looked up below must be declared.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:EquipmentTableControlRecordControl runat=server></{0}:EquipmentTableControlRecordControl>"), _
 System.Web.UI.PersistChildren(True)> _
Public Class EquipmentTableControlRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' Calling the hook-up method here makes it run for every new instance; anything added to it runs
  ''' before the control has children, so it cannot reach the controls returned by the properties
  ''' below.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps()
  End Sub

  ''' <summary>
  ''' The body is empty, so calling it has no effect; handlers added here would be attached again on
  ''' each extra call, not just once per instance.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()

  End Sub


  ''' <summary>
  ''' The ID string must equal the control's ID in the markup exactly. If the found control is of
  ''' another type, CType throws InvalidCastException; if the lookup yields Nothing, CType passes
  ''' Nothing on, so callers should check before use.
  ''' </summary>
  Public ReadOnly Property EquipmentRecordRowEditButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowEditButton"), Global.BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
  End Property

  Public ReadOnly Property EquipmentRecordRowViewButton() As Global.BaseClasses.Web.UI.WebControls.ImageButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowViewButton"), Global.BaseClasses.Web.UI.WebControls.ImageButton)
    End Get
  End Property

  ''' <summary>
  ''' Unlike the field values, this selection control is typed as a TableControlRadioButton, so the
  ''' markup must declare that type or a subclass of it for the cast to succeed.
  ''' </summary>
  Public ReadOnly Property EquipmentRecordRowSelection() As Global.BaseClasses.Web.UI.WebControls.TableControlRadioButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentRecordRowSelection"), Global.BaseClasses.Web.UI.WebControls.TableControlRadioButton)
    End Get
  End Property

  Public ReadOnly Property EquipmentCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property Description() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property EquipmentTypeCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ResourceGroupCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property GroupCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property Status() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' The lookup ID is ManufaturerCode exactly as written; renaming the property's string without
  ''' changing the markup ID, or the reverse, breaks the lookup.
  ''' </summary>
  Public ReadOnly Property ManufaturerCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property DepartmentCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property LocationCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property WorkCenterCode() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  ''' <summary>
  ''' Like the other field properties, this returns the FieldValueLiteral control rather than a
  ''' DateTime; typed values come from GetRecord.
  ''' </summary>
  Public ReadOnly Property WarrantyStartDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property WarrantyEndDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property WarrantyCost() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property WarrantyCoverage() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property Model() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ModelYear() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property SerialNo() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property PurchaseDate() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property PurchaseAmount() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property Vendor() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property ModelNotes() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property

  Public ReadOnly Property GeneralNotes() As Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), Global.BaseClasses.Web.UI.WebControls.FieldValueLiteral)
    End Get
  End Property


  ' This method exposes the record data inside the control to other
  '   code inside this page. Use this to access the values of the fields
  '   in the record.
  Public Overloads Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord

    ' The result of GetRecordData is cast to GalveTor.Business.EquipmentRecord, fully qualified
    ' because it is not in the imported CyveNia.Business namespace, and readWrite is passed
    ' through unchanged. CType throws InvalidCastException if the base returns any other record
    ' type, and passes Nothing through.
    Return CType(MyBase.GetRecordData(readWrite), GalveTor.Business.EquipmentRecord)

  End Function

  ''' <summary>
  ''' Shadows hides the base Page rather than overriding it, so code holding this control through a
  ''' base-typed reference still gets the untyped base property; the cast throws
  ''' InvalidCastException if the hosting page does not derive from BasePage.
  ''' </summary>
  Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
    Get
      Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
    End Get
  End Property

End Class

End Namespace
