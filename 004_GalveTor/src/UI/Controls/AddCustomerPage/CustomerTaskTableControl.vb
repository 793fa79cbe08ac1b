' Gives typed access to the header, toolbar and paging controls of a table of customer task rows,
' and narrows the base table's row methods to CustomerTaskTableControlRecordControl. Accessors
' look their controls up by ID on every read and keep no fields. GetSelectedRecord goes through
' GetSelectedRecordControl, which goes through the inherited GetSelectedRecordComponent, and then
' asks the chosen row for its record. GetRecordControls casts every child record component into a
' typed array.
Namespace UI.Controls.AddCustomerPage

#Region "Section 1: Do not modify this section."
    ''' <summary>
    ''' Same design-time attributes as the record control; PersistChildren(True) keeps the header,
    ''' paging and row markup as child controls.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:CustomerTaskTableControl runat=server></{0}:CustomerTaskTableControl>")> _
    <System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    <System.Web.UI.PersistChildren(True)> _
    Public Class CustomerTaskTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' As in the record control, the hook runs inside the constructor, before the table has a
        ''' Page.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub


        Public ReadOnly Property CustomerTaskTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTaskTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTaskTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property
        
        ''' <summary>
        ''' Buttons are typed as the IThemeButton interface, so the markup may use any control that
        ''' implements it. A control that does not implement it makes the cast throw.
        ''' </summary>
        Public ReadOnly Property CustomerTaskAddButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskAddButton"), IThemeButton)
            End Get
        End Property
        
        Public ReadOnly Property CustomerTaskDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTaskDeleteButton"), IThemeButton)
            End Get
        End Property
        
        Public ReadOnly Property Pagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Pagination"), IPagination)
            End Get
        End Property
        
        ''' <summary>
        ''' Column headers are FieldSortControl instances except ExplanationsLabel1, which is a
        ''' Literal, so that column has no sort accessor here.
        ''' </summary>
        Public ReadOnly Property TaskIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        
        Public ReadOnly Property TaskDateLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDateLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        
        Public ReadOnly Property TaskDescriptionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TaskDescriptionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        
        Public ReadOnly Property ExplanationsLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel1"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property
        
        Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        
        Public ReadOnly Property SalesRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property
        

        ''' <summary>
        ''' Shadows the base method with a narrower return type. It returns Nothing when no row is
        ''' selected; otherwise the row's own GetRecord does the conversion with the same readWrite
        ''' flag.
        ''' </summary>
        Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerTaskRecord

            Dim selectedRecordControl As CustomerTaskTableControlRecordControl = Me.GetSelectedRecordControl()
            If selectedRecordControl Is Nothing Then
                Return Nothing
            Else
                Return selectedRecordControl.GetRecord(readWrite)
            End If

        End Function

        ''' <summary>
        ''' Narrows the inherited selected component to the row control type. A selected component
        ''' of another type raises InvalidCastException rather than returning Nothing.
        ''' </summary>
        Public Shadows Function GetSelectedRecordControl() As CustomerTaskTableControlRecordControl

            Dim selectedComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If selectedComponent Is Nothing Then
                Return Nothing
            Else
                Return CType(selectedComponent, CustomerTaskTableControlRecordControl)
            End If

        End Function

        ''' <summary>
        ''' Builds a typed copy of the child record components. For example, 3 components give an
        ''' array with bounds 0 to 2. With none, the declared upper bound is -1 and VB creates an
        ''' empty array, so callers get zero rows rather than Nothing.
        ''' </summary>
        Public Shadows Function GetRecordControls() As CustomerTaskTableControlRecordControl()

            Dim recordComponents As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim recordControls(recordComponents.Length - 1) As CustomerTaskTableControlRecordControl
            For index As Integer = 0 To recordComponents.Length - 1
                ' Each element is cast on its own, so a single child component of another type
                ' stops the whole call with InvalidCastException.
                recordControls(index) = CType(recordComponents(index), CustomerTaskTableControlRecordControl)
            Next
            Return recordControls

        End Function

        ''' <summary>
        ''' Same Shadows behaviour as in the record control: this is Nothing before the table joins
        ''' a page, and it throws when the host page is not a BasePage.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
