' Backs the product picture table on the edit-product page: it exposes the table's header controls
' and gives typed access to its row controls and the currently selected row's data. Each header
' property looks its control up by ID through a recursive search of the child tree.
' GetSelectedRecord goes through GetSelectedRecordControl, which casts the base class's selected
' record component, and then asks that row's GetRecord for a ProductPictureRecord.
' GetRecordControls gathers every child record component and casts each one to the row type.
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

<System.Web.UI.ToolboxData("<{0}:ProductPictureTableControl1 runat=server></{0}:ProductPictureTableControl1>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ProductPictureTableControl1
        Inherits BaseApplicationTableControl

#Region "Section 2: An Event Hook-up function."

        ''' <summary>
        ''' Construction always runs AddSpecialEventHookUps, so any handler wiring placed there is
        ''' in place from the moment the control exists.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub
#End Region

#Region "Section 3: Do not modify this section."

#End Region

#Region "Section 4: The Control Model."

        Public ReadOnly Property ProductPictureTableIcon1() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' Every read repeats the recursive search by ID, so code that uses a control
                ' several times should keep the result in a local.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTableIcon1"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ProductPictureTableTitle1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTableTitle1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ProductPictureTotalItems1() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTotalItems1"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property PictureLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PictureLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property


        ''' <summary>
        ''' readWrite is passed unchanged to the row's GetRecord, and when no row is selected the
        ''' method returns Nothing instead of a record.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.ProductPictureRecord

            Dim container As ProductPictureTableControl1RecordControl = Me.GetSelectedRecordControl()
            If container Is Nothing Then
				Return Nothing
			End If
			
            Return container.GetRecord(readWrite)

        End Function

        Public Function GetSelectedRecordControl() As ProductPictureTableControl1RecordControl

            Return CType(Me.GetSelectedRecordComponent(), ProductPictureTableControl1RecordControl)

        End Function

        Public Function GetRecordControls() As ProductPictureTableControl1RecordControl()

            ' With no child record components the length is 0, so the array below gets upper bound
            ' -1 and is empty rather than Nothing.
            Dim recControls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recordControls As ProductPictureTableControl1RecordControl() = New ProductPictureTableControl1RecordControl(recControls.Length-1) {}

            Dim i As Integer
            For i = 0 To recControls.Length - 1
                ' CType throws InvalidCastException if any child record component is not a
                ' ProductPictureTableControl1RecordControl.
                recordControls(i) = CType(recControls(i), ProductPictureTableControl1RecordControl)
            Next
            Return recordControls

        End Function


        ''' <summary>
        ''' Shadows hides the base Page with a typed version, and the cast throws if the hosting
        ''' page does not derive from BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page,BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    
End Class

#End Region

End Namespace
