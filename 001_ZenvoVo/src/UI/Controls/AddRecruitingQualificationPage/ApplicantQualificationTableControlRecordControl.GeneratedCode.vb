#Region "Imports statements"

Option Strict On
Imports Microsoft.VisualBasic
Imports BaseClasses.Web.UI.WebControls
Imports ZenvoVo.Business
Imports ZenvoVo.Data
Imports BaseClasses
Imports BaseClasses.Data
Imports BaseClasses.Utils
Imports ZenvoVo.UI

#End Region

  
Namespace UI.Controls.AddRecruitingQualificationPage

End Namespace
