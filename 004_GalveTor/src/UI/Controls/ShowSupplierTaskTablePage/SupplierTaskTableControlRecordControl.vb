' Row control for one supplier task in the table, giving typed access to its action buttons,
' selection radio button and field literals, and to the record behind the row. Each control
' property searches the row's subtree by ID on every access and casts the result. GetRecord is the
' step the table control's GetSelectedRecord uses to turn the selected row into a
' SupplierTaskRecord.
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls
Imports System.Web.UI

Imports GalveTor.Business

Namespace UI.Controls.ShowSupplierTaskTablePage

<System.Web.UI.ToolboxData("<{0}:SupplierTaskTableControlRecordControl runat=server></{0}:SupplierTaskTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class SupplierTaskTableControlRecordControl
	Inherits BaseApplicationRecordControl

	''' <summary>
	''' There is no explicit MyBase.New call, so VB runs the base class's parameterless constructor
	''' before AddSpecialEventHookUps.
	''' </summary>
	Public Sub New()
		Me.AddSpecialEventHookUps()
	End Sub

	''' <summary>
	''' Empty hook that runs once per row instance from the constructor.
	''' </summary>
	Public Sub AddSpecialEventHookUps()
	End Sub

	Public ReadOnly Property SupplierTaskRecordRowEditButton As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskRecordRowViewButton As BaseClasses.Web.UI.WebControls.ImageButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
		End Get
	End Property

	Public ReadOnly Property SupplierTaskRecordRowSelection As BaseClasses.Web.UI.WebControls.TableControlRadioButton
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierTaskRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
		End Get
	End Property

	''' <summary>
	''' Each field literal is looked up by an ID equal to its property name; the CType to
	''' FieldValueLiteral throws if a control with that ID has another type.
	''' </summary>
	Public ReadOnly Property TaskID As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property TaskDate As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property SupplierCode As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property TaskDescription As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property Explanations As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property SupplierContact As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupplierContact"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	Public ReadOnly Property PurchasingRepresentative As BaseClasses.Web.UI.WebControls.FieldValueLiteral
		Get
			Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchasingRepresentative"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
		End Get
	End Property

	''' <summary>
	''' readWrite goes unchanged to GetRecordData. Nothing from that call is returned as Nothing,
	''' and a record that is not a SupplierTaskRecord makes the CType throw.
	''' </summary>
	Public Function GetRecord(ByVal readWrite As Boolean) As SupplierTaskRecord
		Dim myRecord As IRecord = Me.GetRecordData(readWrite)
		If (myRecord Is Nothing) Then
			Return Nothing
		End If
		Return CType(myRecord, SupplierTaskRecord)
	End Function

	''' <summary>
	''' Same narrowing to BasePage as on the table control, under the same Shadows rule.
	''' </summary>
	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property

End Class

End Namespace ' GalveTor.UI.Controls.ShowSupplierTaskTablePage
