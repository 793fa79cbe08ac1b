' Code-behind for the edit-qualification page's record control, adding typed access to its record
' and hosting page on top of BaseApplicationRecordControl. The constructor calls
' AddSpecialEventHookUps, which is currently empty, so any hookups placed there attach on every
' instance.
Option Strict On
Imports System
Imports System.ComponentModel
Imports System.Web.UI

Imports ZenvoVo.Business

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

''' <summary>
''' The code-behind class for the RecruitingQualificationRecordControl Control.
''' </summary>
Namespace UI.Controls.EditRecruitingQualificationPage

<ToolboxData("<{0}:RecruitingQualificationRecordControl runat=server></{0}:RecruitingQualificationRecordControl>")> _
<PersistChildren(true)> _
<Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Partial Public Class RecruitingQualificationRecordControl
    Inherits BaseApplicationRecordControl


#Region "Event Handlers"

    Public Sub New()
        MyBase.New()
        Me.AddSpecialEventHookUps()
    End Sub 'New

    Public Sub AddSpecialEventHookUps()

        ' End of special event hook ups
    End Sub 'AddSpecialEventHookUps

#End Region

#Region "Control Methods"

#End Region

#Region "Helper Properties"
    
    Public Function GetRecord(readWrite as Boolean) As RecruitingQualificationRecord
        
        ' Returns Nothing when the base yields no record; otherwise CType throws
        ' InvalidCastException if the record is not a RecruitingQualificationRecord.
        Dim rec as IRecord = Me.GetRecordData(readWrite)
        
        if rec Is Nothing Then
            Return Nothing
        End If
        Return CType(rec, RecruitingQualificationRecord)
        
    End Function 'GetRecord

    
    ''' <summary>
    ''' Hides the inherited Page with a typed version; CType throws if the control sits on a page
    ''' that is not a BasePage.
    ''' </summary>
    Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
 
#End Region

End Class 'RecruitingQualificationRecordControl
End Namespace
