<%-- Stand-in for the outside web service; the class is built into bin/ from Service.vb. --%>
<%@ WebService Language="VB" Class="StandIn.Service" %>
