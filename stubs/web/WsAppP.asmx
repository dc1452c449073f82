<%@ WebService Language="VB" Class="StandIn.WsAppP" %>
<%-- Stand-in for the maker's WsAppP service: the class is in bin/WsAppPStandIn.dll, built from ../WsAppP.vb. --%>
