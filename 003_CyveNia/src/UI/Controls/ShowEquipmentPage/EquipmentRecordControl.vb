#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports BaseClasses.Utils.MiscUtils
Imports System

Imports CyveNia.Business
Imports CyveNia.Data


#End Region

  
Namespace UI.Controls.ShowEquipmentPage

''' <summary>
''' Read-only detail view of one equipment record. Each value is a FieldValueLiteral paired with a
''' Literal caption named after it with a Label suffix. GetRecord assumes the bound data is an
''' EquipmentRecord.
''' </summary>
<System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.ToolboxData("<{0}:EquipmentRecordControl runat=server></{0}:EquipmentRecordControl>")> _
Public Class EquipmentRecordControl
    Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' This runs before the control is placed on a page, so anything added to
        ''' AddSpecialEventHookUps cannot use Page or controls declared in markup.
        ''' </summary>
        Public Sub New()
            ' Visual Basic runs the BaseApplicationRecordControl constructor before this call, so
            ' base-class setup is complete by the time hook-ups are added. The method body is
            ' empty, so this call registers no handlers.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' This is public and invoked from New, so calling it again would register any handler
        ''' added here a second time.
        ''' </summary>
        Public Sub AddSpecialEventHookUps() 
        
        End Sub

        ''' <summary>
        ''' Each accessor searches this control's subtree by ID on every call and caches nothing, so
        ''' hold the result in a local when it is read repeatedly. The quoted string, not the
        ''' property name, ties the accessor to the markup. Renaming the property alone keeps the
        ''' lookup working, while changing the string alone makes it miss. A lookup that yields
        ''' Nothing is returned as Nothing, and a control of another type throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property EquipmentDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The icon and the title have no Label partner, unlike every field below, so they
                ' sit outside the caption-and-value pairing. This is the only accessor here that
                ' returns an Image.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property EquipmentDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The title is a Literal, the same type as every caption, so the cast cannot tell
                ' a title from a caption. Only the ID string picks the right control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Captions and values come in pairs with separate IDs. Changing a value ID in markup needs
        ''' the same change in its string here, and the caption is unaffected.
        ''' </summary>
        Public ReadOnly Property EquipmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' Captions are Literal and values are FieldValueLiteral. Adding a field therefore
                ' takes one accessor of each type and two markup IDs, where the caption ID is the
                ' value ID with Label appended, for example EquipmentCode and EquipmentCodeLabel.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EquipmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Option Strict On at the top of the file is why every accessor converts its
                ' lookup result with CType instead of returning it directly as the property type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The description caption and value are found independently. If a page drops only
                ' one of them, the other still resolves, and the dropped one comes back as
                ' Nothing.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Description() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The value's ID is the bare word Description, with no Code or Date ending. Only
                ' the Label suffix separates it from the caption ID above.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Description"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EquipmentTypeCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' EquipmentTypeCode begins with the same text as EquipmentCode but is a different
                ' ID. Each accessor passes its full string, so the two fields resolve to their own
                ' controls.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EquipmentTypeCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ResourceGroupCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' This caption belongs to ResourceGroupCode and is looked up under its own ID,
                ' apart from GroupCodeLabel further down.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' ResourceGroupCode and GroupCode are separate controls with separate IDs, so each must be
        ''' wired and bound on its own.
        ''' </summary>
        Public ReadOnly Property ResourceGroupCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResourceGroupCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property GroupCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The string GroupCode is the tail end of ResourceGroupCode. The lookup is given
                ' the whole ID, and the two accessors are meant to return different controls.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The status caption is a plain Literal. Its text comes from markup or from
                ' whatever code sets it, not from this accessor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Status is handed back as the control. No mapping of stored status values to
                ' display text takes place here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The control is returned whether or not a record is bound. Nothing here checks
                ' that GetRecord would yield a record before the caller reads or sets the value.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string must match the markup ID letter for letter. Changing the spelling here
        ''' without the markup makes the lookup miss.
        ''' </summary>
        Public ReadOnly Property ManufaturerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ManufaturerCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The value ID is its caption's spelling without the Label suffix. Renaming the
                ' field in markup therefore means editing both strings here together.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ManufaturerCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property DepartmentCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The department, location and work center pairs follow the same pattern. If one
                ' is absent from the page, its accessor returns Nothing, so any caller that sets
                ' its value must check first.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property LocationCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property LocationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The location value is looked up under its own ID only. Its caption,
                ' LocationCodeLabel, is a separate search.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "LocationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WorkCenterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The work center value is the last code field. The date, cost and model fields
                ' that follow use the same lookup and cast.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WorkCenterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The warranty, model, purchase and vendor accessors only return controls. They read,
        ''' parse and format no values themselves.
        ''' </summary>
        Public ReadOnly Property WarrantyStartDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyStartDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' WarrantyStartDate and WarrantyEndDate are separate controls. Nothing here
                ' compares them or requires the start to come before the end.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyStartDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyEndDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The end date is returned as a control, so empty or missing dates are handled
                ' wherever the control gets its value, not in this accessor.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyEndDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WarrantyCostLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCostLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyCost() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' WarrantyCost comes back as a FieldValueLiteral, not a number. No currency
                ' formatting or rounding is applied here.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCost"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverageLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverageLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property WarrantyCoverage() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Coverage is displayed the same way as the other warranty values, through its own
                ' FieldValueLiteral and caption.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "WarrantyCoverage"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ModelLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Model() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Model is a prefix of ModelLabel, ModelYear, ModelYearLabel, ModelNotes and
                ' ModelNotesLabel. Each of those accessors passes its whole ID, so they reach
                ' distinct controls as long as IDs are matched whole.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Model"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ModelYearLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYearLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ModelYear() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' ModelYear is returned as the control, not as an integer. A caller that needs the
                ' year as a number must read the control and convert it itself.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelYear"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SerialNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' The serial number caption and value are looked up as a pair under the IDs
                ' SerialNoLabel and SerialNo.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SerialNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PurchaseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PurchaseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' PurchaseDate is a separate control from the two warranty dates. Nothing here
                ' relates the purchase date to the warranty period.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmountLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmountLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property PurchaseAmount() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' PurchaseAmount and WarrantyCost are independent controls, and neither accessor
                ' reads or totals their values.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PurchaseAmount"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property VendorLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "VendorLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property Vendor() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' Vendor is looked up under the plain ID Vendor. Its caption is found under
                ' VendorLabel.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Vendor"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property ModelNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' Both notes fields are FieldValueLiteral like the rest, so this view gives no editing
        ''' path for them.
        ''' </summary>
        Public ReadOnly Property ModelNotes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ModelNotes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property GeneralNotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                ' The general notes caption follows the same Label naming as every other caption
                ' in this control.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property GeneralNotes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                ' GeneralNotes is the last field accessor. A new field added after it needs both a
                ' caption accessor and a value accessor in the same form.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GeneralNotes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' readWrite is passed to GetRecordData unchanged. This returns Nothing when nothing is
        ''' bound, and any record other than EquipmentRecord throws InvalidCastException.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EquipmentRecord
            ' GetRecordData comes from the base class. This method adds only the Nothing check and
            ' the type conversion on top of it.
            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                ' Returning early keeps the no-record case away from the cast below. Callers get
                ' Nothing and must check for it before reading any fields.
                Return Nothing
            End If
            ' The target type is written with its full namespace, so it does not rely on the
            ' Imports at the top of the file. A record of a type derived from EquipmentRecord also
            ' passes this cast.
            Return CType(record, GalveTor.Business.EquipmentRecord)
        End Function

        ''' <summary>
        ''' This uses Shadows, so only references typed as this class see BasePage. The cast throws
        ''' if the hosting page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' If MyBase.Page yields Nothing, as a control's Page does before the control is
                ' added to a page, the conversion also gives Nothing. In that case callers get
                ' Nothing rather than an exception, and the cast fails only when a page exists but
                ' is not a BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

End Class

End Namespace
