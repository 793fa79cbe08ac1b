Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports System.Web
Imports System.Web.UI

#Region "Imports statements"

' You may need to import additional namespaces here in order to use them in your
' event handlers below.  Add custom Imports statements here.
'


#End Region


Namespace UI

Partial Public Class Footer
    Inherits BaseApplicationUserControl
    Implements IFooter


End Class

End Namespace
