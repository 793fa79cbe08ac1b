Imports BaseClasses.Web.UI.WebControls
Imports GalveTor.UI.Controls.LargeListSelector

Namespace UI
''' <summary>
''' Popup list page. The table, key column, display column and target all come from request
''' parameters, and ItemsTable lists the rows. Choosing a row registers a script that calls
''' updateTarget with that row's key and display text.
''' </summary>
Public Class LargeListSelector
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

#Region " Controls "

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected StartsWithCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected StartsWithTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchTextBoxCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected SearchTextBoxTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchButtonCtl As ThemeButton
    Protected Pagination As Pagination
    Protected ItemsTableRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    ''' <summary>
    ''' Receives the events of StartsWithCtl and SearchTextBoxCtl once MyBaseEventHookups_Safe has
    ''' registered it as their consumer.
    ''' </summary>
    Protected ItemsTable As GalveTor.UI.Controls.LargeListSelector.ItemsTable
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#End Region

    ''' <summary>
    ''' Attaching the handlers in the constructor ensures they exist before the Init event fires.
    ''' </summary>
    Public Sub New()
        Me.AddSpecialEventHookUps()
    End Sub

    Public Sub AddSpecialEventHookUps()
        ' Handlers for one event run in the order they are added, so the event consumers are
        ' registered before the URL parameters are read. The auto-close script is added later, on
        ' Load.
        AddHandler Me.Init, AddressOf MyBaseEventHookups_Safe
        AddHandler Me.Init, AddressOf Page_Init_ValidateUrlParams
        AddHandler Me.Load, AddressOf Page_Load_RegisterAutoCloseScript
    End Sub

    ''' <summary>
    ''' Runs on Init, after the control tree has been built, so ItemsTable and both search controls
    ''' are already assigned here.
    ''' </summary>
    Protected Overridable Sub MyBaseEventHookups_Safe(ByVal sender As Object, ByVal e As System.EventArgs)
        BaseClasses.ApplicationEventArgs.RegisterEventConsumer(Me.ItemsTable, Me.StartsWithCtl, False)
        BaseClasses.ApplicationEventArgs.RegisterEventConsumer(Me.ItemsTable, Me.SearchTextBoxCtl, False)
    End Sub

#Region "Control Event Handlers"

#Region " Page_Init Event "

    ''' <summary>
    ''' Reads the same four request values as the properties below, but through GetUrlParam instead
    ''' of Request.Params.
    ''' </summary>
    Private Sub Page_Init_ValidateUrlParams(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim tableParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Table", True)
        Dim fieldParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Field", True)
        Dim displayFieldParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "DisplayField", True)
        Dim targetParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Target", True)

        If tableParam IsNot Nothing AndAlso tableParam.Length >= 1 AndAlso _
           fieldParam IsNot Nothing AndAlso fieldParam.Length >= 1 AndAlso _
           displayFieldParam IsNot Nothing AndAlso displayFieldParam.Length >= 1 AndAlso _
           targetParam IsNot Nothing AndAlso targetParam.Length >= 1 Then

            ' all is well - do nothing
        End If
    End Sub

#End Region

#End Region

#Region "Helper Methods"

#Region " Variables and properties"

    ''' <summary>
    ''' Request.Params searches the query string, form, cookies and server variables in turn, and
    ''' returns Nothing when the name is absent. Each of the four properties reads one key this way.
    ''' </summary>
    Protected ReadOnly Property TableName() As String
        Get
            Return Request.Params("Table")
        End Get
    End Property

    Protected ReadOnly Property FieldName() As String
        Get
            Return Request.Params("Field")
        End Get
    End Property

    Protected ReadOnly Property DisplayFieldName() As String
        Get
            Return Request.Params("DisplayField")
        End Get
    End Property

    Protected ReadOnly Property TargetName() As String
        Get
            Return Request.Params("Target")
        End Get
    End Property


