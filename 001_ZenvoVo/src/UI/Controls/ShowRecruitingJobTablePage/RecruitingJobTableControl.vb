' Represents the recruiting-job table on its page. Typed properties expose each named child
' control (title, search box, filters, action buttons, pagination and column headers), and the
' public methods turn the selected row into a RecruitingJobRecord. Each property searches the
' control tree below this control by ID on every access rather than caching, so it always reflects
' the current tree. Row-level work goes to RecruitingJobTableControlRecordControl:
' GetSelectedRecord takes the base class's selected record component, casts it to that row type
' and calls its GetRecord, while GetRecordControls collects all child record components as typed
' rows.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Collections
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.Business

Namespace UI.Controls.ShowRecruitingJobTablePage

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:RecruitingJobTableControl runat=server></{0}:RecruitingJobTableControl>")> _
Public Class RecruitingJobTableControl
    Inherits BaseApplicationTableControl

    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handler"

    Public Sub AddSpecialEventHookUps()
        ' Make any changes to the event hook-ups here.
        ' This method is always called last in the constructor,
        ' so any changes you make here will override any other
        ' event hook-ups

    End Sub

#End Region


#Region "Control Properties"


    Public ReadOnly Property RecruitingJobTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the search returns Nothing, CType passes Nothing through. A control of a
            ' different type under this ID makes the cast throw InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property

    ''' <summary>
    ''' Buttons are typed as the IThemeButton interface rather than a concrete class, so any control
    ''' under this ID that implements it will cast.
    ''' </summary>
    Public ReadOnly Property RecruitingJobSearchButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property JobNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The filter control and its drop-down list are looked up separately by their own IDs, so
    ''' renaming either in the markup breaks only its own property.
    ''' </summary>
    Public ReadOnly Property JobNameFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property JobNameFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property JobTypeCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobTypeCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property JobTypeCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobNewButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobNewButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobEditButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobEditButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property RecruitingJobExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property


    ''' <summary>
    ''' Typed by the IPagination interface, so the control found under this ID must implement it or
    ''' the cast fails.
    ''' </summary>
    Public ReadOnly Property RecruitingJobPagination() As GalveTor.UI.IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingJobPagination"), GalveTor.UI.IPagination)
        End Get
    End Property

    ''' <summary>
    ''' Sortable column headers are FieldSortControl, while JobQualificationsLabel and
    ''' JobDescriptionLabel below are plain Literal headers.
    ''' </summary>
    Public ReadOnly Property JobCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    ''' <summary>
    ''' JobNameLabel1 is a separate control from the filter caption JobNameLabel, so the two IDs
    ''' must stay distinct in the markup.
    ''' </summary>
    Public ReadOnly Property JobNameLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobNameLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property JobTypeCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobTypeCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property JobQualificationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobQualificationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property JobDescriptionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "JobDescriptionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property HoursLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HoursLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property SalaryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalaryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property


#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Returns Nothing when GetSelectedRecordControl yields Nothing. Otherwise the selected row
    ''' control fetches its own record, with readWrite passed through unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As Business.RecruitingJobRecord

        Dim recControl As RecruitingJobTableControlRecordControl = Me.GetSelectedRecordControl()
        If recControl Is Nothing Then
            Return Nothing
        Else
            Return recControl.GetRecord(readWrite)
        End If

    End Function

    Public Function GetSelectedRecordControl() As RecruitingJobTableControlRecordControl

        ' CType passes Nothing through and throws InvalidCastException if the selected component
        ' is some other record control type.
        Return CType(Me.GetSelectedRecordComponent(), RecruitingJobTableControlRecordControl)

    End Function

    Public Function GetRecordControls() As RecruitingJobTableControlRecordControl()

        ' GetChildRecordComponents supplies the candidate rows, and its length presizes the list.
        Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        Dim list As New System.Collections.ArrayList(recList.Length)
        Dim rec As RecruitingJobTableControlRecordControl
        ' The For Each loop converts each element to the row type, so any child record component
        ' of another type throws InvalidCastException here.
        For Each rec In recList
            list.Add(rec)
        Next
        ' The upper bound is Count - 1, so three rows give an array indexed 0 to 2. No rows give
        ' result(-1), which is an empty array rather than Nothing.
        Dim result(list.Count - 1) As RecruitingJobTableControlRecordControl
        list.CopyTo(result)

        Return result

    End Function


#End Region

    ''' <summary>
    ''' Shadows the inherited Page with a version cast to BasePage, and the cast throws if the
    ''' hosting page is not a BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
