' Gives typed access by ID to the parts of a listing table for current recruiting openings: search
' box and button, recruiter and department filters, action buttons, pagination, and column
' headers. Every property repeats a recursive search under this control and casts the result, so
' the lookups reflect the current control tree rather than a stored reference.
' GetSelectedRecordControl and GetRecordControls cast the base table's record components to
' RecruitingCurrentOpeningsDetailTableControlRecordControl. GetSelectedRecord chains through the
' selected row to return its RecruitingCurrentOpeningsDetailRecord.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Utils
Imports ZenvoVo.Data


Namespace UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage

''' <summary>
''' The designer attribute names the stock read-write designer. PersistChildren(True) keeps nested
''' markup as children, so the recursive lookups below can reach the search, filter and header
''' controls.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
<System.Web.UI.PersistChildren(True)>
<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsDetailTableControl runat=server></{0}:RecruitingCurrentOpeningsDetailTableControl>")>
Public Class RecruitingCurrentOpeningsDetailTableControl
        Inherits BaseApplicationTableControl
  
  ''' <summary>
  ''' Runs the hook-up routine; its body is empty, so no handlers are added at construction.
  ''' </summary>
  Public Sub New()
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
    
  End Sub

#Region "Helper Properties"
    
    Public ReadOnly Property RecruitingCurrentOpeningsDetailTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Looked up by ID on each read. A missing control comes back as Nothing through CType,
            ' and a control of the wrong type raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            ' The search area is typed as SearchTextControl, and the button that goes with it is
            ' typed below as IThemeButton. Markup must supply controls of these types under these
            ' exact IDs.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailSearchButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            ' Each filter comes as a pair: a FieldValueFilterControl and a separately found
            ' DropDownList with its own ID. Changing one ID in markup does not affect the lookup
            ' of the other.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property RecruiterCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' DepartmentCodeLabel here is a plain Literal, while DepartmentCodeLabel1 below is a
    ''' FieldSortControl. The two IDs are distinct, and mixing them up gives the wrong type.
    ''' </summary>
    Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailNewButton() As GalveTor.UI.IThemeButton
        Get
            ' The New, Edit, Delete and Export buttons are all cast to the IThemeButton interface,
            ' so they carry no concrete button class.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailNewButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailEditButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailEditButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDetailPagination() As GalveTor.UI.IPagination
        Get
            ' Pagination is cast to the IPagination interface. Any control under this ID that does
            ' not implement it raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDetailPagination"), GalveTor.UI.IPagination)
        End Get
    End Property

    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' The header cells for ID, job code, reference, recruiter and department are typed as
            ' FieldSortControl. JobDescriptionLabel, further down, is a plain Literal.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' RecruiterCodeLabel1 is a FieldSortControl header and differs from the Literal
    ''' RecruiterCodeLabel above; each has its own ID.
    ''' </summary>
    Public ReadOnly Property RecruiterCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property DepartmentCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

#End Region


#Region "Helper Functions"
      
  
    ''' <summary>
    ''' Returns Nothing when no row control is selected; otherwise passes readWrite unchanged to
    ''' that row's GetRecord, which casts the base GetRecordData result.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingCurrentOpeningsDetailRecord
        Dim recCtl As ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl = Me.GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        Else
            Return recCtl.GetRecord(readWrite)
        End If
    End Function
  
    Public Function GetSelectedRecordControl() As ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl
            ' Narrows the base class's selected record component to this table's row type. Nothing
            ' passes through, and a row of another type raises InvalidCastException.
            Return CType(Me.GetSelectedRecordComponent(), Global.ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl)
    End Function
    
    ''' <summary>
    ''' Builds a typed array of all child record components in enumeration order; with no rows it
    ''' returns a zero-length array.
    ''' </summary>
    Public Function GetRecordControls() As ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl()
            Dim list As ArrayList = New ArrayList()
            Dim recCtl As BaseClasses.IRecordComponent
            For Each recCtl In BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                ' Every child record component must be this row type; any other makes the cast
                ' throw and ends the call.
                list.Add(CType(recCtl, ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl))
            Next
            Return CType(list.ToArray(GetType(ZenvoVo.UI.Controls.ShowRecruitingCurrentOpeningsDetailTablePage.RecruitingCurrentOpeningsDetailTableControlRecordControl)), RecruitingCurrentOpeningsDetailTableControlRecordControl())
    End Function

    ''' <summary>
    ''' Shadows the inherited Page with a BasePage-typed one. It is Nothing before the control joins
    ''' a page and throws on a page of another class.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region
  
End Class
    
End Namespace
