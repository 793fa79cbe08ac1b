Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls

Imports BaseClasses.Data
Imports BaseClasses.Util


Namespace Business
  
#Region "MaintenanceMandatoryRequestBreakdownRecord "

  ''' <summary>
  ''' Business object record class of the underlying database table.
  ''' </summary>

  <Serializable()> _
  Public Class MaintenanceMandatoryRequestBreakdownRecord
    Inherits BaseMaintenanceMandatoryRequestBreakdownRecord

#Region "Public Constructor, Initialization"
    
    ''' <summary>
    ''' Creates an instance of the record related to MaintenanceMandatoryRequestBreakdownTable.
    ''' </summary>
    ''' <remarks>
    ''' In general, you should use the methods of MaintenanceMandatoryRequestBreakdownTable instead 
    ''' of instantiating records directly like this.
    ''' </remarks>
    
    Public Sub New()
      ' Public wrapper over the protected base constructor. The base binds the new record to the
      ' shared table instance.
      MyBase.New()
        End Sub

#End Region

  End Class

#End Region

End Namespace
