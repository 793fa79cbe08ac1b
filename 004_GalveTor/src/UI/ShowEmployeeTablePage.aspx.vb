Option Strict On
Option Explicit On

Imports BaseClasses.Utils
Imports GalveTor.UI.Controls.ShowEmployeeTablePage

Namespace UI
Partial Public Class ShowEmployeeTablePage
    Inherits GalveTor.UI.BaseApplicationPage

#Region "Web Form Designer Generated Code" 

#End Region 

#Region "Code for Control Invocation Events from the aspx file."

#End Region

#Region "AutoPostBackFilters"

#End Region


End Class
End Namespace
