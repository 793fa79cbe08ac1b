' Represents one row of the product picture table: it finds its image field by ID and returns the
' row's data as a ProductPictureRecord. ProductPictureTableControl1 reaches these rows through
' GetRecordControls and GetSelectedRecordControl, and its GetSelectedRecord ends in GetRecord
' here.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports GalveTor.UI

Imports GalveTor.Business

#End Region

  
Namespace UI.Controls.EditProductPage

#Region "Section 1: Do not modify this section."

<System.Web.UI.ToolboxData("<{0}:ProductPictureTableControl1RecordControl runat=server></{0}:ProductPictureTableControl1RecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ProductPictureTableControl1RecordControl
        Inherits BaseApplicationRecordControl

#Region "Section 2: An Event Hook-up function."

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub
#End Region

#Region "Section 3: Do not modify this section."

#End Region

#Region "Section 4: The Control Model."

        Public ReadOnly Property Picture() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                ' The search by the ID "Picture" is repeated on every read, and it covers only
                ' this row's own children.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property


        Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductPictureRecord

            ' readWrite is forwarded to GetRecordData, and the result is cast to
            ' ProductPictureRecord for the table control's GetSelectedRecord.
            Return CType(Me.GetRecordData(readWrite), GalveTor.Business.ProductPictureRecord)

        End Function

        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    
End Class

#End Region

End Namespace
