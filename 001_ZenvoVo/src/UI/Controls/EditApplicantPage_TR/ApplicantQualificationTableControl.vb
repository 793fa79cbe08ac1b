' Gives typed access by ID to the controls of an editable applicant-qualification table, and to
' its rows. Each property repeats a recursive search under this control whenever it is read and
' casts the result; nothing is stored between calls. Row access goes through the base table's
' selected and child record components, cast to ApplicantQualificationTableControlRecordControl.
' GetSelectedRecord then asks that row for its ApplicantQualificationRecord.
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
''' PersistChildren(True) keeps nested markup as child controls of this table, which is where the
''' recursive ID lookups look. The toolbox template fills {0} with the tag prefix.
''' </summary>
<System.Web.UI.PersistChildren(True)>
<System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>")>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl
  
  ''' <summary>
  ''' The constructor calls a hook-up routine with an empty body, so construction attaches no
  ''' handlers.
  ''' </summary>
  Public Sub New()
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
    
  End Sub

#Region "Helper Properties"
    
    Public ReadOnly Property ApplicantQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Each read searches again by ID. A Nothing result stays Nothing after CType; a
            ' control of a different type raises InvalidCastException.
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

    Public ReadOnly Property ApplicantQualificationAddButton() As GalveTor.UI.IThemeButton
        Get
            ' Typed as the IThemeButton interface, so whatever button class implements it can be
            ' placed under this ID.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationAddButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property ApplicantQualificationSaveButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationSaveButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property

    Public ReadOnly Property QualificationCodeLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property DegreeLabel1() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

#End Region

#Region "Helper Functions"
      
  
    ''' <summary>
    ''' Yields Nothing when no row control is selected; otherwise forwards readWrite unchanged to
    ''' the selected row's GetRecord.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantQualificationRecord
        Dim recCtl As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl = Me.GetSelectedRecordControl()
        If recCtl Is Nothing Then
            Return Nothing
        Else
            Return recCtl.GetRecord(readWrite)
        End If
    End Function
  
    Public Function GetSelectedRecordControl() As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl
            ' The cast turns the base class's general selected component into this table's row
            ' type; Nothing passes through unchanged.
            Return CType(Me.GetSelectedRecordComponent(), Global.ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl)
    End Function
    
    ''' <summary>
    ''' Returns every child record component as a typed array, in enumeration order. An empty table
    ''' gives a zero-length array.
    ''' </summary>
    Public Function GetRecordControls() As ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl()
            Dim list As ArrayList = New ArrayList()
            Dim recCtl As BaseClasses.IRecordComponent
            For Each recCtl In BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
                ' Any child record component that is not this row type makes CType raise
                ' InvalidCastException and stops the whole call.
                list.Add(CType(recCtl, ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl))
            Next
            Return CType(list.ToArray(GetType(ZenvoVo.UI.Controls.EditApplicantPage_TR.ApplicantQualificationTableControlRecordControl)), ApplicantQualificationTableControlRecordControl())
    End Function

    ''' <summary>
    ''' Shadows Page with a BasePage-typed view. It fails if the hosting page is not a BasePage, and
    ''' it is Nothing while the control is not yet on a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region
  
End Class
    
End Namespace
