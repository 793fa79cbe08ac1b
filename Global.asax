<%@ Application Language="C#" Inherits="BaseClasses.Global" %>
