Imports System.Runtime.Serialization
Imports BaseClasses
Imports BaseClasses.Data

Namespace Business
' 
' The Business Object class is designed to hold and manipulate database records.
' For each View/Table in the Database tab of the Visual Studio Toolbox, there is 
' a generated table class, a base record class, and a record class.
' Only record classes are instantiated.  They derive from the base record classes, 
' which are never instantiated but provide generated methods to access the fields 
' of the record.
'

	<Serializable()> _
    Public Class SupplierTaskTable
		Inherits BaseSupplierTaskTable
		Implements ISerializable, ISingleton
	
	#Region "Custom Methods"
		
	#End Region
	

	#Region "Constructors"
	
		''' <summary>
		''' Necessary for Serializable classes.
		''' </summary>
		Private Sub GetObjectData(ByVal info As SerializationInfo, _
						ByVal context As StreamingContext) _
						Implements ISerializable.GetObjectData
			' Records the helper type instead of this class and writes no fields, so deserializing
			' never builds a second table and the private constructor never has to run.
			info.SetType(GetType(SupplierTaskTable_SerializationHelper))
		End Sub
		
		''' <summary>
		''' Only one instance of <see cref="SupplierTaskTable"/> should exist.
		''' </summary>
		Private Sub New(  )
		End Sub
	
		''' <summary>
		''' Provides access to the single instance of <see cref="SupplierTaskTable"/>.
		'''  There should only be one instance of SupplierTaskTable.
		''' </summary>
	Public Shared ReadOnly Instance As New SupplierTaskTable

	#End Region

		<Serializable()> _
		Private Class SupplierTaskTable_SerializationHelper
			Implements IObjectReference

			''' <summary>
			''' The formatter calls this after deserializing the helper and uses its result in place
			''' of the helper object.
			''' </summary>
			Public Overridable Function GetRealObject(ByVal context As StreamingContext) As Object Implements IObjectReference.GetRealObject

				' Hands back the one shared table, keeping a single instance across serialization.
				Return SupplierTaskTable.Instance

			End Function

		End Class

	End Class


End Namespace
