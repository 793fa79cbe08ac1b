Namespace UI

''' <summary>
''' The quality inspections report: hosts the QualityInspectionsTableControl of Controls.ShowQualityInspectionsTablePage.
''' </summary>
Public Class ShowQualityInspectionsTablePage
    Inherits BaseApplicationPage
    Implements System.Web.SessionState.IRequiresSessionState

End Class

End Namespace
