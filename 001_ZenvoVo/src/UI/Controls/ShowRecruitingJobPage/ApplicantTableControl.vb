' Gives typed access to the controls of an applicant table and to the rows it holds. Each
' read-only property finds its child control by a fixed string ID, using a recursive search that
' starts at this control, and casts the result to a declared type. The ID strings must therefore
' match the markup exactly. The selection helpers chain downward. GetSelectedRecord asks
' GetSelectedRecordControl, which narrows the base class's selected record component to this
' table's row control type, and then reads that row's record. GetRecordControls casts every child
' record component to the same row type, and Page narrows the host page to BasePage.
#Region "Imports statements"

Imports BaseClasses
Imports BaseClasses.Utils
Imports BaseClasses.Web.UI.WebControls
Imports System.Web
Imports System.Web.UI
Imports ZenvoVo.Business
Imports ZenvoVo.UI

#End Region

Namespace UI.Controls.ShowRecruitingJobPage

#Region "Section 1: Do not modify this section."

    ''' <summary>
    ''' In ToolboxData, {0} is replaced by the registered tag prefix when the designer emits the
    ''' tag. PersistChildren(True) keeps nested markup as child controls rather than as property
    ''' values.
    ''' </summary>
    <System.Web.UI.ToolboxData("<{0}:ApplicantTableControl runat=server></{0}:ApplicantTableControl>"), _
     System.Web.UI.PersistChildren(True), _
     System.ComponentModel.Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
    Public Class ApplicantTableControl
        Inherits BaseApplicationTableControl

        ''' <summary>
        ''' The hook runs inside the constructor, before this control can have been added to a
        ''' parent or page. Anything placed in the hook must not rely on child controls or on the
        ''' page yet.
        ''' </summary>
        Public Sub New()

            Me.AddSpecialEventHookUps()

        End Sub

        ''' <summary>
        ''' This is an extension point called from the constructor. Its body is empty, so
        ''' constructing this control registers no handlers of its own.
        ''' </summary>
        Public Sub AddSpecialEventHookUps()
            ' Do nothing.
        End Sub

        ''' <summary>
        ''' The control is looked up on every read rather than held, so each access repeats the
        ''' recursive search; keep the result in a local when using it several times in one method.
        ''' If the lookup yields Nothing, CType passes Nothing through. A control with this ID but
        ''' another type throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ApplicantTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableIcon"), BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

        Public ReadOnly Property ApplicantTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTableTitle"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantTotalItems"), BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property ApplicantSearchArea() As BaseClasses.Web.UI.WebControls.SearchTextControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchArea"), BaseClasses.Web.UI.WebControls.SearchTextControl)
            End Get
        End Property

        ''' <summary>
        ''' The cast targets an interface rather than a concrete class, so any control with this ID
        ''' that implements IThemeButton satisfies the property. The same holds for the other button
        ''' properties below.
        ''' </summary>
        Public ReadOnly Property ApplicantSearchButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantSearchButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' This Literal and ReferenceLabel1 further down are different controls. Their IDs differ
        ''' only by the trailing 1, and this one is typed as Literal while the other is a
        ''' FieldSortControl. Swapping the IDs would return the wrong control or throw
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ReferenceLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ''' <summary>
        ''' The filter and its drop-down list are two separate lookups by two separate IDs. Renaming
        ''' one of them in the markup does not rename the other, and each property then returns
        ''' Nothing or throws on its own.
        ''' </summary>
        Public ReadOnly Property ReferenceFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property ReferenceFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        ''' <summary>
        ''' This Literal pairs with RecruiterCodeLabel1 the same way ReferenceLabel pairs with
        ''' ReferenceLabel1: two distinct IDs and two distinct control types.
        ''' </summary>
        Public ReadOnly Property RecruiterCodeLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeFilter() As BaseClasses.Web.UI.WebControls.FieldValueFilterControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilter"), BaseClasses.Web.UI.WebControls.FieldValueFilterControl)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeFilterDropDownList() As BaseClasses.Web.UI.WebControls.DropDownList
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeFilterDropDownList"), BaseClasses.Web.UI.WebControls.DropDownList)
            End Get
        End Property

        Public ReadOnly Property ApplicantNewButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNewButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantEditButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantEditButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantDeleteButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantDeleteButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExportButton() As GalveTor.UI.IThemeButton
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExportButton"), GalveTor.UI.IThemeButton)
            End Get
        End Property

        ''' <summary>
        ''' The pagination control is reached through an interface, like the buttons. Code that
        ''' needs members beyond IPagination has to cast again to a concrete type.
        ''' </summary>
        Public ReadOnly Property ApplicantPagination() As GalveTor.UI.IPagination
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantPagination"), GalveTor.UI.IPagination)
            End Get
        End Property

        ''' <summary>
        ''' From here on, the column headers are FieldSortControl instances, except ObjectiveLabel,
        ''' MedicalInformationLabel and OtherInformationLabel, which are typed as plain Literal. If
        ''' a header's markup type changes, its property type must change to match, or the cast
        ''' throws InvalidCastException.
        ''' </summary>
        Public ReadOnly Property ApplicantNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property FullNameLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "FullNameLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ReferenceLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ReferenceLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property RecruiterCodeLabel1() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "RecruiterCodeLabel1"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DepartmentCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DepartmentCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ObjectiveLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ObjectiveLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property SocialSecurityNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "SocialSecurityNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property DriverLicenseNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "DriverLicenseNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HealthCareNoLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HealthCareNoLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GroupCodeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GroupCodeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MaritalStatusLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MaritalStatusLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property GenderLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "GenderLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BloodTypeLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BloodTypeLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property BirthDateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "BirthDateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StreetLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StreetLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ApartmentLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApartmentLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CityLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CityLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property StateLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "StateLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CountryLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CountryLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property ZipLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ZipLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property OfficePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OfficePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PhoneExtLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PhoneExtLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property HomePhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "HomePhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property CellPhoneLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "CellPhoneLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property EMailLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "EMailLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property PersonalWebPageLabel() As BaseClasses.Web.UI.WebControls.FieldSortControl
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "PersonalWebPageLabel"), BaseClasses.Web.UI.WebControls.FieldSortControl)
            End Get
        End Property

        Public ReadOnly Property MedicalInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "MedicalInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property OtherInformationLabel() As BaseClasses.Web.UI.WebControls.Literal
            Get
                Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "OtherInformationLabel"), BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        ' Create Get<TableName>Record method.
        Public Function GetSelectedRecord(readWrite As Boolean) As ZenvoVo.Business.ApplicantRecord

            ' Returns the record of the selected row, or Nothing when no row control is selected.
            ' readWrite is passed unchanged to the row control's GetRecord, so the flag means
            ' whatever that method makes of it.
            Dim control As ApplicantTableControlRecordControl = Me.GetSelectedRecordControl()
            ' This guard makes callers get Nothing instead of a NullReferenceException from
            ' calling GetRecord on Nothing.
            If control Is Nothing Then
                Return Nothing
            End If

            ' Handing off to the row control means any null or type handling for the record itself
            ' happens there, not here.
            Return control.GetRecord(readWrite)

        End Function

        ' Get the Record User Control - This assumes the default implementation of EditRecord, which uses Web UserControls for the Record Controls.
        Public Function GetSelectedRecordControl() As ApplicantTableControlRecordControl

            ' The base class supplies the selection as the general IRecordComponent type. When it
            ' reports none, Nothing is returned. Otherwise the component is narrowed to this
            ' table's row control type, which throws InvalidCastException if it is some other kind
            ' of component.
            Dim recordControl As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recordControl Is Nothing Then
                Return Nothing
            Else
                Return CType(recordControl, ApplicantTableControlRecordControl)
            End If

        End Function

        ' Create Get<TableName>RecordControls method.
        Public Function GetRecordControls() As ApplicantTableControlRecordControl()

            ' Collects the record components found beneath this table; this array fixes both the
            ' count and the order of the result.
            Dim recordList As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' VB array sizes are upper bounds, so Length - 1 gives exactly recordList.Length
            ' slots. For example, 3 components give New X(2) {}, with indexes 0 to 2. With no
            ' components the bound is -1, which yields an empty array rather than Nothing.
            Dim recordControlList As ApplicantTableControlRecordControl() = New ApplicantTableControlRecordControl(recordList.Length - 1) {}
            ' Each component is cast into the slot with the same index, so order is preserved. A
            ' component of another type throws InvalidCastException, and no partial array is
            ' returned.
            For index As Integer = 0 To recordList.Length - 1
                recordControlList(index) = CType(recordList(index), ApplicantTableControlRecordControl)
            Next
            Return recordControlList

        End Function

        ''' <summary>
        ''' Overloads hides the base Page by name and signature, so code holding this control
        ''' through a base-class reference still gets the base property. The cast throws
        ''' InvalidCastException if the host page does not derive from BasePage.
        ''' </summary>
        Public Overloads ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

    End Class

#End Region

End Namespace
