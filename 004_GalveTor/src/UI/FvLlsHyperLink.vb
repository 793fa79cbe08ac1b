Imports System.Web
Imports System.Web.UI

Namespace UI

''' <summary>
''' The large-list link beside a foreign-key field: it opens the LargeListSelector page in a pop-up with the
''' Table, Field, DisplayField and Target (the field's client ID) in the URL. The field is the one named by
''' TargetID, else by this link's ID less "FvLlsHyperLink".
''' </summary>
Public Class FvLlsHyperLink
    Inherits BaseClasses.Web.UI.WebControls.HyperLink

    Private _table As String
    Private _field As String
    Private _displayField As String
    Private _targetID As String

    Public Property Table() As String
        Get
            Return _table
        End Get
        Set(ByVal value As String)
            _table = value
        End Set
    End Property

    Public Property Field() As String
        Get
            Return _field
        End Get
        Set(ByVal value As String)
            _field = value
        End Set
    End Property

    Public Property DisplayField() As String
        Get
            Return _displayField
        End Get
        Set(ByVal value As String)
            _displayField = value
        End Set
    End Property

    Public Property TargetID() As String
        Get
            Return _targetID
        End Get
        Set(ByVal value As String)
            _targetID = value
        End Set
    End Property

    Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
        MyBase.OnPreRender(e)
        Dim target As Control = NamingContainer.FindControl(If(_targetID <> "", _targetID, ID.Replace("FvLlsHyperLink", "")))
        If target Is Nothing Then Return
        If Text = "" AndAlso ImageUrl = "" Then Text = "..."
        Dim url As String = ResolveUrl("~/004_GalveTor/src/UI/LargeListSelector.aspx") & _
            "?Table=" & HttpUtility.UrlEncode(_table) & "&Field=" & HttpUtility.UrlEncode(_field) & _
            "&DisplayField=" & HttpUtility.UrlEncode(If(_displayField <> "", _displayField, _field)) & _
            "&Target=" & HttpUtility.UrlEncode(target.ClientID)
        NavigateUrl = url
        Attributes("onclick") = "window.open(this.href,'LargeListSelector','width=600,height=500,scrollbars=yes,resizable=yes');return false;"
    End Sub

End Class

End Namespace
