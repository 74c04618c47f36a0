<%@ WebService Language="C#" Class="AIS.filtering" %>
