<%-- Stand-in for the provincial web service ALTS Service1 (the class is in bin/ALTSService.dll). --%>
<%@ WebService Language="VB" Class="ALTSService.Service1, ALTSService" %>
