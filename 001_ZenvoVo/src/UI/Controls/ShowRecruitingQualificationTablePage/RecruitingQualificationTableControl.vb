' Table control for the qualification list page. Read-only properties find the title, icon, item
' count, search area and button, the code and name filters with their drop-down lists, the new,
' edit, delete and export buttons, the pagination control and the sortable column headers, each by
' ID in the child tree on every access. GetRecordControls casts every child record component to
' the row control type. GetSelectedRecord goes from the selected row component through that row
' control to its record.
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports System.Web
Imports System.Web.UI


Namespace UI.Controls.ShowRecruitingQualificationTablePage

''' <summary>
''' Same designer attributes as the record control: the toolbox tag, nested markup kept as children,
''' and the read-write designer.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:RecruitingQualificationTableControl runat=server></{0}:RecruitingQualificationTableControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingQualificationTableControl
        Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Calls the hook-up routine on every construction, before child controls from markup exist.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    ''' <summary>
    ''' Empty; the place for event wiring beyond what BaseApplicationTableControl provides.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

    '''<summary>
    '''RecruitingQualificationTableIcon control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Every property here searches the tree again on each read; CType passes a Nothing
            ' result through and throws if the found control has another type.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationTableTitle control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationTotalItems control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            ' Although named TotalItems, the control is cast to PagingControl, so the markup must
            ' declare that type under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationSearchArea control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationSearchButton control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationSearchButton() As GalveTor.UI.IThemeButton
        Get
            ' The cast is to an interface, so any control class implementing
            ' GalveTor.UI.IThemeButton fits; one that does not implement it makes the cast throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeLabel control.
    '''</summary>
    Public ReadOnly Property QualificationCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeFilter control.
    '''</summary>
    Public ReadOnly Property QualificationCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            ' The filter control and its drop-down list are two separate lookups with distinct
            ' IDs; neither property depends on the other being found.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeFilterDropDownList control.
    '''</summary>
    Public ReadOnly Property QualificationCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    '''<summary>
    '''QualificationNameLabel control.
    '''</summary>
    Public ReadOnly Property QualificationNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    '''<summary>
    '''QualificationNameFilter control.
    '''</summary>
    Public ReadOnly Property QualificationNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    '''<summary>
    '''QualificationNameFilterDropDownList control.
    '''</summary>
    Public ReadOnly Property QualificationNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationNewButton control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationNewButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationNewButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationEditButton control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationEditButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationEditButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationDeleteButton control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationExportButton control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    '''<summary>
    '''RecruitingQualificationPagination control.
    '''</summary>
    Public ReadOnly Property RecruitingQualificationPagination() As GalveTor.UI.IPagination
        Get
            ' Like the buttons, pagination is reached through a GalveTor.UI interface rather than
            ' a concrete class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationPagination"), GalveTor.UI.IPagination)
        End Get
    End Property

    '''<summary>
    '''QualificationCodeLabel1 control.
    '''</summary>
    Public ReadOnly Property QualificationCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' The 1 suffix keeps this sort header's ID distinct from QualificationCodeLabel, which
            ' is a Literal; with equal IDs the search could return the other control and the cast
            ' would throw.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    '''<summary>
    '''QualificationNameLabel1 control.
    '''</summary>
    Public ReadOnly Property QualificationNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    '''<summary>
    '''NotesLabel control.
    '''</summary>
    Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' NotesLabel has a label property here but no filter or sort control.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
	
    ''' <summary>
    ''' Returns Nothing when no row is selected; otherwise the selected row control's GetRecord
    ''' supplies the record, with readWrite passed on.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingQualificationRecord
        Dim rc As RecruitingQualificationTableControlRecordControl = Me.GetSelectedRecordControl()
        If rc Is Nothing Then
            Return Nothing
        End If
        Return rc.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As RecruitingQualificationTableControlRecordControl
        ' GetSelectedRecordComponent comes from the base table control; the result is narrowed to
        ' this page's row control type.
        Dim rc As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If rc is Nothing Then
            Return Nothing
        End If
        ' A selected component of any other type makes this cast throw InvalidCastException.
        Return CType(rc, RecruitingQualificationTableControlRecordControl)
	End Function

    Public Function GetRecordControls() As RecruitingQualificationTableControlRecordControl()
		' Collects the row components under this table; the returned array keeps the order of this
		' list.
		Dim rca() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' VB sizes arrays by upper bound, so Length - 1 gives exactly rca.Length slots: three
        ' components give rc(2) with indexes 0 to 2, and zero components give rc(-1), an empty
        ' array.
        Dim rc(rca.Length - 1) As RecruitingQualificationTableControlRecordControl
        Dim i As Integer = 0
        While (i < rca.Length)
            ' Each component is cast to the row type; a child of another type stops the loop with
            ' InvalidCastException.
            rc(i) = CType(rca(i), RecruitingQualificationTableControlRecordControl)
            i += 1
        End While
        Return rc	
	End Function

    ''' <summary>
    ''' Shadows the base Page with a BasePage-typed version; it throws if the page is not a BasePage
    ''' and applies only when called through this class.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
