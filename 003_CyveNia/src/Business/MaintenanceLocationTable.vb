' Holds the single shared MaintenanceLocationTable and keeps serialization from copying it: any
' serialized instance deserializes back to Instance.
#Region "Imports statements"

Imports System
Imports Microsoft.VisualBasic
Imports BaseClasses
Imports BaseClasses.Data


Imports CyveNia.Business


#End Region

  
Namespace Business
  
<Serializable()> _
Public Class MaintenanceLocationTable
	Inherits BaseMaintenanceLocationTable
	Implements System.Runtime.Serialization.ISerializable, ISingleton
		

#Region "GetObjectData"

    ' This method is invoked when an object of this class is serialized.
	Private Sub GetObjectData(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
		' SetType replaces this object in the stream with the helper type and adds no fields, so
		' none of the table's state is written.
		info.SetType(GetType(MaintenanceLocationTable.MaintenanceLocationTable_SerializationHelper))
	End Sub
	
	' This class is used to serialize an object of MaintenanceLocationTable.
	<Serializable()> _
	Private class MaintenanceLocationTable_SerializationHelper
		Implements System.Runtime.Serialization.IObjectReference
		Public Overridable Function GetRealObject(ByVal context As System.Runtime.Serialization.StreamingContext) As Object Implements System.Runtime.Serialization.IObjectReference.GetRealObject
			Return MaintenanceLocationTable.Instance
		End Function	
	End Class

#End Region

#Region "Singleton Implementation"

	Private Sub New()
  
	End Sub
	
	''' <summary>
	''' Created by the shared initializer on first use of the class; the private constructor runs
	''' the base constructor, which calls Initialize.
	''' </summary>
	Public Shared ReadOnly Instance As MaintenanceLocationTable = new MaintenanceLocationTable()
	
#End Region
	
End Class
End Namespace
