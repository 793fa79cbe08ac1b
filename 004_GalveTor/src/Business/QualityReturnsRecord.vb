Imports Microsoft.VisualBasic
Imports BaseClasses.Data
Imports System

Namespace Business

''' <summary>
''' Adds no members of its own; all fields and behaviour come from BaseQualityReturnsRecord.
''' </summary>
<Serializable()> _
Public Class QualityReturnsRecord
	Inherits BaseQualityReturnsRecord


#Region "Customizer Code Section"


        ' You can put your customizer code here.  Please see the Customizations of BaseClasses 
        ' topic in the documentation.


#End Region

End Class
End Namespace
