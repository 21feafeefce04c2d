<%-- Stand-in for the real service: the class lives in bin/servidor.exe. --%>
<%@ WebService Language="VB" Class="Servidor.Servicio, servidor" %>
