' Two ASP.NET controls work together to show a list of Applicant records: a table control for the
' whole set and a record control for each row. Every shortcut property looks up a child control by
' its ID in this control's subtree each time it is read, and casts the result to the type the
' markup is expected to use. To find the selected applicant, the table control asks its base class
' for the selected record component, casts it to the row control, and the row control casts its
' record data to ApplicantRecord. Both constructors call an empty hook method, so neither class
' wires any events of its own.
Imports System.ComponentModel
Imports System.Web.UI
Imports ZenvoVo.Business

Namespace UI.Controls.ShowApplicantTablePage

#Region "ApplicantTableControl"

''' <summary>
''' ApplicantTableControl control provides the ability to view and manage a set of Applicant records.
''' </summary>

<PersistChildren(True),  _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
	ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>")> _
Public Class ApplicantTableControl
	Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Constructs the table control and then runs the hook method, so anything added to
    ''' AddSpecialEventHookUps is wired once per instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handler"

    ''' <summary>
    ''' The body is empty, so this call has no effect; handlers put here run at construction time,
    ''' after the base constructor has finished.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Shortcut Properties"
    ' Shortcut properties for conrols

    
    Public ReadOnly Property ApplicantTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' The lookup is not cached, so each read searches the subtree again. If no control has
            ' this ID, CType passes Nothing through unchanged. A control of a different type
            ' raises an InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property ApplicantTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ApplicantTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property ApplicantSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' Returns the interface type rather than a concrete button, so any control that implements
    ''' GalveTor.UI.IThemeButton can be placed in the markup under this ID.
    ''' </summary>
    Public ReadOnly Property ApplicantSearchButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property JobCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' As with the search button, this is typed as an interface, so the markup may use any pager
    ''' that implements GalveTor.UI.IPagination.
    ''' </summary>
    Public ReadOnly Property ApplicantPagination() As GalveTor.UI.IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantPagination"), GalveTor.UI.IPagination)
        End Get
    End Property

    ''' <summary>
    ''' The column headers that allow sorting are typed as FieldSortControl, while plain headers
    ''' such as RecruiterCodeLabel1 are typed as Literal. Changing a header's kind in the markup
    ''' means changing its property type here too, or the cast will fail.
    ''' </summary>
    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Returns Nothing in two cases: when no row is selected, or when the selected row has no
    ''' record data. Set readWrite to True when the returned record is meant to be changed and
    ''' saved.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
        ' The selection check is delegated to GetSelectedRecordControl, so the rule for what
        ' counts as selected stays in the base class.
        Dim recCtl As ApplicantTableControlRecordControl = GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        End If
        ' Passes readWrite straight through to the row, which decides whether to fetch the record
        ' as read-only or as writable.
        Return recCtl.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Returns the single selected row control, or Nothing when the base class reports no
    ''' selection.
    ''' </summary>
    Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl
        Dim rec As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If rec Is Nothing Then
            Return Nothing
        End If
        ' DirectCast requires the component to be an ApplicantTableControlRecordControl or a
        ' subclass of it. Any other record component nested in this table would raise an
        ' InvalidCastException here.
        Return DirectCast(rec, ApplicantTableControlRecordControl)
    End Function

    ''' <summary>
    ''' Collects every child record component as a typed array, in the order the helper returns
    ''' them.
    ''' </summary>
    Public Function GetRecordControls() As ApplicantTableControlRecordControl()
        Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' In Visual Basic the bound given here is the upper index, not the length. Three
        ' components give list(2), which holds indices 0 to 2. Zero components give list(-1),
        ' which is an empty array, so the loop below does not run.
        Dim list(recList.Length - 1) As ApplicantTableControlRecordControl
        For i As Integer = 0 To recList.Length - 1
            ' The same cast rule as in GetSelectedRecordControl applies: every child record
            ' component must be a row control of this class, or the cast throws.
            list(i) = DirectCast(recList(i), ApplicantTableControlRecordControl)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Shadows hides the inherited Page only for callers typed as ApplicantTableControl. Code that
    ''' holds this object through a base type still gets the base property.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' The DirectCast fails with an InvalidCastException if the hosting page does not
            ' derive from BaseClasses.Web.UI.BasePage.
            Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region

#Region "ApplicantTableControlRow"

''' <summary>
'''  The ApplicantTableControlRow record control class.
''' </summary>
<  _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
	ToolboxData("<{0}:ApplicantTableControlRecordControl runat=server></{0}:ApplicantTableControlRecordControl>"), _
	PersistChildren(True) _
> Public Class ApplicantTableControlRecordControl
	Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' Constructs the row control and then runs its own empty hook method, in the same order as the
    ''' table control.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        AddSpecialEventHookUps()
    End Sub
	
#Region "Event Handlers"

    ''' <summary>
    ''' The body is empty, so no per-row event handlers are attached.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Shortcut Properties"
    ' Shortcut properties for conrols

    
    Public ReadOnly Property ApplicantRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            ' Like the table's shortcuts, each row property searches this row's subtree on every
            ' read. Because the search starts at this row, it finds the control that belongs to
            ' this row and not one with the same ID in another row.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property

    ''' <summary>
    ''' The radio button in each row is what the base table's selection logic is expected to read
    ''' when GetSelectedRecordComponent runs.
    ''' </summary>
    Public ReadOnly Property ApplicantRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
        End Get
    End Property

    ''' <summary>
    ''' This property's name, Image, is the same as a common control type name. Inside this class,
    ''' an unqualified Image therefore refers to this property, which is why the return type is
    ''' fully qualified.
    ''' </summary>
    Public ReadOnly Property Image() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Image"), BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property

    Public ReadOnly Property NameFirst() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameFirst"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AddressStreet() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressStreet"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AddressCity() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressCity"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AddressState() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressState"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AddressZipCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AddressZipCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Phone1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Phone2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Email() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Email"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property Reference() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Reference"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RecruiterCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property JobCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property MaritalStatus() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatus"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property BirthDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

#Region "Helper Functions"

    ''' <summary>
    ''' Returns Nothing when the base class has no record data for this row. Otherwise it returns
    ''' the row's data typed as ApplicantRecord.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord
        ' readWrite is forwarded unchanged to the base GetRecordData, which decides how the record
        ' is loaded.
        Dim rec As BaseClasses.IRecord = GetRecordData(readWrite)
        If rec Is Nothing Then
            Return Nothing
        End If
        ' DirectCast throws an InvalidCastException if the row is bound to a record of another
        ' class, so the row must be bound to Applicant data.
        Return DirectCast(rec, ZenvoVo.Business.ApplicantRecord)
    End Function

    ''' <summary>
    ''' This is the same Shadows pattern as in the table control, so row code typed as this class
    ''' can use BasePage members without casting.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

#End Region

End Namespace
