Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.UI

Namespace UI.Controls.EditRecruitingQualificationPage

#Region "Section 1: Do not modify this section."

    '''<summary>
    '''This baserecord control is designed to support the ApplicantQualificationTableControlRecordControl table control. 
    '''<i>WARNING: *** This class is not intended for direct use in application code.  ***
    '''The users of this class should only use subclass BaseApplicationRecordControl instead. *** </i>
    '''</summary>
    <ToolboxData("<{0}:ApplicantQualificationTableControlRecordControl runat=server></{0}:ApplicantQualificationTableControlRecordControl>")> _
    <PersistChildren(True)> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControlRecordControl
        Inherits BaseApplicationRecordControl

        Public Sub New()
            Call Me.AddSpecialEventHookUps()
        End Sub

        ' Required use code created by Visual Studio web form designer.
        Public Sub AddSpecialEventHookUps()
        End Sub

        '''<summary>
        '''Verify if a ImageButton with ID ApplicantQualificationRecordRowEditButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationRecordRowEditButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowEditButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a ImageButton with ID ApplicantQualificationRecordRowViewButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationRecordRowViewButton() As BaseClasses.Web.UI.WebControls.ImageButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowViewButton"), BaseClasses.Web.UI.WebControls.ImageButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a TableControlRadioButton with ID ApplicantQualificationRecordRowSelection is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationRecordRowSelection() As BaseClasses.Web.UI.WebControls.TableControlRadioButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationRecordRowSelection"), BaseClasses.Web.UI.WebControls.TableControlRadioButton)
            End Get
        End Property


        '''<summary>
        '''Verify if a FieldValueDropDown with ID ID1 is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1() As BaseClasses.Web.UI.WebControls.FieldValueDropDown
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1"), BaseClasses.Web.UI.WebControls.FieldValueDropDown)
            End Get
        End Property

        '''<summary>
        '''Verify if a RequiredFieldValidator with ID ID1RequiredFieldValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1RequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueValidator with ID ID1FieldValueValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1FieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1FieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a RecordControlCustomValidator with ID ID1RecordControlCustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1RecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1RecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a CustomValidator with ID ID1CustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1CustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1CustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a FvLlsHyperLink with ID ID1FvLlsHyperLink is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ID1FvLlsHyperLink() As FvLlsHyperLink
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ID1FvLlsHyperLink"), FvLlsHyperLink)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueTextBox with ID Degree is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property Degree() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Degree"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Verify if a RequiredFieldValidator with ID DegreeRequiredFieldValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a TextBoxMaxLengthValidator with ID DegreeTextBoxMaxLengthValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueValidator with ID DegreeFieldValueValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a RecordControlCustomValidator with ID DegreeRecordControlCustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a CustomValidator with ID DegreeCustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueTextBox with ID Explanations is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property Explanations() As BaseClasses.Web.UI.WebControls.FieldValueTextBox
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Explanations"), BaseClasses.Web.UI.WebControls.FieldValueTextBox)
            End Get
        End Property

        '''<summary>
        '''Verify if a RequiredFieldValidator with ID ExplanationsRequiredFieldValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsRequiredFieldValidator() As BaseClasses.Web.UI.WebControls.RequiredFieldValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRequiredFieldValidator"), BaseClasses.Web.UI.WebControls.RequiredFieldValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a TextBoxMaxLengthValidator with ID ExplanationsTextBoxMaxLengthValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsTextBoxMaxLengthValidator() As BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsTextBoxMaxLengthValidator"), BaseClasses.Web.UI.WebControls.TextBoxMaxLengthValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueValidator with ID ExplanationsFieldValueValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsFieldValueValidator() As BaseClasses.Web.UI.WebControls.FieldValueValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsFieldValueValidator"), BaseClasses.Web.UI.WebControls.FieldValueValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a RecordControlCustomValidator with ID ExplanationsRecordControlCustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsRecordControlCustomValidator() As BaseClasses.Web.UI.WebControls.RecordControlCustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsRecordControlCustomValidator"), BaseClasses.Web.UI.WebControls.RecordControlCustomValidator)
            End Get
        End Property

        '''<summary>
        '''Verify if a CustomValidator with ID ExplanationsCustomValidator is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsCustomValidator() As BaseClasses.Web.UI.WebControls.CustomValidator
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsCustomValidator"), BaseClasses.Web.UI.WebControls.CustomValidator)
            End Get
        End Property

        '''<summary>
        '''This function gets the current typed instance of DataSource.
        '''</summary>
        Public Function GetRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantQualificationRecord
            Dim retVal As BaseClasses.IRecord = Me.GetRecordData(readWrite)
            If retVal Is Nothing Then
                Return Nothing
            Else
                Return CType(retVal, ZenvoVo.Business.ApplicantQualificationRecord)
            End If
        End Function

        '''<summary>
        '''The page that contains this control.
        '''</summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

    '''<summary>
    '''This baseclass control is designed to support the ApplicantQualificationTableControl table control.
    '''<i>WARNING: *** This class is not intended for direct use in application code.  ***
    '''The users of this class should only use subclass BaseApplicationTableControl instead. *** </i>
    '''</summary>
    <PersistChildren(True)> _
    <ToolboxData("<{0}:ApplicantQualificationTableControl runat=server></{0}:ApplicantQualificationTableControl>")> _
    <Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantQualificationTableControl
        Inherits BaseApplicationTableControl

        Public Sub New()
            Call Me.AddSpecialEventHookUps()
        End Sub

        ' Required use code created by Visual Studio web form designer.
        Public Sub AddSpecialEventHookUps()
        End Sub

        '''<summary>
        '''Verify if a Image with ID ApplicantQualificationTableIcon is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        '''<summary>
        '''Verify if a Literal with ID ApplicantQualificationTableTitle is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Verify if a PagingControl with ID ApplicantQualificationTotalItems is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        '''<summary>
        '''Verify if a Literal with ID IDLabel is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property IDLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueFilterControl with ID IDFilter is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property IDFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        '''<summary>
        '''Verify if a DropDownList with ID IDFilterDropDownList is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property IDFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        '''<summary>
        '''Verify if a Literal with ID DegreeLabel is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldValueFilterControl with ID DegreeFilter is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        '''<summary>
        '''Verify if a DropDownList with ID DegreeFilterDropDownList is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        '''<summary>
        '''Verify if a IThemeButton with ID ApplicantQualificationAddButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationAddButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationAddButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a IThemeButton with ID ApplicantQualificationEditButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationEditButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationEditButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a IThemeButton with ID ApplicantQualificationDeleteButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a IThemeButton with ID ApplicantQualificationSaveButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationSaveButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationSaveButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a IThemeButton with ID ApplicantQualificationExportButton is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        '''<summary>
        '''Verify if a IPagination with ID ApplicantQualificationPagination is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ApplicantQualificationPagination() As GalveTor.UI.IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantQualificationPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldSortControl with ID IDLabel1 is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property IDLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "IDLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        '''<summary>
        '''Verify if a FieldSortControl with ID DegreeLabel1 is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property DegreeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DegreeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        '''<summary>
        '''Verify if a Literal with ID ExplanationsLabel is present on this control (or a child of this control)
        '''</summary>
        Public ReadOnly Property ExplanationsLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationsLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        '''<summary>
        '''This function gets the currently selected record from Record DataSource. It is
        '''type safe and runs faster than the GetSelectedRecord method.
        '''</summary>
        Public Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantQualificationRecord
            Dim recCtl As ApplicantQualificationTableControlRecordControl = Me.GetSelectedRecordControl()
            If recCtl Is Nothing Then
                Return Nothing
            Else
                Return recCtl.GetRecord(readWrite)
            End If
        End Function

        '''<summary>
        '''Gets the currently selected record from Record DataSource as a Record component.
        '''</summary>
        '''<remarks>If more than one record is selected, this will return the first selected record.</remarks>
        Public Function GetSelectedRecordControl() As ApplicantQualificationTableControlRecordControl
            Dim recCtl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recCtl Is Nothing Then
                Return Nothing
            Else
                Return CType(recCtl, ApplicantQualificationTableControlRecordControl)
            End If
        End Function

        '''<summary>
        '''Return a list of record controls. 
        '''</summary>
        Public Function GetRecordControls() As ApplicantQualificationTableControlRecordControl()
            Dim recCtls As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            Dim retVal(recCtls.Length - 1) As ApplicantQualificationTableControlRecordControl
            For i As Integer = 0 To recCtls.Length - 1
                retVal(i) = CType(recCtls(i), ApplicantQualificationTableControlRecordControl)
            Next
            Return retVal
        End Function

        '''<summary>
        '''The page that contains this control.
        '''</summary>
        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
