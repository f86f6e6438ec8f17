' Wraps a remote SOAP service in a client class, so that callers reach each remote operation by a
' typed method call that becomes an HTTP SOAP request. Every operation has three entry points. A
' blocking function passes its arguments to Invoke and casts the first returned value. Two Async
' overloads start the same request through InvokeAsync with a completion callback that is created
' once and then reused. A private handler turns the completion data into that operation's own
' event args and raises the public event. The class also keeps state shared by all operations: the
' endpoint Url, which the constructor reads from application settings, and a flag that decides
' whether moving Url away from a localhost address at port 1024 or above also turns default
' credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ALTS
    
    ''' <summary>
    ''' WebServiceBinding names the binding Service1Soap, and the base protocol class reads it
    ''' together with each method's SoapDocumentMethod attribute to build requests.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory "code"
    ''' makes the IDE open the file as code instead of in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9031"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these callback fields stays Nothing until its Async overload first runs. After
        ''' that the same delegate is passed to every later InvokeAsync call for that operation, so
        ''' no new delegate is allocated per call.
        ''' </summary>
        Private UpdateAttandanceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReverseLeaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLeaveCreditsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateEducatorMovementOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateEducatorInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEducatorInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadLTSMOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadLTSMOrdersSupplementaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadLTSMStationeryOrdersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadLTSMInventoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSupplementaryOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteStationeryOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True means UseDefaultCredentials was assigned deliberately, or that the endpoint did not
        ''' start on localhost. In either case the Url setter leaves credentials alone. False means
        ''' credentials were switched on only because the initial URL was local, so moving to a
        ''' non-local URL may switch them off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint before deciding credentials, because the local check reads the URL
        ''' that was just assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This goes through the shadowed Url setter. The flag is still False here, so that
            ' setter's credential logic depends only on what MyBase.Url held before this
            ' assignment.
            Me.Url = My.MySettings.Default.SAMSCheckToolTORBETIX_ALTS_Service1
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect. That is why the
                ' next line must run after this one.
                Me.UseDefaultCredentials = true
                ' Resets the flag that the previous line set. If this ran first, or were removed,
                ' the flag would stay True, and a later move to a remote Url would keep sending
                ' default credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local start the flag is True, so later Url changes never touch
                ' UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property by name only. Code that holds this object as a
        ''' SoapHttpClientProtocol or WebClientProtocol reference calls the base setter directly and
        ''' skips the credential check below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False. A later
                    ' move back to a local URL therefore does not turn credentials on again; only
                    ' the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned last, so the checks above compare the previous URL with the incoming
                ' one.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment marks credentials as chosen by the caller, even one that repeats the
        ''' current value. After that, the Url setter never changes them again.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event fires once per finished Async call of its operation, whether it succeeded,
        ''' failed or was cancelled. InvokeAsync posts completion through the SynchronizationContext
        ''' captured when the call began, so in a UI application handlers run on the thread that
        ''' started the call.
        ''' </summary>
        Public Event UpdateAttandanceCompleted As UpdateAttandanceCompletedEventHandler
        
        Public Event ReverseLeaveCompleted As ReverseLeaveCompletedEventHandler
        
        Public Event GetLeaveCreditsCompleted As GetLeaveCreditsCompletedEventHandler
        
        Public Event UpdateEducatorMovementCompleted As UpdateEducatorMovementCompletedEventHandler
        
        Public Event UpdateEducatorInfoCompleted As UpdateEducatorInfoCompletedEventHandler
        
        Public Event GetEducatorInfoCompleted As GetEducatorInfoCompletedEventHandler
        
        Public Event UploadLTSMOrdersCompleted As UploadLTSMOrdersCompletedEventHandler
        
        Public Event UploadLTSMOrdersSupplementaryCompleted As UploadLTSMOrdersSupplementaryCompletedEventHandler
        
        Public Event UploadLTSMStationeryOrdersCompleted As UploadLTSMStationeryOrdersCompletedEventHandler
        
        Public Event UploadLTSMInventoryCompleted As UploadLTSMInventoryCompletedEventHandler
        
        Public Event DeleteOrderCompleted As DeleteOrderCompletedEventHandler
        
        Public Event DeleteSupplementaryOrderCompleted As DeleteSupplementaryOrderCompletedEventHandler
        
        Public Event DeleteStationeryOrderCompleted As DeleteStationeryOrderCompletedEventHandler
        
        Public Event UploadFileCompleted As UploadFileCompletedEventHandler
        
        ''' <summary>
        ''' With literal, wrapped document style, each parameter is sent as a child element named
        ''' after the parameter, inside a wrapper element named after the operation. Renaming a
        ''' parameter or changing the action string or namespace changes the message the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAttandance", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAttandance(ByVal ds1 As System.Data.DataSet, ByVal ds2 As System.Data.DataSet, ByVal strEmisNo As String, ByVal strDate As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly, spelling included. The argument array must follow the
            ' declared parameter order. A SOAP fault from the server surfaces here as a thrown
            ' SoapException, and the call blocks until the response arrives.
            Dim results() As Object = Me.Invoke("UpdateAttandance", New Object() {ds1, ds2, strEmisNo, strDate})
            ' results(0) holds the deserialized return element. A missing or nil DataSet comes
            ' back as Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub UpdateAttandanceAsync(ByVal ds1 As System.Data.DataSet, ByVal ds2 As System.Data.DataSet, ByVal strEmisNo As String, ByVal strDate As String)
            Me.UpdateAttandanceAsync(ds1, ds2, strEmisNo, strDate, Nothing)
        End Sub
        
        Public Overloads Sub UpdateAttandanceAsync(ByVal ds1 As System.Data.DataSet, ByVal ds2 As System.Data.DataSet, ByVal strEmisNo As String, ByVal strDate As String, ByVal userState As Object)
            ' The callback is created lazily and kept. Any later calls for this operation share
            ' it, and it tells them apart by the userState carried in the completion args.
            If (Me.UpdateAttandanceOperationCompleted Is Nothing) Then
                Me.UpdateAttandanceOperationCompleted = AddressOf Me.OnUpdateAttandanceOperationCompleted
            End If
            ' Returns at once. The outcome arrives only through
            ' OnUpdateAttandanceOperationCompleted and then the UpdateAttandanceCompleted event.
            Me.InvokeAsync("UpdateAttandance", New Object() {ds1, ds2, strEmisNo, strDate}, Me.UpdateAttandanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's InvokeCompletedEventArgs as a plain Object. The callback
        ''' delegate type makes the CType below necessary.
        ''' </summary>
        Private Sub OnUpdateAttandanceOperationCompleted(ByVal arg As Object)
            ' UpdateAttandanceCompletedEvent is the delegate field Visual Basic creates for the
            ' event. When nothing is subscribed, the result, any error and the cancellation state
            ' are all dropped without notice.
            If (Not (Me.UpdateAttandanceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the raw results array together with Error, Cancelled and UserState, so
                ' subscribers can pair each completion with the call that started it.
                RaiseEvent UpdateAttandanceCompleted(Me, New UpdateAttandanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReverseLeave sends two strings and expects an integer result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReverseLeave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReverseLeave(ByVal strAppID As String, ByVal strComment As String) As Integer
            Dim results() As Object = Me.Invoke("ReverseLeave", New Object() {strAppID, strComment})
            ' The Integer conversion runs under Option Strict Off. A Nothing result converts to 0,
            ' so a missing value cannot be told apart from a real zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ReverseLeaveAsync(ByVal strAppID As String, ByVal strComment As String)
            Me.ReverseLeaveAsync(strAppID, strComment, Nothing)
        End Sub
        
        Public Overloads Sub ReverseLeaveAsync(ByVal strAppID As String, ByVal strComment As String, ByVal userState As Object)
            If (Me.ReverseLeaveOperationCompleted Is Nothing) Then
                Me.ReverseLeaveOperationCompleted = AddressOf Me.OnReverseLeaveOperationCompleted
            End If
            ' strAppID and strComment go into the array in declared order, matching the element
            ' order fixed by the method attribute.
            Me.InvokeAsync("ReverseLeave", New Object() {strAppID, strComment}, Me.ReverseLeaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnReverseLeaveOperationCompleted(ByVal arg As Object)
            ' The ReverseLeave completion handler does nothing unless a handler is subscribed.
            If (Not (Me.ReverseLeaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReverseLeaveCompleted(Me, New ReverseLeaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeaveCredits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLeaveCredits(ByVal strEmisNo As String) As System.Data.DataSet
            ' Sends only the strEmisNo string and returns the DataSet from the response, or
            ' Nothing if none came back.
            Dim results() As Object = Me.Invoke("GetLeaveCredits", New Object() {strEmisNo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetLeaveCreditsAsync(ByVal strEmisNo As String)
            Me.GetLeaveCreditsAsync(strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub GetLeaveCreditsAsync(ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.GetLeaveCreditsOperationCompleted Is Nothing) Then
                Me.GetLeaveCreditsOperationCompleted = AddressOf Me.OnGetLeaveCreditsOperationCompleted
            End If
            ' The asynchronous form queues the same single-argument request, and its result later
            ' appears in GetLeaveCreditsCompletedEventArgs.
            Me.InvokeAsync("GetLeaveCredits", New Object() {strEmisNo}, Me.GetLeaveCreditsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLeaveCreditsOperationCompleted(ByVal arg As Object)
            ' With no subscriber to GetLeaveCreditsCompleted, the DataSet produced by an
            ' asynchronous call is discarded.
            If (Not (Me.GetLeaveCreditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLeaveCreditsCompleted(Me, New GetLeaveCreditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateEducatorMovement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateEducatorMovement(ByVal strPersalNo As String, ByVal strMovDate As String, ByVal strMovReason As String, ByVal strEmisNo As String) As Integer
            ' Movement date and reason are sent exactly as the caller formatted them. No date
            ' parsing or validation happens on this side.
            Dim results() As Object = Me.Invoke("UpdateEducatorMovement", New Object() {strPersalNo, strMovDate, strMovReason, strEmisNo})
            ' Same conversion rule as ReverseLeave: a missing integer becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateEducatorMovementAsync(ByVal strPersalNo As String, ByVal strMovDate As String, ByVal strMovReason As String, ByVal strEmisNo As String)
            Me.UpdateEducatorMovementAsync(strPersalNo, strMovDate, strMovReason, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UpdateEducatorMovementAsync(ByVal strPersalNo As String, ByVal strMovDate As String, ByVal strMovReason As String, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UpdateEducatorMovementOperationCompleted Is Nothing) Then
                Me.UpdateEducatorMovementOperationCompleted = AddressOf Me.OnUpdateEducatorMovementOperationCompleted
            End If
            ' The array order here, strPersalNo, strMovDate, strMovReason, strEmisNo, must stay in
            ' step with the synchronous form and the parameter list.
            Me.InvokeAsync("UpdateEducatorMovement", New Object() {strPersalNo, strMovDate, strMovReason, strEmisNo}, Me.UpdateEducatorMovementOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateEducatorMovementOperationCompleted(ByVal arg As Object)
            ' The completion is raised only for subscribed handlers, as with the other operations.
            If (Not (Me.UpdateEducatorMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateEducatorMovementCompleted(Me, New UpdateEducatorMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateEducatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateEducatorInfo(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String) As Integer
            ' The whole DataSet is serialized into the request body, so request size grows with
            ' the number of rows sent.
            Dim results() As Object = Me.Invoke("UpdateEducatorInfo", New Object() {ds, strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UpdateEducatorInfoAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String)
            Me.UpdateEducatorInfoAsync(ds, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UpdateEducatorInfoAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UpdateEducatorInfoOperationCompleted Is Nothing) Then
                Me.UpdateEducatorInfoOperationCompleted = AddressOf Me.OnUpdateEducatorInfoOperationCompleted
            End If
            ' The DataSet reference is handed to InvokeAsync, which serializes it later on another
            ' thread. Changing the DataSet before completion can affect what is sent.
            Me.InvokeAsync("UpdateEducatorInfo", New Object() {ds, strEmisNo}, Me.UpdateEducatorInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateEducatorInfoOperationCompleted(ByVal arg As Object)
            ' Completion for UpdateEducatorInfo follows the same subscriber check.
            If (Not (Me.UpdateEducatorInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateEducatorInfoCompleted(Me, New UpdateEducatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEducatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEducatorInfo(ByVal strEmisNo As String) As System.Data.DataSet
            ' A blocking fetch keyed on strEmisNo. The returned DataSet is deserialized from the
            ' response XML.
            Dim results() As Object = Me.Invoke("GetEducatorInfo", New Object() {strEmisNo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEducatorInfoAsync(ByVal strEmisNo As String)
            Me.GetEducatorInfoAsync(strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub GetEducatorInfoAsync(ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.GetEducatorInfoOperationCompleted Is Nothing) Then
                Me.GetEducatorInfoOperationCompleted = AddressOf Me.OnGetEducatorInfoOperationCompleted
            End If
            ' The asynchronous fetch of educator information returns its DataSet through
            ' GetEducatorInfoCompleted.
            Me.InvokeAsync("GetEducatorInfo", New Object() {strEmisNo}, Me.GetEducatorInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEducatorInfoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, asynchronous fetch results are discarded.
            If (Not (Me.GetEducatorInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEducatorInfoCompleted(Me, New GetEducatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadLTSMOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadLTSMOrders(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String) As Integer
            ' Uploads a DataSet of orders for one strEmisNo and returns the server's integer
            ' reply, which becomes 0 if absent.
            Dim results() As Object = Me.Invoke("UploadLTSMOrders", New Object() {ds, strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UploadLTSMOrdersAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String)
            Me.UploadLTSMOrdersAsync(ds, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UploadLTSMOrdersAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UploadLTSMOrdersOperationCompleted Is Nothing) Then
                Me.UploadLTSMOrdersOperationCompleted = AddressOf Me.OnUploadLTSMOrdersOperationCompleted
            End If
            ' The orders upload queues the DataSet and key without blocking.
            Me.InvokeAsync("UploadLTSMOrders", New Object() {ds, strEmisNo}, Me.UploadLTSMOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUploadLTSMOrdersOperationCompleted(ByVal arg As Object)
            ' The UploadLTSMOrders completion handler checks for subscribers before building event
            ' args.
            If (Not (Me.UploadLTSMOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadLTSMOrdersCompleted(Me, New UploadLTSMOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadLTSMOrdersSupplementary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadLTSMOrdersSupplementary(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String) As Integer
            ' Same shape as UploadLTSMOrders, but under its own action, so the server handles it
            ' as a separate operation.
            Dim results() As Object = Me.Invoke("UploadLTSMOrdersSupplementary", New Object() {ds, strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UploadLTSMOrdersSupplementaryAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String)
            Me.UploadLTSMOrdersSupplementaryAsync(ds, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UploadLTSMOrdersSupplementaryAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UploadLTSMOrdersSupplementaryOperationCompleted Is Nothing) Then
                Me.UploadLTSMOrdersSupplementaryOperationCompleted = AddressOf Me.OnUploadLTSMOrdersSupplementaryOperationCompleted
            End If
            ' The supplementary upload has its own callback field and completion event, separate
            ' from the regular orders upload.
            Me.InvokeAsync("UploadLTSMOrdersSupplementary", New Object() {ds, strEmisNo}, Me.UploadLTSMOrdersSupplementaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnUploadLTSMOrdersSupplementaryOperationCompleted(ByVal arg As Object)
            ' The completion for the supplementary upload is raised only if handlers are attached.
            If (Not (Me.UploadLTSMOrdersSupplementaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadLTSMOrdersSupplementaryCompleted(Me, New UploadLTSMOrdersSupplementaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadLTSMStationeryOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadLTSMStationeryOrders(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String) As Integer
            ' The stationery upload is a third variant with the same DataSet and key parameters
            ' and an Integer result.
            Dim results() As Object = Me.Invoke("UploadLTSMStationeryOrders", New Object() {ds, strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UploadLTSMStationeryOrdersAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String)
            Me.UploadLTSMStationeryOrdersAsync(ds, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UploadLTSMStationeryOrdersAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UploadLTSMStationeryOrdersOperationCompleted Is Nothing) Then
                Me.UploadLTSMStationeryOrdersOperationCompleted = AddressOf Me.OnUploadLTSMStationeryOrdersOperationCompleted
            End If
            ' The stationery upload is queued on its own callback, so its completions never reach
            ' the other upload events.
            Me.InvokeAsync("UploadLTSMStationeryOrders", New Object() {ds, strEmisNo}, Me.UploadLTSMStationeryOrdersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUploadLTSMStationeryOrdersOperationCompleted(ByVal arg As Object)
            ' The stationery completion follows the same subscriber check as the other operations.
            If (Not (Me.UploadLTSMStationeryOrdersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadLTSMStationeryOrdersCompleted(Me, New UploadLTSMStationeryOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadLTSMInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadLTSMInventory(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String) As Integer
            ' The inventory upload also sends a DataSet plus strEmisNo and converts the reply to
            ' Integer.
            Dim results() As Object = Me.Invoke("UploadLTSMInventory", New Object() {ds, strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub UploadLTSMInventoryAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String)
            Me.UploadLTSMInventoryAsync(ds, strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub UploadLTSMInventoryAsync(ByVal ds As System.Data.DataSet, ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.UploadLTSMInventoryOperationCompleted Is Nothing) Then
                Me.UploadLTSMInventoryOperationCompleted = AddressOf Me.OnUploadLTSMInventoryOperationCompleted
            End If
            ' The inventory upload is queued asynchronously through its lazily created callback.
            Me.InvokeAsync("UploadLTSMInventory", New Object() {ds, strEmisNo}, Me.UploadLTSMInventoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnUploadLTSMInventoryOperationCompleted(ByVal arg As Object)
            ' Inventory completions are dropped when nothing is subscribed.
            If (Not (Me.UploadLTSMInventoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadLTSMInventoryCompleted(Me, New UploadLTSMInventoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteOrder(ByVal strEmisNo As String) As Integer
            ' Sends only strEmisNo. The returned integer is whatever the server reports, or 0 if
            ' the element is missing.
            Dim results() As Object = Me.Invoke("DeleteOrder", New Object() {strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteOrderAsync(ByVal strEmisNo As String)
            Me.DeleteOrderAsync(strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub DeleteOrderAsync(ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.DeleteOrderOperationCompleted Is Nothing) Then
                Me.DeleteOrderOperationCompleted = AddressOf Me.OnDeleteOrderOperationCompleted
            End If
            ' The asynchronous order deletion returns at once, and its integer result arrives
            ' later through DeleteOrderCompleted.
            Me.InvokeAsync("DeleteOrder", New Object() {strEmisNo}, Me.DeleteOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteOrderOperationCompleted(ByVal arg As Object)
            ' Order deletion completions reach only subscribed handlers.
            If (Not (Me.DeleteOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteOrderCompleted(Me, New DeleteOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteSupplementaryOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSupplementaryOrder(ByVal strEmisNo As String) As Integer
            ' The supplementary deletion has the same shape as DeleteOrder but a separate SOAP
            ' action.
            Dim results() As Object = Me.Invoke("DeleteSupplementaryOrder", New Object() {strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteSupplementaryOrderAsync(ByVal strEmisNo As String)
            Me.DeleteSupplementaryOrderAsync(strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSupplementaryOrderAsync(ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.DeleteSupplementaryOrderOperationCompleted Is Nothing) Then
                Me.DeleteSupplementaryOrderOperationCompleted = AddressOf Me.OnDeleteSupplementaryOrderOperationCompleted
            End If
            ' The supplementary deletion is queued with its own callback field.
            Me.InvokeAsync("DeleteSupplementaryOrder", New Object() {strEmisNo}, Me.DeleteSupplementaryOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSupplementaryOrderOperationCompleted(ByVal arg As Object)
            ' The supplementary deletion completion is raised only when subscribed.
            If (Not (Me.DeleteSupplementaryOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSupplementaryOrderCompleted(Me, New DeleteSupplementaryOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteStationeryOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteStationeryOrder(ByVal strEmisNo As String) As Integer
            ' Stationery order deletion is keyed on strEmisNo alone, with an integer reply.
            Dim results() As Object = Me.Invoke("DeleteStationeryOrder", New Object() {strEmisNo})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub DeleteStationeryOrderAsync(ByVal strEmisNo As String)
            Me.DeleteStationeryOrderAsync(strEmisNo, Nothing)
        End Sub
        
        Public Overloads Sub DeleteStationeryOrderAsync(ByVal strEmisNo As String, ByVal userState As Object)
            If (Me.DeleteStationeryOrderOperationCompleted Is Nothing) Then
                Me.DeleteStationeryOrderOperationCompleted = AddressOf Me.OnDeleteStationeryOrderOperationCompleted
            End If
            ' The stationery deletion is queued asynchronously, and its result goes to
            ' DeleteStationeryOrderCompleted.
            Me.InvokeAsync("DeleteStationeryOrder", New Object() {strEmisNo}, Me.DeleteStationeryOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteStationeryOrderOperationCompleted(ByVal arg As Object)
            ' The stationery deletion completion is raised only for subscribed handlers.
            If (Not (Me.DeleteStationeryOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteStationeryOrderCompleted(Me, New DeleteStationeryOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary setting sends the byte array as base64 text inside one XML element. The
        ''' whole file is encoded in memory within the request, which grows its size by about a
        ''' third.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadFile(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String) As String
            Dim results() As Object = Me.Invoke("UploadFile", New Object() {f, fileName})
            ' The reply is a string. A missing or nil element becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UploadFileAsync(ByVal f() As Byte, ByVal fileName As String)
            Me.UploadFileAsync(f, fileName, Nothing)
        End Sub
        
        Public Overloads Sub UploadFileAsync(ByVal f() As Byte, ByVal fileName As String, ByVal userState As Object)
            If (Me.UploadFileOperationCompleted Is Nothing) Then
                Me.UploadFileOperationCompleted = AddressOf Me.OnUploadFileOperationCompleted
            End If
            ' The byte array reference is kept until InvokeAsync serializes it, so the caller
            ' should not change the buffer before completion.
            Me.InvokeAsync("UploadFile", New Object() {f, fileName}, Me.UploadFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnUploadFileOperationCompleted(ByVal arg As Object)
            ' The UploadFile completion handler applies the same subscriber check and then wraps
            ' the string result.
            If (Not (Me.UploadFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UploadFileCompleted(Me, New UploadFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call that was started with this same userState object. Its
        ''' completion is then reported with Cancelled set, but only when a handler is subscribed.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a localhost endpoint on port 1024 or above. The
        ''' constructor and the Url setter use it to drive the default credentials behaviour.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or empty input returns False before System.Uri is asked to parse it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException, which
            ' then surfaces from the class constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
