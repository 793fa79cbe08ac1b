' Empty base for application table controls, inheriting all behaviour.
Namespace UI
  Public Class BaseApplicationTableControl
     Inherits BaseClasses.Web.UI.WebControls.TableControl
  End Class
End Namespace
