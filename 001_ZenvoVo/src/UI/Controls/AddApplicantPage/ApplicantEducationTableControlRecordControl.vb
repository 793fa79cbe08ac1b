' Exposes the input controls of one ApplicantEducation row on the add-applicant page as typed
' read-only properties, and returns that row's data as an ApplicantEducationRecord. Each control
' property looks its control up by string ID through MiscUtils.FindControlRecursively on every
' access and casts it, so nothing is cached and each ID string must match the markup exactly.
' Date11, Date2, Education and Explanation each pair a FieldValueTextBox with required,
' max-length, field-value and two kinds of custom validator, and the two date fields also carry an
' FvDsHyperLink. GetRecord narrows the inherited record data to the typed record, and Page narrows
' the hosting page to BasePage.
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.UI
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls

Imports ZenvoVo.Business

#End Region

#Region "Type-specific code"

Namespace UI.Controls.AddApplicantPage


#End Region

#Region "ApplicantEducationTableControlRecordControl Class"

    ''' <summary>
    ''' The ApplicantEducationTableControlRecordControl class is a strongly typed 
    ''' database record user control for a row of the ApplicantEducation table
    ''' on this page.
    ''' </summary>
    <PersistChildren(True), _
    ToolboxData("<{0}:ApplicantEducationTableControlRecordControl runat=server></{0}:ApplicantEducationTableControlRecordControl>"), _
    Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantEducationTableControlRecordControl
            Inherits BaseApplicationRecordControl

#Region "Initialize Components"

        ''' <summary>
        ''' Initializes components.
        ''' </summary>
        Public Sub New()
            ' Runs while the object is being built, before ASP.NET places it in a page, so any
            ' handler wiring added to AddSpecialEventHookUps cannot yet rely on Page or on child
            ' controls.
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
        Public ReadOnly Property ApplicantEducationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
    	        ' Every accessor in this region follows this pattern: a fresh lookup by ID on each
    	        ' call, then CType. If the lookup yields Nothing, CType returns Nothing, so
    	        ' callers must check before use. A control of another type under that ID throws
    	        ' InvalidCastException. Renaming a control in markup therefore means renaming its
    	        ' string here too.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEducationRecordRowSelection"),BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property 

        Public ReadOnly Property Date11() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        ' Because the lookup repeats on every access, read the property into a local when
    	        ' it is used several times in one method.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property 

        ''' <summary>
        ''' The validators for Date11 are separate controls with their own IDs, so each property can
        ''' yield Nothing independently of the text box it belongs to.
        ''' </summary>
        Public ReadOnly Property Date11RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property 

        Public ReadOnly Property Date11TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property 

        Public ReadOnly Property Date11FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property 

        ''' <summary>
        ''' The RecordControlCustomValidator and the plain CustomValidator are two distinct controls
        ''' found under different IDs, and nothing in this class links them.
        ''' </summary>
        Public ReadOnly Property Date11RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property 

        Public ReadOnly Property Date11CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property 

        Public ReadOnly Property Date11FvDsHyperLink() As FvDsHyperLink
            Get
    	        ' Cast straight to FvDsHyperLink rather than to a BaseClasses type, so the control
    	        ' under this ID must be that type or derive from it.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date11FvDsHyperLink"),FvDsHyperLink)
            End Get
        End Property 

        ''' <summary>
        ''' Date2 mirrors the Date11 group ID for ID, with only the prefix changed, so a change to
        ''' one group's validators usually has a counterpart here.
        ''' </summary>
        Public ReadOnly Property Date2() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property 

        Public ReadOnly Property Date2RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property 

        Public ReadOnly Property Date2TextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2TextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property 

        Public ReadOnly Property Date2FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property 

        Public ReadOnly Property Date2RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2RecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property 

        Public ReadOnly Property Date2CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2CustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property 

        Public ReadOnly Property Date2FvDsHyperLink() As FvDsHyperLink
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2FvDsHyperLink"),FvDsHyperLink)
            End Get
        End Property 

        ''' <summary>
        ''' The Education group has the same five validators as the date fields but no
        ''' FvDsHyperLink.
        ''' </summary>
        Public ReadOnly Property Education() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Education"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property 

        Public ReadOnly Property EducationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property 

        Public ReadOnly Property EducationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property 

        Public ReadOnly Property EducationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property 

        Public ReadOnly Property EducationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property 

        Public ReadOnly Property EducationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EducationCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property 

        ''' <summary>
        ''' Explanation follows the same pattern as Education, also without a hyperlink.
        ''' </summary>
        Public ReadOnly Property Explanation() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanation"),BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property 

        Public ReadOnly Property ExplanationRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRequiredFieldValidator"),BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property 

        Public ReadOnly Property ExplanationTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationTextBoxMaxLengthValidator"),BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property 

        Public ReadOnly Property ExplanationFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationFieldValueValidator"),BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property 

        Public ReadOnly Property ExplanationRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationRecordControlCustomValidator"),BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property 

        Public ReadOnly Property ExplanationCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationCustomValidator"),BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property 

#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Return the typed version of the record data which is of the
        ''' type ApplicantEducationRecord.
        ''' </summary>
        Public Shadows Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantEducationRecord
            ' GetRecordData is inherited, and readWrite is passed through unchanged, so its
            ' meaning is decided in the base record control.
            Dim record As BaseClasses.IRecord = GetRecordData(readWrite)
            ' A row with no bound record returns Nothing instead of failing, and callers must
            ' handle that case.
            If (record Is Nothing) Then Return Nothing
            ' The inherited data is typed as IRecord. If the bound record is any other concrete
            ' type, CType throws InvalidCastException.
            Return CType(record, ZenvoVo.Business.ApplicantEducationRecord)
        End Function

        ''' <summary>
        ''' Shadows, not Overrides: code that holds this control through a base-typed reference gets
        ''' the base Page, and only references typed as this class get the BasePage cast.
        ''' </summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException if the hosting page does not derive from BasePage.
                ' Returns Nothing while the control is not yet part of a page.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

    End Class

#End Region

End Namespace
