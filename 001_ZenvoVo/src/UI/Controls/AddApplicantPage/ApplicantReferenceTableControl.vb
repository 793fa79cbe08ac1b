' Holds both halves of the ApplicantReference grid on the add-applicant page. One is a row control
' exposing one reference's input controls and record. The other is a table control exposing the
' grid's header controls, its rows and its selected record. Every control accessor in both classes
' looks its control up by string ID on each call and casts it, so IDs must match the markup.
' Selection runs from the table's inherited GetSelectedRecordComponent, cast to this file's row
' class, into that row's GetRecord, which narrows the inherited GetRecordData to
' ApplicantReferenceRecord. The table treats every child record component as a row of that class.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports System.Collections.Generic

Imports ZenvoVo.Business

#End Region

#Region "Type-specific code"

Namespace UI.Controls.AddApplicantPage


#End Region


#Region "ApplicantReferenceTableControlRecordControl Class"

	''' <summary>
	''' The ApplicantReferenceTableControlRecordControl class is a strongly typed 
	''' database record user control for a row of the ApplicantReference table
	''' on this page.
	''' </summary>
	<PersistChildren(True), _
	ToolboxData("<{0}:ApplicantReferenceTableControlRecordControl runat=server></{0}:ApplicantReferenceTableControlRecordControl>"), _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class ApplicantReferenceTableControlRecordControl
		Inherits BaseApplicationRecordControl

#Region "Initialize Components"

        ''' <summary>
        ''' Initializes components.
        ''' </summary>
        Public Sub New()
            ' Runs at construction, before the row is placed in a page or bound to data, so
            ' handlers wired in AddSpecialEventHookUps cannot yet use Page or child controls.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Connects special events to their event handlers. Called from the constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps() 
        End Sub

#End Region

#Region "Control Properties."

		' property accessors for controls on the UI.
        Public ReadOnly Property ApplicantReferenceRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
    	        ' As with every accessor in this region: a fresh lookup by ID per call, Nothing
    	        ' passing through CType unchanged, and InvalidCastException if the control found
    	        ' is of another type.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceRecordRowSelection"),BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property

        ''' <summary>
        ''' Name, Title, Company and Phone each have one FieldValueTextBox and five validators found
        ''' under prefixed IDs. Renaming a field in markup therefore means changing six ID strings
        ''' here.
        ''' </summary>
        Public ReadOnly Property Name() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Name"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The required, max-length and field-value validators are found separately from their text
        ''' box, so any one of them can be Nothing while the box is present.
        ''' </summary>
        Public ReadOnly Property NameRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property NameTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property NameFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        ''' <summary>
        ''' The RecordControlCustomValidator and the CustomValidator are distinct controls under
        ''' distinct IDs, and this class does not connect them.
        ''' </summary>
        Public ReadOnly Property NameRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property NameCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The same six-control pattern as Name, with the prefix Title.
        ''' </summary>
        Public ReadOnly Property Title() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Title"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property TitleRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property TitleTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property TitleFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property TitleRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property TitleCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The Company group repeats the pattern. Unlike the education date fields, no reference
        ''' field has an FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property Company() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Company"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property CompanyRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property CompanyTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property CompanyFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property CompanyRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property CompanyCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        ''' <summary>
        ''' The Phone group is checked only through the five validator controls below, as far as
        ''' this class goes.
        ''' </summary>
        Public ReadOnly Property Phone() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Phone"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        Public ReadOnly Property PhoneRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        Public ReadOnly Property PhoneCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Return the typed version of the record data which is of the
        ''' type ApplicantReferenceRecord.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord
            ' readWrite is forwarded unchanged to the inherited GetRecordData, which decides what
            ' it means.
            Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
            ' A row with no bound record returns Nothing. The table's GetSelectedRecord passes
            ' that Nothing straight to its own caller.
            If (record Is Nothing) Then Return Nothing
            ' A bound record of any other IRecord type throws InvalidCastException here.
            Return CType(record, ZenvoVo.Business.ApplicantReferenceRecord)
        End Function

        ''' <summary>
        ''' Shadows rather than Overrides: a base-typed reference to this row still sees the untyped
        ''' base Page.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException when the host page does not derive from BasePage,
                ' and returns Nothing before the row joins a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "ApplicantReferenceTableControl Class"

	''' <summary>
	''' The ApplicantReferenceTableControl class is a strongly typed table user
	''' control that is associated with this particular page. It is used for
	''' displaying the ApplicantReference table in the database.
	''' </summary>
	<PersistChildren(True), _
	ToolboxData("<{0}:ApplicantReferenceTableControl runat=server></{0}:ApplicantReferenceTableControl>"), _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class ApplicantReferenceTableControl
		Inherits BaseApplicationTableControl