#End Region

    ''' <summary>
    ''' Resolves the table from the Table parameter, first by the name as given. If that throws, it
    ''' retries with a type name built from the parameter; for Table=Product Picture the retry uses
    ''' MyApp9.Product_PictureAccess,MyApp9. A failed retry propagates to the caller. A missing
    ''' Table parameter leaves tblName as Nothing, so Replace throws inside the Catch.
    ''' </summary>
    Protected Overloads Function GetTable() As BaseClasses.Data.BaseTable
        Dim tblName As String = Me.TableName

        Try
            Return BaseClasses.Data.BaseTable.CreateInstance(tblName)
        Catch exc As Exception
            tblName = String.Format("{0}.{1}Access,{2}", "MyApp9", tblName.Replace(" ", "_"), "MyApp9")
            Return BaseClasses.Data.BaseTable.CreateInstance(tblName)
        End Try
    End Function

    ''' <summary>
    ''' Searching covers only the column named by DisplayField.
    ''' </summary>
    Protected Function GetSearchFields() As String
        Return Me.DisplayFieldName
    End Function

    ''' <summary>
    ''' Looks up both columns by the Field and DisplayField names. The key is passed on as its raw
    ''' string value, while the visible text goes through ToDisplayString so it follows the column's
    ''' display format.
    ''' </summary>
    Public Sub SelectRecord(ByVal r As BaseClasses.IRecord)
        Dim tableDefinition As BaseClasses.Data.TableDefinition = r.TableAccess.TableDefinition
        Dim selectedColumn As BaseClasses.Data.BaseColumn = tableDefinition.ColumnList.GetByAnyName(Me.FieldName)
        Dim displayColumn As BaseClasses.Data.BaseColumn = tableDefinition.ColumnList.GetByAnyName(Me.DisplayFieldName)
        Dim selectedColumnValue As String = r.GetString(selectedColumn)
        Dim displayColumnValue As String = displayColumn.ToDisplayString(r.GetValue(displayColumn))
        RegisterSelectValueScript(selectedColumnValue, displayColumnValue)
    End Sub

    Private Sub RegisterSelectValueScript(ByVal value As String, ByVal text As String)
        ' Produces a call of the form updateTarget(keyLiteral, textLiteral). Each argument is
        ' passed through CreateJScriptStringLiteral before being placed in the call.
        Dim script As String = String.Format("updateTarget({0}, {1});", _
                                             BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(value), _
                                             BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(text))

        Dim block As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(script)
        ' ClientScriptManager ignores a second registration with the same type and key in one
        ' request. So if SelectRecord runs twice, only the first selection reaches the browser.
        Me.ClientScript.RegisterStartupScript( _
            GetType(String), "SelectValueScript", block)
    End Sub

    ''' <summary>
    ''' Every record component that asks for its table gets the one named in the URL; the requester
    ''' argument is not used.
    ''' </summary>
    Public Overrides Function GetTable(ByVal requester As BaseClasses.IRecordComponent) As BaseClasses.Data.BaseTable
        Return Me.GetTable()
    End Function

    ' this is a no-op for the Large List Selector screen since we don't want the history to include every Large List Selector
    Protected Overrides Sub UpdateSessionNavigationHistory()
    End Sub

#End Region

    ''' <summary>
    ''' Load handler that only delegates, so the browser check and script text stay in
    ''' RegisterAutoCloseScript.
    ''' </summary>
    Private Sub Page_Load_RegisterAutoCloseScript(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.RegisterAutoCloseScript()
    End Sub

    ''' <summary>
    ''' Emits the script only when the uppercased browser name contains IE and the major version is
    ''' 5 or more, because the script relies on attachEvent. The script closes this popup when its
    ''' opener window unloads, and does nothing if there is no opener or the opener is already
    ''' closed.
    ''' </summary>
    Private Sub RegisterAutoCloseScript()
        If Not BaseClasses.Utils.StringUtils.InvariantUCase(Me.Request.Browser.Browser).IndexOf("IE") >= 0 Then
            Return
        End If

        If Me.Request.Browser.MajorVersion < 5 Then
            Return
        End If

        Dim script As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(
            "function onParentUnload() { window.close(); }" + ControlChars.NewLine +
            "if (window.opener && !window.opener.closed) { window.opener.attachEvent('onunload', onParentUnload);}")

        ' Registered once per request under the AutoCloseScript key. It renders as a client script
        ' block near the start of the form rather than as a startup script.
        Me.ClientScript.RegisterClientScriptBlock(GetType(String), "AutoCloseScript", script)
    End Sub

    ''' <summary>
    ''' Walks from the control itself up through its parents and returns the first IRecordComponent
    ''' found, or Nothing when none is found.
    ''' </summary>
    Private Function GetRecordComponent(ByVal c As System.Web.UI.Control) As BaseClasses.IRecordComponent

        While c IsNot Nothing
            If TypeOf c Is BaseClasses.IRecordComponent Then
                Return CType(c, BaseClasses.IRecordComponent)
            End If
            c = c.Parent
        End While

        Return Nothing
    End Function

    ''' <summary>
    ''' Handles only the selectvalue event, matched case-insensitively by lowercasing its name;
    ''' other names are ignored. The row comes from the record component that encloses the source
    ''' control. A source outside any record component leaves comp as Nothing, and GetRecordData
    ''' then throws a NullReferenceException.
    ''' </summary>
    Protected Overridable Sub SenderButton_ApplicationEvent(ByVal args As BaseClasses.ApplicationEventArgs)
        Select Case BaseClasses.Utils.StringUtils.InvariantLCase(args.CustomEventName)
            Case "selectvalue"
                Dim s As System.Web.UI.Control = CType(args.EventSource, System.Web.UI.Control)
                Dim comp As BaseClasses.IRecordComponent = GetRecordComponent(s)
                Dim r As BaseClasses.IRecord = comp.GetRecordData(False)
                SelectRecord(r)
        End Select
    End Sub

#Region "Shortcut Properties"

    ''' <summary>
    ''' Same DefaultProfile cast as on the other pages; it throws InvalidCastException for any other
    ''' profile type.
    ''' </summary>
    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the Global.asax application object, with the same cast rule.
    ''' </summary>
    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance, ASP.global_asax)
        End Get
    End Property

#End Region
End Class

End Namespace
