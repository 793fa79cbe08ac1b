' Gives typed access by ID to the controls inside an editable applicant-education table, and to
' its rows. Each helper property searches this control's subtree for a fixed ID on every access
' and casts what it finds, so nothing is cached. The row helpers start from the base table's
' selected record component and its child record components, and cast them to
' ApplicantEducationTableControlRecordControl. GetSelectedRecord goes one step further and returns
' that row's ApplicantEducationRecord.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Utils
Imports ZenvoVo.Data
Imports ZenvoVo.Util

Namespace UI.Controls.EditApplicantPage_TR

''' <summary>
''' The toolbox template replaces {0} with the page's tag prefix. PersistChildren(True) keeps nested
''' markup as child controls, which puts them in the subtree that the lookups below search.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:ApplicantEducationTableControl runat=server></{0}:ApplicantEducationTableControl>")>
<System.Web.UI.PersistChildren(True)>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
Public Class ApplicantEducationTableControl
        Inherits BaseApplicationTableControl
  
  ''' <summary>
  ''' Construction runs the hook-up routine, whose body is empty, so no extra handlers are attached
  ''' here.
  ''' </summary>
  Public Sub New()
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
    
  End Sub

#Region "Helper Properties"
    
    Public ReadOnly Property ApplicantEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' The search by ID is repeated on each call. If the lookup yields Nothing, CType
            ' passes Nothing through, so callers must check the value. A control of another type
            ' raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property ApplicantEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ApplicantEducationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property

    Public ReadOnly Property ApplicantEducationAddButton() As GalveTor.UI.IThemeButton
        Get
            ' The buttons are cast to the IThemeButton interface, not to a concrete class, so any
            ' button implementing it can sit under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationAddButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantEducationDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantEducationSaveButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationSaveButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property Date1Label() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Date2Label1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property EducationLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

#End Region


#Region "Helper Functions"
      
  
    ''' <summary>
    ''' Returns Nothing when there is no selected row control; otherwise returns that row's record.
    ''' readWrite is passed unchanged to the row's GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantEducationRecord
        Dim recCtl As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl = Me.GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        Else
            Return recCtl.GetRecord(readWrite)
        End If
    End Function
  
    Public Function GetSelectedRecordControl() As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl
            ' The base class hands back the selected row as a general record component. The cast
            ' keeps Nothing as Nothing and raises InvalidCastException for a row of another type.
            Return CType(Me.GetSelectedRecordComponent(), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl)
    End Function
    
    ''' <summary>
    ''' Collects the child record components in the order they are enumerated and returns them as a
    ''' typed array. With no rows the result is a zero-length array, not Nothing.
    ''' </summary>
    Public Function GetRecordControls() As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl()
            Dim list As ArrayList = New ArrayList()
            Dim recCtl As BaseClasses.IRecordComponent
            For Each recCtl In BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                ' Each child component must be this row type, because CType raises
                ' InvalidCastException on any other IRecordComponent.
                list.Add(CType(recCtl, ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl))
            Next
            Return CType(list.ToArray(GetType(ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantEducationTableControlRecordControl)), ApplicantEducationTableControlRecordControl())
    End Function

    ''' <summary>
    ''' Hides the inherited Page behind a BasePage-typed one. The cast fails on a page not derived
    ''' from BasePage, and the value is Nothing until the control is added to a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region
  
End Class
    
End Namespace
