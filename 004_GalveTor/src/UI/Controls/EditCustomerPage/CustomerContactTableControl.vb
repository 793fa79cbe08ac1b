' Gives typed access to the customer contacts table on the customer edit page and to its rows. Its
' header controls (icon, title, paging control, add and delete buttons, column headers) are each
' found by ID through FindControlRecursively every time their property is read. Row access runs
' from the base class's record-component lookups, to CustomerContactTableControlRecordControl, and
' on to CustomerContactRecord. GetSelectedRecord builds on GetSelectedRecordControl, and
' GetRecordControls returns every row control.
Imports System.Collections.Generic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.Business
Imports GalveTor.Data


Namespace UI.Controls.EditCustomerPage

'Generated Code
<System.Web.UI.ToolboxData("<{0}:CustomerContactTableControl runat=server></{0}:CustomerContactTableControl>"), _
 System.Web.UI.PersistChildren(True), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
Public Class CustomerContactTableControl
    Inherits BaseApplicationTableControl


    ''' <summary>
    ''' The constructor runs AddSpecialEventHookUps, so any handler wiring added there is done once
    ''' for each instance, before the page places the control in its tree.
    ''' </summary>
    Public Sub New()
        AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
    End Sub

    ' Place any Field and event handler declarations here.

    Public ReadOnly Property CustomerContactTableIcon() As BaseClasses.Web.UI.WebControls.Image 
        Get
            ' Nothing is cached here. Each read walks the child tree again and casts the match. A
            ' Nothing result passes through CType as Nothing, while a control with this ID but
            ' another type raises InvalidCastException.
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

    Public ReadOnly Property CustomerContactAddButton() As IThemeButton 
        Get
            ' The add and delete buttons are typed as the IThemeButton interface, so whatever
            ' control carries this ID must implement it or the cast fails.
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
            ' Five of the six column headers are FieldSortControl. NotesLabel, further down, is a
            ' plain Literal, so code that treats every header as sortable must skip it.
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

    Public ReadOnly Property FaxLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl 
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FaxLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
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

    Public Function GetSelectedRecord(ByVal readWrite As Boolean) As CustomerContactRecord
        ' Returns Nothing when no row is selected, so callers must check for it before reading
        ' fields. The readWrite flag is passed unchanged to the row's GetRecord.
        Dim recCtl As CustomerContactTableControlRecordControl = Me.GetSelectedRecordControl()

        If recCtl Is Nothing _
                Then
            Return Nothing
        End If

        Return recCtl.GetRecord(readWrite)
    End Function

    Public Function GetSelectedRecordControl() As CustomerContactTableControlRecordControl
        Dim rec As IRecordComponent = Me.GetSelectedRecordComponent()

        If rec Is Nothing _
                Then
            Return Nothing
        End If

        ' A selected component that is not a CustomerContactTableControlRecordControl raises
        ' InvalidCastException here rather than returning Nothing.
        Return CType(rec, CustomerContactTableControlRecordControl)
    End Function

    Public Function GetRecordControls() As CustomerContactTableControlRecordControl()
        ' The rows are gathered in an untyped ArrayList and then copied into a typed array, in the
        ' order GetChildRecordComponents returns them. With no rows, the result is an empty array,
        ' not Nothing.
        Dim list As New ArrayList
        Dim recList As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)

        Dim rec As CustomerContactTableControlRecordControl
        ' Declaring rec with the row type makes For Each cast each component, so a child record
        ' component of any other type stops the loop with InvalidCastException.
        For Each rec In recList
            list.Add(rec)
        Next

        Return CType(list.ToArray(GetType(CustomerContactTableControlRecordControl)), CustomerContactTableControlRecordControl())
    End Function

#Region " Page "

    Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
        Get
            ' Shadows replaces Control.Page only for references typed as this class; through a
            ' base-type reference the inherited Page is used. A host page that does not derive
            ' from BasePage makes this getter throw.
            Return CType( _
                    MyBase.Page, _
                    BaseClasses.Web.UI.BasePage)
        End Get
    End Property

#End Region
End Class
' End of Generated Code

End Namespace
