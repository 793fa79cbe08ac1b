#Region "Imports statements"

Option Strict On
Imports System
Imports System.Web
imports BaseClasses
imports BaseClasses.Data
imports BaseClasses.Utils

#End Region

  
Namespace Business
  
''' <summary>
''' The RecruitingJobQualificationRecord type implements the CRecord functionality for the RecruitingJobQualification_Junction table
''' </summary>
<Serializable()> _
Public Class RecruitingJobQualificationRecord
  Inherits BaseRecruitingJobQualificationRecord
	
#Region "Constructors"

  ''' <summary>
  ''' The class is Serializable, so any field added here must be serializable too, or serializing a
  ''' record will fail.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub

#End Region

	
End Class
End Namespace
