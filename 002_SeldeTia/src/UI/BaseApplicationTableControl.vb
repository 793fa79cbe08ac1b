' Declares a TableControl subclass whose only member is a parameterless constructor forwarding to
' TableControl, so it adds no behaviour of its own.
Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Web.UI.WebControls
Imports SeldeTia.Business

Namespace UI
  Public Class BaseApplicationTableControl
    Inherits TableControl

'*************************************************************************************
'* Constructors
'*************************************************************************************

    Public Sub New()
      MyBase.New()
    End Sub
  End Class
End Namespace
