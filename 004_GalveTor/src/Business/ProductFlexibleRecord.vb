' Declares a serializable record type that takes all its behavior from BaseProductFlexibleRecord,
' adding no members.
Option Strict On
Option Explicit On

Imports System.Data.Common
Imports BaseClasses.Data.SqlProvider

Namespace Business

<Serializable()> _
Public Class ProductFlexibleRecord
	Inherits BaseProductFlexibleRecord

#Region "Shared Convenience Methods"

#End Region

End Class

End Namespace
