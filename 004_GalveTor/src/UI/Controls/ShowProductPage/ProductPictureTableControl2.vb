' Lists product pictures as ProductPictureTableControl2RecordControl rows and exposes the table's
' header controls as typed properties. GetSelectedRecord goes through GetSelectedRecordControl,
' which casts the base class's selected record component, and then asks that row for its record.
' GetRecordControls casts each child record component returned by
' MiscUtils.GetChildRecordComponents to the row type. The header controls (icon, title, paging
' control and label) are found by ID on each read, so the markup IDs must match these strings.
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

<System.Web.UI.PersistChildren(True), _
 System.Web.UI.ToolboxData("<{0}:ProductPictureTableControl2 runat=server></{0}:ProductPictureTableControl2>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class ProductPictureTableControl2
        Inherits BaseApplicationTableControl
    
        Public Sub New()
            AddSpecialEventHookUps()
        End Sub
        
        Public Sub AddSpecialEventHookUps()
        End Sub


        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it returns the selected row's record,
        ''' with readWrite passed through unchanged.
        ''' </summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ProductPictureRecord
            Dim recControl As ProductPictureTableControl2RecordControl = Me.GetSelectedRecordControl()
            If recControl Is Nothing Then
                Return Nothing
            End If
            Return recControl.GetRecord(readWrite)
        End Function
        
        ''' <summary>
        ''' A selected component of another type makes CType throw InvalidCastException, and a
        ''' Nothing selection stays Nothing.
        ''' </summary>
        Public Function GetSelectedRecordControl() As ProductPictureTableControl2RecordControl
            Return CType(Me.GetSelectedRecordComponent(), ProductPictureTableControl2RecordControl)
        End Function
        
        ''' <summary>
        ''' Builds a typed array the same length as the child list. With 3 components it allocates
        ''' indices 0 to 2; with none, Length - 1 is -1, which gives an empty array. Any child of
        ''' another type makes CType throw InvalidCastException.
        ''' </summary>
        Public Function GetRecordControls() As ProductPictureTableControl2RecordControl()
            Dim recList() As BaseClasses.IRecordComponent  = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recControlList(recList.Length - 1) As ProductPictureTableControl2RecordControl
            Dim i As Integer
            For i = 0 To recList.Length - 1
                recControlList(i) = CType(recList(i), ProductPictureTableControl2RecordControl)
            Next i
            Return recControlList
        End Function
        
        Public ReadOnly Property ProductPictureTableIcon2() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTableIcon2"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        
        Public ReadOnly Property ProductPictureTableTitle2() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTableTitle2"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        ''' <summary>
        ''' The PagingControl is found under the ID ProductPictureTotalItems2, and a missing control
        ''' yields Nothing.
        ''' </summary>
        Public ReadOnly Property ProductPictureTotalItems2() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ProductPictureTotalItems2"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property
        
        Public ReadOnly Property PictureLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PictureLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        
        ''' <summary>
        ''' Returns the host page as a BasePage. This throws if the page is another type and is
        ''' Nothing before the control is on a page.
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
