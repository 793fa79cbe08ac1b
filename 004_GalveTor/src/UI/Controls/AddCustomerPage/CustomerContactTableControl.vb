' Backs the customer contact list on the add-customer page and exposes its child controls and rows
' as typed objects. Each child-control property searches for its control by ID with
' FindControlRecursively every time it is read. Nothing is cached, and the IDs must match the
' control's markup. Selection flows from the inherited GetSelectedRecordComponent through
' GetSelectedRecordControl to GetSelectedRecord, which asks the row control for its record.
' GetRecordControls instead collects every displayed row.
#Region "Imports statements"

Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls


Imports System

Imports GalveTor.Business
Imports GalveTor.Data
Imports GalveTor.UI
#End Region

Namespace UI.Controls.AddCustomerPage

#Region "Section 1: Do not modify this section."


''' <summary>
''' The generated web user control class for the CustomerContactTable Record.
''' </summary>
''' <remarks>
''' Encapsulates all the functionality and presentation for displaying and editing the set of <see cref="GalveTor.Business.CustomerContactRecord">CustomerContactRecord</see> objects,
'''  defining a database query (with sort order).
''' </remarks>
''' <seealso cref="GalveTor.Business.CustomerContactRecord"></seealso>
<ToolboxData("<{0}:CustomerContactTableControl runat=server></{0}:CustomerContactTableControl>"), _
  Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
  PersistChildren(True)> _
  Public Class CustomerContactTableControl
    Inherits BaseApplicationTableControl

    ''' <summary>
    ''' Runs as the control is constructed, before it has a page or child controls, so handlers
    ''' attached here cannot rely on either.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

#Region "Event Handler"

    ''' <summary>
    ''' The Page that this control is embedded in.
    ''' </summary>
    ''' <value>The parent page for this control.</value>
    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows the base Page with a typed view. The cast throws InvalidCastException if the
            ' hosting page does not derive from BasePage.
            Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
        End Get
    End Property

    ''' <summary>
    ''' Has an empty body. It is the hook where extra event handlers can be wired, since the
    ''' constructor calls it.
    ''' </summary>
    Public Sub AddSpecialEventHookUps()


    End Sub

#End Region

#Region "Automatically Generated Designer Code -- Do not modify"

  Public ReadOnly Property CustomerContactTableIcon() As BaseClasses.Web.UI.WebControls.Image
    Get
      ' The string must equal the control's ID in the markup. If a control with that ID has a
      ' different type, this cast throws instead of returning Nothing.
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTableIcon"), BaseClasses.Web.UI.WebControls.Image)
    End Get
  End Property

	
  Public ReadOnly Property CustomerContactTableTitle() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

	
  Public ReadOnly Property CustomerContactTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
    End Get
  End Property

	
  ''' <summary>
  ''' Typed as the IThemeButton interface, so any button control implementing it with this ID will
  ''' match. The delete button below works the same way.
  ''' </summary>
  Public ReadOnly Property CustomerContactAddButton() As IThemeButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactAddButton"), IThemeButton)
    End Get
  End Property

	
  Public ReadOnly Property CustomerContactDeleteButton() As IThemeButton
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CustomerContactDeleteButton"), IThemeButton)
    End Get
  End Property

	
  Public ReadOnly Property ContactNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ContactNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
  End Property

	
  Public ReadOnly Property PositionLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PositionLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
  End Property

	
  Public ReadOnly Property TelephoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TelephoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
  End Property

	
  Public ReadOnly Property EmailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EmailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
    End Get
  End Property

	
  Public ReadOnly Property NotesLabel() As BaseClasses.Web.UI.WebControls.Literal
    Get
      Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NotesLabel"), BaseClasses.Web.UI.WebControls.Literal)
    End Get
  End Property

#End Region

#Region "Get Selected Record"

    ''' <summary>
    ''' Returns the <see cref="GalveTor.Business.CustomerContactRecord">CustomerContactRecord</see> object corresponding to the currently selected row of the 
    ''' <see cref="CustomerContactTableControlRow">CustomerContactTableControlRow</see> or Nothing
    ''' </summary>
    Public Function GetSelectedRecord(Byval readWrite As Boolean) As GalveTor.Business.CustomerContactRecord
        ' The whole method yields Nothing when no row is selected, so callers must check before
        ' using the record. readWrite is passed straight to the row's GetRecord.
        Dim ctl As CustomerContactTableControlRecordControl = Me.GetSelectedRecordControl()
        If ctl Is Nothing Then
            Return Nothing
        Else
            Return ctl.GetRecord(readWrite)
        End If
    End Function

    ''' <summary>
    ''' Returns the <see cref="CustomerContactTableControlRow">CustomerContactTableControlRow</see> object corresponding to the currently selected row of the CustomerContactTableControl 
    ''' or Nothing
    ''' </summary>
    Public Function GetSelectedRecordControl() As CustomerContactTableControlRecordControl
        ' The inherited lookup decides which row counts as selected. This method only narrows the
        ' result to this table's row type.
        Dim ctl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
        If ctl Is Nothing Then
            Return Nothing
        Else
            ' Throws InvalidCastException if the selected component belongs to another record
            ' control type.
            Return CType(ctl, CustomerContactTableControlRecordControl)
        End If
    End Function

#End Region


#Region "Get Records"

    ''' <summary>
    ''' Returns an array of <see cref="GalveTor.Business.CustomerContactRecord">CustomerContactRecord</see> objects 
    ''' corresponding to all of the <see cref="CustomerContactTableControlRow">CustomerContactTableControlRow</see>
    '''  rows currently displayed on the page.
    ''' </summary>
    Public Function GetRecordControls() As CustomerContactTableControlRecordControl()
        ' Rows come back in the order GetChildRecordComponents finds them, and that order is kept
        ' in the result.
        Dim ctls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
        ' The upper bound is Length - 1. With three rows the array holds indices 0 to 2. With no
        ' rows the bound is -1, which gives an empty array, and the loop below never runs.
        Dim recctls(ctls.Length - 1) As CustomerContactTableControlRecordControl

        Dim i As Integer
        i = 0
        Do While i < ctls.Length
            ' Every child record component must be a CustomerContactTableControlRecordControl. Any
            ' other kind found under this control makes the cast throw.
            recctls(i) = CType(ctls(i), CustomerContactTableControlRecordControl)
            i = i + 1
        Loop
        Return recctls
    End Function

#End Region

End Class

#End Region


End Namespace
