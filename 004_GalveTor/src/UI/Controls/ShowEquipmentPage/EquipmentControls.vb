' Defines typed server controls for a single EquipmentRecord and for two tables whose rows wrap
' EquipmentMaintenancePlanRecord and EquipmentCalibrationRecord. The record control and each row
' control turn base-class record data into their own record type through GetRecord. Each table
' reaches a typed record in two steps: from its selected record component to its row control, then
' through that row's GetRecord. Every child-control property looks its control up by ID through
' MiscUtils.FindControlRecursively. The classes declare no fields, so all state lives in the base
' classes and in the child controls built from markup.
Option Strict On
#Region "Imports Statements"

Imports System
Imports GalveTor.UI
Imports GalveTor.Business
Imports BaseClasses.Web.UI.WebControls

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

#End Region

Namespace UI.Controls.ShowEquipmentPage
#Region "Section 1: Do not modify this section."


''' <summary>
''' ToolboxData supplies the tag written into markup when the control is dropped from the toolbox,
''' and PersistChildren(True) makes nested markup become child controls, which is what lets the ID
''' lookups below find the labels, fields and validators.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:EquipmentRecordControl runat=server></{0}:EquipmentRecordControl>")> _
Public Class EquipmentRecordControl

    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Calls the hook-up method from the constructor, so any handler wired there is attached before
    ''' the page lifecycle (Init, Load, postback events) reaches this control; moving the call later
    ''' could let early events fire with nothing listening.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region " Event Handlers "
    ''' <summary>
    ''' Per-control place for event wiring; as written it attaches no handlers, so construction
    ''' leaves event handling to BaseApplicationRecordControl.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

#End Region

#Region "Helper Properties"
    
    ''' <summary>
    ''' The lookup runs on every read, so the result follows the current child tree at the cost of a
    ''' subtree walk each time. Option Strict On forces the explicit CType: a control found under
    ''' this ID but of another type throws InvalidCastException, while a Nothing lookup result
    ''' passes through the cast as Nothing.
    ''' </summary>
    Public ReadOnly Property EquipmentDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property EquipmentDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Captions and values come in pairs under separate IDs, a Literal for the caption and a
    ''' FieldValueLiteral for the value, and each string here must match the ID in markup exactly,
    ''' since a renamed markup ID is not caught when this code compiles.
    ''' </summary>
    Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Unlike its neighbours, WarrantyCoverage is typed as a FieldValueTextBox rather than a
    ''' FieldValueLiteral; it and GeneralNotes are the two fields of this control with a set of
    ''' validator controls exposed beside them.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' The validators are fetched by ID like any other child; these properties only expose them and
    ''' do not trigger validation themselves.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' Two custom validators are exposed under separate IDs and separate types, so code reaching
    ''' either one must use the matching property.
    ''' </summary>
    Public ReadOnly Property WarrantyCoverageRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property WarrantyCoverageCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "WarrantyCoverageCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Second editable field; its five validator accessors (required, max length, field value,
    ''' record-control custom, custom) mirror WarrantyCoverage's one for one.
    ''' </summary>
    Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property GeneralNotesCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "GeneralNotesCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    ''' <summary>
    ''' Typed wrapper over the base GetRecordData: readWrite is passed through unchanged, a missing
    ''' record gives Nothing rather than an exception, and any other value is cast to
    ''' EquipmentRecord, which throws InvalidCastException if the bound data is another record type.
    ''' For example, GetRecord(False) on a control with no bound data returns Nothing, so callers
    ''' must check before reading fields.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As EquipmentRecord
        Dim record As IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        Else
            Return CType(record, EquipmentRecord)
        End If
    End Function

#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Hides Control.Page so callers get BasePage members without casting. The cast runs on each
    ''' read, so a hosting page not derived from BasePage throws InvalidCastException here, and
    ''' before the control is added to a page MyBase.Page is Nothing and so is this result.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

''' <summary>
''' Same designer attributes as the record control; PersistChildren(True) lets the header sort
''' controls and the paging control be declared as nested markup and found by ID below.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:EquipmentMaintenancePlanTableControl runat=server></{0}:EquipmentMaintenancePlanTableControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True)> _
Public Class EquipmentMaintenancePlanTableControl
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' Wired from the constructor like the record control's hook-up method, and likewise attaches
    ''' no handlers as written.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
#End Region

#Region "Helper Properties"

    Public ReadOnly Property EquipmentMaintenancePlanTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property EquipmentMaintenancePlanTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EquipmentMaintenancePlanTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentMaintenancePlanTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' Column headers are FieldSortControl instances, not plain Literals. The trailing 1 in some
    ''' IDs is part of the markup ID and must be kept as is for the lookup to match.
    ''' </summary>
    Public ReadOnly Property PlanCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PlanCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property PeriodLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PeriodLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property LastMaintenanceDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "LastMaintenanceDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property NextMaintenanceDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "NextMaintenanceDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Two-step lookup: the selected row control, then that row's typed record. Nothing at either
    ''' step (no selected row, or a row with no record) comes back as Nothing, so a caller cannot
    ''' tell the two cases apart from the result.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As EquipmentMaintenancePlanRecord
        Dim recordControl As EquipmentMaintenancePlanTableControlRecordControl = Me.GetSelectedRecordControl
        If recordControl Is Nothing Then
            Return Nothing
        Else
            Return recordControl.GetRecord(readWrite)
        End If
    End Function

    ''' <summary>
    ''' Asks the base table for its selected record component and narrows it to this table's row
    ''' type; a selected component of any other type makes the CType throw, so rows of this table
    ''' must be EquipmentMaintenancePlanTableControlRecordControl instances.
    ''' </summary>
    Public Function GetSelectedRecordControl() As EquipmentMaintenancePlanTableControlRecordControl
        Dim recordComponent As IRecordComponent = Me.GetSelectedRecordComponent()
        If recordComponent Is Nothing Then
            Return Nothing
        End If
        Return CType(recordComponent, EquipmentMaintenancePlanTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Collects the child record components in the order MiscUtils.GetChildRecordComponents returns
    ''' them and copies them into a typed array of the same length and order.
    ''' </summary>
    Public Function GetRecordControls() As EquipmentMaintenancePlanTableControlRecordControl()
        Dim recordList As IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
        ' VB array declarations take the upper index, so Length - 1 yields exactly Length slots:
        ' three components give New ...(2) {}, indices 0 to 2. With no components the bound is -1,
        ' which creates an empty array, and the loop below, running 0 To -1, never executes.
        Dim list As EquipmentMaintenancePlanTableControlRecordControl() = New EquipmentMaintenancePlanTableControlRecordControl(recordList.Length - 1) {}
        Dim i As Integer
        For i = 0 To recordList.Length - 1
            ' Each element is cast on its own; a single child component of another type throws
            ' InvalidCastException part-way through, and no array is returned.
            list(i) = CType(recordList(i), EquipmentMaintenancePlanTableControlRecordControl)
        Next i
        Return list
    End Function

    ''' <summary>
    ''' Same typed Page accessor as on the record control; each class declares its own because the
    ''' classes derive from different base classes.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

''' <summary>
''' Mirrors the maintenance plan table with calibration columns, plus one more accessor for a
''' pagination control.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.ToolboxData("<{0}:EquipmentCalibrationTableControl runat=server></{0}:EquipmentCalibrationTableControl>"), System.Web.UI.PersistChildren(True)> _
Public Class EquipmentCalibrationTableControl
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub
#End Region

#Region "Helper Properties"

    Public ReadOnly Property EquipmentCalibrationTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property EquipmentCalibrationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EquipmentCalibrationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' Cast to the IPagination interface rather than a concrete control class, so any control
    ''' implementing it can sit under this ID; one that does not implement it makes the cast throw
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property EquipmentCalibrationPagination() As IPagination
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "EquipmentCalibrationPagination"), IPagination)
        End Get
    End Property

    Public ReadOnly Property CalibrationDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CalibrationTitleLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitleLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CalibrationNoLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNoLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CalibrationByLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationByLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other column headers of this table, the notes header is a plain Literal, not a
    ''' FieldSortControl, so code that treats every header here as a sort control must skip this
    ''' one.
    ''' </summary>
    Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Same chain as the maintenance plan table's GetSelectedRecord, ending in
    ''' EquipmentCalibrationTableControlRecordControl.GetRecord and so typed as
    ''' EquipmentCalibrationRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As EquipmentCalibrationRecord
        Dim recordControl As EquipmentCalibrationTableControlRecordControl = Me.GetSelectedRecordControl
        If recordControl Is Nothing Then
            Return Nothing
        Else
            Return recordControl.GetRecord(readWrite)
        End If
    End Function

    Public Function GetSelectedRecordControl() As EquipmentCalibrationTableControlRecordControl
        Dim recordComponent As IRecordComponent = Me.GetSelectedRecordComponent()
        If recordComponent Is Nothing Then
            Return Nothing
        End If
        Return CType(recordComponent, EquipmentCalibrationTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As EquipmentCalibrationTableControlRecordControl()
        Dim recordList As IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
        ' Same sizing rule as in the maintenance plan table: five rows give an upper bound of 4
        ' and an array of five elements; no rows give an empty array.
        Dim list As EquipmentCalibrationTableControlRecordControl() = New EquipmentCalibrationTableControlRecordControl(recordList.Length - 1) {}
        Dim i As Integer
        For i = 0 To recordList.Length - 1
            list(i) = CType(recordList(i), EquipmentCalibrationTableControlRecordControl)
        Next i
        Return list
    End Function

    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region

#Region "Section 2: Do not modify this section."
''' <summary>
''' Row control for the maintenance plan table. Its lookups start at Me, so each row resolves
''' PlanCode, Period and the date fields inside its own subtree rather than across the whole table.
''' </summary>
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:EquipmentMaintenancePlanTableControlRecordControl runat=server></{0}:EquipmentMaintenancePlanTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EquipmentMaintenancePlanTableControlRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    ''' <summary>
    ''' Called from the constructor like the other hook-up methods; it wires no handlers, so row
    ''' events stay with BaseApplicationRecordControl.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Helper Properties"
    
    Public ReadOnly Property PlanCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "PlanCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Period() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Period"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property LastMaintenanceDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "LastMaintenanceDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property NextMaintenanceDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "NextMaintenanceDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    ''' <summary>
    ''' Endpoint of EquipmentMaintenancePlanTableControl.GetSelectedRecord, which hands its
    ''' readWrite argument here unchanged; Nothing is returned for a row without a record, and data
    ''' of another record type makes the cast throw.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As EquipmentMaintenancePlanRecord
        Dim record As IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        Else
            Return CType(record, EquipmentMaintenancePlanRecord)
        End If
    End Function

#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Typed page accessor as on the other classes; before the row is added to a page it returns
    ''' Nothing.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

''' <summary>
''' Row control for the calibration table; its five value fields pair with the table's headers,
''' Notes pairing with the plain-Literal NotesLabel while the other four pair with sort controls.
''' </summary>
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:EquipmentCalibrationTableControlRecordControl runat=server></{0}:EquipmentCalibrationTableControlRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class EquipmentCalibrationTableControlRecordControl
    Inherits BaseApplicationRecordControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handlers"

    Public Sub AddSpecialEventHookUps()
    End Sub


#End Region

#Region "Helper Properties"

    ''' <summary>
    ''' Looked up only within this row, so the same ID in another row's subtree resolves to that
    ''' row's own control.
    ''' </summary>
    Public ReadOnly Property CalibrationDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CalibrationTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CalibrationNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CalibrationBy() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CalibrationBy"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    ''' <summary>
    ''' Endpoint of EquipmentCalibrationTableControl.GetSelectedRecord; returns Nothing for a row
    ''' with no record and throws InvalidCastException if the row's data is not an
    ''' EquipmentCalibrationRecord.
    ''' </summary>
    Public Overloads Function GetRecord(ByVal readWrite As Boolean) As EquipmentCalibrationRecord
        Dim record As IRecord = Me.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        Else
            Return CType(record, EquipmentCalibrationRecord)
        End If
    End Function

#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Same typed page accessor; a hosting page not derived from BasePage makes this cast throw.
    ''' </summary>
    Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region

End Namespace
