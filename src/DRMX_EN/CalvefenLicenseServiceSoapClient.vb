Namespace DRMX_EN
    
    ''' <summary>
    ''' Client for the licensing service's SOAP contract. Each operation has four members: a
    ''' message-contract overload and its Async twin, both hidden from IntelliSense, plus flattened
    ''' overloads that build the request body from separate arguments. As a ClientBase, a
    ''' communication failure leaves the instance Faulted, and later calls through it fail until a
    ''' new instance is created.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CalvefenLicenseServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap)
        Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract. ClientBase throws if the
        ''' configuration has no such endpoint, or has several and none is named.
        ''' </summary>
        Public Sub New()
            ' The base constructor only prepares the channel factory from configuration. No
            ' connection is made here, so an unreachable host is first noticed when an operation
            ' reaches Channel, not at New.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match the name of an endpoint element configured for this contract;
        ''' binding and address both come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Because the name picks one endpoint element, this form still works when several
            ' endpoints for the contract are configured. That is the case in which the
            ' parameterless constructor throws.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string replaces the configured address while binding and behaviors still come from
        ''' the named element. A string that is not a valid URI throws when the client is created.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' One configured binding can reach different hosts this way: each instance carries its
            ' own address, while every other endpoint setting is still shared through the named
            ' element.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can also carry identity and headers that
        ''' the string form cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Prefer this form over the string form when the address needs an identity or headers.
            ' The configured element still supplies the binding and behaviors.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file. The caller's binding supplies every timeout, quota and
        ''' security setting, so defaults apply to anything not set on it.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' With no configuration element, credentials and other endpoint behaviors must be set
            ' on the instance, for example through ClientCredentials or Endpoint. Do this before
            ' the first operation opens the channel.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The message-contract overloads go straight to the channel. They are marked Advanced so
        ''' that editors offer the flattened overloads first; both forms reach the same channel
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserLogin
            ' Channel is the base class's typed proxy for the contract. The call blocks until the
            ' reply arrives or the binding's send timeout runs out. A communication error or an
            ' error reply is thrown from here, and the flattened overload passes it on to its
            ' caller without catching it.
            Return MyBase.Channel.UserLogin(request)
        End Function
        
        ''' <summary>
        ''' The user's UserName and Password come before the admin's AdminEmail and
        ''' WebServiceAuthStr, the reverse of most operations here. The reply is a String returned
        ''' without parsing.
        ''' </summary>
        Public Function UserLogin(ByVal UserName As String, ByVal Password As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' Each call builds its own request and body, so nothing from an earlier call is
            ' reused. Besides its channel, the client keeps no per-call state between operations.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequestBody
            ' UserName and Password are copied into the body with no trimming, empty check or null
            ' check. A Nothing argument is placed in the body as Nothing.
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            ' The admin credentials travel even on this user-level request. Every flattened
            ' operation here except aLogin sends WebServiceAuthStr, or AuthStr, alongside its
            ' data.
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Calling through the interface cast routes the flattened overload into the
            ' message-contract implementation above, so there is a single path to the channel for
            ' each operation.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserLogin(inValue)
            ' Only UserLoginResult is handed back; the rest of the response is dropped.
            ' retVal.Body is read without a check, so a response that arrived with no body object
            ' raises NullReferenceException here rather than returning Nothing.
            Return retVal.Body.UserLoginResult
        End Function
        
        ''' <summary>
        ''' Task form of the message-contract call. The returned task is the channel's own: nothing
        ''' here awaits it, adds a continuation or unwraps the body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserLoginAsync
            ' Control goes back to the caller as soon as the channel hands over the task. The
            ' UserLoginResponse becomes available only when that task completes.
            Return MyBase.Channel.UserLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response message; the login reply is Body.UserLoginResult of the
        ''' completed task.
        ''' </summary>
        Public Function UserLoginAsync(ByVal UserName As String, ByVal Password As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse)
            ' The async form builds the same request object as the blocking UserLogin, so both
            ' send the same four fields. Only the way the reply is delivered differs.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequestBody
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The task is returned without being awaited. Because the body was filled before this
            ' call, changing the caller's variables afterwards cannot change what is sent.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Use this overload when you already hold a CheckUserExistsRequest, or when you want the
        ''' whole CheckUserExistsResponse instead of the unwrapped string. The request reaches the
        ''' channel without any check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserExists(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserExists
            ' Like every message-contract overload here, this is a single call on Channel. Nothing
            ' is logged, retried or caught on the way.
            Return MyBase.Channel.CheckUserExists(request)
        End Function
        
        ''' <summary>
        ''' UserName comes first and the admin credentials last, as in UserLogin. The String reply
        ''' is passed through unchanged for the caller to interpret.
        ''' </summary>
        Public Function CheckUserExists(ByVal UserName As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' The CheckUserExists body carries no password, only the user name and the admin
            ' credentials.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequestBody
            ' UserName is sent exactly as given. No trimming or case change happens on this side,
            ' so two spellings of one name reach the service as two different values.
            inValue.Body.UserName = UserName
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' If this exchange throws, no result exists yet. The exception passes to the caller
            ' unchanged.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserExists(inValue)
            ' The reply string is returned as the service sent it. Nothing here turns Nothing into
            ' an empty string, or the reverse, so callers should allow for both.
            Return retVal.Body.CheckUserExistsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form. Its task completes with the whole
        ''' CheckUserExistsResponse, the same object the flattened async overload below leaves for
        ''' the caller to unwrap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserExistsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserExistsAsync
            Return MyBase.Channel.CheckUserExistsAsync(request)
        End Function
        
        ''' <summary>
        ''' The existence reply is read from Body.CheckUserExistsResult once the task completes.
        ''' </summary>
        Public Function CheckUserExistsAsync(ByVal UserName As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse)
            ' This builds the same three-field body as the blocking CheckUserExists. Editing one
            ' of the two overloads without the other would make the sync and async paths send
            ' different requests.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequestBody
            inValue.Body.UserName = UserName
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The channel's task is passed straight back. A caller that never awaits or inspects
            ' it never observes a failed exchange.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserExistsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract form of UserLoginBySQuestion. A prepared request goes to the channel
        ''' untouched, so any field left unset in it is sent unset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserLoginBySQuestion(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserLoginBySQuestion
            Return MyBase.Channel.UserLoginBySQuestion(request)
        End Function
        
        ''' <summary>
        ''' Six String arguments: UserName, Email, SQuestion and SAnswer, then the admin's
        ''' AdminEmail and WebServiceAuthStr. Swapping SQuestion and SAnswer compiles and sends the
        ''' wrong values.
        ''' </summary>
        Public Function UserLoginBySQuestion(ByVal UserName As String, ByVal Email As String, ByVal SQuestion As String, ByVal SAnswer As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' All six fields of the new body are filled below, and none is left at its default.
            ' Whatever the caller passes, Nothing included, is what the request holds.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequestBody
            ' Both UserName and Email go into this request. Neither is checked against the other
            ' on this side.
            inValue.Body.UserName = UserName
            inValue.Body.Email = Email
            ' SQuestion and SAnswer are copied verbatim, with no trimming or case folding before
            ' they are sent.
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The blocking exchange happens here, and the calling thread waits until it returns.
            ' That wait is felt directly when the call is made from a UI thread.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserLoginBySQuestion(inValue)
            ' Only the login result string is kept; the caller gets nothing else from the
            ' response.
            Return retVal.Body.UserLoginBySQuestionResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UserLoginBySQuestion. Its result is the full
        ''' UserLoginBySQuestionResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserLoginBySQuestionAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserLoginBySQuestionAsync
            Return MyBase.Channel.UserLoginBySQuestionAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UserLoginBySQuestionResult of the completed response.
        ''' </summary>
        Public Function UserLoginBySQuestionAsync(ByVal UserName As String, ByVal Email As String, ByVal SQuestion As String, ByVal SAnswer As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse)
            ' The async overload copies the same six values, in the same order, as the blocking
            ' one.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequestBody
            inValue.Body.UserName = UserName
            inValue.Body.Email = Email
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Nothing in this method waits for the reply. The request is complete only when the
            ' returned task completes.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserLoginBySQuestionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetUserDetails. It returns the whole response, whose body holds the
        ''' UserDetails object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserDetails
            Return MyBase.Channel.GetUserDetails(request)
        End Function
        
        ''' <summary>
        ''' Admin credentials come first and UserLoginName last, the usual order from here on. The
        ''' reply is a typed UserDetails object rather than text.
        ''' </summary>
        Public Function GetUserDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserDetails
            ' Only three fields are sent: the admin credentials and the login name. No password
            ' for the looked-up user is part of the request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' UserLoginName is sent as given. Nothing or an empty string goes out unchanged, and
            ' the service alone decides what comes back for it.
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserDetails(inValue)
            ' The UserDetails object is returned with no null check. Callers that read its members
            ' should first test it for Nothing.
            Return retVal.Body.GetUserDetailsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetUserDetails. The task's result is the
        ''' GetUserDetailsResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserDetailsAsync
            Return MyBase.Channel.GetUserDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The completed task's Body.GetUserDetailsResult holds the UserDetails object.
        ''' </summary>
        Public Function GetUserDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse)
            ' The body is filled before any task exists, exactly as in the blocking overload.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' This returns the pending task. The UserDetails object is reachable only after the
            ' task completes.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetUserDetailsByUserID. The request passes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserDetailsByUserID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserDetailsByUserID
            Return MyBase.Channel.GetUserDetailsByUserID(request)
        End Function
        
        ''' <summary>
        ''' UserID is passed as String even though it names an ID; the text is sent as is.
        ''' </summary>
        Public Function GetUserDetailsByUserID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserID As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserDetails
            ' Same shape as GetUserDetails, except that the last field is UserID instead of
            ' UserLoginName.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' UserID goes out as the caller's text. A numeric ID must be formatted to String by
            ' the caller, and leading zeros or spaces are kept exactly as typed.
            inValue.Body.UserID = UserID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserDetailsByUserID(inValue)
            ' Returns the same UserDetails type as GetUserDetails, so both lookups can feed the
            ' same caller code; no null check is made.
            Return retVal.Body.GetUserDetailsByUserIDResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetUserDetailsByUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserDetailsByUserIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserDetailsByUserIDAsync
            Return MyBase.Channel.GetUserDetailsByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The UserDetails object is at Body.GetUserDetailsByUserIDResult.
        ''' </summary>
        Public Function GetUserDetailsByUserIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserID As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse)
            ' The async overload copies the same three values as the blocking one into a new
            ' request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserID = UserID
            ' The task's result is the response, not the UserDetails object.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserDetailsByUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetReportDetails. A prepared request needs only its two credential
        ''' fields set, since the body has no others.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetReportDetails
            Return MyBase.Channel.GetReportDetails(request)
        End Function
        
        ''' <summary>
        ''' Only the admin credentials are sent; no user or date range narrows the request. The
        ''' reply is a typed ReportDetails object.
        ''' </summary>
        Public Function GetReportDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ReportDetails
            ' With only two body fields, nothing in this request selects a user, group or period.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetReportDetails(inValue)
            ' The ReportDetails object is returned without a null check, like the other typed
            ' results here.
            Return retVal.Body.GetReportDetailsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetReportDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetReportDetailsAsync
            Return MyBase.Channel.GetReportDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The completed response exposes the ReportDetails object as Body.GetReportDetailsResult.
        ''' </summary>
        Public Function GetReportDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse)
            ' The async overload builds the same two-field body as the blocking form.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Nothing here touches the response; the task is passed on as the channel produced it.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetReportDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract DeleteUser. A prepared request goes out unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUser
            Return MyBase.Channel.DeleteUser(request)
        End Function
        
        ''' <summary>
        ''' The user is named by UserLoginName, not by ID or email. The String reply is returned
        ''' unchanged.
        ''' </summary>
        Public Function DeleteUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            ' Nothing on this side asks for confirmation or checks that the user exists before the
            ' delete request is sent. A caller that wants that check calls CheckUserExists first.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The login name is sent verbatim, so a mistyped name reaches the service as typed.
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUser(inValue)
            ' The service's reply string is returned as is. Whether it reports success is for the
            ' caller to read.
            Return retVal.Body.DeleteUserResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of DeleteUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUserAsync
            Return MyBase.Channel.DeleteUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The deletion reply is at Body.DeleteUserResult.
        ''' </summary>
        Public Function DeleteUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse)
            ' Builds the same three-field request as the blocking DeleteUser.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' This only starts the exchange and returns the task. The request has not finished
            ' when the method returns.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract RevokeEndUserLicense. The IsRevoke text in a prepared request is sent
        ''' as it stands.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RevokeEndUserLicense(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RevokeEndUserLicense
            Return MyBase.Channel.RevokeEndUserLicense(request)
        End Function
        
        ''' <summary>
        ''' IsRevoke is a String, not a Boolean, so the accepted spellings are set by the service;
        ''' the text passed here is sent unchanged.
        ''' </summary>
        Public Function RevokeEndUserLicense(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal IsRevoke As String) As String
            ' Four fields: the two credentials, the user, and the IsRevoke text.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' A Boolean passed for IsRevoke is converted to "True" or "False" text, but only where
            ' implicit conversion is allowed. The resulting text is what the service receives.
            inValue.Body.IsRevoke = IsRevoke
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RevokeEndUserLicense(inValue)
            ' The service's reply string is returned unchanged.
            Return retVal.Body.RevokeEndUserLicenseResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of RevokeEndUserLicense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RevokeEndUserLicenseAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RevokeEndUserLicenseAsync
            Return MyBase.Channel.RevokeEndUserLicenseAsync(request)
        End Function
        
        ''' <summary>
        ''' IsRevoke is sent as given; the reply is Body.RevokeEndUserLicenseResult.
        ''' </summary>
        Public Function RevokeEndUserLicenseAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal IsRevoke As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse)
            ' The async overload copies the same four values as the blocking one.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.IsRevoke = IsRevoke
            ' The task goes back unawaited, so the revoke request is still in flight when this
            ' method returns.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RevokeEndUserLicenseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract CheckUserIsRevoked. It returns the whole response rather than just its
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserIsRevoked(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserIsRevoked
            Return MyBase.Channel.CheckUserIsRevoked(request)
        End Function
        
        ''' <summary>
        ''' The user is named by UserLoginName. The reply is a String, so any yes or no meaning must
        ''' be parsed by the caller.
        ''' </summary>
        Public Function CheckUserIsRevoked(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            ' This check names the user by UserLoginName with no license profile.
            ' CheckUserIsRevokedByLicenseProfileID adds the profile.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The login name is copied without change.
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserIsRevoked(inValue)
            ' The reply is returned as the service wrote it. No conversion to Boolean happens
            ' here.
            Return retVal.Body.CheckUserIsRevokedResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of CheckUserIsRevoked.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserIsRevokedAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserIsRevokedAsync
            Return MyBase.Channel.CheckUserIsRevokedAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.CheckUserIsRevokedResult.
        ''' </summary>
        Public Function CheckUserIsRevokedAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse)
            ' The async overload builds the same request as the blocking form.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' The channel's task is passed straight back to the caller.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserIsRevokedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract form of the profile-scoped revocation check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserIsRevokedByLicenseProfileID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserIsRevokedByLicenseProfileID
            Return MyBase.Channel.CheckUserIsRevokedByLicenseProfileID(request)
        End Function
        
        ''' <summary>
        ''' LicenseProfileID is Integer here, unlike the String ProfileID taken by the
        ''' license-issuing operations.
        ''' </summary>
        Public Function CheckUserIsRevokedByLicenseProfileID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal LicenseProfileID As Integer) As String
            ' Four fields, the last of them an Integer profile ID.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' LicenseProfileID is an Integer, so a variable never assigned sends 0, the Integer
            ' default, rather than an empty value.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserIsRevokedByLicenseProfileID(inValue)
            ' The reply string is returned as is.
            Return retVal.Body.CheckUserIsRevokedByLicenseProfileIDResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of CheckUserIsRevokedByLicenseProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.CheckUserIsRevokedByLicenseProfileIDAsync
            Return MyBase.Channel.CheckUserIsRevokedByLicenseProfileIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is Body.CheckUserIsRevokedByLicenseProfileIDResult.
        ''' </summary>
        Public Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse)
            ' The async overload builds the same four-field request, with the Integer ID copied as
            ' is.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).CheckUserIsRevokedByLicenseProfileIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract DeleteUserAllBind. A prepared request goes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUserAllBind(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUserAllBind
            Return MyBase.Channel.DeleteUserAllBind(request)
        End Function
        
        ''' <summary>
        ''' The user is named only by UserLoginName; the String reply is returned unchanged.
        ''' </summary>
        Public Function DeleteUserAllBind(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            ' Same three fields as DeleteUser but a different operation, so calling one in place
            ' of the other compiles and runs.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The login name is the only selector and is copied verbatim.
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUserAllBind(inValue)
            ' The service's reply string passes through unchanged.
            Return retVal.Body.DeleteUserAllBindResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of DeleteUserAllBind.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUserAllBindAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUserAllBindAsync
            Return MyBase.Channel.DeleteUserAllBindAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.DeleteUserAllBindResult.
        ''' </summary>
        Public Function DeleteUserAllBindAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse)
            ' The async overload builds the same three-field request as the blocking form.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' Returns the channel's task without waiting on it.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUserAllBindAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract form of getLicenseRemoteToTableWithVersionWithMac. Its response carries
        ''' both the result string and the Message element, so callers that want both without a
        ''' ByRef argument can use this overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getLicenseRemoteToTableWithVersionWithMac(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.getLicenseRemoteToTableWithVersionWithMac
            Return MyBase.Channel.getLicenseRemoteToTableWithVersionWithMac(request)
        End Function
        
        ''' <summary>
        ''' Fourteen arguments, thirteen of them ByVal String. Message, ninth, is the only ByRef
        ''' one, and Mac is last. ProfileID, RightsID and GroupID are Strings here even where other
        ''' operations use Integer IDs, so misordered arguments compile and reach the service.
        ''' </summary>
        Public Function getLicenseRemoteToTableWithVersionWithMac(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByRef Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String) As String
            ' Fourteen body fields are filled in parameter order. None is computed or defaulted on
            ' this side.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequestBody
            ' The credentials come first here, as in most operations, and are copied unchanged.
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' A caller holding Integer IDs converts them to String before calling. No numeric
            ' parsing of ProfileID happens on this side.
            inValue.Body.ProfileID = ProfileID
            ' ClientInfo is copied verbatim; its content is not read or checked here.
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            ' UserLoginName and UserFullName are adjacent Strings in separate fields. A swap
            ' between them would show up only in the service's data.
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            ' The caller's current Message goes out as request input, not only as an output slot.
            ' A value left in the variable from an earlier call is sent back to the service unless
            ' the caller clears it first.
            inValue.Body.Message = Message
            ' IP, Platform, ContentType, Version and Mac are plain text copied one by one. None of
            ' them is read from the running machine by this method, so the caller supplies every
            ' value.
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            ' Mac is the one field this operation has beyond getLicenseForHHMeet; every other
            ' field matches.
            inValue.Body.Mac = Mac
            ' The blocking exchange. If it throws, neither the return value nor the new Message is
            ' produced.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).getLicenseRemoteToTableWithVersionWithMac(inValue)
            ' Message is ByRef, so the caller's variable is overwritten here with the service's
            ' Message element. If the service sends none, the variable becomes Nothing. If the
            ' call above throws, this line never runs and the variable keeps the value it went in
            ' with.
            Message = retVal.Body.Message
            ' The result string is returned after Message has already been written back, so on
            ' success the caller sees both together.
            Return retVal.Body.getLicenseRemoteToTableWithVersionWithMacResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form. Its response holds the result string and the
        ''' returned Message side by side.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.getLicenseRemoteToTableWithVersionWithMacAsync
            Return MyBase.Channel.getLicenseRemoteToTableWithVersionWithMacAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, Message is taken ByVal here because the reply exists
        ''' only once the task completes. The service's Message must be read from the completed
        ''' response's Body.Message, next to Body.getLicenseRemoteToTableWithVersionWithMacResult.
        ''' </summary>
        Public Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse)
            ' All fourteen values, Message included, go into the request. The async form has no
            ' way to write a reply back into the caller's variable.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            ' Message is sent as input exactly as in the blocking form.
            inValue.Body.Message = Message
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            inValue.Body.Mac = Mac
            ' The task yields the whole response, and the caller reads both outputs from its body.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).getLicenseRemoteToTableWithVersionWithMacAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract getLicenseForHHMeet. Its response holds both the result and Message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getLicenseForHHMeet(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.getLicenseForHHMeet
            Return MyBase.Channel.getLicenseForHHMeet(request)
        End Function
        
        ''' <summary>
        ''' Same arguments as getLicenseRemoteToTableWithVersionWithMac without the trailing Mac, so
        ''' there are 13, with Message still ninth and ByRef.
        ''' </summary>
        Public Function getLicenseForHHMeet(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByRef Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String) As String
            ' Thirteen fields, filled in parameter order with no defaults.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID, RightsID and GroupID are text here too; no parsing happens before they
            ' are sent.
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            ' Message is sent with its incoming value before being replaced by the reply, so the
            ' ByRef variable is both an input and an output of this call.
            inValue.Body.Message = Message
            ' IP, Platform, ContentType and Version are copied as the caller gave them; nothing
            ' here reads them from the local machine.
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            ' Version is the last field; this request has no Mac.
            inValue.Body.Version = Version
            ' Blocks until the license reply arrives. On an exception, control leaves before
            ' Message is written back.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).getLicenseForHHMeet(inValue)
            ' The service's Message replaces whatever the caller passed in, as in
            ' getLicenseRemoteToTableWithVersionWithMac. The write-back happens only after a
            ' successful call, so on an exception the caller's variable is unchanged.
            Message = retVal.Body.Message
            ' The result is returned after Message has been updated.
            Return retVal.Body.getLicenseForHHMeetResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of getLicenseForHHMeet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getLicenseForHHMeetAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.getLicenseForHHMeetAsync
            Return MyBase.Channel.getLicenseForHHMeetAsync(request)
        End Function
        
        ''' <summary>
        ''' Message is ByVal here. The returned response carries the reply text in Body.Message, and
        ''' the license string in Body.getLicenseForHHMeetResult.
        ''' </summary>
        Public Function getLicenseForHHMeetAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse)
            ' The async overload copies the same thirteen values into a new request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            ' Message is sent as input here too, but the reply's Message is never copied anywhere
            ' by this method.
            inValue.Body.Message = Message
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            ' The task is returned unawaited; both outputs are in its response body.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).getLicenseForHHMeetAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetLicenseProfileDetails. The whole response exposes ProfileName and
        ''' YourProductID without ByRef arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLicenseProfileDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetLicenseProfileDetails
            Return MyBase.Channel.GetLicenseProfileDetails(request)
        End Function
        
        ''' <summary>
        ''' ProfileID is a String here. ProfileName and YourProductID are ByRef and come back filled
        ''' from the reply, while the method itself returns the status string.
        ''' </summary>
        Public Function GetLicenseProfileDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByRef ProfileName As String, ByRef YourProductID As String) As String
            ' The request carries five fields: the credentials, ProfileID, and the two values that
            ' also come back.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID is text; no numeric check is made before it is sent.
            inValue.Body.ProfileID = ProfileID
            ' The ByRef ProfileName and YourProductID go out with their current contents, so
            ' callers that only want the outputs usually pass empty variables.
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' The exchange runs here. Until it returns, ProfileName and YourProductID still hold
            ' the caller's originals.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetLicenseProfileDetails(inValue)
            ' ProfileName and YourProductID are written back from the reply, in that order, after
            ' the call returns. Their incoming values were also sent in the request. A failed call
            ' leaves both caller variables untouched.
            ProfileName = retVal.Body.ProfileName
            YourProductID = retVal.Body.YourProductID
            ' The status string is returned after both ByRef outputs are set. For example, a
            ' caller passing empty ProfileName and YourProductID variables gets the reply's two
            ' values in them and the status as the return value.
            Return retVal.Body.GetLicenseProfileDetailsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetLicenseProfileDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLicenseProfileDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetLicenseProfileDetailsAsync
            Return MyBase.Channel.GetLicenseProfileDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' ProfileName and YourProductID are ByVal in this form. The reply's values are read from
        ''' Body.ProfileName and Body.YourProductID of the completed response, not from the
        ''' arguments.
        ''' </summary>
        Public Function GetLicenseProfileDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse)
            ' The async overload builds the same five-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' The incoming ProfileName and YourProductID are sent as request values, as in the
            ' blocking form.
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' The caller's variables are never changed by this overload; only the returned
            ' response carries the service's values.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetLicenseProfileDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetPackagerEncryptedParams. The response carries the three encrypted
        ''' values and the status string together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPackagerEncryptedParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetPackagerEncryptedParams
            Return MyBase.Channel.GetPackagerEncryptedParams(request)
        End Function
        
        ''' <summary>
        ''' Input and Output are ByVal; the last three arguments are ByRef and carry the encrypted
        ''' values back.
        ''' </summary>
        Public Function GetPackagerEncryptedParams(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByRef ProfileEncryptedParam As String, ByRef enc_Input As String, ByRef enc_Output As String) As String
            ' Eight body fields: five plain inputs and three that also act as outputs.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' Input and Output are copied as text and not inspected here.
            inValue.Body.Input = Input
            inValue.Body.Output = Output
            ' ProfileEncryptedParam, enc_Input and enc_Output are sent with whatever the caller
            ' passed in before they are overwritten. Input and Output are plain ByVal inputs and
            ' are never written back.
            inValue.Body.ProfileEncryptedParam = ProfileEncryptedParam
            inValue.Body.enc_Input = enc_Input
            inValue.Body.enc_Output = enc_Output
            ' The only blocking step; all three write-backs below depend on its response.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetPackagerEncryptedParams(inValue)
            ' The three ByRef outputs are replaced one after another from the reply body. Because
            ' this runs only after the channel call returns, an exception leaves all three with
            ' their original values rather than a partial mix.
            ProfileEncryptedParam = retVal.Body.ProfileEncryptedParam
            enc_Input = retVal.Body.enc_Input
            enc_Output = retVal.Body.enc_Output
            ' Returns the status string once all three ByRef outputs hold the reply's values.
            Return retVal.Body.GetPackagerEncryptedParamsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetPackagerEncryptedParams.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPackagerEncryptedParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetPackagerEncryptedParamsAsync
            Return MyBase.Channel.GetPackagerEncryptedParamsAsync(request)
        End Function
        
        ''' <summary>
        ''' All three encrypted values are ByVal here. After the task completes they are found in
        ''' Body.ProfileEncryptedParam, Body.enc_Input and Body.enc_Output, and the status string is
        ''' in Body.GetPackagerEncryptedParamsResult.
        ''' </summary>
        Public Function GetPackagerEncryptedParamsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse)
            ' The async overload builds the same eight-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.Input = Input
            inValue.Body.Output = Output
            ' The three encrypted fields are sent with the caller's incoming text, as in the
            ' blocking form.
            inValue.Body.ProfileEncryptedParam = ProfileEncryptedParam
            inValue.Body.enc_Input = enc_Input
            inValue.Body.enc_Output = enc_Output
            ' No value is written back to the caller. All outputs are read from the returned
            ' task's response.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetPackagerEncryptedParamsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetLicenseProfileIDByEncryptID. The request passes through unchecked.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLicenseProfileIDByEncryptID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetLicenseProfileIDByEncryptID
            Return MyBase.Channel.GetLicenseProfileIDByEncryptID(request)
        End Function
        
        ''' <summary>
        ''' EncryptedProfileID and Pass are both Strings, so swapping them still compiles. The reply
        ''' is the String result, with no ByRef outputs.
        ''' </summary>
        Public Function GetLicenseProfileIDByEncryptID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String) As String
            ' Four fields: the credentials, EncryptedProfileID and Pass.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' EncryptedProfileID is sent exactly as received; nothing here decodes or transforms
            ' it.
            inValue.Body.EncryptedProfileID = EncryptedProfileID
            inValue.Body.Pass = Pass
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetLicenseProfileIDByEncryptID(inValue)
            ' The reply string is returned unchanged; any conversion of it is the caller's work.
            Return retVal.Body.GetLicenseProfileIDByEncryptIDResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetLicenseProfileIDByEncryptID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLicenseProfileIDByEncryptIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetLicenseProfileIDByEncryptIDAsync
            Return MyBase.Channel.GetLicenseProfileIDByEncryptIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.GetLicenseProfileIDByEncryptIDResult.
        ''' </summary>
        Public Function GetLicenseProfileIDByEncryptIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse)
            ' The async overload copies the same four values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.EncryptedProfileID = EncryptedProfileID
            inValue.Body.Pass = Pass
            ' Returns the task as the channel produced it.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetLicenseProfileIDByEncryptIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract DeleteLicenseProfile, with ProfileID as Integer in the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteLicenseProfile
            Return MyBase.Channel.DeleteLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' ProfileID is Integer here but String in GetLicenseProfileDetails, UpdateLicenseProfile
        ''' and GetPackagerParams. An identifier kept as text must be converted before calling this,
        ''' and the conversion throws if the text is not numeric.
        ''' </summary>
        Public Function DeleteLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer) As String
            ' Three fields; the Integer ProfileID is the only thing naming the profile.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' A ProfileID variable that was never assigned sends 0. No range check is made before
            ' the delete request leaves.
            inValue.Body.ProfileID = ProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteLicenseProfile(inValue)
            ' The service's reply string is returned unchanged.
            Return retVal.Body.DeleteLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of DeleteLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteLicenseProfileAsync
            Return MyBase.Channel.DeleteLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' ProfileID is Integer, as in the synchronous form; the reply is
        ''' Body.DeleteLicenseProfileResult.
        ''' </summary>
        Public Function DeleteLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddNewUser. Any of the 22 fields left unset in a prepared request is
        ''' sent unset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddNewUser
            Return MyBase.Channel.AddNewUser(request)
        End Function
        
        ''' <summary>
        ''' All 22 arguments are String, including Money, BindNumber, IsApproved and IsLockedOut.
        ''' The compiler therefore catches no misordering among them, and their text is sent
        ''' unchanged for the service to interpret.
        ''' </summary>
        Public Function AddNewUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal Money As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As String
            ' All 22 fields are filled from the arguments in declaration order; the body gets no
            ' defaults here.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is text here. A group ID from UpdateUserGroup or GetUserGroupDetails, where
            ' it is Integer, must be converted to String first.
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            ' No hashing or encoding of the password happens on this side; the text passed in is
            ' what goes into the request.
            inValue.Body.UserPassword = UserPassword
            inValue.Body.UserEmail = UserEmail
            inValue.Body.UserFullName = UserFullName
            inValue.Body.Title = Title
            inValue.Body.Company = Company
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.ZipCode = ZipCode
            inValue.Body.Phone = Phone
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.SecurityQuestion = SecurityQuestion
            inValue.Body.SecurityAnswer = SecurityAnswer
            ' IP is whatever text the caller passes; this method does not look up any local
            ' address.
            inValue.Body.IP = IP
            ' Money is text, for example "10.50". Decimal separators are not normalized, so the
            ' caller's culture formatting reaches the service unchanged.
            inValue.Body.Money = Money
            inValue.Body.BindNumber = BindNumber
            ' IsApproved and IsLockedOut are Strings, so a flag arrives as whatever text the
            ' caller produced for it.
            inValue.Body.IsApproved = IsApproved
            inValue.Body.IsLockedOut = IsLockedOut
            ' One blocking exchange adds the user. On an exception, no result string is returned.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddNewUser(inValue)
            ' The service's reply string is returned unchanged.
            Return retVal.Body.AddNewUserResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddNewUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddNewUserAsync
            Return MyBase.Channel.AddNewUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 22 String arguments as AddNewUser, in the same order; the reply is
        ''' Body.AddNewUserResult.
        ''' </summary>
        Public Function AddNewUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal Money As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse)
            ' The async overload copies the same 22 values into a new request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserPassword = UserPassword
            inValue.Body.UserEmail = UserEmail
            inValue.Body.UserFullName = UserFullName
            inValue.Body.Title = Title
            inValue.Body.Company = Company
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.ZipCode = ZipCode
            inValue.Body.Phone = Phone
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.SecurityQuestion = SecurityQuestion
            inValue.Body.SecurityAnswer = SecurityAnswer
            inValue.Body.IP = IP
            inValue.Body.Money = Money
            inValue.Body.BindNumber = BindNumber
            inValue.Body.IsApproved = IsApproved
            inValue.Body.IsLockedOut = IsLockedOut
            ' Returns the channel's task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddNewUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateUser; its body has no Money field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUser
            Return MyBase.Channel.UpdateUser(request)
        End Function
        
        ''' <summary>
        ''' UpdateUser takes 21 arguments and AddNewUser takes 22, because UpdateUser has no Money.
        ''' Argument 19 is Money in AddNewUser but BindNumber here. A call adapted from AddNewUser
        ''' by dropping the wrong argument shifts every later String by one place without a compile
        ''' error.
        ''' </summary>
        Public Function UpdateUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As String
            ' Twenty-one fields in argument order. With Money absent, no balance is set through
            ' this request; UserAddMoney and UserAddMoneyByUserName carry it instead.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            ' Every field is sent, so a value left as Nothing or empty goes out too. Nothing here
            ' skips fields the caller did not mean to change.
            inValue.Body.UserPassword = UserPassword
            inValue.Body.UserEmail = UserEmail
            inValue.Body.UserFullName = UserFullName
            inValue.Body.Title = Title
            inValue.Body.Company = Company
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.ZipCode = ZipCode
            inValue.Body.Phone = Phone
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.SecurityQuestion = SecurityQuestion
            inValue.Body.SecurityAnswer = SecurityAnswer
            inValue.Body.IP = IP
            ' BindNumber follows IP directly here, whereas AddNewUser puts Money between them.
            inValue.Body.BindNumber = BindNumber
            inValue.Body.IsApproved = IsApproved
            inValue.Body.IsLockedOut = IsLockedOut
            ' The blocking update exchange; an exception leaves the method before any result.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUser(inValue)
            ' The reply string is returned as is.
            Return retVal.Body.UpdateUserResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserAsync
            Return MyBase.Channel.UpdateUserAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 21 arguments as UpdateUser, with no Money. The reply is at
        ''' Body.UpdateUserResult.
        ''' </summary>
        Public Function UpdateUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse)
            ' The async overload builds the same 21-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserPassword = UserPassword
            inValue.Body.UserEmail = UserEmail
            inValue.Body.UserFullName = UserFullName
            inValue.Body.Title = Title
            inValue.Body.Company = Company
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.ZipCode = ZipCode
            inValue.Body.Phone = Phone
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.SecurityQuestion = SecurityQuestion
            inValue.Body.SecurityAnswer = SecurityAnswer
            inValue.Body.IP = IP
            inValue.Body.BindNumber = BindNumber
            inValue.Body.IsApproved = IsApproved
            inValue.Body.IsLockedOut = IsLockedOut
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateUserPassword.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserPassword(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserPassword
            Return MyBase.Channel.UpdateUserPassword(request)
        End Function
        
        ''' <summary>
        ''' Only the user's UserLoginName and new UserPassword are sent beyond the admin
        ''' credentials.
        ''' </summary>
        Public Function UpdateUserPassword(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String) As String
            ' Four fields; no old password is part of the request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' The new password is copied as given. No length or content rule is applied on this
            ' side.
            inValue.Body.UserPassword = UserPassword
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserPassword(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateUserPasswordResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateUserPassword.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserPasswordAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserPasswordAsync
            Return MyBase.Channel.UpdateUserPasswordAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UpdateUserPasswordResult.
        ''' </summary>
        Public Function UpdateUserPasswordAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse)
            ' The async overload copies the same four values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserPassword = UserPassword
            ' Returns the task without awaiting it.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserPasswordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateUserRevokeSeedIDs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRevokeSeedIDs(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserRevokeSeedIDs
            Return MyBase.Channel.UpdateUserRevokeSeedIDs(request)
        End Function
        
        ''' <summary>
        ''' RevokeSeedIDs is one String. Any list separator inside it is the service's format, and
        ''' it is sent without splitting or checking.
        ''' </summary>
        Public Function UpdateUserRevokeSeedIDs(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String) As String
            ' Four fields: the credentials, the user and the seed text.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' RevokeSeedIDs is sent as given; nothing here treats empty text specially.
            inValue.Body.RevokeSeedIDs = RevokeSeedIDs
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserRevokeSeedIDs(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateUserRevokeSeedIDsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateUserRevokeSeedIDs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserRevokeSeedIDsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserRevokeSeedIDsAsync
            Return MyBase.Channel.UpdateUserRevokeSeedIDsAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UpdateUserRevokeSeedIDsResult.
        ''' </summary>
        Public Function UpdateUserRevokeSeedIDsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse)
            ' The async overload builds the same four-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.RevokeSeedIDs = RevokeSeedIDs
            ' The task is passed back unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserRevokeSeedIDsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateUserGroup. In a new request, the Boolean field holds False and
        ''' the Integer fields hold 0 until they are set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserGroup
            Return MyBase.Channel.UpdateUserGroup(request)
        End Function
        
        ''' <summary>
        ''' GroupID, CustomerID and BindNum are Integer and RequireLogin is Boolean. IP1 and IP2 are
        ''' String here, whereas AddUserGroup sends them as Double.
        ''' </summary>
        Public Function UpdateUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal GroupName As String, ByVal IP1 As String, ByVal IP2 As String, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As String
            ' Nine fields, each copied from its argument as given.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is Integer here, but AddNewUser and UpdateUser take the group as String.
            inValue.Body.GroupID = GroupID
            inValue.Body.GroupName = GroupName
            ' IP1 and IP2 are copied as text with no address parsing on this side. Values used as
            ' Double with AddUserGroup must be formatted to String before this call.
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            ' RequireLogin is a real Boolean here, unlike the String flags of the user and rights
            ' operations.
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            ' BindNum is Integer here, while AddNewUser and UpdateUser send BindNumber as String.
            inValue.Body.BindNum = BindNum
            ' The blocking exchange for the group update.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserGroup(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateUserGroupResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateUserGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateUserGroupAsync
            Return MyBase.Channel.UpdateUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same types as UpdateUserGroup, with IP1 and IP2 as String; the reply is
        ''' Body.UpdateUserGroupResult.
        ''' </summary>
        Public Function UpdateUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal GroupName As String, ByVal IP1 As String, ByVal IP2 As String, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse)
            ' The async overload copies the same nine values, with the same mixed types.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.GroupName = GroupName
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetUserGroupDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserGroupDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserGroupDetails
            Return MyBase.Channel.GetUserGroupDetails(request)
        End Function
        
        ''' <summary>
        ''' GroupID is Integer and the reply is a typed GroupDetails object.
        ''' </summary>
        Public Function GetUserGroupDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GroupDetails
            ' Three fields; the Integer GroupID selects the group.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is Integer, so a group ID held as text from the user operations must be
            ' converted first. Converting non-numeric text throws before any request is built.
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserGroupDetails(inValue)
            ' GroupDetails is returned without a null check.
            Return retVal.Body.GetUserGroupDetailsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetUserGroupDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUserGroupDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetUserGroupDetailsAsync
            Return MyBase.Channel.GetUserGroupDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The GroupDetails object is at Body.GetUserGroupDetailsResult.
        ''' </summary>
        Public Function GetUserGroupDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetUserGroupDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract DeleteUserGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUserGroup
            Return MyBase.Channel.DeleteUserGroup(request)
        End Function
        
        ''' <summary>
        ''' The group is named by its Integer GroupID only.
        ''' </summary>
        Public Function DeleteUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            ' Three fields; GroupID is the only selector.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' A GroupID variable that was never assigned sends 0; no check is made before the
            ' delete request leaves.
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUserGroup(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.DeleteUserGroupResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of DeleteUserGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteUserGroupAsync
            Return MyBase.Channel.DeleteUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.DeleteUserGroupResult.
        ''' </summary>
        Public Function DeleteUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateLicenseProfile
            Return MyBase.Channel.UpdateLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' ProfileID and SecurityVersion are both Strings, with ProfileName and YourProductID
        ''' between them; all four are sent unchanged.
        ''' </summary>
        Public Function UpdateLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal SecurityVersion As String) As String
            ' Six fields, all String.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID is text here, but DeleteLicenseProfile takes the same profile as Integer.
            ' Callers holding one form convert it to the other.
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' SecurityVersion is copied as text. AddLicenseProfile has no such field, so in this
            ' client it is set only through this update.
            inValue.Body.SecurityVersion = SecurityVersion
            ' The blocking update exchange.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateLicenseProfile(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateLicenseProfileAsync
            Return MyBase.Channel.UpdateLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UpdateLicenseProfileResult.
        ''' </summary>
        Public Function UpdateLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal SecurityVersion As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse)
            ' The async overload builds the same six-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            inValue.Body.SecurityVersion = SecurityVersion
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UserAddMoney.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserAddMoney(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserAddMoney
            Return MyBase.Channel.UserAddMoney(request)
        End Function
        
        ''' <summary>
        ''' Money is a String and comes before UserEmail; the user is chosen by email address here.
        ''' The amount text is not parsed on this side.
        ''' </summary>
        Public Function UserAddMoney(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserEmail As String) As String
            ' Four fields: the credentials, the amount and the user's email.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Money is text, so an amount such as "-5" or "5.00" goes out as typed. Whether a
            ' negative amount is accepted is up to the service.
            inValue.Body.Money = Money
            ' The user is found by UserEmail here, whereas UserAddMoneyByUserName uses a name.
            inValue.Body.UserEmail = UserEmail
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserAddMoney(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UserAddMoneyResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UserAddMoney.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserAddMoneyAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserAddMoneyAsync
            Return MyBase.Channel.UserAddMoneyAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UserAddMoneyResult.
        ''' </summary>
        Public Function UserAddMoneyAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserEmail As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse)
            ' The async overload copies the same four values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            inValue.Body.UserEmail = UserEmail
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserAddMoneyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UserAddMoneyByUserName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserAddMoneyByUserName(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserAddMoneyByUserName
            Return MyBase.Channel.UserAddMoneyByUserName(request)
        End Function
        
        ''' <summary>
        ''' Same as UserAddMoney, but the user is chosen by UserName. Money again comes first, and
        ''' both are Strings, so swapping them compiles.
        ''' </summary>
        Public Function UserAddMoneyByUserName(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserName As String) As String
            ' Four fields, the last being the user's name.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            ' The body field is UserName, not UserLoginName as in most of the user operations.
            inValue.Body.UserName = UserName
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserAddMoneyByUserName(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UserAddMoneyByUserNameResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UserAddMoneyByUserName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UserAddMoneyByUserNameAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UserAddMoneyByUserNameAsync
            Return MyBase.Channel.UserAddMoneyByUserNameAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UserAddMoneyByUserNameResult.
        ''' </summary>
        Public Function UserAddMoneyByUserNameAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserName As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse)
            ' The async overload builds the same four-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            inValue.Body.UserName = UserName
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UserAddMoneyByUserNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRight
            Return MyBase.Channel.UpdateRight(request)
        End Function
        
        ''' <summary>
        ''' Of these 25 arguments only PreviewTime (21st) and PreviewPage (23rd) are Integer; every
        ''' other value, including PlayCount, the dates and the Allow and Enable flags, is String.
        ''' Only those two positions get any type check against misordering.
        ''' </summary>
        Public Function UpdateRight(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As String
            ' Twenty-five fields, copied in argument order.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' RightsID is text here but Integer in GetRights, DeleteRight and GetBlocklistOfRight,
            ' so an ID used with those must be converted for this call.
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            ' PlayCount is text, so a count such as "3" goes out as typed; no range check is made
            ' here.
            inValue.Body.PlayCount = PlayCount
            ' BeginDate and ExpirationDate are Strings whose format the caller chooses. No Date
            ' parsing or culture conversion happens on this side.
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            ' AllowPrint, AllowClipBoard and AllowDoc are text flags, not Booleans; the caller's
            ' text is sent unchanged.
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            ' PreviewTime and PreviewPage are Integer, so a variable never assigned sends 0. The
            ' unit for PreviewTime travels separately as PreviewTimeUnit text.
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            ' require_admin_permission and bind_1st_screen are Strings, like the other flags.
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' The blocking exchange for the rights update.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRight(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateRightResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRightAsync
            Return MyBase.Channel.UpdateRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 25 arguments as UpdateRight, in the same order; the reply is
        ''' Body.UpdateRightResult.
        ''' </summary>
        Public Function UpdateRightAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse)
            ' The async overload copies the same 25 values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' Returns the channel's task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateRightWithDisableVirtualMachine.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRightWithDisableVirtualMachine(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRightWithDisableVirtualMachine
            Return MyBase.Channel.UpdateRightWithDisableVirtualMachine(request)
        End Function
        
        ''' <summary>
        ''' This overload has 26 arguments: it is UpdateRight's 25 with DisableVirtualMachine
        ''' inserted 24th, just before require_admin_permission. A call copied from UpdateRight must
        ''' add that argument in this position, not at the end.
        ''' </summary>
        Public Function UpdateRightWithDisableVirtualMachine(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As String
            ' Twenty-six fields. The request type differs from UpdateRight's, so the two
            ' operations cannot share a prepared request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            ' DisableVirtualMachine is a String flag, copied between PreviewPage and
            ' require_admin_permission.
            inValue.Body.DisableVirtualMachine = DisableVirtualMachine
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' The blocking exchange for this rights update.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRightWithDisableVirtualMachine(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateRightWithDisableVirtualMachineResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateRightWithDisableVirtualMachine.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRightWithDisableVirtualMachineAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRightWithDisableVirtualMachineAsync
            Return MyBase.Channel.UpdateRightWithDisableVirtualMachineAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 26 arguments as UpdateRightWithDisableVirtualMachine; the reply is at
        ''' Body.UpdateRightWithDisableVirtualMachineResult.
        ''' </summary>
        Public Function UpdateRightWithDisableVirtualMachineAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse)
            ' The async overload builds the same 26-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.DisableVirtualMachine = DisableVirtualMachine
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRightWithDisableVirtualMachineAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateRightWithPrintCount.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRightWithPrintCount(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRightWithPrintCount
            Return MyBase.Channel.UpdateRightWithPrintCount(request)
        End Function
        
        ''' <summary>
        ''' This overload has 27 arguments: PrintCount and DisableVirtualPrinter sit 20th and 21st,
        ''' between EnableWhitelist and ExpireTimeUnit. Every argument from ExpireTimeUnit onward is
        ''' two places later than in UpdateRight.
        ''' </summary>
        Public Function UpdateRightWithPrintCount(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal PrintCount As String, ByVal DisableVirtualPrinter As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As String
            ' Twenty-seven fields. This request has PrintCount and DisableVirtualPrinter but no
            ' DisableVirtualMachine, so no single operation here sets all three.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            ' PrintCount is text, like PlayCount; no numeric check happens here.
            inValue.Body.PrintCount = PrintCount
            ' DisableVirtualPrinter is another String flag, sent as typed.
            inValue.Body.DisableVirtualPrinter = DisableVirtualPrinter
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' The blocking exchange for this rights update.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRightWithPrintCount(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateRightWithPrintCountResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateRightWithPrintCount.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRightWithPrintCountAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateRightWithPrintCountAsync
            Return MyBase.Channel.UpdateRightWithPrintCountAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 27 arguments as UpdateRightWithPrintCount; the reply is at
        ''' Body.UpdateRightWithPrintCountResult.
        ''' </summary>
        Public Function UpdateRightWithPrintCountAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal PrintCount As String, ByVal DisableVirtualPrinter As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse)
            ' The async overload copies the same 27 values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.PrintCount = PrintCount
            inValue.Body.DisableVirtualPrinter = DisableVirtualPrinter
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateRightWithPrintCountAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddLicenseProfile
            Return MyBase.Channel.AddLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' ProfileName, YourProductID and ForceInternet are all Strings. ForceInternet is not a
        ''' Boolean, so its accepted values are set by the service.
        ''' </summary>
        Public Function AddLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal ForceInternet As String) As String
            ' Five fields; this request has no ProfileID field.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' ForceInternet text is sent as typed.
            inValue.Body.ForceInternet = ForceInternet
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddLicenseProfile(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddLicenseProfileAsync
            Return MyBase.Channel.AddLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.AddLicenseProfileResult.
        ''' </summary>
        Public Function AddLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal ForceInternet As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse)
            ' The async overload builds the same five-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            inValue.Body.ForceInternet = ForceInternet
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddLicenseProfileToGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLicenseProfileToGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddLicenseProfileToGroup
            Return MyBase.Channel.AddLicenseProfileToGroup(request)
        End Function
        
        ''' <summary>
        ''' LicenseProfileID comes before GroupID and both are Integer, so swapped arguments compile
        ''' and send each ID in the other's field.
        ''' </summary>
        Public Function AddLicenseProfileToGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer, ByVal GroupID As Integer) As String
            ' Four fields: the credentials and two Integer IDs.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' LicenseProfileID is Integer here, though GetLicenseProfileDetails and
            ' UpdateLicenseProfile take the profile as a String ProfileID.
            inValue.Body.LicenseProfileID = LicenseProfileID
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddLicenseProfileToGroup(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddLicenseProfileToGroupResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddLicenseProfileToGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddLicenseProfileToGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddLicenseProfileToGroupAsync
            Return MyBase.Channel.AddLicenseProfileToGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.AddLicenseProfileToGroupResult.
        ''' </summary>
        Public Function AddLicenseProfileToGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse)
            ' The async overload copies the same four values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            inValue.Body.GroupID = GroupID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddLicenseProfileToGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract RemoveLicenseProfilesFromGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveLicenseProfilesFromGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RemoveLicenseProfilesFromGroup
            Return MyBase.Channel.RemoveLicenseProfilesFromGroup(request)
        End Function
        
        ''' <summary>
        ''' The request carries only GroupID, with no profile ID, even though the name speaks of
        ''' profiles in the plural.
        ''' </summary>
        Public Function RemoveLicenseProfilesFromGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            ' Three fields; no profile selector exists in this body.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is the only selector, and a variable never assigned sends 0.
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RemoveLicenseProfilesFromGroup(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.RemoveLicenseProfilesFromGroupResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of RemoveLicenseProfilesFromGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveLicenseProfilesFromGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RemoveLicenseProfilesFromGroupAsync
            Return MyBase.Channel.RemoveLicenseProfilesFromGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.RemoveLicenseProfilesFromGroupResult.
        ''' </summary>
        Public Function RemoveLicenseProfilesFromGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RemoveLicenseProfilesFromGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddRight
            Return MyBase.Channel.AddRight(request)
        End Function
        
        ''' <summary>
        ''' Same fields as UpdateRight but with no RightsID, so there are 24 arguments and
        ''' Description is third instead of fourth. The request carries no rights identifier, and
        ''' the String result is returned unchanged.
        ''' </summary>
        Public Function AddRight(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As String
            ' Twenty-four fields in argument order; this request has no RightsID field.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            ' PreviewTime and PreviewPage are Integer, as in UpdateRight, so a variable never
            ' assigned sends 0.
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' The blocking exchange that adds the right.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddRight(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddRightResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddRightAsync
            Return MyBase.Channel.AddRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 24 arguments as AddRight; the reply is Body.AddRightResult.
        ''' </summary>
        Public Function AddRightAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse)
            ' The async overload copies the same 24 values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddRightToLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddRightToLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddRightToLicenseProfile
            Return MyBase.Channel.AddRightToLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' The argument is RightID, singular, not RightsID, and it comes before LicenseProfileID.
        ''' Both are Integer, so swapping them compiles.
        ''' </summary>
        Public Function AddRightToLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer) As String
            ' Four fields: the credentials, one right and one profile.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' RightID is Integer here, while UpdateRight takes RightsID as String, so a text ID
            ' must be converted first.
            inValue.Body.RightID = RightID
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddRightToLicenseProfile(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddRightToLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddRightToLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddRightToLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddRightToLicenseProfileAsync
            Return MyBase.Channel.AddRightToLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.AddRightToLicenseProfileResult.
        ''' </summary>
        Public Function AddRightToLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse)
            ' The async overload builds the same four-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightID = RightID
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddRightToLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract RemoveRightsFromLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveRightsFromLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RemoveRightsFromLicenseProfile
            Return MyBase.Channel.RemoveRightsFromLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' Only LicenseProfileID is sent; no right ID narrows the request.
        ''' </summary>
        Public Function RemoveRightsFromLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As String
            ' Three fields; the body has no right selector.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Only LicenseProfileID is sent, whereas AddRightToLicenseProfile names one right as
            ' well.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RemoveRightsFromLicenseProfile(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.RemoveRightsFromLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of RemoveRightsFromLicenseProfile.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RemoveRightsFromLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.RemoveRightsFromLicenseProfileAsync
            Return MyBase.Channel.RemoveRightsFromLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.RemoveRightsFromLicenseProfileResult.
        ''' </summary>
        Public Function RemoveRightsFromLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).RemoveRightsFromLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract aLogin; its response carries an Integer result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function aLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.aLogin
            Return MyBase.Channel.aLogin(request)
        End Function
        
        ''' <summary>
        ''' Sends only Email and Pwd, with no WebServiceAuthStr, and returns an Integer rather than
        ''' a String. The meaning of each value is set by the service.
        ''' </summary>
        Public Function aLogin(ByVal Email As String, ByVal Pwd As String) As Integer
            ' Two fields only: Email and Pwd.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequestBody
            ' Email and Pwd are copied as given, and no other credential goes with them.
            inValue.Body.Email = Email
            inValue.Body.Pwd = Pwd
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).aLogin(inValue)
            ' The Integer result is returned unchanged; no value is mapped to success or failure
            ' here.
            Return retVal.Body.aLoginResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of aLogin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function aLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.aLoginAsync
            Return MyBase.Channel.aLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' The Integer reply is at Body.aLoginResult.
        ''' </summary>
        Public Function aLoginAsync(ByVal Email As String, ByVal Pwd As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse)
            ' The async overload builds the same two-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequestBody
            inValue.Body.Email = Email
            inValue.Body.Pwd = Pwd
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).aLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract WebServiceLogin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebServiceLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.WebServiceLogin
            Return MyBase.Channel.WebServiceLogin(request)
        End Function
        
        ''' <summary>
        ''' Takes the usual admin credentials but returns an Integer, so it cannot be handled like
        ''' the String replies of the other operations.
        ''' </summary>
        Public Function WebServiceLogin(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As Integer
            ' Two fields: the admin credentials, with no user or data value.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).WebServiceLogin(inValue)
            ' The Integer result is returned without interpretation.
            Return retVal.Body.WebServiceLoginResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of WebServiceLogin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function WebServiceLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.WebServiceLoginAsync
            Return MyBase.Channel.WebServiceLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' The Integer reply is at Body.WebServiceLoginResult.
        ''' </summary>
        Public Function WebServiceLoginAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse)
            ' The async overload copies the same two values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).WebServiceLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddUserGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddUserGroup
            Return MyBase.Channel.AddUserGroup(request)
        End Function
        
        ''' <summary>
        ''' IP1 and IP2 are Double here but String in UpdateUserGroup. A group's addresses read back
        ''' for an update must be converted between the two forms.
        ''' </summary>
        Public Function AddUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupName As String, ByVal IP1 As Double, ByVal IP2 As Double, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As String
            ' Eight fields; this request has no GroupID field.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupName = GroupName
            ' IP1 and IP2 are Double. An address kept as text must be turned into a number by the
            ' caller, since nothing here converts between the two forms.
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            ' RequireLogin, CustomerID and BindNum have the same types as in UpdateUserGroup.
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            ' The blocking exchange that adds the group.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddUserGroup(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddUserGroupResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddUserGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddUserGroupAsync
            Return MyBase.Channel.AddUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same types as AddUserGroup, with IP1 and IP2 as Double; the reply is
        ''' Body.AddUserGroupResult.
        ''' </summary>
        Public Function AddUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupName As String, ByVal IP1 As Double, ByVal IP2 As Double, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse)
            ' The async overload builds the same eight-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupName = GroupName
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListRights
            Return MyBase.Channel.ListRights(request)
        End Function
        
        ''' <summary>
        ''' Returns ArrayOfAnyType, a loosely typed collection, so each element must be checked or
        ''' cast by the caller. ListRightsAsString is the String-returning companion.
        ''' </summary>
        Public Function ListRights(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ArrayOfAnyType
            ' Three fields; LicenseProfileID is the only selector.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' A LicenseProfileID variable that was never assigned sends 0.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListRights(inValue)
            ' The ArrayOfAnyType is returned as is, with no null check and no element conversion.
            Return retVal.Body.ListRightsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListRightsAsync
            Return MyBase.Channel.ListRightsAsync(request)
        End Function
        
        ''' <summary>
        ''' The ArrayOfAnyType is at Body.ListRightsResult once the task completes.
        ''' </summary>
        Public Function ListRightsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListRightsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListUserGroups.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListUserGroups(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListUserGroups
            Return MyBase.Channel.ListUserGroups(request)
        End Function
        
        ''' <summary>
        ''' Returns Object because the service's result is untyped in the contract. Callers must
        ''' inspect or cast the value, and its runtime type is whatever the serializer produced for
        ''' the reply.
        ''' </summary>
        Public Function ListUserGroups(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As Object
            ' Only the two credential fields are sent, with no filter or paging.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListUserGroups(inValue)
            ' Returned as Object; nothing here converts or inspects it.
            Return retVal.Body.ListUserGroupsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListUserGroups.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListUserGroupsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListUserGroupsAsync
            Return MyBase.Channel.ListUserGroupsAsync(request)
        End Function
        
        ''' <summary>
        ''' The untyped reply is at Body.ListUserGroupsResult and still needs a cast.
        ''' </summary>
        Public Function ListUserGroupsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse)
            ' The async overload builds the same two-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListUserGroupsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListLicenseProfiles; the untyped result sits in the response body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListLicenseProfiles(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListLicenseProfiles
            Return MyBase.Channel.ListLicenseProfiles(request)
        End Function
        
        ''' <summary>
        ''' Like ListUserGroups, this returns an untyped Object. ListLicenseProfilesAsString is the
        ''' companion operation that returns the same listing request's result as a String.
        ''' </summary>
        Public Function ListLicenseProfiles(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As Object
            ' Three fields; GroupID is the only filter sent.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is Integer, so a variable never assigned sends 0.
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListLicenseProfiles(inValue)
            ' The Object result is passed back without conversion.
            Return retVal.Body.ListLicenseProfilesResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListLicenseProfiles.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListLicenseProfilesAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListLicenseProfilesAsync
            Return MyBase.Channel.ListLicenseProfilesAsync(request)
        End Function
        
        ''' <summary>
        ''' The untyped reply is at Body.ListLicenseProfilesResult.
        ''' </summary>
        Public Function ListLicenseProfilesAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListLicenseProfilesAsString. Its request type is separate from
        ''' ListLicenseProfiles', so one prepared request cannot serve both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListLicenseProfilesAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListLicenseProfilesAsString
            Return MyBase.Channel.ListLicenseProfilesAsString(request)
        End Function
        
        ''' <summary>
        ''' Same request as ListLicenseProfiles, but the listing comes back as a String whose layout
        ''' is the service's.
        ''' </summary>
        Public Function ListLicenseProfilesAsString(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            ' Same three fields as ListLicenseProfiles, in a request of its own type.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsString(inValue)
            ' The listing string is returned unchanged; splitting it into entries is the caller's
            ' work.
            Return retVal.Body.ListLicenseProfilesAsStringResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListLicenseProfilesAsString.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListLicenseProfilesAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListLicenseProfilesAsStringAsync
            Return MyBase.Channel.ListLicenseProfilesAsStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The String listing is at Body.ListLicenseProfilesAsStringResult.
        ''' </summary>
        Public Function ListLicenseProfilesAsStringAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListRightsAsString, with a request type of its own.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListRightsAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListRightsAsString
            Return MyBase.Channel.ListRightsAsString(request)
        End Function
        
        ''' <summary>
        ''' Same request as ListRights, but the result is a single String instead of ArrayOfAnyType.
        ''' </summary>
        Public Function ListRightsAsString(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As String
            ' Same three fields as ListRights, in a separate request type.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListRightsAsString(inValue)
            ' The String listing is returned unchanged; parsing it is left to the caller.
            Return retVal.Body.ListRightsAsStringResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListRightsAsString.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListRightsAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListRightsAsStringAsync
            Return MyBase.Channel.ListRightsAsStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The String listing is at Body.ListRightsAsStringResult.
        ''' </summary>
        Public Function ListRightsAsStringAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListRightsAsStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListUsers. The whole response includes TotalPages and TotalRows, so
        ''' this form avoids the ByRef arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListUsers(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListUsers
            Return MyBase.Channel.ListUsers(request)
        End Function
        
        ''' <summary>
        ''' PageNo and PageSize select the page and SortField and SortOrder are sent as text. The
        ''' rows come back as an untyped Object, with the totals returned through the two ByRef
        ''' arguments.
        ''' </summary>
        Public Function ListUsers(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByRef TotalPages As Integer, ByRef TotalRows As Integer) As Object
            ' Eleven fields, nine for the query and two for the paging totals.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' PageNo and PageSize are sent as given with no range check; zero or negative values
            ' go out unchanged.
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            ' SortField and SortOrder pass through untouched. Nothing here limits them to known
            ' columns or directions.
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            ' The ByRef paging totals are also sent as request fields, so the caller's previous
            ' totals travel to the service on every page request.
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListUsers(inValue)
            ' TotalPages and TotalRows are overwritten from the reply after a successful call; on
            ' an exception they keep their incoming values. Example: with PageSize 20 and a reply
            ' TotalRows of 45, the service's TotalPages is what the caller gets, since nothing
            ' here computes it.
            TotalPages = retVal.Body.TotalPages
            ' TotalRows is written back right after TotalPages, from the same response.
            TotalRows = retVal.Body.TotalRows
            ' The rows are returned as an untyped Object after both totals have been set.
            Return retVal.Body.ListUsersResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListUsers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListUsersAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListUsersAsync
            Return MyBase.Channel.ListUsersAsync(request)
        End Function
        
        ''' <summary>
        ''' TotalPages and TotalRows are ByVal here. The service's counts come back in
        ''' Body.TotalPages and Body.TotalRows of the response, and the rows themselves in
        ''' Body.ListUsersResult.
        ''' </summary>
        Public Function ListUsersAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse)
            ' The async overload builds the same eleven-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            ' The totals passed in are sent as request fields. In this form they are never read
            ' back into the caller's variables.
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListUsersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract ListReports.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListReports(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListReports
            Return MyBase.Channel.ListReports(request)
        End Function
        
        ''' <summary>
        ''' BeginDate and EndDate are Strings, so their format is whatever the service accepts;
        ''' nothing here parses or checks them. Paging and totals work as in ListUsers.
        ''' </summary>
        Public Function ListReports(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByRef TotalPages As Integer, ByRef TotalRows As Integer) As Object
            ' Thirteen fields, including a date range and the paging values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' An empty BeginDate or EndDate is sent as empty; nothing here substitutes a default
            ' range.
            inValue.Body.BeginDate = BeginDate
            inValue.Body.EndDate = EndDate
            inValue.Body.GroupID = GroupID
            ' PageNo and PageSize go out unchecked, as in ListUsers.
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            ' The caller's current TotalPages and TotalRows go out in the request before being
            ' replaced by the reply.
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListReports(inValue)
            ' As in ListUsers, the paging totals are replaced from the reply only once the call
            ' has returned without an exception.
            TotalPages = retVal.Body.TotalPages
            TotalRows = retVal.Body.TotalRows
            ' The report rows are returned as an untyped Object after both totals have been
            ' updated.
            Return retVal.Body.ListReportsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of ListReports.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ListReportsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.ListReportsAsync
            Return MyBase.Channel.ListReportsAsync(request)
        End Function
        
        ''' <summary>
        ''' The paging totals are ByVal here; read Body.TotalPages, Body.TotalRows and
        ''' Body.ListReportsResult from the completed response.
        ''' </summary>
        Public Function ListReportsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse)
            ' The async overload copies the same thirteen values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.BeginDate = BeginDate
            inValue.Body.EndDate = EndDate
            inValue.Body.GroupID = GroupID
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            ' The caller's totals are sent as inputs only; this form writes nothing back.
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).ListReportsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetRights; the request's account field is Email.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetRights
            Return MyBase.Channel.GetRights(request)
        End Function
        
        ''' <summary>
        ''' The first argument is named Email rather than AdminEmail and fills the request's Email
        ''' field. RightsID is Integer here, while UpdateRight and the other update overloads take
        ''' RightsID as String.
        ''' </summary>
        Public Function GetRights(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RightsDetails
            ' Three fields, with Email in place of AdminEmail.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequestBody
            ' The account value goes into Email, not AdminEmail, so a request body type from
            ' another operation cannot stand in here.
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' RightsID is Integer, so a variable never assigned sends 0.
            inValue.Body.RightsID = RightsID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetRights(inValue)
            ' RightsDetails is returned without a null check.
            Return retVal.Body.GetRightsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetRightsAsync
            Return MyBase.Channel.GetRightsAsync(request)
        End Function
        
        ''' <summary>
        ''' RightsID is Integer; the typed RightsDetails object is at Body.GetRightsResult.
        ''' </summary>
        Public Function GetRightsAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetRightsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetRightsReturnString.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRightsReturnString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetRightsReturnString
            Return MyBase.Channel.GetRightsReturnString(request)
        End Function
        
        ''' <summary>
        ''' Same request as GetRights, but the reply is a String instead of a RightsDetails object.
        ''' </summary>
        Public Function GetRightsReturnString(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            ' Same three fields as GetRights, in a request type of its own.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetRightsReturnString(inValue)
            ' The String reply is returned as is; nothing converts between it and RightsDetails.
            Return retVal.Body.GetRightsReturnStringResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetRightsReturnString.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRightsReturnStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetRightsReturnStringAsync
            Return MyBase.Channel.GetRightsReturnStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.GetRightsReturnStringResult.
        ''' </summary>
        Public Function GetRightsReturnStringAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetRightsReturnStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetBlocklistOfRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBlocklistOfRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetBlocklistOfRight
            Return MyBase.Channel.GetBlocklistOfRight(request)
        End Function
        
        ''' <summary>
        ''' Named by an Integer RightsID; the block list comes back as one String whose layout is
        ''' the service's.
        ''' </summary>
        Public Function GetBlocklistOfRight(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            ' Three fields, with the account in Email and an Integer RightsID.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' An unassigned RightsID sends 0; no check is made here.
            inValue.Body.RightsID = RightsID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetBlocklistOfRight(inValue)
            ' The block-list string is returned unchanged.
            Return retVal.Body.GetBlocklistOfRightResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetBlocklistOfRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBlocklistOfRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetBlocklistOfRightAsync
            Return MyBase.Channel.GetBlocklistOfRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.GetBlocklistOfRightResult.
        ''' </summary>
        Public Function GetBlocklistOfRightAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetBlocklistOfRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract DeleteRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteRight
            Return MyBase.Channel.DeleteRight(request)
        End Function
        
        ''' <summary>
        ''' The account field is Email, as in GetRights, and RightsID is Integer.
        ''' </summary>
        Public Function DeleteRight(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            ' Three fields; the Integer RightsID is the only selector.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' A RightsID variable never assigned sends 0, and nothing checks it before the delete
            ' request leaves.
            inValue.Body.RightsID = RightsID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteRight(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.DeleteRightResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of DeleteRight.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DeleteRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.DeleteRightAsync
            Return MyBase.Channel.DeleteRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.DeleteRightResult.
        ''' </summary>
        Public Function DeleteRightAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequestBody
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).DeleteRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract SendEmail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendEmail(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.SendEmail
            Return MyBase.Channel.SendEmail(request)
        End Function
        
        ''' <summary>
        ''' Takes AuthStr rather than WebServiceAuthStr, and Email rather than AdminEmail. The text
        ''' Body comes before Title, and since both are String, swapping them still compiles.
        ''' </summary>
        Public Function SendEmail(ByVal Email As String, ByVal AuthStr As String, ByVal Body As String, ByVal Title As String) As String
            ' Four fields: Email, AuthStr, the message text and its title.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequestBody
            inValue.Body.Email = Email
            ' AuthStr plays the credential role that WebServiceAuthStr plays elsewhere, but it
            ' goes into a field of its own name.
            inValue.Body.AuthStr = AuthStr
            ' inValue.Body is the request body object, while the Body argument is the message
            ' text. This line stores the text in the body's own Body field, so renaming either one
            ' needs care.
            inValue.Body.Body = Body
            ' Title is copied as given, with no length or content check.
            inValue.Body.Title = Title
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).SendEmail(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.SendEmailResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of SendEmail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendEmailAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.SendEmailAsync
            Return MyBase.Channel.SendEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.SendEmailResult.
        ''' </summary>
        Public Function SendEmailAsync(ByVal Email As String, ByVal AuthStr As String, ByVal Body As String, ByVal Title As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse)
            ' The async overload builds the same four-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequestBody
            inValue.Body.Email = Email
            inValue.Body.AuthStr = AuthStr
            ' As in the blocking form, the message text goes into the request body's Body field.
            inValue.Body.Body = Body
            inValue.Body.Title = Title
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).SendEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract AddNewAdmin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewAdmin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddNewAdmin
            Return MyBase.Channel.AddNewAdmin(request)
        End Function
        
        ''' <summary>
        ''' WebServiceAuthStr comes first and there is no AdminEmail; the new account's email is a
        ''' data field. The 28 arguments mix types: RegisterDate is Date; AffiID, AdminType, FeeID
        ''' and TimeZone are Integer; AffiTotal, AffiLimit and AffiRate are Decimal; everything
        ''' else, GUID included, is String.
        ''' </summary>
        Public Function AddNewAdmin(ByVal WebServiceAuthStr As String, ByVal fullName As String, ByVal email As String, ByVal SecEmail As String, ByVal password As String, ByVal Company As String, ByVal Title As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal RegisterDate As Date, ByVal AffiID As Integer, ByVal Paypal As String, ByVal CompanyURL As String, ByVal LicenseURL As String, ByVal IP As String, ByVal AdminType As Integer, ByVal SQuestion As String, ByVal SAnswer As String, ByVal FeeID As Integer, ByVal GUID As String, ByVal AffiTotal As Decimal, ByVal AffiLimit As Decimal, ByVal AffiRate As Decimal, ByVal TimeZone As Integer) As String
            ' Twenty-eight fields, copied in argument order with their mixed types kept.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequestBody
            ' WebServiceAuthStr is the only credential sent; the account being created is
            ' described by the fields after it.
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.fullName = fullName
            inValue.Body.email = email
            inValue.Body.SecEmail = SecEmail
            ' The password is copied as given; no rule or transformation is applied on this side.
            inValue.Body.password = password
            inValue.Body.Company = Company
            inValue.Body.Title = Title
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.Zip = Zip
            inValue.Body.Country = Country
            inValue.Body.Phone = Phone
            ' RegisterDate is a Date, so the caller's value, including its time of day and Kind,
            ' is placed in the body as is. No conversion to UTC happens here.
            inValue.Body.RegisterDate = RegisterDate
            ' AffiID is Integer, so a variable never assigned sends 0.
            inValue.Body.AffiID = AffiID
            inValue.Body.Paypal = Paypal
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.LicenseURL = LicenseURL
            inValue.Body.IP = IP
            inValue.Body.AdminType = AdminType
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            inValue.Body.FeeID = FeeID
            ' GUID is a String, not System.Guid, so its text is sent without any format check.
            inValue.Body.GUID = GUID
            ' AffiTotal, AffiLimit and AffiRate are Decimal, so amounts keep their exact digits: a
            ' rate of 0.15 is held as exactly 0.15, with no binary rounding.
            inValue.Body.AffiTotal = AffiTotal
            inValue.Body.AffiLimit = AffiLimit
            inValue.Body.AffiRate = AffiRate
            ' TimeZone is an Integer with no range check here.
            inValue.Body.TimeZone = TimeZone
            ' The blocking exchange that adds the admin account.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddNewAdmin(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.AddNewAdminResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of AddNewAdmin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddNewAdminAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.AddNewAdminAsync
            Return MyBase.Channel.AddNewAdminAsync(request)
        End Function
        
        ''' <summary>
        ''' The same 28 arguments; the reply is at Body.AddNewAdminResult.
        ''' </summary>
        Public Function AddNewAdminAsync(ByVal WebServiceAuthStr As String, ByVal fullName As String, ByVal email As String, ByVal SecEmail As String, ByVal password As String, ByVal Company As String, ByVal Title As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal RegisterDate As Date, ByVal AffiID As Integer, ByVal Paypal As String, ByVal CompanyURL As String, ByVal LicenseURL As String, ByVal IP As String, ByVal AdminType As Integer, ByVal SQuestion As String, ByVal SAnswer As String, ByVal FeeID As Integer, ByVal GUID As String, ByVal AffiTotal As Decimal, ByVal AffiLimit As Decimal, ByVal AffiRate As Decimal, ByVal TimeZone As Integer) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse)
            ' The async overload copies the same 28 values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequestBody
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.fullName = fullName
            inValue.Body.email = email
            inValue.Body.SecEmail = SecEmail
            inValue.Body.password = password
            inValue.Body.Company = Company
            inValue.Body.Title = Title
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.Zip = Zip
            inValue.Body.Country = Country
            inValue.Body.Phone = Phone
            inValue.Body.RegisterDate = RegisterDate
            inValue.Body.AffiID = AffiID
            inValue.Body.Paypal = Paypal
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.LicenseURL = LicenseURL
            inValue.Body.IP = IP
            inValue.Body.AdminType = AdminType
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            inValue.Body.FeeID = FeeID
            inValue.Body.GUID = GUID
            inValue.Body.AffiTotal = AffiTotal
            inValue.Body.AffiLimit = AffiLimit
            inValue.Body.AffiRate = AffiRate
            inValue.Body.TimeZone = TimeZone
            ' Returns the task without waiting.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).AddNewAdminAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateAdminInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAdminInfo(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateAdminInfo
            Return MyBase.Channel.UpdateAdminInfo(request)
        End Function
        
        ''' <summary>
        ''' There is no AdminEmail; GUID, second, is the only identifier sent beside
        ''' WebServiceAuthStr. Email and SecEmail travel as ordinary String fields, and all 16
        ''' arguments are String.
        ''' </summary>
        Public Function UpdateAdminInfo(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Name As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Country As String, ByVal Phone As String, ByVal Zip As String, ByVal Company As String, ByVal CompanyURL As String, ByVal Title As String, ByVal Email As String, ByVal SecEmail As String, ByVal SQuestion As String, ByVal SAnswer As String) As String
            ' Sixteen String fields in argument order.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequestBody
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GUID selects the account, and an empty or mistyped GUID is sent as given.
            inValue.Body.GUID = GUID
            inValue.Body.Name = Name
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.Country = Country
            inValue.Body.Phone = Phone
            inValue.Body.Zip = Zip
            inValue.Body.Company = Company
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.Title = Title
            inValue.Body.Email = Email
            inValue.Body.SecEmail = SecEmail
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            ' The blocking exchange for the account update.
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateAdminInfo(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateAdminInfoResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateAdminInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAdminInfoAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateAdminInfoAsync
            Return MyBase.Channel.UpdateAdminInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UpdateAdminInfoResult.
        ''' </summary>
        Public Function UpdateAdminInfoAsync(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Name As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Country As String, ByVal Phone As String, ByVal Zip As String, ByVal Company As String, ByVal CompanyURL As String, ByVal Title As String, ByVal Email As String, ByVal SecEmail As String, ByVal SQuestion As String, ByVal SAnswer As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse)
            ' The async overload builds the same sixteen-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequestBody
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GUID = GUID
            inValue.Body.Name = Name
            inValue.Body.Address = Address
            inValue.Body.City = City
            inValue.Body.Province = Province
            inValue.Body.Country = Country
            inValue.Body.Phone = Phone
            inValue.Body.Zip = Zip
            inValue.Body.Company = Company
            inValue.Body.CompanyURL = CompanyURL
            inValue.Body.Title = Title
            inValue.Body.Email = Email
            inValue.Body.SecEmail = SecEmail
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateAdminInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract UpdateAdminPwd.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAdminPwd(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateAdminPwd
            Return MyBase.Channel.UpdateAdminPwd(request)
        End Function
        
        ''' <summary>
        ''' The account is named by GUID only, followed by the new Password.
        ''' </summary>
        Public Function UpdateAdminPwd(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String) As String
            ' Three fields; no old password is part of the request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequestBody
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GUID = GUID
            ' The new Password is sent as given, with no check on this side.
            inValue.Body.Password = Password
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateAdminPwd(inValue)
            ' The reply string is returned unchanged.
            Return retVal.Body.UpdateAdminPwdResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of UpdateAdminPwd.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAdminPwdAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.UpdateAdminPwdAsync
            Return MyBase.Channel.UpdateAdminPwdAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.UpdateAdminPwdResult.
        ''' </summary>
        Public Function UpdateAdminPwdAsync(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse)
            ' The async overload copies the same three values.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequestBody
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GUID = GUID
            inValue.Body.Password = Password
            ' Returns the channel's task.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).UpdateAdminPwdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message-contract GetPackagerParams.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPackagerParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetPackagerParams
            Return MyBase.Channel.GetPackagerParams(request)
        End Function
        
        ''' <summary>
        ''' ProfileID is a String here, whereas DeleteLicenseProfile takes it as Integer. Unlike
        ''' GetPackagerEncryptedParams, the parameters come back only as the String result, with no
        ''' ByRef outputs.
        ''' </summary>
        Public Function GetPackagerParams(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String) As String
            ' Three fields; the String ProfileID selects the profile.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID is text; no numeric check is made before it is sent.
            inValue.Body.ProfileID = ProfileID
            Dim retVal As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse = CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetPackagerParams(inValue)
            ' The parameter string is returned unchanged; any parsing of it is the caller's.
            Return retVal.Body.GetPackagerParamsResult
        End Function
        
        ''' <summary>
        ''' Task-returning message-contract form of GetPackagerParams.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPackagerParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse) Implements DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap.GetPackagerParamsAsync
            Return MyBase.Channel.GetPackagerParamsAsync(request)
        End Function
        
        ''' <summary>
        ''' The reply is at Body.GetPackagerParamsResult.
        ''' </summary>
        Public Function GetPackagerParamsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse)
            ' The async overload builds the same three-field request.
            Dim inValue As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest
            inValue.Body = New DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequestBody
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' The task is returned unawaited.
            Return CType(Me,DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CalvefenLicenseServiceSoap).GetPackagerParamsAsync(inValue)
        End Function
    End Class
End Namespace
