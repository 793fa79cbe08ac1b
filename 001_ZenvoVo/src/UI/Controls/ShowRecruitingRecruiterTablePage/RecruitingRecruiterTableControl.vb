' Gives typed access to the controls of a paged, searchable recruiter table and to its row
' controls. Helper properties find each child control by ID with a recursive search of this
' control's subtree and cast it. Buttons and the pager are cast to theme interfaces, so markup IDs
' and types must match. A selection flows from the base class's selected record component through
' GetSelectedRecordControl to GetSelectedRecord, which returns that row's business record.
' GetRecordControls returns every row control instead of only the selected one.
#Region "Imports statements"

Imports System.Web
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Data
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports ZenvoVo.Data.Validation

#End Region

Namespace UI.Controls.ShowRecruitingRecruiterTablePage

<System.Web.UI.PersistChildren(true)>    _
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>   _
<System.Web.UI.ToolboxData("<{0}:RecruitingRecruiterTableControl runat=server></{0}:RecruitingRecruiterTableControl>")>   _
Public Class RecruitingRecruiterTableControl
        Inherits BaseApplicationTableControl
        
    
    
    ''' <summary>
    ''' Hookups run from the constructor, so they execute before this control has joined any page's
    ''' control tree.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub
    
#Region "Event Handler Delgates; Do not modify or move this code."

    ''' <summary>
    ''' Registers no handlers at present. Wiring that must be in place as soon as the table control
    ''' is created belongs here.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
         
    End Sub
	
#End Region

#Region "Helper properties"

    ''' <summary>
    ''' This property, like each helper property in this class, repeats the recursive search on
    ''' every access and does not cache the result. A Nothing result passes through CType unchanged.
    ''' </summary>
    Public ReadOnly Property RecruitingRecruiterTableIcon() As  _
            BaseClasses.Web.UI.WebControls.Image
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterTableIcon"),  _
                        BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterTableTitle() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterTableTitle"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterTotalItems() As  _
            BaseClasses.Web.UI.WebControls.PagingControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterTotalItems"),  _
                        BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterSearchArea() As  _
            BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterSearchArea"),  _
                        BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' The cast is to an interface, so any control implementing IThemeButton satisfies it, whatever
    ''' its concrete class. A control with this ID that does not implement the interface throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property RecruitingRecruiterSearchButton() As  _
            GalveTor.UI.IThemeButton
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterSearchButton"),  _
                        GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFilter() As  _
            BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilter"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    ''' <summary>
    ''' The drop-down is looked up by its own ID anywhere in the subtree, not reached through
    ''' RecruiterCodeFilter, so renaming it in the markup breaks only this property.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeFilterDropDownList() As  _
            BaseClasses.Web.UI.WebControls.DropDownList
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilterDropDownList"),  _
                        BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property RecruiterNameLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterNameLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterNameFilter() As  _
            BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterNameFilter"),  _
                        BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property RecruiterNameFilterDropDownList() As  _
            BaseClasses.Web.UI.WebControls.DropDownList
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterNameFilterDropDownList"),  _
                        BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterNewButton() As  _
            GalveTor.UI.IThemeButton
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterNewButton"),  _
                        GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterEditButton() As  _
            GalveTor.UI.IThemeButton
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterEditButton"),  _
                        GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterDeleteButton() As  _
            GalveTor.UI.IThemeButton
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterDeleteButton"),  _
                        GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingRecruiterExportButton() As  _
            GalveTor.UI.IThemeButton
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterExportButton"),  _
                        GalveTor.UI.IThemeButton)
        End Get
    End Property

    ''' <summary>
    ''' The pager is also returned through an interface, so callers depend only on IPagination
    ''' members and not on the control class that renders it.
    ''' </summary>
    Public ReadOnly Property RecruitingRecruiterPagination() As  _
            GalveTor.UI.IPagination
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingRecruiterPagination"),  _
                        GalveTor.UI.IPagination)
        End Get
    End Property

    ''' <summary>
    ''' Despite the name, this is typed as a sort control, separate from the RecruiterCodeLabel
    ''' literal. The two are found by different IDs.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeLabel1() As  _
            BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel1"),  _
                        BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property RecruiterNameLabel1() As  _
            BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruiterNameLabel1"),  _
                        BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property NotesLabel() As  _
            BaseClasses.Web.UI.WebControls.Literal
        Get
                Return CType(MiscUtils.FindControlRecursively(Me, "NotesLabel"),  _
                        BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

#End Region


#Region "Helper Properties"
    
    ''' <summary>
    ''' Returns Nothing when no row is selected. Otherwise it passes readWrite on to the selected
    ''' row control's GetRecord and returns whatever record that produces.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingRecruiterRecord
        Dim ctl as RecruitingRecruiterTableControlRecordControl = Me.GetSelectedRecordControl()
        If ctl Is Nothing Then
            Return Nothing
        End If
        return ctl.GetRecord(readWrite)
        
    End Function
    
    Public Function GetSelectedRecordControl() As RecruitingRecruiterTableControlRecordControl
        ' The base class tracks which row is selected. The cast assumes the selected component is
        ' a RecruitingRecruiterTableControlRecordControl and throws if it is some other record
        ' component.
        Dim rec as IRecordComponent = Me.GetSelectedRecordComponent()
        If rec Is Nothing Then
            Return Nothing
        End If
        Return CType(rec, RecruitingRecruiterTableControlRecordControl)
    End Function
    
        
    Public Function GetRecordControls() As RecruitingRecruiterTableControlRecordControl()
        ' Collects the record components found under this table control; one is expected per
        ' displayed row.
        Dim list() as IRecordComponent = MiscUtils.GetChildRecordComponents(Me)
        ' VB array declarations give the upper index, so Length - 1 yields exactly Length slots.
        ' For 3 rows the bound is 2, giving indices 0 to 2. For no rows the bound is -1, giving an
        ' empty array rather than an error.
        Dim recordControlList(list.Length - 1) as RecruitingRecruiterTableControlRecordControl
        Dim i as Integer
        For i = 0 to list.Length - 1
            ' Each element is cast on its own. A single child of another record component type
            ' makes the whole call throw instead of skipping that child.
            recordControlList(i) = CType(list(i), RecruitingRecruiterTableControlRecordControl)
        Next i
        Return recordControlList
    End Function
     
    ''' <summary>
    ''' Shadows the inherited Page, so only references typed as this class receive BasePage. The
    ''' cast throws when the hosting page does not derive from BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BasePage
        Get
            Return CType(MyBase.Page, BasePage)
        End Get
    End Property

#End Region

End Class

End Namespace
