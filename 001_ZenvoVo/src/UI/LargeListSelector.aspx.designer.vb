#If Not DESIGN Then
#Region "Imports statements"

Option Strict On
Option Explicit On

Imports System
Imports BaseClasses
Imports BaseClasses.Web.UI
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data
Imports ZenvoVo.UI
Imports ZenvoVo.UI.Controls

Namespace UI

#End Region

#Region "LargeListSelector Class"

Public Class LargeListSelector
        Inherits ZenvoVo.UI.BaseApplicationPage
        Implements System.Web.SessionState.IRequiresSessionState

    Protected Head1 As System.Web.UI.HtmlControls.HtmlHead
    Protected PageSettings As BaseClasses.Web.UI.WebControls.BasePageSettings
    Protected StartsWithCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected StartsWithTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchTextBoxCtl As BaseClasses.Web.UI.WebControls.SearchTextControl
    Protected SearchTextBoxTextBoxCtl As BaseClasses.Web.UI.WebControls.TextBox
    Protected SearchButtonCtl As ThemeButton
    Protected Pagination As Pagination
    Protected ItemsTableRecordRepeater0 As BaseClasses.Web.UI.WebControls.RecordRepeater
    Protected ItemsTable As ZenvoVo.UI.Controls.LargeListSelector.ItemsTable
    Protected Form1 As System.Web.UI.HtmlControls.HtmlForm
    Protected Body1 As System.Web.UI.HtmlControls.HtmlGenericControl

#Region "Helper Properties"

    Protected Overloads ReadOnly Property Profile() As System.Web.Profile.DefaultProfile
        Get
            Return CType(Me.Context.Profile, System.Web.Profile.DefaultProfile)
        End Get
    End Property

    Protected Overloads ReadOnly Property ApplicationInstance() As ASP.global_asax
        Get
            Return CType(Me.Context.ApplicationInstance(), ASP.global_asax)
        End Get
    End Property
#End Region

    Public Sub New()
        AddSpecialEventHookUps
    End Sub

    Public Sub AddSpecialEventHookUps()
        AddHandler Init, AddressOf MyBaseEventHookups_Safe

        ' Make sure that the page is correctly initialized with the URL parameters
        '
        AddHandler Init, AddressOf Page_Init_ValidateUrlParams

        AddHandler Load, AddressOf Page_Load_RegisterAutoCloseScript
    End Sub

    Protected Overridable Sub MyBaseEventHookups_Safe(ByVal sender As Object, ByVal e As EventArgs)

        BaseClasses.ApplicationEventArgs.RegisterEventConsumer(CType(Me.ItemsTable,BaseClasses.IEventConsumer), CType(Me.StartsWithCtl,BaseClasses.IEventProducer), False)
        BaseClasses.ApplicationEventArgs.RegisterEventConsumer(CType(Me.ItemsTable,BaseClasses.IEventConsumer), CType(Me.SearchTextBoxCtl,BaseClasses.IEventProducer), False)

    End Sub

    ' Allow the page to be placed anywhere in the hierarchy of the application
    ' making sure that the Table, Field, Display and Target parameters are present
    '
    Private Sub Page_Init_ValidateUrlParams(ByVal sender As Object, ByVal e As EventArgs)
        Dim tableParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Table", True) ' mandatory table parameter
        Dim fieldParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Field", True) ' mandatory field parameter
        Dim displayFieldParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "DisplayField", True) ' mandatory displayField parameter
        Dim targetParam As String = BaseClasses.Utils.NetUtils.GetUrlParam(Me, "Target", True) ' mandatory target parameter
        If tableParam IsNot Nothing AndAlso fieldParam IsNot Nothing AndAlso displayFieldParam IsNot Nothing AndAlso targetParam IsNot Nothing Then
            If tableParam.Length >= 1 AndAlso fieldParam.Length >= 1 AndAlso displayFieldParam.Length >= 1 AndAlso targetParam.Length >= 1 Then
                ' OK
            End If
        End If

    End Sub ' Page_Init_ValidateUrlParams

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

    Protected Overloads Function GetTable() As BaseTable
        Dim tblName As String = TableName
        Try
            Return BaseTable.CreateInstance(tblName)
        Catch
            tblName = String.Format("{0}.{1}Access,{2}", "MyApp9", tblName.Replace(" ", "_"), "MyApp9")
            Return BaseTable.CreateInstance(tblName)
        End Try
    End Function

    Protected Function GetSearchFields() As String
        Return DisplayFieldName
    End Function

    Public Sub SelectRecord(r As BaseClasses.IRecord)
        Dim td As BaseClasses.Data.TableDefinition = r.TableAccess.TableDefinition
        Dim field As BaseClasses.Data.BaseColumn = td.ColumnList.GetByAnyName(FieldName)

        Dim displayField As BaseClasses.Data.BaseColumn = td.ColumnList.GetByAnyName(DisplayFieldName)

        Dim value As String = r.GetString(field)
        Dim text As String = displayField.ToDisplayString(r.GetValue(displayField))

        RegisterSelectValueScript(value, text)
    End Sub

    Private Sub RegisterSelectValueScript(value As String, text As String)
        Dim js As String = String.Format("updateTarget({0}, {1});", BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(value), BaseClasses.Web.AspxTextWriter.CreateJScriptStringLiteral(text))
        Dim script As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(js)
        Me.ClientScript.RegisterStartupScript(GetType(String), "SelectValueScript", script)
    End Sub

    Public Overrides Function GetTable(requester As BaseClasses.IRecordComponent) As BaseClasses.Data.BaseTable
        Return GetTable()
    End Function

    Protected Overrides Sub UpdateSessionNavigationHistory()
    End Sub

    Private Sub Page_Load_RegisterAutoCloseScript(sender As Object, e As System.EventArgs)
        RegisterAutoCloseScript
    End Sub

    Private Sub RegisterAutoCloseScript()
        ' Ensure IE 5.00+
        Dim br As System.Web.HttpBrowserCapabilities = Me.Request.Browser
        Dim browserName As String = BaseClasses.Utils.StringUtils.InvariantUCase(br.Browser)
        If browserName.IndexOf("IE") < 0 Then
            Return
        End If
        If br.MajorVersion < 5 Then
            Return
        End If

        Dim js As String = "function onParentUnload() { window.close(); }" & vbCrLf & _
            "if (window.opener && !window.opener.closed) { window.opener.attachEvent('onunload', onParentUnload);}"
        Dim script As String = BaseClasses.Web.AspxTextWriter.CreateJScriptBlock(js)
        Me.ClientScript.RegisterClientScriptBlock(GetType(String), "AutoCloseScript", script)
    End Sub

    Private Function GetRecordComponent(c As System.Web.UI.Control) As BaseClasses.IRecordComponent
        While c IsNot Nothing
            If TypeOf c Is BaseClasses.IRecordComponent Then
                Return CType(c, BaseClasses.IRecordComponent)
            End If
            c = c.Parent
        End While

        Return Nothing
    End Function

    Protected Overridable Sub SenderButton_ApplicationEvent(ByVal args As BaseClasses.ApplicationEventArgs)
        Select Case BaseClasses.Utils.StringUtils.InvariantLCase(args.CustomEventName)
            Case "selectvalue"
                Dim button As System.Web.UI.Control = CType(args.EventSource, System.Web.UI.Control)
                Dim rc As BaseClasses.IRecordComponent = GetRecordComponent(button)

                Dim r As BaseClasses.IRecord = CType(rc, BaseClasses.IRecordSource).GetRecordData(False)

                SelectRecord(r)
            Case Else
        End Select

    End Sub


End Class

#End Region

End Namespace
#End If
