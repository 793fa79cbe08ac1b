' Defines two typed wrappers for an applicant-qualification grid: a row control and the table
' control that holds those rows. Every property finds a child control by its string ID with
' MiscUtils.FindControlRecursively and casts it to the expected type. Nothing is cached, so each
' read searches the control tree again. The table reaches its rows through the base class's
' selection and child-record helpers and casts them to the row type. The row turns its base record
' data into an ApplicantQualificationRecord, and both classes hide the inherited Page with a
' BasePage-typed version.
#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports System
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.UI

#End Region

  
Namespace UI.Controls.AddRecruitingQualificationPage

#Region "Section 1: Do not modify this section."

''' <summary>
''' One row of the grid, with no fields of its own. The ID strings passed to the finder are the real
''' lookup keys and must match the control IDs in the row's markup, because renaming a property does
''' not change what it finds.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ApplicantQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

        ''' <summary>
        ''' The hook-up routine runs at construction, so any handler added there is attached before
        ''' the control takes part in the page's events. The routine has no statements, so nothing
        ''' is attached.
        ''' </summary>
        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub
        
        'Hook up any events that are to be handled for the "Special" events.
        
        Public Sub AddSpecialEventHookUps()
        
        End Sub
        
        
    
#Region "Tab"

        Public ReadOnly Property ApplicantQualificationRecordRowSelection() As TableControlRadioButton
            Get
                ' Searches the whole subtree under this row for the ID. If the search yields
                ' Nothing, CType passes Nothing through, so callers should check before use. A
                ' control with this ID that is not a TableControlRadioButton makes CType throw
                ' InvalidCastException.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), TableControlRadioButton)
            End Get
        End Property

#End Region

#Region "Label"

        Public ReadOnly Property ID1() As FieldValueDropDown
            Get
                ' ID1 is a drop-down, not a text box. Its validators below are separate controls
                ' found by their own IDs, not reached through this drop-down.
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1"), FieldValueDropDown)
            End Get
        End Property

        Public ReadOnly Property ID1RequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ID1FieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ID1RecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ID1CustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property ID1FvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ID1FvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

#End Region

#Region "TextBox"

        ''' <summary>
        ''' Degree and Explanations each pair a text box with five validator lookups. Only these
        ''' text fields get a TextBoxMaxLengthValidator; ID1 has none.
        ''' </summary>
        Public ReadOnly Property Degree() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Degree"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property DegreeRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property DegreeTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property DegreeFieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property DegreeRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property DegreeCustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"), CustomValidator)
            End Get
        End Property

        Public ReadOnly Property Explanations() As FieldValueTextBox
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "Explanations"), FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property ExplanationsRequiredFieldValidator() As RequiredFieldValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As TextBoxMaxLengthValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property ExplanationsFieldValueValidator() As FieldValueValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As RecordControlCustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property ExplanationsCustomValidator() As CustomValidator
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), CustomValidator)
            End Get
        End Property

#End Region


        ''' <summary>
        ''' Gets the row's record from the base class through GetRecordData, passing readWrite
        ''' straight through, and casts it to ApplicantQualificationRecord. Nothing from the base
        ''' comes back as Nothing, while a record of another type makes CType throw.
        ''' </summary>
        Public Overloads Function GetRecord(readWrite As Boolean) As ApplicantQualificationRecord

            Return CType(Me.GetRecordData(readWrite), ApplicantQualificationRecord)

        End Function
        
        
        ''' <summary>
        ''' Shadows hides the base Page only for calls made through this type; code holding the
        ''' control as a base-class reference still gets the inherited Page. If MyBase.Page is
        ''' Nothing, DirectCast returns Nothing. A hosting page that does not derive from BasePage
        ''' makes it throw InvalidCastException.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property
    
    End Class

''' <summary>
''' The grid itself: header icon, title, item count, ID and Degree filters, add/delete/export
''' buttons, pagination and sort headers, all found by ID as in the row class. Buttons and
''' pagination are typed as GalveTor.UI interfaces, so the found control must implement IThemeButton
''' or IPagination or the cast fails.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>"), _
 System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), _
 System.Web.UI.PersistChildren(True)> _
Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            Me.AddSpecialEventHookUps()
        End Sub
        
        'Hook up any events that are to be handled for the "Special" events.
        
        Public Sub AddSpecialEventHookUps()
        
        End Sub
        

