' Gives typed access to the ApplicantExperiance grid's header controls (icon, title, paging
' control, add and delete buttons, column labels) and to its rows and selected record. Selection
' passes through three steps. The inherited GetSelectedRecordComponent yields a component,
' GetSelectedRecordControl casts it to the row type, and GetSelectedRecord asks that row for its
' ApplicantExperianceRecord. GetRecordControls casts every child record component to that same row
' type, so the grid must hold only such rows.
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

#Region "ApplicantExperianceTableControl Class"

	''' <summary>
	''' The ApplicantExperianceTableControl class is a strongly typed table user
	''' control that is associated with this particular page. It is used for
	''' displaying the ApplicantExperiance table in the database.
	''' </summary>
	<PersistChildren(True), _
	ToolboxData("<{0}:ApplicantExperianceTableControl runat=server></{0}:ApplicantExperianceTableControl>"), _
	Designer("System.Web.UI.Design.ReadWriteControlDesigner, System.Design")> _
	Public Class ApplicantExperianceTableControl
		Inherits BaseApplicationTableControl

#Region "Initialize Components"

        ''' <summary>
        ''' Initializes components.
        ''' </summary>
        Public Sub New()
            ' Called during construction, before the table sits in a page, so the hook-up method
            ' cannot use Page or child controls.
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
        Public ReadOnly Property ApplicantExperianceTableIcon() As BaseClasses.Web.UI.WebControls.Image
            Get
    	        ' Each accessor below repeats the lookup by ID on every call and casts the result.
    	        ' A Nothing result stays Nothing, while a control of the wrong type throws
    	        ' InvalidCastException.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableIcon"),BaseClasses.Web.UI.WebControls.Image)
            End Get
        End Property

		Public ReadOnly Property ApplicantExperianceTableTitle() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTableTitle"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceTotalItems() As BaseClasses.Web.UI.WebControls.PagingControl
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceTotalItems"),BaseClasses.Web.UI.WebControls.PagingControl)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceAddButton() As GalveTor.UI.IThemeButton
            Get
    	        ' Cast to the GalveTor.UI.IThemeButton interface, so whatever control carries this
    	        ' ID must implement it. The delete button follows the same rule.
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceAddButton"),GalveTor.UI.IThemeButton)
            End Get
        End Property

        Public ReadOnly Property ApplicantExperianceDeleteButton() As GalveTor.UI.IThemeButton
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ApplicantExperianceDeleteButton"),GalveTor.UI.IThemeButton)
            End Get
        End Property

		''' <summary>
		''' Label IDs are used exactly as they stand in markup, numeric suffixes included.
		''' </summary>
		Public ReadOnly Property Date1Label1() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date1Label1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property Date2Label3() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "Date2Label3"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property ExperianceLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExperianceLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

		Public ReadOnly Property ExplanationLabel1() As BaseClasses.Web.UI.WebControls.Literal
            Get
    	        Return CType(BaseClasses.Utils.MiscUtils.FindControlRecursively(Me, "ExplanationLabel1"),BaseClasses.Web.UI.WebControls.Literal)
            End Get
        End Property

#End Region

#Region "Public Properties"

        ''' <summary>
        ''' Returns Nothing when no row is selected. Otherwise it returns whatever the selected
        ''' row's GetRecord gives back, which can itself be Nothing.
        ''' </summary>
        Public Shadows Function GetSelectedRecord(ByVal readWrite As Boolean) As ZenvoVo.Business.ApplicantExperianceRecord
            Dim record As ApplicantExperianceTableControlRecordControl
            record = Me.GetSelectedRecordControl()
            If record Is Nothing Then
                Return Nothing
            End If
            ' readWrite is forwarded untouched to the row.
            Return record.GetRecord(readWrite)
        End Function

        Public Shadows Function GetSelectedRecordControl() As ApplicantExperianceTableControlRecordControl
            ' Which row counts as selected is decided by the inherited lookup, not here.
            Dim recordComponent As BaseClasses.IRecordComponent = Me.GetSelectedRecordComponent()
            If recordComponent Is Nothing Then
                Return Nothing
            End If
            ' A selected component that is not an ApplicantExperianceTableControlRecordControl
            ' throws InvalidCastException.
            Return CType(recordComponent, ApplicantExperianceTableControlRecordControl)
        End Function

        Public Shadows Function GetRecordControls() As ApplicantExperianceTableControlRecordControl()
            ' The result keeps the order of this array, and the code relies on it being an array
            ' rather than Nothing.
            Dim list As BaseClasses.IRecordComponent() = BaseClasses.Utils.MiscUtils.GetChildRecordComponents(Me)
            ' The upper bound is Length - 1: three children give indices 0 to 2, and no children
            ' give bound -1, which is an empty array whose loop below never runs.
            Dim recControlList(list.Length - 1) As ApplicantExperianceTableControlRecordControl
            Dim i As Integer
            For i = 0 To list.Length - 1
                ' Any child record component of another type throws InvalidCastException and
                ' aborts the whole call.
                recControlList(i) = CType(list(i), ApplicantExperianceTableControlRecordControl)
            Next i
            Return recControlList
        End Function

        Public Shadows ReadOnly Property Page() As BaseClasses.Web.UI.BasePage
            Get
                ' Throws InvalidCastException if the host page is not a BasePage. Being Shadows,
                ' it is reached only through references typed as this class.
                Return CType(MyBase.Page, BaseClasses.Web.UI.BasePage)
            End Get
        End Property

#End Region

	End Class

#End Region

	
End Namespace
