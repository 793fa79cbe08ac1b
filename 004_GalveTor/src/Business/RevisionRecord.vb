' Serializable record type that adds nothing to its base; construction only runs the
' BaseRevisionRecord constructor.
#Region "Imports statements"

Option Strict On

Imports System.Xml.Serialization

#End Region

Namespace Business
  
<SerializableAttribute()> _
Public Class RevisionRecord 
        Inherits BaseRevisionRecord
        
            
    Public Sub New()
        MyBase.New
    End Sub
End Class

End Namespace
