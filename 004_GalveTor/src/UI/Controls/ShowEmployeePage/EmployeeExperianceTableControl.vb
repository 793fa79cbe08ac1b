' Wraps the employee-experience table on the show-employee page. It provides typed lookups, by ID
' from Me on each read, for the icon, title, paging control and four column headers, and it keeps
' no state of its own. The selected row is reached through GetSelectedRecord: the base selection
' is cast to EmployeeExperianceTableControlRecordControl, and that row's GetRecord produces the
' EmployeeExperianceRecord. GetRecordControls gives every child record component as that row type.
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
''' The attributes affect only design-time use. PersistChildren(True) keeps the nested header and
''' row markup as child controls, where the ID lookups find them.
''' </summary>
<PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 ToolboxData("<{0}:EmployeeExperianceTableControl runat=server></{0}:EmployeeExperianceTableControl>")> _
Public Class EmployeeExperianceTableControl
        Inherits BaseApplicationTableControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Called at construction, while the control has no parent, so AddSpecialEventHookUps
        ''' cannot rely on Page or child controls being present.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The lookup runs on every read. No match yields Nothing through CType, and a non-Image
        ''' control under this ID throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property EmployeeExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property EmployeeExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EmployeeExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeeExperianceTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' Header IDs such as Date1Label and Date2Label1 are the exact markup IDs and must stay in
        ''' step with the markup.
        ''' </summary>
        Public ReadOnly Property Date1Label() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property Date2Label1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' This header alone is a Literal, while the date and experience headers are
        ''' FieldSortControl.
        ''' </summary>
        Public ReadOnly Property ExplanationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' A missing selection short-circuits to Nothing before GetRecord is called. readWrite is
        ''' otherwise forwarded untouched.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord
            Dim record as EmployeeExperianceTableControlRecordControl = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            
            Return record.GetRecord(readWrite)
            
        End Function

        Public Function GetSelectedRecordControl() As EmployeeExperianceTableControlRecordControl
                        
            ' Option Strict On requires this cast. A selection of any other row class throws
            ' InvalidCastException rather than yielding Nothing.
            Return CType(Me.GetSelectedRecordComponent(), EmployeeExperianceTableControlRecordControl)
        
        End Function

        public Overloads Function GetRecordControls() as EmployeeExperianceTableControlRecordControl()
            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' Sizing by Length - 1 gives one slot per child. For example, 4 children give indices
            ' 0 to 3, and none gives bound -1, which is an empty array.
            Dim recControls(recList.Length - 1) As EmployeeExperianceTableControlRecordControl
            For index As Integer = 0 To recList.Length - 1
                recControls(index) = CType(recList(index), EmployeeExperianceTableControlRecordControl)
            Next index
            Return recControls
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
