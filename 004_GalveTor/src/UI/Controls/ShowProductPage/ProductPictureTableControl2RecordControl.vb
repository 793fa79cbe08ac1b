' Wraps one product picture row. GetRecord casts the base class's record data to
' ProductPictureRecord, and Picture1 finds the image control by ID on each read.
' ProductPictureTableControl2 casts its child record components to this type and calls GetRecord
' on the selected one. The constructor runs AddSpecialEventHookUps, which adds no handlers as
' written.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI

#End Region

  
Namespace UI.Controls.ShowProductPage

#Region "Section 1: Do not modify this section."

<System.Web.UI.ToolboxData("<{0}:ProductPictureTableControl2RecordControl runat=server></{0}:ProductPictureTableControl2RecordControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductPictureTableControl2RecordControl
        Inherits BaseApplicationRecordControl
    
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub
        
        Public Sub AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' readWrite goes straight to GetRecordData. Data of another record type makes CType throw,
        ''' and Nothing stays Nothing.
        ''' </summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ProductPictureRecord
            Return CType(Me.GetRecordData(readWrite), ProductPictureRecord)
        End Function
        
        Public ReadOnly Property Picture1() As BaseClasses.Web.UI.WebControls.FieldValueImage
            Get
                ' Returns Nothing if the lookup finds no control. A control with this ID but
                ' another type makes CType throw InvalidCastException.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Picture1"), BaseClasses.Web.UI.WebControls.FieldValueImage)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Returns the host page cast to BasePage, and Nothing until the control is on a page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    End Class

#End Region
    
#Region "Section 2: You may safely modify the code in this section. It will not be regenerated unless you delete this entire section. Then any modifications you make will be lost."

    
#End Region

  
End Namespace
