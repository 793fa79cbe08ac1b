Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports CyveNia.Business
Imports CyveNia.UI

Namespace UI.Controls.ShowMaintenanceMandatoryRequestPage


#Region "Section 2: Do not modify this section."

''' <summary>
''' This is the table control for the breakdown rows of a request. Each row is a
''' MaintenanceMandatoryRequestBreakdownTableControlRecordControl, and the helper methods below cast
''' to that type.
''' </summary>
<PersistChildren(True), _
 ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestBreakdownTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' AddSpecialEventHookUps is empty, so construction wires no extra events.
        ''' </summary>
        Public Sub New()
            ' The hook-up call runs inside the constructor, before the markup's child controls are
            ' added, so code placed in AddSpecialEventHookUps must not rely on the controls that
            ' the properties below look up.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The method is public and takes no arguments, so other code can call it again. With its
        ''' empty body a repeat call does nothing now, but any handler later added here would be
        ''' attached once per call.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
        End Sub

        Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Each access searches the child tree by ID, so the ID must match the markup. The
                ' result is Nothing when no control has that ID, and InvalidCastException is
                ' raised when the control has another type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The title is found with the same recursive search as the icon. Only the string
                ' literal decides which control is returned. The property name is not used for the
                ' lookup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestBreakdownTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                ' The item total is a PagingControl, not a Literal, and the markup must declare it
                ' as one.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestBreakdownTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The trailing 1 belongs to the control ID. Renaming the property alone keeps the lookup
        ''' working, but changing the ID in the markup without changing this literal breaks it.
        ''' </summary>
        Public ReadOnly Property BreakdownCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The explanation header is the sortable one, so code that reads or resets the sort state
        ''' must go through this property rather than BreakdownCodeLabel1.
        ''' </summary>
        Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                ' This header is a FieldSortControl while the code header is a Literal, so the
                ' cast type must follow the markup.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The result is Nothing when no row is selected. readWrite is passed on and decides
        ''' whether the returned record can be edited.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord
            ' The selection is resolved in two steps. First the selected row control is found,
            ' then that row loads its own record through its GetRecord method.
            Dim recControl As MaintenanceMandatoryRequestBreakdownTableControlRecordControl = GetSelectedRecordControl()
            ' A missing row and a row with no record both end as Nothing, because the row's
            ' GetRecord also returns Nothing. Callers therefore need one Nothing check for both
            ' cases.
            If recControl Is Nothing Then
                Return Nothing
            End If
            ' readWrite is passed unchanged to the row's GetRecord and from there to
            ' GetRecordData, so this method adds no access rule of its own.
            Return recControl.GetRecord(readWrite)
        End Function

        Public Function GetSelectedRecordControl() As MaintenanceMandatoryRequestBreakdownTableControlRecordControl
            ' GetSelectedRecordComponent comes from the base table control. This method only
            ' narrows its IRecordComponent result to the row type used by this table.
            Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
            If recComponent Is Nothing Then
                Return Nothing
            End If
            ' This assumes every selected component in this table is the row control type. Any
            ' other type raises InvalidCastException.
            Return CType(recComponent, MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
        End Function

        ''' <summary>
        ''' Rows come back in the order GetChildRecordComponents yields them, index for index. For
        ''' example, three child rows give an array of length 3 with the first row at index 0.
        ''' </summary>
        Public Function GetRecordControls() As MaintenanceMandatoryRequestBreakdownTableControlRecordControl()
            Dim recComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1, so zero child rows give an empty array, never
            ' Nothing.
            Dim recControls(recComponents.Length - 1) As MaintenanceMandatoryRequestBreakdownTableControlRecordControl
            ' With Length 3 the loop runs for index 0, 1 and 2, which matches the bounds of the
            ' array declared above. With Length 0 it runs From 0 To -1, so the body never
            ' executes.
            For index As Integer = 0 To recComponents.Length - 1
                ' Every child record component must be this row type, or the cast throws.
                recControls(index) = CType(recComponents(index), MaintenanceMandatoryRequestBreakdownTableControlRecordControl)
            Next
            ' The array is created on each call, so replacing its elements does not change the
            ' table's children. The row controls inside it are still the live controls.
            Return recControls
        End Function

        ''' <summary>
        ''' Shadows hides the inherited Page only for callers that hold this control as this class.
        ''' Code that holds it as a plain Control still gets the base Page, without this cast.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This throws InvalidCastException when the hosting page does not derive from
                ' BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
End Class


#End Region

#Region "Section 3: Do not modify this section."