#Region "Initialize Components"

        ''' <summary>
        ''' Initializes components.
        ''' </summary>
        Public Sub New()
            ' The table is built before it joins a page, so the empty hook-up method below runs
            ' too early to reach Page or the header controls.
            AddSpecialEventHookUps()
        End Sub

        ''' <summary>
        ''' Connects special events to their event handlers. Called from the constructor.
        ''' </summary>
        Public Sub AddSpecialEventHookUps() 
        End Sub

#End Region

#Region "Control Property Access"

		' property accessors for controls on the UI.
        Public ReadOnly Property ApplicantReferenceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
    	        ' Header accessors repeat the row pattern: a lookup on every call, then CType,
    	        ' with the same Nothing and InvalidCastException outcomes.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableIcon"),BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

		Public ReadOnly Property ApplicantReferenceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTableTitle"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceTotalItems"),BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceAddButton() As GalveTor.UI.IThemeButton
            Get
    	        ' Cast to the GalveTor.UI.IThemeButton interface, so the control under this ID
    	        ' must implement it, and the same applies to the delete button.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceAddButton"),GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantReferenceDeleteButton() As GalveTor.UI.IThemeButton
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantReferenceDeleteButton"),GalveTor.UI.IThemeButton)
            End Get
        End Property

		''' <summary>
		''' These column labels relate to the row's Name, Title, Company and Phone boxes only by
		''' naming. No code here links a label to its column.
		''' </summary>
		Public ReadOnly Property NameLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "NameLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property TitleLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TitleLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property CompanyLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CompanyLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property PhoneLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneLabel"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Returns the selected reference as an ApplicantReferenceRecord. It returns Nothing when
        ''' no row is selected, or when the selected row has no bound record.
        ''' </summary>
        Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantReferenceRecord
            Dim record As ApplicantReferenceTableControlRecordControl
            record = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            ' Calls the row class's GetRecord above, which forwards readWrite to GetRecordData and
            ' narrows the result.
            Return record.GetRecord(readWrite)
        End Function

        Public Shadows Function GetSelectedRecordControl() As ApplicantReferenceTableControlRecordControl
            ' The inherited lookup decides which row is selected, and this method only types the
            ' answer.
            Dim recordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recordComponent Is Nothing Then
                Return Nothing
            End If
            ' Throws InvalidCastException if the selected component is not an
            ' ApplicantReferenceTableControlRecordControl.
            Return CType(recordComponent, ApplicantReferenceTableControlRecordControl)
        End Function

        Public Shadows Function GetRecordControls() As ApplicantReferenceTableControlRecordControl()
            ' Relies on this being an array, not Nothing, and the returned rows keep its order.
            Dim list As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' With four children the bound is 3, giving slots 0 to 3. With none the bound is -1,
            ' giving an empty array and a loop that never runs.
            Dim recControlList(list.Length - 1) As ApplicantReferenceTableControlRecordControl
            Dim i As Integer
            For i = 0 To list.Length - 1
                ' A single child record component of a different type throws InvalidCastException
                ' and no array is returned.
                recControlList(i) = CType(list(i), ApplicantReferenceTableControlRecordControl)
            Next i
            ' The array is newly built on each call, so changing its slots does not change which
            ' rows the table holds.
            Return recControlList
        End Function

        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException when the hosting page is not a BasePage. Callers
                ' holding a base-typed reference get the base Page instead of this one.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

	End Class

#End Region

End Namespace
