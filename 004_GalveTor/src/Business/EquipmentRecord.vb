' Holds the equipment record type; all behaviour comes from BaseEquipmentRecord.
Imports System
Imports System.Web
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Data.SqlProvider
Imports BaseClasses.Util

Imports GalveTor.Business

Namespace Business

  <Serializable()> _
  Public Class EquipmentRecord
    Inherits BaseEquipmentRecord
    
  End Class
End Namespace