#Region "Image"

        Public ReadOnly Property ApplicantQualificationTableIcon() As Image
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableIcon"), Image)
            End Get
        End Property
#End Region

#Region "Label"

        Public ReadOnly Property ApplicantQualificationTableTitle() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableTitle"), Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationTotalItems() As PagingControl
            Get
                ' Although it sits in the Label region, this is looked up and cast as a
                ' PagingControl.
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTotalItems"), PagingControl)
            End Get
        End Property

#End Region

#Region "Filter"

        Public ReadOnly Property IDLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IDLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property IDFilter() As FieldValueFilterControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IDFilter"), FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property IDFilterDropDownList() As DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IDFilterDropDownList"), DropDownList)
            End Get
        End Property

        Public ReadOnly Property DegreeLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeLabel"), Literal)
            End Get
        End Property

        Public ReadOnly Property DegreeFilter() As FieldValueFilterControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFilter"), FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property DegreeFilterDropDownList() As DropDownList
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeFilterDropDownList"), DropDownList)
            End Get
        End Property

#End Region

#Region "Header Button"

        ''' <summary>
        ''' A cast to an interface succeeds for any control that implements IThemeButton, whatever
        ''' its concrete class.
        ''' </summary>
        Public ReadOnly Property ApplicantQualificationAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantQualificationPagination() As GalveTor.UI.IPagination
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ApplicantQualificationPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

#End Region

#Region "Misc"

        ''' <summary>
        ''' IDLabel1 and DegreeLabel1 are sort headers, separate from the Literal captions IDLabel
        ''' and DegreeLabel in the Filter region. Explanations has only a Literal caption and no
        ''' sort control.
        ''' </summary>
        Public ReadOnly Property IDLabel1() As FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "IDLabel1"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DegreeLabel1() As FieldSortControl
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ExplanationsLabel() As Literal
            Get
                Return CType(MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), Literal)
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Returns the record behind the selected row, or Nothing when the base class reports no
        ''' selection. In that case no record is read; otherwise the row's GetRecord is called with
        ''' readWrite unchanged.
        ''' </summary>
        Public Overloads Function GetSelectedRecord(readWrite As Boolean) As ApplicantQualificationRecord

            Dim selectedRecordControl As ApplicantQualificationTableControlRecordControl = GetSelectedRecordControl()
            If selectedRecordControl Is Nothing Then Return Nothing

            Return selectedRecordControl.GetRecord(readWrite)

        End Function

        ''' <summary>
        ''' Converts the base class's selected IRecordComponent to the row type. An empty selection
        ''' returns Nothing, while a selected component of another row type makes CType throw.
        ''' </summary>
        Public Overloads Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl

            Dim selectedBaseApplicationRecordControl As IRecordComponent = Me.GetSelectedRecordComponent()
            If selectedBaseApplicationRecordControl Is Nothing Then Return Nothing
            Return CType(selectedBaseApplicationRecordControl, ApplicantQualificationTableControlRecordControl)

        End Function

        ''' <summary>
        ''' Builds a typed array of the child record components under this table, in the order
        ''' GetChildRecordComponents returns them.
        ''' </summary>
        Public Overloads Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()

            Dim recordControlList As IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1, so three rows give ctlList(2) with slots 0 to 2. Zero
            ' rows give ctlList(-1), which VB creates as an empty array, so the loop runs no times
            ' and an empty array is returned.
            Dim ctlList(recordControlList.Length - 1) As ApplicantQualificationTableControlRecordControl
            Dim i As Integer
            For i = 0 To recordControlList.Length - 1
                ' Each element is cast on its own. One child of another type stops the whole call
                ' with InvalidCastException instead of being skipped.
                ctlList(i) = CType(recordControlList(i), ApplicantQualificationTableControlRecordControl)
            Next i
            Return ctlList

        End Function

        ''' <summary>
        ''' Same BasePage-typed Page as on the row control, with the same Shadows and DirectCast
        ''' behavior.
        ''' </summary>
        Public ReadOnly Shadows Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return DirectCast(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
