<%@ Application Language="C#" Inherits="SeldeTia.Global" %>
