' Represents the applicant-qualification table on its page. Typed properties find its title,
' total-items display, ID and degree filters, action buttons, pagination and column headers by ID,
' and the public methods turn the selected row into an ApplicantQualificationRecord or list all
' rows. Each lookup runs on every access and searches the tree below this control. Row work goes
' to ApplicantQualificationTableControlRecordControl, whose GetRecord supplies the record. The
' pattern matches the recruiting-job table control, with different IDs and record types.
Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Collections
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports ZenvoVo.Business

Namespace UI.Controls.ShowRecruitingQualificationPage

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ApplicantQualificationTableControl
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


    Public ReadOnly Property ApplicantQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' If the search returns Nothing, CType passes it through. A control of a different
            ' type under this ID throws InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' IDFilter and IDFilterDropDownList are separate controls found by separate IDs.
    ''' </summary>
    Public ReadOnly Property IDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property IDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    Public ReadOnly Property DegreeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property DegreeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property

    Public ReadOnly Property DegreeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property

    ''' <summary>
    ''' Action buttons are typed as the IThemeButton interface, so whatever control carries this ID
    ''' must implement it.
    ''' </summary>
    Public ReadOnly Property ApplicantQualificationNewButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationNewButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationEditButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationEditButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property


    Public ReadOnly Property ApplicantQualificationPagination() As GalveTor.UI.IPagination
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationPagination"), GalveTor.UI.IPagination)
        End Get
    End Property

    ''' <summary>
    ''' IDLabel1 and DegreeLabel1 are sortable column headers, distinct from the filter captions
    ''' IDLabel and DegreeLabel. ExplanationsLabel below is a plain Literal header with no sort
    ''' control.
    ''' </summary>
    Public ReadOnly Property IDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property DegreeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property

    Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property


#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Returns Nothing if GetSelectedRecordControl yields Nothing. Otherwise the row control
    ''' supplies the record and receives readWrite unchanged.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As Business.ApplicantQualificationRecord

        Dim recControl As ApplicantQualificationTableControlRecordControl = Me.GetSelectedRecordControl()
        If recControl Is Nothing Then
            Return Nothing
        Else
            Return recControl.GetRecord(readWrite)
        End If

    End Function

    Public Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl

        ' CType lets Nothing through and throws InvalidCastException if the selected component is
        ' not an ApplicantQualificationTableControlRecordControl.
        Return CType(Me.GetSelectedRecordComponent(), ApplicantQualificationTableControlRecordControl)

    End Function

    Public Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()

        ' The array length presizes the ArrayList, which is then copied into a typed array.
        Dim recList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        Dim list As New System.Collections.ArrayList(recList.Length)
        Dim rec As ApplicantQualificationTableControlRecordControl
        ' The loop converts each element to the row type, so a child record component of another
        ' type throws InvalidCastException.
        For Each rec In recList
            list.Add(rec)
        Next
        ' With two rows the bound is 1, giving indexes 0 and 1. With none it is -1, which makes an
        ' empty array, so callers never receive Nothing.
        Dim result(list.Count - 1) As ApplicantQualificationTableControlRecordControl
        list.CopyTo(result)

        Return result

    End Function


#End Region

    ''' <summary>
    ''' Casts the inherited Page to BasePage, and the cast throws if the control sits on a page of
    ''' another type.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

End Class

End Namespace
