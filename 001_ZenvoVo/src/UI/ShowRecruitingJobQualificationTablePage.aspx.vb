#Region "Imports statements"

' You may need to import additional namespaces here in order to use them in your
' event handlers below.  Add custom Imports statements here.
'


#End Region


Namespace UI

#Region "Section 2: Do not modify this section."
Partial Class ShowRecruitingJobQualificationTablePage

#Region "Utility Functions"

#End Region
End Class

#End Region

End Namespace
