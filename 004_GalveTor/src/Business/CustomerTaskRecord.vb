' Declares a serializable record class that adds nothing to BaseCustomerTaskRecord; its
' constructor only runs the base constructor.
Option Strict On

Imports Microsoft.VisualBasic
Imports System
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business

<Serializable()> _
Public Class CustomerTaskRecord
  Inherits BaseCustomerTaskRecord

  ' Default constructor
  Public Sub New()
    MyBase.New()
  End Sub

End Class

End Namespace
