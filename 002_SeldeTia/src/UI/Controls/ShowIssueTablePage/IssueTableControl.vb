#Region " Imports statements "

Option Strict On
Imports BaseClasses.Web.UI.WebControls
Imports System
	
Imports BaseClasses
Imports BaseClasses.Utils

Imports System.Collections.Generic
Imports SeldeTia.UI
Imports SeldeTia.Business

#End Region

  
Namespace UI.Controls.ShowIssueTablePage

#Region " Class IssueTableControl "

''' <summary>
''' Displays a table of data records of type Issue
''' </summary>
''' <remarks>Displays results from the DB in a table so that multiple
''' records can be seen at a time.  Also allows for paging of data
''' if there are more records returned than can be displayed in the allotted
''' space.  User can navigate through the pages of data to find
''' the information they are looking for.
''' <para>The other part of a TableControl is the Row
''' Control.  The Row Control is a User Control that
''' defines how each record is displayed.  Together, the TableControl
''' and RowControl work together to display multiple records
''' in a TableControl.</para></remarks>
''' <seealso cref="IssueTableControlRecordControl"></seealso>  
<System.Web.UI.PersistChildren(True), System.Web.UI.ToolboxData("<{0}:IssueTableControl runat=server></{0}:IssueTableControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class IssueTableControl
	Inherits BaseApplicationTableControl
  
    ''' <summary>
    ''' The constructor runs before the control joins a page and before its markup children are
    ''' built, so none of the lookup properties below can find a control at this point.
    ''' </summary>
    Public Sub New()
        ' Anything placed in AddSpecialEventHookUps runs here, once per instance, ahead of every
        ' page event.
        Me.AddSpecialEventHookUps()
    End Sub
  
#Region "Control Properties."
  
    ''' <summary>
    ''' This is Public, so calling it again would attach any handlers it adds a second time; the
    ''' constructor's call is meant to be the only one.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()
    End Sub
    
    ''' <summary>
    ''' Points to an Image control that displays an icon
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property IssueTableIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            ' Every accessor here searches the control tree by ID on each call and caches nothing,
            ' so a method that uses one control several times should read it once into a local.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTableIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Literal control that displays a title
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property IssueTableTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' The ID string must match the ID in the markup exactly; after renaming one side only,
            ' the search finds no such control and CType passes Nothing through to the caller.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to PagingControl control which displays total items count on the page 
    ''' </summary>
    Public ReadOnly Property IssueTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
        Get
            ' If a control with this ID exists but has another type, for example a plain Literal
            ' in place of this PagingControl, CType throws InvalidCastException rather than
            ' returning Nothing.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to SearchTextControl control which send a search query when the page is submitted 
    ''' </summary>
    Public ReadOnly Property IssueSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Button control which submit form for search
    ''' </summary>
    Public ReadOnly Property IssueSearchButton() As GalveTor.UI.IThemeButton
        Get
            ' The cast is to the IThemeButton interface, so the markup may use any button class
            ' that implements it; a control that does not implement it throws on access.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueSearchButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Literal control that displays the CustomerCode label
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property CustomerCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueFilterControl control for CustomerCode
	''' field which automatically sends a filtering expression when the page is submitted.
	''' The list control part of the component is defined in the property: CustomerCodeFilterDropDownList
    ''' </summary>
    Public ReadOnly Property CustomerCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            ' The filter and its drop-down list are both searched from this table, not from inside
            ' the filter, so neither ID may be reused anywhere else in the table control.
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The DropDownList Control that is used in CustomerCodeFilter control
    ''' </summary>
    Public ReadOnly Property CustomerCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Literal control that displays the ProductCode label
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property ProductCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueFilterControl control for ProductCode
	''' field which automatically sends a filtering expression when the page is submitted.
	''' The list control part of the component is defined in the property: ProductCodeFilterDropDownList
    ''' </summary>
    Public ReadOnly Property ProductCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The DropDownList Control that is used in ProductCodeFilter control
    ''' </summary>
    Public ReadOnly Property ProductCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Button control which creates a new record in
    ''' a separate page
    ''' </summary>
    Public ReadOnly Property IssueNewButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueNewButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to Button control which submit form to edit the selected
    ''' records in a separate page
    ''' </summary>
    Public ReadOnly Property IssueEditButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueEditButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to Button control which delete all the selected records
    ''' </summary>
    Public ReadOnly Property IssueDeleteButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDeleteButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to Button control which export data to MS Excel.
    ''' </summary>
    Public ReadOnly Property IssueExportButton() As GalveTor.UI.IThemeButton
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueExportButton"), GalveTor.UI.IThemeButton)
        End Get
    End Property
    
    ''' <summary>
    ''' Points to Pagination control which manages paging through records using
	''' next and previous buttons along with page numbers.  Intelligently adds
	''' ellipsis when a large number of pages are available.
    ''' </summary>
    Public ReadOnly Property IssuePagination() As GalveTor.UI.IPagination
        Get
            ' Typed as the IPagination interface, so any pager control that implements it can back
            ' this ID.
            Return CType(MiscUtils.FindControlRecursively(Me, "IssuePagination"), GalveTor.UI.IPagination)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for IssueID.
    ''' </summary>
    Public ReadOnly Property IssueIDLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueIDLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for CustomerCode.
    ''' </summary>
    Public ReadOnly Property CustomerCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' Not the same control as CustomerCodeLabel, which is a Literal; only the trailing 1
            ' in the ID tells the sort header apart from the filter label.
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for IssueTitle.
    ''' </summary>
    Public ReadOnly Property IssueTitleLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueTitleLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for IssueDate.
    ''' </summary>
    Public ReadOnly Property IssueDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "IssueDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Literal control that displays the Problem label
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property ProblemLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            ' Problem and Resolution get plain Literal headers instead of FieldSortControls, so
            ' those two columns have no sort header in this table.
            Return CType(MiscUtils.FindControlRecursively(Me, "ProblemLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for CustomerContact.
    ''' </summary>
    Public ReadOnly Property CustomerContactLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CustomerContactLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for SupportRepresentative.
    ''' </summary>
    Public ReadOnly Property SupportRepresentativeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SupportRepresentativeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for ProductCode.
    ''' </summary>
    Public ReadOnly Property ProductCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            ' Not the same control as ProductCodeLabel, which is a Literal; the trailing 1 marks
            ' the sort header.
            Return CType(MiscUtils.FindControlRecursively(Me, "ProductCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for SerialNo.
    ''' </summary>
    Public ReadOnly Property SerialNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SerialNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for ProjectDocNo.
    ''' </summary>
    Public ReadOnly Property ProjectDocNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ProjectDocNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to Literal control that displays the Resolution label
    ''' when page is rendered.
    ''' </summary>
    Public ReadOnly Property ResolutionLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "ResolutionLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for CloseDate.
    ''' </summary>
    Public ReadOnly Property CloseDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "CloseDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for Satisfaction.
    ''' </summary>
    Public ReadOnly Property SatisfactionLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SatisfactionLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for Severity.
    ''' </summary>
    Public ReadOnly Property SeverityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "SeverityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueFilterControl control for Severity
	''' field which automatically sends a filtering expression when the page is submitted.
	''' The list control part of the component is defined in the property: Severity1FilterDropDownList
    ''' </summary>
    Public ReadOnly Property Severity1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            ' The filter IDs for Severity and Status carry a 1 while their sort headers do not, so
            ' code must use Severity1Filter and Status1Filter exactly.
            Return CType(MiscUtils.FindControlRecursively(Me, "Severity1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The DropDownList Control that is used in Severity1Filter control
    ''' </summary>
    Public ReadOnly Property Severity1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Severity1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldSortControl control that can be used to sort data for Status.
    ''' </summary>
    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
        End Get
    End Property
      
    ''' <summary>
    ''' Points to FieldValueFilterControl control for Status
	''' field which automatically sends a filtering expression when the page is submitted.
	''' The list control part of the component is defined in the property: Status1FilterDropDownList
    ''' </summary>
    Public ReadOnly Property Status1Filter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Status1Filter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
        End Get
    End Property
    
    ''' <summary>
    ''' The DropDownList Control that is used in Status1Filter control
    ''' </summary>
    Public ReadOnly Property Status1FilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
        Get
            Return CType(MiscUtils.FindControlRecursively(Me, "Status1FilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
        End Get
    End Property
   
#End Region
  
#Region "Helper Functions"
     
    ''' <summary>
    ''' Gets the selected record.
    ''' </summary>
    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As SeldeTia.Business.IssueRecord
        ' readWrite is passed unchanged to the row's GetRecord; when no row is selected the result
        ' is Nothing, so callers must check before using the record.
        Dim rc As IssueTableControlRecordControl = GetSelectedRecordControl()
        If rc Is Nothing Then
            Return Nothing
        End If
        Return rc.GetRecord(readWrite)
    End Function

    ''' <summary>
    ''' Returns the RowControl for the selected record.  If no record
	''' control is selected, then it returns nothing.
    ''' </summary>
    ''' <returns>User Control</returns>
    Public Function GetSelectedRecordControl() As IssueTableControlRecordControl
        ' A result of Nothing means no row is selected, and callers here pass that on as Nothing.
        Dim recComponent As BaseClasses.IRecordComponent = GetSelectedRecordComponent()
        If recComponent Is Nothing Then
            Return Nothing
        End If
        ' CType throws InvalidCastException if the selected component is some other record control
        ' type; it does not return Nothing in that case.
        Return CType(recComponent, IssueTableControlRecordControl)
    End Function

	''' <summary>
	''' Gets an array of all the record controls in the table
	''' </summary>
    Public Function GetRecordControls() As IssueTableControlRecordControl()
        ' The array keeps the order in which GetChildRecordComponents returns the rows.
        Dim recComponents As BaseClasses.IRecordComponent() = MiscUtils.GetChildRecordComponents(Me)
        ' VB array bounds are inclusive, so Length - 1 gives exactly one slot per component; 10
        ' rows give indices 0 to 9. With no rows the bound is -1, which makes an empty array, so
        ' an empty table returns a zero-length array rather than Nothing.
        Dim recCtls(recComponents.Length - 1) As IssueTableControlRecordControl
        For i As Integer = 0 To recComponents.Length - 1
            ' Every child record component must be an IssueTableControlRecordControl; one of any
            ' other type makes CType throw InvalidCastException here and the whole call fails
            ' instead of skipping that row.
            recCtls(i) = CType(recComponents(i), IssueTableControlRecordControl)
        Next
        Return recCtls
    End Function
       
#End Region
  
#Region "Public Properties"
       
    ''' <summary>
    ''' This property is not Overridable in the base, so it hides MyBase.Page; code that holds this
    ''' control through a base-class reference reaches the base property and gets the untyped page.
    ''' </summary>
    Public ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Throws InvalidCastException if the control sits on a page that does not derive from
            ' BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property
    
#End Region
  
End Class

#End Region
  
End Namespace
