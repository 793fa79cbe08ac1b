' Defines a server-side web record control for one corrective action record. It exposes the child
' controls declared in its markup and returns the record bound to it. Each property getter looks
' up a fixed ID with BaseClasses.Utils.MiscUtils.FindControlRecursively, starting at this control,
' and casts the result to the expected type. Nothing is cached, so every read of a property runs
' the search again. Most fields come as a Literal label plus a FieldValueLiteral value. The four
' text-box fields each also carry five validators, looked up by the field ID with a validator
' suffix. GetRecord and the shadowed Page property narrow base-class results to this application's
' concrete types.
Namespace UI.Controls.ShowCorrectiveActionPage

''' <summary>
''' ToolboxData supplies the markup template, with the designer replacing {0} by the tag prefix.
''' PersistChildren(True) keeps nested markup as child controls, and the property getters below
''' depend on that, since they find those children by ID.
''' </summary>
<System.Web.UI.ToolboxData("<{0}:CorrectiveActionRecordControl runat=server></{0}:CorrectiveActionRecordControl>"), System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design"), System.Web.UI.PersistChildren(True)> _
Public Class CorrectiveActionRecordControl
  Inherits BaseApplicationRecordControl

  ''' <summary>
  ''' The constructor calls AddSpecialEventHookUps on every instance. At this point the control has
  ''' no parent and its markup children have not been added yet, so code put in that method must not
  ''' read Page or the child-control properties.
  ''' </summary>
  Public Sub New()
    Me.AddSpecialEventHookUps
  End Sub

  ''' <summary>
  ''' Hook for wiring extra event handlers; its body is empty, so constructing the control currently
  ''' attaches nothing.
  ''' </summary>
  Public Sub AddSpecialEventHookUps()

  End Sub

