<%@ Application Inherits="CAREWeb.MvcApplication" Language="VB" %>
