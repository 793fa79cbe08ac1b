<%@ Control Language="C#" AutoEventWireup="false" Inherits="ZenvoVo.UI.Menu" %>
<%@ Register TagPrefix="Gt" TagName="Menu_Item" Src="~/004_GalveTor/src/UI/Menu_Item.ascx" %>
<%@ Register TagPrefix="Gt" TagName="Menu_Item_Highlighted" Src="~/004_GalveTor/src/UI/Menu_Item_Highlighted.ascx" %>
<div class="menu">
<Gt:Menu_Item ID="Menu1MenuItem" runat="server" Text="Current Openings" RedirectUrl="ShowRecruitingCurrentOpeningsTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu1MenuItemHilited" runat="server" Text="Current Openings" RedirectUrl="ShowRecruitingCurrentOpeningsTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu2MenuItem" runat="server" Text="Opening Details" RedirectUrl="ShowRecruitingCurrentOpeningsDetailTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu2MenuItemHilited" runat="server" Text="Opening Details" RedirectUrl="ShowRecruitingCurrentOpeningsDetailTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu6MenuItem" runat="server" Text="Jobs" RedirectUrl="ShowRecruitingJobTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu6MenuItemHilited" runat="server" Text="Jobs" RedirectUrl="ShowRecruitingJobTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu3MenuItem" runat="server" Text="Job Qualifications" RedirectUrl="ShowRecruitingJobQualificationTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu3MenuItemHilited" runat="server" Text="Job Qualifications" RedirectUrl="ShowRecruitingJobQualificationTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu7MenuItem" runat="server" Text="Qualifications" RedirectUrl="ShowRecruitingQualificationTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu7MenuItemHilited" runat="server" Text="Qualifications" RedirectUrl="ShowRecruitingQualificationTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu8MenuItem" runat="server" Text="Recruiters" RedirectUrl="ShowRecruitingRecruiterTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu8MenuItemHilited" runat="server" Text="Recruiters" RedirectUrl="ShowRecruitingRecruiterTablePage.aspx" Visible="false" /> |
<Gt:Menu_Item ID="Menu9MenuItem" runat="server" Text="Applicants" RedirectUrl="ShowApplicantTablePage.aspx" /><Gt:Menu_Item_Highlighted ID="Menu9MenuItemHilited" runat="server" Text="Applicants" RedirectUrl="ShowApplicantTablePage.aspx" Visible="false" />
</div>
