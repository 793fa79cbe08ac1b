' Wraps the employee-education table on the show-employee page. It provides typed accessors for
' the icon, title, paging control and four column headers, each found by ID from Me on every read,
' with no cached state. To reach the selected education entry, use GetSelectedRecord. It goes from
' the base selection to a cast EmployeeEducationTableControlRecordControl, whose GetRecord yields
' an EmployeeEducationRecord. GetRecordControls casts every child record component to that row
' type.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.UI
Imports GalveTor.Business
Imports GalveTor.UI.Controls.ShowEmployeePage

#End Region

  
Namespace UI.Controls.ShowEmployeePage

#Region "Section 1: Do not modify this section."

''' <summary>
''' ToolboxData supplies the tag inserted from the toolbox, with {0} as the tag prefix.
''' PersistChildren(True) keeps inner markup as child controls for the lookups below.
''' </summary>
<ToolboxData("<{0}:EmployeeEducationTableControl runat=server></{0}:EmployeeEducationTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True)> _
Public Class EmployeeEducationTableControl
        Inherits BaseApplicationTableControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Runs before the control has a parent or page, so any hookup added to
        ''' AddSpecialEventHookUps must avoid Page and child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Every access searches again. It yields Nothing through CType if no control matches, and
        ''' throws InvalidCastException if the matching control is not an Image.
        ''' </summary>
        Public ReadOnly Property EmployeeEducationTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property EmployeeEducationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EmployeeEducationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeEducationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' The names Date1Label1 and Date2Label3 are the markup IDs as written. The lookup strings
        ''' must keep matching them exactly.
        ''' </summary>
        Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property EducationLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' The explanation header is a plain Literal, while the other three headers are
        ''' FieldSortControl.
        ''' </summary>
        Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' With no row selected this returns Nothing. Otherwise readWrite goes through unchanged to
        ''' the row's GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
            Dim record as EmployeeEducationTableControlRecordControl = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            
            Return record.GetRecord(readWrite)
            
        End Function

        Public Function GetSelectedRecordControl() As EmployeeEducationTableControlRecordControl
                        
            ' The explicit cast is required by Option Strict On. A selected component of a
            ' different row class throws InvalidCastException.
            Return CType(Me.GetSelectedRecordComponent(), EmployeeEducationTableControlRecordControl)
        
        End Function

        public Overloads Function GetRecordControls() as EmployeeEducationTableControlRecordControl()
            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The declared bound is one less than the count, which gives exactly Length slots. For
            ' example, 2 rows give indices 0 and 1, and 0 rows give bound -1 and an empty array.
            Dim recControls(recList.Length - 1) As EmployeeEducationTableControlRecordControl
            For index As Integer = 0 To recList.Length - 1
                recControls(index) = CType(recList(index), EmployeeEducationTableControlRecordControl)
            Next index
            Return recControls
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' A BasePage-typed replacement for the inherited Page. It is Nothing before
                ' attachment, and it throws if the host is not a BasePage.
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
