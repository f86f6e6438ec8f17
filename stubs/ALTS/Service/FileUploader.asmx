<%-- Stand-in for the provincial web service Uploader.FileUploader (the class is in bin/ALTSService.dll). --%>
<%@ WebService Language="VB" Class="ALTSService.FileUploader, ALTSService" %>
