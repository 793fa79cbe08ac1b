' Defines the web controls behind a table of corrective action records. A row control shows one
' record's fields. A table control holds the title, search, filters, sort headers, pagination and
' export around those rows. Both classes reach their child controls only through read-only
' properties. Each property searches the control tree by a fixed ID string on every access and
' casts the result, so nothing is cached. The table control gets data by taking its selected
' record component, casting it to the row control type and asking that row for its record, which
' is cast to CorrectiveActionRecord. Both classes shadow Page to return BasePage.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace UI.Controls.ShowCorrectiveActionTablePage

#Region "Section 1: Do not directly modify the code in this region."

''' <summary>
''' Every lookup below passes Me as the starting point of the recursive search. Each row therefore
''' searches its own subtree, and the same IDs repeated across rows do not clash.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:CorrectiveActionTableControlRecordControl runat=server></{0}:CorrectiveActionTableControlRecordControl>")> _
Public Class CorrectiveActionTableControlRecordControl
        Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The base constructor runs implicitly first, then the hook. Because the hook is empty, a new
    ''' row control gets no extra event wiring.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Called from the constructor, so anything placed here runs before the control has been added
    ''' to a page. At that point the shadowed Page property below yields Nothing.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Every control property in this class follows the same pattern: a fresh recursive search on
    ''' each Get, with no caching. Code that uses the same control several times in one method
    ''' repeats the tree walk each time unless it holds the result in a local variable.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' CType does a reference conversion here. If a control with this ID exists but is not
            ' an ImageButton, an InvalidCastException is raised instead of Nothing being returned.
            ' A search result of Nothing passes through the cast as Nothing.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' Typed as TableControlRadioButton, so a control found under this ID must be that type or a
    ''' subtype, or the cast throws.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    Public ReadOnly Property CARNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            ' The string passed to the search is the only link to the markup. Renaming the
            ' property leaves the lookup unchanged. Changing the markup ID without changing this
            ' string makes the search miss the control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ActionType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Type() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SubjectOfCAR() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCAR"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ActivatingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ResponseRequiredDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property PartNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Originator() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Originator"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property OriginatorsCompany() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorsCompany"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AssignedTo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedTo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RecipientName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecipientName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ResponseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property InspectionReportNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ConcernDetails() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetails"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RootCause() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCause"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionTableFieldValue() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionTableFieldValue"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Review() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Review"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ResponsibleManager() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponsibleManager"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ClosingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ClosingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Last of the per-field literals. Showing another field in the row needs another property like
    ''' these with a matching markup ID, since nothing in this class enumerates the fields.
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' Returns this row's record as CorrectiveActionRecord by delegating to the base class's
    ''' GetRecordData and casting the result. The readWrite flag is passed through unchanged, so its
    ''' meaning is whatever GetRecordData gives it.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord
        Dim c As BaseClasses.IRecord = GetRecordData(readWrite)
        ' A missing record returns Nothing before the cast. CType on Nothing would also yield
        ' Nothing, so this check makes the empty case explicit rather than changing the outcome.
        If c Is Nothing Then
            Return Nothing
        End If
        ' If the base returns a record of some other IRecord type, this cast raises
        ' InvalidCastException rather than returning Nothing.
        Return CType(c, GalveTor.Business.CorrectiveActionRecord)
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page member by name. Callers holding a variable of this class
    ''' get a BasePage. Callers holding a base-class reference still reach the inherited Page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' The cast throws InvalidCastException when the hosting page does not derive from
            ' BasePage. It yields Nothing while the control is not yet on a page.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

