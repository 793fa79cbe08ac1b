' Wraps a web table control that lists customer task records, together with the record control
' used for each of its rows. Both classes expose their child controls through read-only properties
' that search the control subtree by ID every time they are read, so nothing is cached. A row
' turns its bound record data into a CustomerTaskRecord. The table finds the selected row through
' its base class and then asks that row for its record, so a caller gets a typed record or Nothing
' in two steps.
#Region "Using statements"

Imports System
Imports System.Collections.Generic
Imports System.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace UI.Controls.ShowCustomerTaskTablePage

    ''' <summary>
    ''' The {0} in ToolboxData is replaced by the tag prefix when the control is dropped onto a page
    ''' in the designer. PersistChildren(True) keeps child controls as nested markup inside the tag.
    ''' </summary>
    <ToolboxData("<{0}:CustomerTaskTableControlRecordControl runat=server></{0}:CustomerTaskTableControlRecordControl>"), PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerTaskTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The hook-up method is empty and runs at construction, before the control has a parent.
        ''' Hook-ups added there cannot rely on Page or on child controls.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps

        End Sub

        ' Set-up any special event hook-ups between the record control and its parent
        Public Sub AddSpecialEventHookUps()

        End Sub 'AddSpecialEventHookUps

        ' Get references to child controls
        Public ReadOnly Property CustomerTaskRecordRowEditButton() As ImageButton
            Get
                ' FindControlRecursively searches this control's whole subtree on each read. It
                ' yields Nothing when no control has this ID, and CType throws
                ' InvalidCastException when the found control is not an ImageButton. Inside loops,
                ' keep the result in a local.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskRecordRowEditButton"), ImageButton)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskRecordRowViewButton() As ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskRecordRowViewButton"), ImageButton)
            End Get
        End Property

        ''' <summary>
        ''' The ID string has to match the markup exactly. A renamed control makes this property
        ''' return Nothing rather than fail at compile time.
        ''' </summary>
        Public ReadOnly Property CustomerTaskRecordRowSelection() As TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskRecordRowSelection"), TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' The field properties below all work like TaskID. Each one looks up a FieldValueLiteral
        ''' by the same name, so markup and code must be renamed together.
        ''' </summary>
        Public ReadOnly Property TaskID() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskID"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDate() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDate"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerCode() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCode"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property TaskDescription() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescription"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Explanations() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property CustomerContact() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContact"), FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentative() As FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentative"), FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' readWrite is passed unchanged to the base GetRecordData. A row with no bound record
        ''' gives Nothing, and a record of another type makes the cast throw.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As CustomerTaskRecord

            Dim record As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            Return CType(record, CustomerTaskRecord)

        End Function 'GetRecord

        ''' <summary>
        ''' Shadows hides the base Page instead of overriding it, so the typed version is used only
        ''' when the call goes through this class's type. The cast throws if the hosting page does
        ''' not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get

                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)

            End Get
        End Property

    End Class

    <ToolboxData("<{0}:CustomerTaskTableControl runat=server></{0}:CustomerTaskTableControl>"), PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerTaskTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' As in the row control, hook-ups placed here run before the table is added to the page.
        ''' </summary>
        Public Sub New()
            AddSpecialEventHookUps
        End Sub

        ' Set-up any special event hook-ups between the table control and its parent
        Public Sub AddSpecialEventHookUps()

        End Sub

        Public ReadOnly Property CustomerTaskTableIcon() As Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTableIcon"), Image)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskTableTitle() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTableTitle"), Literal)
            End Get
        End Property

        ''' <summary>
        ''' Despite its name, CustomerTaskTotalItems is looked up as a PagingControl, not as a text
        ''' control.
        ''' </summary>
        Public ReadOnly Property CustomerTaskTotalItems() As PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTotalItems"), PagingControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskSearchArea() As SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskSearchArea"), SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' The cast is to an interface, so whatever control carries this ID only has to implement
        ''' IThemeButton; its concrete type does not matter.
        ''' </summary>
        Public ReadOnly Property CustomerTaskSearchButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskSearchButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' CustomerCodeLabel is a plain Literal. The sortable column header with a similar name is
        ''' CustomerCodeLabel1 further down, so keep the two IDs distinct.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeFilter() As FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilter"), FieldValueFilterControl)
            End Get
        End Property

        ''' <summary>
        ''' The filter and its drop-down list are looked up separately by their own IDs. Both must
        ''' be present in the markup for code that uses them to avoid null references.
        ''' </summary>
        Public ReadOnly Property CustomerCodeFilterDropDownList() As DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeFilterDropDownList"), DropDownList)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskNewButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskNewButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskEditButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskEditButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerTaskPagination() As GalveTor.UI.IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

        ''' <summary>
        ''' The column headers are FieldSortControl instances. ExplanationsLabel is the one header
        ''' here that is a plain Literal, matching the Explanations field in each row.
        ''' </summary>
        Public ReadOnly Property TaskIDLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TaskDateLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerCodeLabel1() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel1"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property TaskDescriptionLabel1() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerContactLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesRepresentativeLabel() As FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' Two steps: find the selected row control, then read its record. If no row is selected
        ''' the result is Nothing, and readWrite is handed through to the row's GetRecord.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerTaskRecord


            Dim recCtl As CustomerTaskTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCtl Is Nothing Then
                Return Nothing
            End If
            Return recCtl.GetRecord(readWrite)

        End Function 'GetSelectedRecord

        ''' <summary>
        ''' Narrows the base class's selected record component to this table's row type. The cast
        ''' throws if the selected component is some other kind of record control.
        ''' </summary>
        Public Function GetSelectedRecordControl() As CustomerTaskTableControlRecordControl

            Dim recCtl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recCtl Is Nothing Then
                Return Nothing
            End If
            Return CType(recCtl, CustomerTaskTableControlRecordControl)

        End Function
        
        ''' <summary>
        ''' Collects every record component below this table as a typed row. If there are no rows
        ''' the result is an empty array, and any child record component of another type makes the
        ''' cast throw.
        ''' </summary>
        Public Function GetRecordControls() As CustomerTaskTableControlRecordControl()


            Dim recordList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim list As New List(Of CustomerTaskTableControlRecordControl)
            Dim recCtl As BaseClasses.IRecordComponent

            For Each recCtl In recordList
                list.Add(CType(recCtl, CustomerTaskTableControlRecordControl))
            Next
 
            ' ToArray copies the list into a new array, so changing the returned array does not
            ' affect the list built here.
            Return list.ToArray      

        End Function

        ''' <summary>
        ''' Same typed Page shadowing as in the row control, with the same cast requirement on the
        ''' hosting page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get

                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)

            End Get
        End Property

    End Class

End Namespace
