Imports System
Imports System.ComponentModel
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Utils.MiscUtils
Imports ZenvoVo.Business
Imports ZenvoVo.Data

Namespace UI.Controls.ShowRecruitingQualificationPage

    '/ <summary>
    '/ Record control that displays a recruiting qualification record on the ShowRecruitingQualificationPage page.
    '/ </summary>
    <PersistChildren(True)> _
    <ToolboxData("<{0}:RecruitingQualificationRecordControl runat=server></{0}:RecruitingQualificationRecordControl>")> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class RecruitingQualificationRecordControl 
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' AddSpecialEventHookUps runs in the constructor, so any handler added there is attached
        ''' before the control joins the page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub
        
        
        '/ <summary>
        '/ This method is called from the class constructor in order to attach methods that 
        '/ handle special events, such as postbacks or event listeners.
        '/ </summary>
        Public Sub AddSpecialEventHookUps() 
        
        End Sub
        '/ <summary>
        '/ Control used for displaying RecruitingQualificationDialogIcon for control of designer
        '/ </summary>
        Public ReadOnly Property RecruitingQualificationDialogIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Each property looks the control up by ID on every call. It returns Nothing if no
                ' control has that ID, and throws InvalidCastException if the control found is of
                ' another type.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying RecruitingQualificationDialogTitle for control of designer
        '/ </summary>
        Public ReadOnly Property RecruitingQualificationDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruitingQualificationDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying QualificationCodeLabel for control of designer
        '/ </summary>
        Public ReadOnly Property QualificationCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying QualificationCode for control of designer
        '/ </summary>
        Public ReadOnly Property QualificationCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationCode"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying QualificationNameLabel for control of designer
        '/ </summary>
        Public ReadOnly Property QualificationNameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying QualificationName for control of designer
        '/ </summary>
        Public ReadOnly Property QualificationName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "QualificationName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying NotesLabel for control of designer
        '/ </summary>
        Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '/ <summary>
        '/ Control used for displaying Notes for control of designer
        '/ </summary>
        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property


        '/ <summary>
        '/ Returns the record shown by this control, or Nothing if there is none.
        '/ </summary>
        Public Shadows Function GetRecord(ByVal readWrite as Boolean) As RecruitingQualificationRecord
            
            ' readWrite is passed on to GetRecordData. If there is no record, Nothing is returned
            ' instead of casting.
            Dim myRec As BaseClasses.IRecord = GetRecordData(readWrite)
            If myRec Is Nothing Then
                Return Nothing
            End If
            ' This throws InvalidCastException if the bound record is not a
            ' RecruitingQualificationRecord.
            Return CType(myRec, RecruitingQualificationRecord)
            
        End Function
        
        
        '/ <summary>
        '/ Returns the page that contains this control.
        '/ </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows Page with the BasePage type. The cast throws if the control sits on a
                ' page that does not derive from BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class

End Namespace
