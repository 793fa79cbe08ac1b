' Empty subclass of the framework's BaseUserControl, giving the application's user controls a
' common base type without adding members.
Option Strict On
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.ComponentModel.Design
Imports ZenvoVo.Business
Imports BaseClasses
Imports BaseClasses.Web.UI.WebControls
Imports BaseClasses.Data

Namespace UI


    Public Class BaseApplicationUserControl
        Inherits BaseClasses.Web.UI.BaseUserControl
    End Class


End Namespace
