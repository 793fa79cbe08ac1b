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
''' The ApplicantReferenceRecord type implements the CRecord functionality for the Recruiting_Applicant_Reference table
''' </summary>
<Serializable()> _
Public Class ApplicantReferenceRecord
  Inherits BaseApplicantReferenceRecord
	
#Region "Constructors"

  ''' <summary>
  ''' Serializable, so every field added here must be serializable as well.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub

#End Region

	
End Class
End Namespace