''' <summary>
''' This class is the row control for one breakdown record. The table control's helpers cast child
''' and selected components to this class, so every row in the table markup must be declared with
''' it.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 ToolboxData("<{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl runat=server></{0}:MaintenanceMandatoryRequestBreakdownTableControlRecordControl>"), _
 PersistChildren(True)> _
Public Class MaintenanceMandatoryRequestBreakdownTableControlRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            ' This follows the same empty hook-up pattern as the table control. Anything added
            ' here runs once for each row control that is constructed.
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The search starts at this row, so it looks among this row's own children. It does not
        ''' scan the whole table for the BreakdownCode ID.
        ''' </summary>
        Public ReadOnly Property BreakdownCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BreakdownCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' This value is a FieldValueLiteral, while its column header in the table is a
        ''' FieldSortControl. The header type and the value type are therefore changed
        ''' independently.
        ''' </summary>
        Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The result is Nothing when the row has no record data. Otherwise the record must be a
        ''' MaintenanceMandatoryRequestBreakdownRecord.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord
            ' GetRecordData belongs to the base record control. This method only narrows the
            ' IRecord it returns to the breakdown record type.
            Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
            ' Checking for Nothing first separates an unbound row, which returns Nothing, from a
            ' record of the wrong type, which reaches the cast below and raises
            ' InvalidCastException.
            If rec Is Nothing Then
                Return Nothing
            End If
            Return CType(rec, CyveNia.Business.MaintenanceMandatoryRequestBreakdownRecord)
        End Function

        ''' <summary>
        ''' Each class declares its own Page property because the three classes here share no common
        ''' shadowing member. Every one of them requires a BasePage host.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
End Class

''' <summary>
''' This is the record control for the single request shown on the page. Each field has a label
''' literal and a value literal, both found by ID.
''' </summary>
<PersistChildren(True), _
 ToolboxData("<{0}:MaintenanceMandatoryRequestRecordControl runat=server></{0}:MaintenanceMandatoryRequestRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class MaintenanceMandatoryRequestRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            ' The request record control uses the same construction pattern, so the comment on the
            ' table constructor applies here too.
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The dialog icon and title are looked up under this record control, not under the
        ''' breakdown table. The table has its own icon and title with different IDs.
        ''' </summary>
        Public ReadOnly Property MaintenanceMandatoryRequestDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' As in the table control, every property repeats the recursive search, so keep
                ' the result when using it more than once.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property MaintenanceMandatoryRequestDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaintenanceMandatoryRequestDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Each field has a caption property ending in Label and a value property whose ID is the
        ''' same text without that suffix. Renaming a field means changing both string literals and
        ''' both IDs in the markup.
        ''' </summary>
        Public ReadOnly Property RequestIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' RequestID is read-only display here. Any change to the request's data goes through
        ''' GetRecord(True), not through these literals.
        ''' </summary>
        Public ReadOnly Property RequestID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestTitleLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RequestTitle() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestTitle"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' TypeCode, CustomerCode, ProductCode and EquipmentCode follow the same caption and value
        ''' pairing. Each value property casts to FieldValueLiteral, so the markup must declare each
        ''' value as one.
        ''' </summary>
        Public ReadOnly Property TypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' SerialNo is found by its bare ID like the other values. Two controls with the same ID
        ''' inside this record control would make the lookup depend on which one the search meets
        ''' first.
        ''' </summary>
        Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The date is handed back as a FieldValueLiteral like every other value, and no formatting
        ''' is applied in this class.
        ''' </summary>
        Public ReadOnly Property RequestDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestByLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestByLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RequestBy() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestBy"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Priority and its caption are looked up separately, so hiding the field means hiding both
        ''' controls.
        ''' </summary>
        Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property RequestDetailLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetailLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RequestDetail() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RequestDetail"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Status is the last pair. A new field needs a caption property, a value property and
        ''' matching IDs in the markup, in the same Label and value pattern.
        ''' </summary>
        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' This works like the row's GetRecord but narrows to MaintenanceMandatoryRequestRecord.
        ''' Passing a breakdown record through here would fail on the cast.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As CyveNia.Business.MaintenanceMandatoryRequestRecord
            ' The result is Nothing when no request is bound. readWrite decides whether an
            ' editable record is returned.
            Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
            If rec Is Nothing Then
                Return Nothing
            End If
            ' Any IRecord other than MaintenanceMandatoryRequestRecord raises InvalidCastException
            ' here instead of returning Nothing.
            Return CType(rec, CyveNia.Business.MaintenanceMandatoryRequestRecord)
        End Function

        ''' <summary>
        ''' Code in this class that uses Page gets the BasePage-typed property, so a host page of
        ''' another type fails on the first access.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This is the same cast as in the table control, so the page must derive from
                ' BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
End Class

#End Region

End Namespace
