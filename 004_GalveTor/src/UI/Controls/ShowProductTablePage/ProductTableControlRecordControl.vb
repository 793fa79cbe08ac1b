' Defines the per-row control of the product table. Accessors find the row's view button, image
' and field literals by ID, and a typed GetRecord is what the table control calls to return the
' selected row's ProductRecord.
#Region "Imports statements"

Option Strict On

Imports Microsoft.VisualBasic

Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils

Imports GalveTor.Business
Imports GalveTor.Data

#End Region

Namespace UI.Controls.ShowProductTablePage

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ProductTableControlRecordControl runat=server></{0}:ProductTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductTableControlRecordControl
    Inherits BaseApplicationRecordControl

    ''' <summary>
    ''' The constructor runs AddSpecialEventHookUps so that handlers wired there exist from the
    ''' moment the row control is created.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Button event handler"

    ''' <summary>
    ''' Place for row-level event wiring at construction; as written it attaches none.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()

    End Sub

#End Region

#Region "Convenience methods to populate one to many lists"

#End Region

#Region "Properties to access specific columns"


    ''' <summary>
    ''' Each accessor searches this row's own subtree, so rows with identical IDs resolve to their
    ''' own controls. A control of another type makes the CType raise InvalidCastException.
    ''' </summary>
    Public ReadOnly Property ProductRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductRecordRowViewButton"),BaseClasses.Web.UI.WebControls.ImageButton)
        End Get
    End Property


    Public ReadOnly Property SmallImage() As BaseClasses.Web.UI.WebControls.FieldValueImage
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SmallImage"),BaseClasses.Web.UI.WebControls.FieldValueImage)
        End Get
    End Property


    Public ReadOnly Property ProductCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCode"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    Public ReadOnly Property ProductName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductName"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CategoryID"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    Public ReadOnly Property StockCode() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StockCode"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    Public ReadOnly Property ShortDescription() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ShortDescription"),BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


    ''' <summary>
    ''' Shadows the base record accessor so callers get a ProductRecord. GetRecordData supplies the
    ''' record for the given readWrite flag, Nothing is returned as is, and a record of any other
    ''' type raises InvalidCastException.
    ''' </summary>
    Public Shadows Function GetRecord(ByVal readWrite As Boolean) As ProductRecord

        Dim record As BaseClasses.IRecord = MyBase.GetRecordData(readWrite)
        If record Is Nothing Then
            Return Nothing
        End If

        Return CType(record,ProductRecord)
    End Function

    ''' <summary>
    ''' Same typed Page as on the table control; the cast fails if the hosting page is not a
    ''' BasePage.
    ''' </summary>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            Return CType(MyBase.Page(), BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region

End Class

End Namespace
