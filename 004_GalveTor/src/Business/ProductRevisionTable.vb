Option Strict Off
Imports System
Imports System.Data.SqlClient
Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider

Namespace Business
	
	''' <summary>
	''' The object model for the database table ProductRevision.
	''' </summary>
	''' <remarks>
	''' Use this class to create new database records, query for existing records, update records
	''' and delete records from the database.  Records obtained from this table are customized by
	''' the <see cref="ProductRevisionRecord"></see> class.
	''' </remarks>
	''' <seealso cref="ProductRevisionRecord"></seealso>
	
	<Serializable()> _
	Public Class ProductRevisionTable
		Inherits BaseProductRevisionTable
		Implements ISerializable, ISingleton

		''' <summary>
		''' Private so that Instance is the only ProductRevisionTable.
		''' </summary>
		Private Sub New()
		End Sub 

		''' <summary>
		''' Built once per application domain by the shared initializer, on first use of
		''' ProductRevisionTable.
		''' </summary>
		Public Shared ReadOnly Instance As ProductRevisionTable = New ProductRevisionTable()
		
		'Serialization helper so we serialize only current state
		<Serializable()> Private class ProductRevisionTable_SerializationHelper
			Implements IObjectReference
	
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject
				Return ProductRevisionTable.Instance
			End Function
		End Class
		
		Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
			' Only the helper type is written. Deserializing returns the existing Instance through
			' GetRealObject, so no copy and no stored state come back.
			info.SetType(GetType(ProductRevisionTable_SerializationHelper))
		End Sub
		
	
	End Class 
	
End Namespace
