' One row of the employee-education table. It gives typed accessors for its four read-only value
' controls, and it turns the bound data into an EmployeeEducationRecord through GetRecord, which
' the table control calls for the selected row.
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

<System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 PersistChildren(True), _
 ToolboxData("<{0}:EmployeeEducationTableControlRecordControl runat=server></{0}:EmployeeEducationTableControlRecordControl>")> _
Public Class EmployeeEducationTableControlRecordControl
        Inherits BaseApplicationRecordControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Runs during construction, before the row has a parent, so hookups added to
        ''' AddSpecialEventHookUps cannot use Page or child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' The ID string must match the markup exactly. A missing control comes back as Nothing,
        ''' and a control of another type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Date21() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date21"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Explanation3 is the ID as it stands in the markup. All four value controls in this row
        ''' are FieldValueLiteral.
        ''' </summary>
        Public ReadOnly Property Explanation3() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation3"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeEducationRecord
            
            ' readWrite is passed unchanged to the base GetRecordData. Nothing passes through the
            ' cast, and any record of another class throws InvalidCastException.
            Return CType(Me.GetRecordData(readWrite), EmployeeEducationRecord)
                  
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This hides the inherited Page with a BasePage-typed view, which is Nothing until
                ' the row is attached to a page.
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
