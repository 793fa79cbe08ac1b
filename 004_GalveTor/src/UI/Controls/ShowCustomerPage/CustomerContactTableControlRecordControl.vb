' Represents one row of the customer-contact grid. It exposes a read-only value literal for each
' contact field, each found by ID under this row when read, and converts the base record data to a
' CustomerContactRecord. No state is kept, so every property reflects the current control tree.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

Imports System
Imports System.Web
Imports System.Web.UI

Imports GalveTor.Business
Imports GalveTor.UI

#End Region

Namespace UI.Controls.ShowCustomerPage

#Region "Application Table Control Row Class"

    ''' <summary>
    ''' PersistChildren(True) keeps the nested row markup as child controls, which the ID searches
    ''' below rely on.
    ''' </summary>
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:CustomerContactTableControlRecordControl runat=server></{0}:CustomerContactTableControlRecordControl>")> _
    Public Class CustomerContactTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Base constructor, then an empty hookup method, so no handlers are attached.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        ' This procedure adds handlers for events that may be dynamically added.
        Public Sub AddSpecialEventHookUps()
        End Sub

#End Region

#Region "Section 2: You may modify the code in the following procedures."

#End Region

#Region "Section 3: Do not modify this section."

        ''' <summary>
        ''' Lookups start from this row, so each row finds its own copy of a repeated ID. There is
        ''' no caching, and a control of the wrong type under the ID raises InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ContactName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Position() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Position"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Department() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Department"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Telephone() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Telephone"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Fax() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Fax"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Email() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Email"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        Public ReadOnly Property Notes() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Notes"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
            End Get
        End Property

        ''' <summary>
        ''' Passes readWrite unchanged to GetRecordData and returns Nothing when there is no record
        ''' data.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As CustomerContactRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            ' Throws InvalidCastException if the bound record is not a CustomerContactRecord.
            Return CType(record, CustomerContactRecord)
        End Function

        ''' <summary>
        ''' Shadows the base Page with a BasePage-typed view; the cast throws on any other page
        ''' type.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

#Region "Section 4: You may modify the following code."


#End Region


    End Class

#End Region

End Namespace
