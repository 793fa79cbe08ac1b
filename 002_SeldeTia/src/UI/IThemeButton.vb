' Exposes, read-only, the LinkButton behind a themed button, the type IPagination uses for its
' page-size control.
#Region "Imports Statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls

#End Region

Namespace UI


    Public Interface IThemeButton

#Region "Navigation Components"

        ReadOnly Property Button() As LinkButton

#End Region

    End Interface


End Namespace