#Region "Properties"

    ''' <summary>
    ''' Every getter in this region follows this pattern: search this control's subtree for the ID
    ''' string and cast with CType. The ID must match the markup ID exactly. If the search yields
    ''' Nothing, CType passes Nothing through, so callers should check before use. If a control with
    ''' that ID exists but has another type, CType throws InvalidCastException. Each access repeats
    ''' the tree walk, so code that uses a control several times should keep it in a local variable.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionDialogIcon() As BaseClasses.Web.UI.WebControls.Image
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogIcon"), BaseClasses.Web.UI.WebControls.Image)
        End Get
    End Property

    ''' <summary>
    ''' Same lookup pattern; the title is a plain Literal rather than a field-bound value.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionDialogTitle() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionDialogTitle"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Labels such as this one are plain Literals. Each is paired by name with the value control
    ''' that follows, whose ID is the label ID without the "Label" suffix.
    ''' </summary>
    Public ReadOnly Property CARNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Value controls are FieldValueLiteral, not plain Literal, so the cast fails if the markup
    ''' declares a plain Literal with this ID.
    ''' </summary>
    Public ReadOnly Property CARNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CARNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property CategoryIDLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryIDLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property CategoryID() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CategoryID"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ActionTypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionTypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ActionType() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActionType"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property TypeLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "TypeLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' The property is named Type and searches for the ID "Type". Renaming the markup control
    ''' without changing this string makes the getter find nothing.
    ''' </summary>
    Public ReadOnly Property Type() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Type"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property SubjectOfCARLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCARLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property SubjectOfCAR() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SubjectOfCAR"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property PriorityLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PriorityLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property Priority() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Priority"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ActivatingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Date fields here are shown through FieldValueLiteral like the other display values; no
    ''' date-specific control type is used.
    ''' </summary>
    Public ReadOnly Property ActivatingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ActivatingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ResponseRequiredDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Same FieldValueLiteral lookup as ActivatingDate. The two dates are separate controls with
    ''' separate IDs.
    ''' </summary>
    Public ReadOnly Property ResponseRequiredDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseRequiredDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property PartNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property PartNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PartNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property OriginatorLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Display value for the originator; the company appears through its own pair of controls
    ''' below.
    ''' </summary>
    Public ReadOnly Property Originator() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Originator"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property OriginatorsCompanyLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorsCompanyLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property OriginatorsCompany() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OriginatorsCompany"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property AssignedToLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedToLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Same FieldValueLiteral lookup; no validator is exposed for this or any other
    ''' FieldValueLiteral value.
    ''' </summary>
    Public ReadOnly Property AssignedTo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "AssignedTo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property InspectionReportNoLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNoLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property InspectionReportNo() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "InspectionReportNo"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ConcernDetailsLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' ConcernDetails is the first field exposed as a FieldValueTextBox rather than a literal. It
    ''' is followed by five validators whose IDs are this ID plus a suffix: RequiredFieldValidator,
    ''' TextBoxMaxLengthValidator, FieldValueValidator, RecordControlCustomValidator and
    ''' CustomValidator.
    ''' </summary>
    Public ReadOnly Property ConcernDetails() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetails"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for ConcernDetails. As with every getter here, the result is
    ''' Nothing when the markup does not declare this ID.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    ''' <summary>
    ''' Max-length validator for the ConcernDetails text box, cast to TextBoxMaxLengthValidator.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    ''' <summary>
    ''' Field-value validator for ConcernDetails. Its type, FieldValueValidator, is distinct from
    ''' the two custom validator types that follow.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' Typed as RecordControlCustomValidator; the next getter returns a separate control of the
    ''' plain CustomValidator type under a different ID.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' Last of the five ConcernDetails validators. The same five suffixes repeat for RootCause,
    ''' CorrectiveActionFieldValue and Review.
    ''' </summary>
    Public ReadOnly Property ConcernDetailsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ConcernDetailsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property RecipientNameLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecipientNameLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Recipient name is display-only here, a FieldValueLiteral with no validators.
    ''' </summary>
    Public ReadOnly Property RecipientName() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecipientName"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ResponseDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    Public ReadOnly Property ResponseDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponseDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property RootCauseLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' RootCause is a FieldValueTextBox. Its five validator getters use the IDs "RootCause" plus
    ''' the same suffixes as ConcernDetails.
    ''' </summary>
    Public ReadOnly Property RootCause() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCause"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for RootCause. A change to the RootCause ID must be matched in all
    ''' five validator ID strings.
    ''' </summary>
    Public ReadOnly Property RootCauseRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property RootCauseTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property RootCauseFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for RootCause, separate from RootCauseCustomValidator below.
    ''' </summary>
    Public ReadOnly Property RootCauseRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property RootCauseCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RootCauseCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    ''' <summary>
    ''' The label ID here is the value ID plus "Label", the same as elsewhere. The value ID itself
    ''' is "CorrectiveActionFieldValue", not "CorrectiveAction".
    ''' </summary>
    Public ReadOnly Property CorrectiveActionFieldValueLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Text box for the corrective action text. Its validator IDs build on
    ''' "CorrectiveActionFieldValue", giving for example
    ''' "CorrectiveActionFieldValueFieldValueValidator", where the word FieldValue appears twice.
    ''' </summary>
    Public ReadOnly Property CorrectiveActionFieldValue() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValue"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for the corrective action text box, ID "CorrectiveActionFieldValue"
    ''' plus "RequiredFieldValidator".
    ''' </summary>
    Public ReadOnly Property CorrectiveActionFieldValueRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionFieldValueTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionFieldValueFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionFieldValueRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property CorrectiveActionFieldValueCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CorrectiveActionFieldValueCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ReviewLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Review is the fourth and last FieldValueTextBox in this control, with the same five
    ''' validator getters.
    ''' </summary>
    Public ReadOnly Property Review() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Review"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
        End Get
    End Property

    ''' <summary>
    ''' Required-field validator for Review.
    ''' </summary>
    Public ReadOnly Property ReviewRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
        End Get
    End Property

    Public ReadOnly Property ReviewTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
        End Get
    End Property

    Public ReadOnly Property ReviewFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
        End Get
    End Property

    ''' <summary>
    ''' RecordControlCustomValidator for Review; like the others it is looked up fresh on every
    ''' access.
    ''' </summary>
    Public ReadOnly Property ReviewRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
        End Get
    End Property

    Public ReadOnly Property ReviewCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReviewCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
        End Get
    End Property

    Public ReadOnly Property ResponsibleManagerLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponsibleManagerLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' From here on the remaining fields are display-only FieldValueLiterals again.
    ''' </summary>
    Public ReadOnly Property ResponsibleManager() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ResponsibleManager"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property ClosingDateLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ClosingDateLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Closing date value, a FieldValueLiteral looked up like the other dates.
    ''' </summary>
    Public ReadOnly Property ClosingDate() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ClosingDate"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property

    Public ReadOnly Property StatusLabel() As BaseClasses.Web.UI.WebControls.Literal
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StatusLabel"), BaseClasses.Web.UI.WebControls.Literal)
        End Get
    End Property

    ''' <summary>
    ''' Last value control in the region; like every field above, it is paired with a label whose ID
    ''' ends in "Label".
    ''' </summary>
    Public ReadOnly Property Status() As BaseClasses.Web.UI.WebControls.FieldValueLiteral
        Get
            Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Status"), BaseClasses.Web.UI.WebControls.FieldValueLiteral)
        End Get
    End Property


#End Region

	''' <summary>
	''' Returns the record bound to this control as a CorrectiveActionRecord. readWrite is passed
	''' unchanged to the base class GetRecordData, which does the actual retrieval. This method only
	''' adds the cast to the concrete record type.
	''' </summary>
	Public Function GetRecord(ByVal readWrite As Boolean) As GalveTor.Business.CorrectiveActionRecord
		Dim retRecord As BaseClasses.IRecord = Me.GetRecordData(readWrite)
		' A missing record is returned as Nothing rather than raising an error. CType on Nothing
		' would also give Nothing, so callers must check for Nothing either way.
		If retRecord Is Nothing Then
			Return Nothing
		End If
		' If the base returns a record of another class, CType throws InvalidCastException here
		' instead of returning Nothing.
		Return CType(retRecord, GalveTor.Business.CorrectiveActionRecord)
	End Function 'GetRecord
	' End of GetRecord method

	Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
		Get
			' Narrows the standard Page to BasePage. When the control is not yet on a page,
			' MyBase.Page is Nothing and so is the result. A host page that does not derive from
			' BasePage makes this cast throw. Because the property is Shadows, code holding this
			' control through a base-class variable gets the base Page property, not this one.
			Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
		End Get
	End Property
	' End of Page property


End Class
' End of CorrectiveActionRecordControl class

End Namespace
