Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports BaseClasses.Data

Namespace UI
Partial Class ShowEquipmentPage

End Class
End Namespace
