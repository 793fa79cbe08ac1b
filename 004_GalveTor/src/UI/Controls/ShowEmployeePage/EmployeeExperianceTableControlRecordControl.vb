' One row of the employee-experience table. It provides typed accessors for the row's four
' read-only value controls, and it exposes the bound data as an EmployeeExperianceRecord through
' GetRecord, which the table control uses for the selected row.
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

<PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 ToolboxData("<{0}:EmployeeExperianceTableControlRecordControl runat=server></{0}:EmployeeExperianceTableControlRecordControl>")> _
Public Class EmployeeExperianceTableControlRecordControl
        Inherits BaseApplicationRecordControl

#End Region

#Region "Section 2: Do not modify this section."

        ''' <summary>
        ''' Runs before the row has a parent, so any hookup in AddSpecialEventHookUps must not
        ''' depend on Page or on child controls.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Each read searches again by ID. It returns Nothing through CType when nothing matches,
        ''' and throws InvalidCastException for a control that is not a FieldValueLiteral.
        ''' </summary>
        Public ReadOnly Property Date1() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' The lookup string must match the markup ID exactly as spelled, or this returns Nothing.
        ''' </summary>
        Public ReadOnly Property Experiance() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Experiance"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property
        
        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.EmployeeExperianceRecord
            
            ' readWrite goes straight to the base GetRecordData. Nothing survives the cast, and
            ' record data of another class throws InvalidCastException.
            Return CType(Me.GetRecordData(readWrite), EmployeeExperianceRecord)
                  
        End Function

#End Region

#Region "Accessors that encapsulate the page that this control is used in."

        Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' This hides the inherited Page behind a BasePage-typed version. It stays Nothing
                ' until the row joins a page.
                return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
      
#End Region

End Class

End Namespace
