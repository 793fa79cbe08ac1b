' Shows a single current-opening record as a dialog with an icon, a title, and label/value pairs
' for ID, date, title and explanation. Each property repeats a recursive search of this control's
' subtree by a fixed ID and casts the result. GetRecord narrows the base GetRecordData result to
' RecruitingCurrentOpeningsRecord.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Utils
Imports ZenvoVo.Data


Namespace UI.Controls.ShowRecruitingCurrentOpeningsPage

''' <summary>
''' PersistChildren(True) keeps the nested dialog markup as child controls, which is the subtree the
''' lookups below search.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")>
<System.Web.UI.PersistChildren(True)>
<System.Web.UI.ToolboxData("<{0}:RecruitingCurrentOpeningsRecordControl runat=server></{0}:RecruitingCurrentOpeningsRecordControl>")>
Public Class RecruitingCurrentOpeningsRecordControl
        Inherits BaseApplicationRecordControl
  
  ''' <summary>
  ''' The constructor runs a hook-up routine whose body is empty, so no handlers are attached.
  ''' </summary>
  Public Sub New()
      AddSpecialEventHookUps()
  End Sub

  Public Sub AddSpecialEventHookUps()
    
      
  End Sub

#Region "Helper Properties"

    Public ReadOnly Property RecruitingCurrentOpeningsDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Searched by ID on every read, with no caching. Nothing passes through CType, and a
            ' control of the wrong type raises InvalidCastException.
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    Public ReadOnly Property RecruitingCurrentOpeningsDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingCurrentOpeningsDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Each value has a matching label: the Literal IDLabel pairs with the FieldValueLiteral ID1,
    ''' and likewise for date, title and explanation.
    ''' </summary>
    Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property TitleLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    ''' <summary>
    ''' The lookup matches the ID ExplantionsLabel exactly as spelled. Markup must use the same
    ''' spelling, or the property returns whatever the lookup yields for a missing ID.
    ''' </summary>
    Public ReadOnly Property ExplantionsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplantionsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Explantions() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explantions"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

#End Region

#Region "Helper Functions"
  
   
    ''' <summary>
    ''' readWrite is passed unchanged to the base GetRecordData. The cast keeps Nothing as Nothing
    ''' and raises InvalidCastException for any other record type.
    ''' </summary>
    Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.RecruitingCurrentOpeningsRecord        
            Return CType(Me.GetRecordData(readWrite), Global.ZenvoVo.Business.RecruitingCurrentOpeningsRecord)
    End Function

    ''' <summary>
    ''' Shadows Page with a BasePage-typed view. The cast fails on other page classes, and the value
    ''' is Nothing before the control is placed on a page.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As Global.BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, Global.BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class
     
    
End Namespace
