Imports System.Web.UI

Namespace UI

''' <summary>
''' The date-picker link beside a date text box: a click opens the browser's date picker and puts the chosen
''' date into the box. The box is the one named by TextBoxID, else by this link's ID less "FvDsHyperLink".
''' </summary>
Public Class FvDsHyperLink
    Inherits BaseClasses.Web.UI.WebControls.HyperLink

    Private _textBoxID As String

    Public Property TextBoxID() As String
        Get
            Return _textBoxID
        End Get
        Set(ByVal value As String)
            _textBoxID = value
        End Set
    End Property

    Protected Overrides Sub OnPreRender(ByVal e As EventArgs)
        MyBase.OnPreRender(e)
        Dim boxId As String = If(_textBoxID <> "", _textBoxID, ID.Replace("FvDsHyperLink", ""))
        Dim box As Control = NamingContainer.FindControl(boxId)
        If box Is Nothing Then Return
        If Text = "" AndAlso ImageUrl = "" Then Text = "Pick"
        NavigateUrl = "#"
        Attributes("onclick") = "var b=document.getElementById('" & box.ClientID & "'),p=this.nextSibling;" & _
            "if(!p||p.type!='date'){p=document.createElement('input');p.type='date';" & _
            "p.onchange=function(){if(p.value){var d=p.value.split('-');b.value=(+d[1])+'/'+(+d[2])+'/'+d[0];}p.parentNode.removeChild(p);};" & _
            "this.parentNode.insertBefore(p,this.nextSibling);}if(p.showPicker){try{p.showPicker();}catch(x){}}else{p.focus();}return false;"
    End Sub

End Class

End Namespace
