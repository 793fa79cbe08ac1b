' Declares a subclass of TableControl with no members of its own, so all of its behavior comes
' from the base class.
Imports BaseClasses.Web.UI.WebControls
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports Utils = BaseClasses.Utils

Namespace UI

#Region "Section 1: Do not modify this section."

  Public Class BaseApplicationTableControl
    Inherits BaseClasses.Web.UI.WebControls.TableControl

#Region "Standard Template"
#End Region

  End Class

#End Region

End Namespace