''' <summary>
''' The rows of this table are expected to be instances of the row control above.
''' GetSelectedRecordControl and GetRecordControls rely on that when they cast child components to
''' that type.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:CorrectiveActionTableControl runat=server></{0}:CorrectiveActionTableControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CorrectiveActionTableControl
        Inherits BaseApplicationTableControl

    ''' <summary>
    ''' As in the row control, the implicit base constructor runs first and the empty hook adds
    ''' nothing.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Runs during construction, before the table is placed on a page, so Page is not yet available
    ''' here.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub

    Public ReadOnly Property CorrectiveActionTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    ''' <summary>
    ''' The search text box and its button are separate lookups. Nothing in this class links the
    ''' entered text to a click.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' Cast to the IThemeButton interface rather than a concrete class. Any control type
    ''' implementing that interface satisfies the lookup, and one that does not raises
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionSearchButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionSearchButton"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' CategoryIDLabel is a Literal, while CategoryIDLabel1 further down is a FieldSortControl. The
    ''' two IDs must stay distinct in the markup, because each search returns a single control.
    ''' </summary>
    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Each filtered column has two lookups: a FieldValueFilterControl and a DropDownList with its
    ''' own ID. This pair covers CategoryID, and the same pairing repeats for ActionType, Type and
    ''' Status.
    ''' </summary>
    Public ReadOnly Property CategoryIDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property CategoryIDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionExportButton() As IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionExportButton"), IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' Cast to the IPagination interface, so the concrete pager type can vary as long as it
    ''' implements that interface.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionPagination() As IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionPagination"), IPagination)
        End Get
    End Property

    ''' <summary>
    ''' Most column headers are FieldSortControl instances. The headers for ConcernDetails,
    ''' RootCause, the corrective action field and Review are plain Literal instead.
    ''' </summary>
    Public ReadOnly Property CARNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property CategoryIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ActionTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ActionTypeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property ActionTypeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property TypeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property TypeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property SubjectOfCARLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ActivatingDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ResponseRequiredDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' The suffix 1 is part of the markup ID string; this class has no PartNoLabel lookup.
    ''' </summary>
    Public ReadOnly Property PartNoLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property OriginatorLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property OriginatorsCompanyLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property AssignedToLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RecipientNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecipientNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ResponseDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property InspectionReportNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Typed as Literal, unlike the FieldSortControl headers around it. Casting this control to
    ''' FieldSortControl elsewhere would fail.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RootCauseLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionFieldLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ReviewLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ResponsibleManagerLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponsibleManagerLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ClosingDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ClosingDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' Status filter pair, matching the CategoryID, ActionType and Type pairs above: filter control
    ''' plus its own drop-down list.
    ''' </summary>
    Public ReadOnly Property StatusFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property StatusFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' Chains the two lookups: finds the selected row control, then asks that row for its record.
    ''' Nothing at either stage comes back as Nothing, and readWrite reaches the row's GetRecord
    ''' unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord
        Dim c As CorrectiveActionTableControlRecordControl = GetSelectedRecordControl()
        If c Is Nothing Then
            Return Nothing
        End If
        Return c.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Wraps the base class's GetSelectedRecordComponent and narrows the result to this table's row
    ''' type. Which row counts as selected is decided by that base method.
    ''' </summary>
    Public Function GetSelectedRecordControl() As CorrectiveActionTableControlRecordControl
        Dim c As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If c Is Nothing Then
            Return Nothing
        End If
        ' A selected component that is not a CorrectiveActionTableControlRecordControl makes this
        ' cast throw InvalidCastException.
        Return CType(c, CorrectiveActionTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Collects the child record components of this table. It returns them as an array of row
    ''' controls in the order GetChildRecordComponents yields them.
    ''' </summary>
    Public Function GetRecordControls() As CorrectiveActionTableControlRecordControl()
        Dim c As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' Visual Basic array sizes are upper bounds, so Length - 1 gives exactly Length slots.
        ' Three components give New T(2) with indexes 0 to 2. Zero components give New T(-1), an
        ' empty array.
        Dim d As CorrectiveActionTableControlRecordControl() = New CorrectiveActionTableControlRecordControl(c.Length - 1) {}
        ' With no components the loop runs 0 To -1, so it does not execute and the empty array is
        ' returned.
        For e As Integer = 0 To c.Length - 1
            ' Each element is cast on its own. A single child component of another type makes the
            ' whole call throw, so no partial array is returned.
            d(e) = CType(c(e), CorrectiveActionTableControlRecordControl)
        Next
        Return d
    End Function

    ''' <summary>
    ''' Same shadowing as on the row control: BasePage for callers typed as this class, the
    ''' inherited Page for callers typed as a base class.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

#End Region

End Namespace
