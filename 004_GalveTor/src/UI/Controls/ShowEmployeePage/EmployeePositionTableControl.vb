' Wraps the employee-position table on the show-employee page. It provides typed accessors, each
' re-finding its control by ID from Me, for the icon, title, paging control and four
' FieldSortControl headers, and it holds no fields. GetSelectedRecord follows the base selection
' to an EmployeePositionTableControlRecordControl and asks it for the EmployeePositionRecord.
' GetRecordControls casts each child record component to that row type.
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
''' The designer attributes only matter at design time. PersistChildren(True) keeps inner markup as
''' child controls, so the lookups below can find the headers.
''' </summary>
<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True), _
 ToolboxData("<{0}:EmployeePositionTableControl runat=server></{0}:EmployeePositionTableControl>")> _
Public Class EmployeePositionTableControl
        Inherits BaseApplicationTableControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' The constructor runs before the control has a parent or page, so AddSpecialEventHookUps
        ''' cannot reach Page or child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Nothing cached. A missing ID returns Nothing through CType, and a control of the wrong
        ''' type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property EmployeePositionTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property EmployeePositionTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property EmployeePositionTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmployeePositionTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        ''' <summary>
        ''' All four column headers in this table, NoteLabel included, are typed FieldSortControl.
        ''' Their IDs must match the markup exactly.
        ''' </summary>
        Public ReadOnly Property PositionIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StartDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StartDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property EndDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EndDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property NoteLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NoteLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Nothing when nothing is selected. Otherwise readWrite is handed unchanged to the
        ''' row's GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeePositionRecord
            Dim record as EmployeePositionTableControlRecordControl = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            
            Return record.GetRecord(readWrite)
            
        End Function

        Public Function GetSelectedRecordControl() As EmployeePositionTableControlRecordControl
                        
            ' This cast is needed under Option Strict On. A selected component of any other class
            ' throws InvalidCastException.
            Return CType(Me.GetSelectedRecordComponent(), EmployeePositionTableControlRecordControl)
        
        End Function

        public Overloads Function GetRecordControls() as EmployeePositionTableControlRecordControl()
            Dim recList() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' One slot per child. For example, 5 children give bound 4 and indices 0 to 4, while 0
            ' children give bound -1, an empty array.
            Dim recControls(recList.Length - 1) As EmployeePositionTableControlRecordControl
            For index As Integer = 0 To recList.Length - 1
                recControls(index) = CType(recList(index), EmployeePositionTableControlRecordControl)
            Next index
            Return recControls
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' The BasePage-typed Page is Nothing before attachment, and the cast throws if the
                ' hosting page is not a BasePage.
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
