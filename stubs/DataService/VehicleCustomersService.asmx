<%-- Stand-in for the DataService web site: the service the client's web reference calls. --%>
<%@ WebService Language="VB" Class="DataService.VehicleCustomersService" %>
