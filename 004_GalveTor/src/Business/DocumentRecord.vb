' Declares a serializable record type that adds no members beyond its inherited base.
Imports System.Web.UI

Namespace Business

  <Serializable()> _
  Public Class DocumentRecord
    Inherits BaseDocumentRecord
    
#Region "Public Methods"
    
#End Region

#Region "Public Properties"

#End Region
  End Class
End Namespace
