' Backs a customer table panel on a web page. Each control property looks up a child control by a
' fixed ID with FindControlRecursively on every read, then casts it to the expected type. The
' helper functions cast the base table's record components to CustomerTableControlRecordControl,
' giving callers the selected row control, its CustomerRecord or all row controls. Page exposes
' the host page as a BasePage.
Namespace UI.Controls.ShowCustomerTablePage

    <System.Web.UI.PersistChildren(True), _
     System.Web.UI.ToolboxData("<{0}:CustomerTableControl runat=server></{0}:CustomerTableControl>"), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class CustomerTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            ' AddSpecialEventHookUps has an empty body here, so construction adds no event
            ' handlers.
            AddSpecialEventHookUps()
        End Sub

        Public Sub AddSpecialEventHookUps()
        End Sub
#Region "Controls"

        Public ReadOnly Property CustomerTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                ' The lookup runs again on each read and is not cached. The ID string must match
                ' the control's ID in markup, and CType throws InvalidCastException if a control
                ' of another type has that ID.
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property CustomerTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property CustomerSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' Buttons are typed as IThemeButton, so the control found with this ID must implement that
        ''' interface or the cast throws.
        ''' </summary>
        Public ReadOnly Property CustomerSearchButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSearchButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CategoryIDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property CategoryIDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property CustomerNewButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerNewButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerEditButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerEditButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerDeleteButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerDeleteButton"), IThemeButton)
            End Get
        End Property

        Public ReadOnly Property CustomerExportButton() As IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerExportButton"), IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' Typed by the IPagination interface rather than by a concrete control class.
        ''' </summary>
        Public ReadOnly Property CustomerPagination() As IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerPagination"), IPagination)
            End Get
        End Property

        ''' <summary>
        ''' The column headers from here on are FieldSortControl instances, except
        ''' ExplanationsLabel, which is a Literal.
        ''' </summary>
        Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        ''' <summary>
        ''' A separate control from the CategoryIDLabel Literal above; the two have distinct IDs and
        ''' types.
        ''' </summary>
        Public ReadOnly Property CategoryIDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SalesRepresantativeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SalesRepresantativeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property SupportRepresantativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SupportRepresantativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CustomerTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property CustomerSinceLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerSinceLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ABNLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ABNBranchLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ABNBranchLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

#End Region

#Region "Helper Functions"

        ''' <summary>
        ''' Returns Nothing when no row is selected; otherwise readWrite passes on to the row
        ''' control's GetRecord.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(ByVal readWrite As Boolean) As GalveTor.Business.CustomerRecord
            Dim recCntl As CustomerTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCntl Is Nothing Then
                Return Nothing
            End If
            Return recCntl.GetRecord(readWrite)
        End Function

        Public Overloads Function GetSelectedRecordControl() As CustomerTableControlRecordControl
            ' The base class supplies the selected component, which is cast to this table's row
            ' control type; the cast throws if it is some other component type.
            Dim recMgr As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recMgr Is Nothing Then
                Return Nothing
            End If
            Return CType(recMgr, CustomerTableControlRecordControl)
        End Function

        Public Overloads Function GetRecordControls() As CustomerTableControlRecordControl()
            ' Collects the child record components, then casts each one into a typed array of the
            ' same length.
            Dim recCntls() As BaseClasses.IRecordComponent = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' With no child rows, Length - 1 is -1, which in VB declares a zero-length array, so
            ' the loop is skipped and an empty array is returned.
            Dim rc(recCntls.Length - 1) As CustomerTableControlRecordControl
            Dim i As Int32
            For i = 0 To recCntls.Length - 1
                rc(i) = CType(recCntls(i), CustomerTableControlRecordControl)
            Next i
            Return rc
        End Function

        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Shadows the inherited Page with a BasePage-typed version; the cast throws
                ' InvalidCastException if the control sits on a page that is not a BasePage.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

End Namespace
