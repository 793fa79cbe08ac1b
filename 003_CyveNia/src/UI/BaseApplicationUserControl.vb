Option Strict On
Option Explicit On

Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System.Web
Imports System.Web.Mail
Imports System.Web.UI

Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls

Imports CyveNia.UI
Imports CyveNia.Business

Namespace UI

''
' The BaseUserControl provides the base class for the Controls.EditMaintenanceMandatoryRequestPage. 
'</summary>
Public Class BaseApplicationUserControl
    Inherits BaseClasses.Web.UI.BaseUserControl

    ' no event handlers

    Public Sub New()

    End Sub

End Class

End Namespace
