' Represents one row of the supplier-contact grid on the show-supplier page. It exposes a
' read-only value literal for each contact field, each found by ID under this row when read, and
' converts the base record data to a SupplierContactRecord. No state is kept.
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

Namespace UI.Controls.ShowSupplierPage

#Region "Application Table Control Row Class"

    ''' <summary>
    ''' PersistChildren(True) keeps nested row markup as child controls, which the ID searches
    ''' depend on.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:SupplierContactTableControlRecordControl runat=server></{0}:SupplierContactTableControlRecordControl>"), System.Web.UI.PersistChildren(True), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class SupplierContactTableControlRecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 1: Do not modify this section."

        ''' <summary>
        ''' Implicit base constructor, then AddSpecialEventHookUps, whose body is empty.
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
        ''' Lookups start from this row, so repeated IDs across rows do not collide. Each access
        ''' searches again, and a wrong control type raises InvalidCastException.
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
        ''' readWrite is passed unchanged to GetRecordData, and Nothing is returned when there is no
        ''' record data.
        ''' </summary>
        Public Overloads Function GetRecord(ByVal readWrite As Boolean) As SupplierContactRecord
            Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
            If record Is Nothing Then
                Return Nothing
            End If
            ' Throws InvalidCastException if the bound record is not a SupplierContactRecord.
            Return CType(record, SupplierContactRecord)
        End Function

        ''' <summary>
        ''' Shadows Page with a BasePage-typed view; the cast throws on other page types.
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
