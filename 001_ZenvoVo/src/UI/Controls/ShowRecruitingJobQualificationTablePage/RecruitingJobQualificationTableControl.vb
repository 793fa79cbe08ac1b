' Wraps a job-qualification grid with free-text search, JobCode and Degree filters,
' new/edit/delete/export buttons, pagination and sort headers. Every property finds its child by
' ID with MiscUtils.FindControlRecursively on each read and casts it. Selection flows from the
' base class's GetSelectedRecordComponent, through GetSelectedRecordControl, which casts to
' RecruitingJobQualificationTableControlRecordControl, to GetSelectedRecord, which asks that row
' for its RecruitingJobQualificationRecord. GetRecordControls casts every child record component
' to the same row type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.UI

#End Region

  
Namespace UI.Controls.ShowRecruitingJobQualificationTablePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' Keeps no state of its own. The ID strings are the real lookup keys, scoped to this control's
''' subtree by the Me argument.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:RecruitingJobQualificationTableControl runat=server></{0}:RecruitingJobQualificationTableControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class RecruitingJobQualificationTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' Runs the hook-up routine at construction; the routine has no statements, so no handlers
        ''' are attached.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub
        
        'Hook up any events that are to be handled for the "Special" events.
        
        Public Sub AddSpecialEventHookUps()
        
        End Sub
        
    
#Region "Helper Properties"
    
        ''' <summary>
        ''' Shadows hides the base Page only for calls made through this type. DirectCast returns
        ''' Nothing when MyBase.Page is Nothing and throws InvalidCastException for a page that is
        ''' not a BasePage.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Image"

        Public ReadOnly Property RecruitingJobQualificationTableIcon() As Image
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationTableIcon"), Image)
            End Get
        End Property
#End Region

#Region "Label"

        Public ReadOnly Property RecruitingJobQualificationTableTitle() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationTableTitle"), Literal)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobQualificationTotalItems() As PagingControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationTotalItems"), PagingControl)
            End Get
        End Property

#End Region

#Region "TextBox and Search"

        Public ReadOnly Property RecruitingJobQualificationSearchArea() As SearchTextControl
            Get
                ' The search box is cast as a SearchTextControl; a control with this ID of another
                ' type makes CType throw.
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationSearchArea"), SearchTextControl)
            End Get
        End Property

#End Region

#Region "Button"

        ''' <summary>
        ''' The search button is its own IThemeButton lookup, separate from the search text area
        ''' above.
        ''' </summary>
        Public ReadOnly Property RecruitingJobQualificationSearchButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationSearchButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

#End Region

#Region "Filter"

    #Region "Controls"

        Public ReadOnly Property JobCodeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property JobCodeFilter() As FieldValueFilterControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFilter"), FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property JobCodeFilterDropDownList() As DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeFilterDropDownList"), DropDownList)
            End Get
        End Property

        Public ReadOnly Property DegreeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property DegreeFilter() As FieldValueFilterControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFilter"), FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property DegreeFilterDropDownList() As DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFilterDropDownList"), DropDownList)
            End Get
        End Property

    #End Region  'Controls
#End Region

#Region "Header Button"

        Public ReadOnly Property RecruitingJobQualificationNewButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationNewButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobQualificationEditButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationEditButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobQualificationDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobQualificationExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property RecruitingJobQualificationPagination() As GalveTor.UI.IPagination
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "RecruitingJobQualificationPagination"), GalveTor.UI.IPagination)
            End Get
        End Property


#End Region

#Region "Misc"

        Public ReadOnly Property JobCodeLabel1() As FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "JobCodeLabel1"), FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' Here QualificationCodeLabel is a FieldSortControl, while the record form uses the same
        ''' ID for a Literal. Each lookup searches only under its own control, so the two do not
        ''' collide.
        ''' </summary>
        Public ReadOnly Property QualificationCodeLabel() As FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DegreeLabel1() As FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), FieldSortControl)
            End Get
        End Property


#End Region

        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it returns the selected row's record,
        ''' with readWrite passed through unchanged.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(readWrite As Boolean) As RecruitingJobQualificationRecord

            Dim selectedRecordControl As RecruitingJobQualificationTableControlRecordControl = GetSelectedRecordControl()
            If selectedRecordControl Is Nothing Then Return Nothing

            Return selectedRecordControl.GetRecord(readWrite)

        End Function

        ''' <summary>
        ''' Casts the base class's selected component to the row type. An empty selection gives
        ''' Nothing, and a component of another type makes CType throw.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As RecruitingJobQualificationTableControlRecordControl

            Dim selectedBaseApplicationRecordControl As IRecordComponent = Me.GetSelectedRecordComponent()
            If selectedBaseApplicationRecordControl Is Nothing Then Return Nothing
            Return CType(selectedBaseApplicationRecordControl, RecruitingJobQualificationTableControlRecordControl)

        End Function

        Public Overloads Function GetRecordControls() As RecruitingJobQualificationTableControlRecordControl()

            Dim recordControlList As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' With n child components this sizes the array to n slots, 0 to n - 1. For n = 0 the
            ' bound is -1, which VB makes an empty array, so the loop runs no times.
            Dim ctlList(recordControlList.Length - 1) As RecruitingJobQualificationTableControlRecordControl
            Dim i As Integer
            For i = 0 To recordControlList.Length - 1
                ' Each child is cast separately; a single child of another type stops the call
                ' with InvalidCastException instead of being skipped.
                ctlList(i) = CType(recordControlList(i), RecruitingJobQualificationTableControlRecordControl)
            Next i
            Return ctlList

        End Function

    End Class

#End Region

End Namespace
