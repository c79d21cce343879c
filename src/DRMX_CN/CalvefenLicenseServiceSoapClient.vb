Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel


Namespace DRMX_CN
    
    ''' <summary>
    ''' CalvefenLicenseServiceSoapClient wraps a ClientBase channel for the
    ''' CalvefenLicenseServiceSoap contract. Each operation appears four times: a message-form
    ''' member that implements the interface and forwards to Channel, a flat synchronous overload
    ''' that builds the request body from its arguments, and an async twin of each. No state is kept
    ''' between calls, so credentials travel in every request. Once the underlying channel has
    ''' faulted, ClientBase will not reopen it, and the instance has to be aborted and replaced.
    ''' DebuggerStepThrough makes the debugger step over all of these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CalvefenLicenseServiceSoapClient
        Inherits System.ServiceModel.ClientBase(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CalvefenLicenseServiceSoap)
        Implements DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CalvefenLicenseServiceSoap
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. WCF throws when
        ''' no endpoint for the contract is configured, and when more than one is configured and
        ''' none is named.
        ''' </summary>
        Public Sub New()
            ' The base constructor reads the client configuration at once, so a missing or
            ' ambiguous endpoint fails at New and not at the first operation. Every later call on
            ' this instance reuses the channel factory built here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint in configuration.
        ''' That entry supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against the name attribute of client endpoint entries. A name
            ' with no matching entry makes this constructor throw InvalidOperationException before
            ' any request object exists.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string replaces only the configured address; the binding and behaviors still come
        ''' from the named entry. The string has to parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The base constructor turns the string into an EndpointAddress, so a malformed value
            ' throws UriFormatException here rather than on the first call.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller builds the EndpointAddress, which can also carry
        ''' an identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Headers or identity carried on the passed address take the place of whatever the
            ' named configuration entry declared for its address. The binding and behaviors of
            ' that entry still apply.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all. The binding has to match what the service expects,
        ''' or the first call fails rather than the constructor.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is merged in. Limits such as maximum received message size and
            ' timeouts are exactly those set on the passed binding object.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-form member: it takes and returns the whole message contract and forwards it
        ''' straight to the channel. EditorBrowsable Advanced hides it from IntelliSense so that
        ''' callers see the flat overload first. The same pattern repeats for every operation below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserLogin(ByVal request As UserLoginRequest) As UserLoginResponse Implements CalvefenLicenseServiceSoap.UserLogin
            ' Channel is created and opened on first use. A call on a faulted or closed client
            ' throws here instead of reconnecting.
            Return MyBase.Channel.UserLogin(request)
        End Function
        
        ''' <summary>
        ''' Flat form of UserLogin. AdminEmail and WebServiceAuthStr come last here, unlike most
        ''' operations, where they come first. The result string is returned unchanged; nothing here
        ''' parses it, so the caller has to tell success from failure by its content.
        ''' </summary>
        Public Function UserLogin(ByVal UserName As String, ByVal Password As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' A new request and body are built on every call, so nothing from one call's arguments
            ' can carry into the next. Two calls running at once on this client never write to the
            ' same request object.
            Dim inValue As UserLoginRequest = New UserLoginRequest()
            ' The body has to exist before the field assignments below, because they all write
            ' through inValue.Body. Every flat wrapper in the class builds its request in this
            ' order: request, then body, then fields.
            inValue.Body = New UserLoginRequestBody()
            ' Arguments are copied as given, with no trimming or validation. A Nothing value or
            ' stray whitespace in UserName reaches the service unchanged.
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            inValue.Body.AdminEmail = AdminEmail
            ' The order of these assignments has no effect on the message. The element order on
            ' the wire comes from the body type, not from the order of these lines.
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The cast routes the call through the interface member, so the request reaches
            ' Channel on the same path a caller of the contract would use.
            Dim retVal As UserLoginResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserLogin(inValue)
            ' Body is read without a null check, so a response without a body raises
            ' NullReferenceException instead of returning Nothing. Every synchronous wrapper below
            ' does the same.
            Return retVal.Body.UserLoginResult
        End Function
        
        ''' <summary>
        ''' Async message-form member. The task comes straight from the channel and is neither
        ''' awaited nor wrapped here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserLoginAsync(ByVal request As UserLoginRequest) As System.Threading.Tasks.Task(Of UserLoginResponse) Implements CalvefenLicenseServiceSoap.UserLoginAsync
            ' A call through the interface and a call through the flat async overload both end in
            ' this one channel call, so both see the same completion and fault behavior.
            Return MyBase.Channel.UserLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response message, not the result
        ''' string. The caller reads Body.UserLoginResult once the task completes.
        ''' </summary>
        Public Function UserLoginAsync(ByVal UserName As String, ByVal Password As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of UserLoginResponse)
            ' This is the same construction as the synchronous UserLogin, so both forms send
            ' identical requests for identical arguments. Only the handling of the reply differs.
            Dim inValue As UserLoginRequest = New UserLoginRequest()
            inValue.Body = New UserLoginRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Password = Password
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' The task is returned without being awaited, so this method finishes as soon as the
            ' request is handed to the channel. The caller decides whether to await the task or
            ' block on Result.
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Sends the CheckUserExists message unchanged. Its Body carries UserName, AdminEmail and
        ''' WebServiceAuthStr, which the flat overloads fill from their arguments. It has no access
        ''' modifier, which Visual Basic treats as Public, so it can be called from outside even
        ''' though IntelliSense hides it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserExists(ByVal request As CheckUserExistsRequest) As CheckUserExistsResponse Implements CalvefenLicenseServiceSoap.CheckUserExists
            ' A SOAP fault from the service arrives as an exception thrown from this call, not as
            ' a response object. In that case the flat wrapper never reaches its Return statement.
            Return MyBase.Channel.CheckUserExists(request)
        End Function
        
        ''' <summary>
        ''' The user is identified by UserName, while most other operations use UserLoginName.
        ''' Credentials come last, as in UserLogin.
        ''' </summary>
        Public Function CheckUserExists(ByVal UserName As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' Only three fields are set. Any body field not assigned here keeps whatever default
            ' the body type gives it.
            Dim inValue As CheckUserExistsRequest = New CheckUserExistsRequest()
            inValue.Body = New CheckUserExistsRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As CheckUserExistsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserExists(inValue)
            ' The answer is handed back verbatim. An empty or Nothing result string is returned as
            ' it is; it is not turned into False or into an exception.
            Return retVal.Body.CheckUserExistsResult
        End Function
        
        ''' <summary>
        ''' Async message form. It completes with a CheckUserExistsResponse that has the same Body
        ''' layout as the synchronous reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserExistsAsync(ByVal request As CheckUserExistsRequest) As System.Threading.Tasks.Task(Of CheckUserExistsResponse) Implements CalvefenLicenseServiceSoap.CheckUserExistsAsync
            Return MyBase.Channel.CheckUserExistsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message; the answer is in Body.CheckUserExistsResult.
        ''' </summary>
        Public Function CheckUserExistsAsync(ByVal UserName As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of CheckUserExistsResponse)
            ' This builds exactly the same request as the synchronous CheckUserExists, so moving a
            ' caller between the two forms changes only how the answer is read.
            Dim inValue As CheckUserExistsRequest = New CheckUserExistsRequest()
            inValue.Body = New CheckUserExistsRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserExistsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for the security-question login. Its Body holds UserName, Email, SQuestion,
        ''' SAnswer, AdminEmail and WebServiceAuthStr, the six values the flat overloads copy in. A
        ''' caller using this form sets each one directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserLoginBySQuestion(ByVal request As UserLoginBySQuestionRequest) As UserLoginBySQuestionResponse Implements CalvefenLicenseServiceSoap.UserLoginBySQuestion
            Return MyBase.Channel.UserLoginBySQuestion(request)
        End Function
        
        ''' <summary>
        ''' Six String parameters, all positional. Email and AdminEmail are both strings, so passing
        ''' them in the wrong order still compiles and is only caught by the service.
        ''' </summary>
        Public Function UserLoginBySQuestion(ByVal UserName As String, ByVal Email As String, ByVal SQuestion As String, ByVal SAnswer As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As String
            ' Unlike UserLogin, this request carries no Password field. Email, SQuestion and
            ' SAnswer are sent in its place.
            Dim inValue As UserLoginBySQuestionRequest = New UserLoginBySQuestionRequest()
            inValue.Body = New UserLoginBySQuestionRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Email = Email
            inValue.Body.SQuestion = SQuestion
            ' SAnswer is sent exactly as typed, so case and surrounding spaces reach the service
            ' unchanged. Any normalization has to happen before this call.
            inValue.Body.SAnswer = SAnswer
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As UserLoginBySQuestionResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserLoginBySQuestion(inValue)
            Return retVal.Body.UserLoginBySQuestionResult
        End Function
        
        ''' <summary>
        ''' Async message form. The task yields a UserLoginBySQuestionResponse, and the caller reads
        ''' its Body for the result string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserLoginBySQuestionAsync(ByVal request As UserLoginBySQuestionRequest) As System.Threading.Tasks.Task(Of UserLoginBySQuestionResponse) Implements CalvefenLicenseServiceSoap.UserLoginBySQuestionAsync
            Return MyBase.Channel.UserLoginBySQuestionAsync(request)
        End Function
        
        ''' <summary>
        ''' Same argument order as the synchronous form; the result is in
        ''' Body.UserLoginBySQuestionResult.
        ''' </summary>
        Public Function UserLoginBySQuestionAsync(ByVal UserName As String, ByVal Email As String, ByVal SQuestion As String, ByVal SAnswer As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of UserLoginBySQuestionResponse)
            Dim inValue As UserLoginBySQuestionRequest = New UserLoginBySQuestionRequest()
            inValue.Body = New UserLoginBySQuestionRequestBody()
            inValue.Body.UserName = UserName
            inValue.Body.Email = Email
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserLoginBySQuestionAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a GetUserDetailsRequest. This is the first operation in the class whose reply
        ''' Body carries an object, UserDetails, rather than a plain string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserDetails(ByVal request As GetUserDetailsRequest) As GetUserDetailsResponse Implements CalvefenLicenseServiceSoap.GetUserDetails
            Return MyBase.Channel.GetUserDetails(request)
        End Function
        
        ''' <summary>
        ''' From here on, AdminEmail and WebServiceAuthStr come first in most operations. The user
        ''' is looked up by UserLoginName, and the service's UserDetails object is returned as
        ''' deserialized, with no copying or checks.
        ''' </summary>
        Public Function GetUserDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails
            Dim inValue As GetUserDetailsRequest = New GetUserDetailsRequest()
            inValue.Body = New GetUserDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' UserLoginName is the only lookup value sent. GetUserDetailsByUserID is the
            ' alternative when only the ID is known.
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As GetUserDetailsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserDetails(inValue)
            ' The UserDetails instance is the one built from the reply. Changing its fields
            ' affects nothing on the service until an update operation sends the new values.
            Return retVal.Body.GetUserDetailsResult
        End Function
        
        ''' <summary>
        ''' Async message form. The task's response carries the same UserDetails object in its Body
        ''' as the synchronous reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserDetailsAsync(ByVal request As GetUserDetailsRequest) As System.Threading.Tasks.Task(Of GetUserDetailsResponse) Implements CalvefenLicenseServiceSoap.GetUserDetailsAsync
            Return MyBase.Channel.GetUserDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The UserDetails object is in Body.GetUserDetailsResult once the task completes.
        ''' </summary>
        Public Function GetUserDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of GetUserDetailsResponse)
            Dim inValue As GetUserDetailsRequest = New GetUserDetailsRequest()
            inValue.Body = New GetUserDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for the ID lookup. It differs from GetUserDetails only in sending UserID
        ''' instead of UserLoginName, and both replies carry UserDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserDetailsByUserID(ByVal request As GetUserDetailsByUserIDRequest) As GetUserDetailsByUserIDResponse Implements CalvefenLicenseServiceSoap.GetUserDetailsByUserID
            Return MyBase.Channel.GetUserDetailsByUserID(request)
        End Function
        
        ''' <summary>
        ''' UserID is passed as a String, although it is an identifier. The caller converts any
        ''' numeric ID before calling.
        ''' </summary>
        Public Function GetUserDetailsByUserID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserID As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails
            Dim inValue As GetUserDetailsByUserIDRequest = New GetUserDetailsByUserIDRequest()
            inValue.Body = New GetUserDetailsByUserIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' For example, a numeric ID 42 is sent as the text "42". Leading zeros or group
            ' separators added by the caller's formatting travel unchanged.
            inValue.Body.UserID = UserID
            Dim retVal As GetUserDetailsByUserIDResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserDetailsByUserID(inValue)
            ' Both lookups return the same UserDetails type, so code that handles GetUserDetails
            ' results can take this result unchanged.
            Return retVal.Body.GetUserDetailsByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserDetailsByUserIDAsync(ByVal request As GetUserDetailsByUserIDRequest) As System.Threading.Tasks.Task(Of GetUserDetailsByUserIDResponse) Implements CalvefenLicenseServiceSoap.GetUserDetailsByUserIDAsync
            Return MyBase.Channel.GetUserDetailsByUserIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message; the details are in Body.GetUserDetailsByUserIDResult.
        ''' </summary>
        Public Function GetUserDetailsByUserIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserID As String) As System.Threading.Tasks.Task(Of GetUserDetailsByUserIDResponse)
            Dim inValue As GetUserDetailsByUserIDRequest = New GetUserDetailsByUserIDRequest()
            inValue.Body = New GetUserDetailsByUserIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserID = UserID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserDetailsByUserIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body holds only AdminEmail and WebServiceAuthStr. The reply carries a
        ''' ReportDetails object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportDetails(ByVal request As GetReportDetailsRequest) As GetReportDetailsResponse Implements CalvefenLicenseServiceSoap.GetReportDetails
            Return MyBase.Channel.GetReportDetails(request)
        End Function
        
        ''' <summary>
        ''' Only the two credential values are sent, so the ReportDetails returned covers the whole
        ''' admin account rather than one user or group.
        ''' </summary>
        Public Function GetReportDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ReportDetails
            Dim inValue As GetReportDetailsRequest = New GetReportDetailsRequest()
            inValue.Body = New GetReportDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As GetReportDetailsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetReportDetails(inValue)
            ' The ReportDetails object comes back exactly as it was read from the reply. No totals
            ' are computed or checked on this side.
            Return retVal.Body.GetReportDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportDetailsAsync(ByVal request As GetReportDetailsRequest) As System.Threading.Tasks.Task(Of GetReportDetailsResponse) Implements CalvefenLicenseServiceSoap.GetReportDetailsAsync
            Return MyBase.Channel.GetReportDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The ReportDetails object is in Body.GetReportDetailsResult.
        ''' </summary>
        Public Function GetReportDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of GetReportDetailsResponse)
            Dim inValue As GetReportDetailsRequest = New GetReportDetailsRequest()
            inValue.Body = New GetReportDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetReportDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the user removal. A normal return only means the SOAP exchange
        ''' completed; the result string says what the service did.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUser(ByVal request As DeleteUserRequest) As DeleteUserResponse Implements CalvefenLicenseServiceSoap.DeleteUser
            Return MyBase.Channel.DeleteUser(request)
        End Function
        
        ''' <summary>
        ''' The user is addressed by UserLoginName. The String result is the only sign of whether
        ''' the service acted on it.
        ''' </summary>
        Public Function DeleteUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            Dim inValue As DeleteUserRequest = New DeleteUserRequest()
            inValue.Body = New DeleteUserRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DeleteUserResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUser(inValue)
            Return retVal.Body.DeleteUserResult
        End Function
        
        ''' <summary>
        ''' No cancellation token is taken, so dropping the returned task does not withdraw a
        ''' removal request that has already been sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserAsync(ByVal request As DeleteUserRequest) As System.Threading.Tasks.Task(Of DeleteUserResponse) Implements CalvefenLicenseServiceSoap.DeleteUserAsync
            Return MyBase.Channel.DeleteUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message; the outcome string is in Body.DeleteUserResult.
        ''' </summary>
        Public Function DeleteUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DeleteUserResponse)
            Dim inValue As DeleteUserRequest = New DeleteUserRequest()
            inValue.Body = New DeleteUserRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the license revocation. Its Body carries UserLoginName and IsRevoke
        ''' after the credentials.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RevokeEndUserLicense(ByVal request As RevokeEndUserLicenseRequest) As RevokeEndUserLicenseResponse Implements CalvefenLicenseServiceSoap.RevokeEndUserLicense
            Return MyBase.Channel.RevokeEndUserLicense(request)
        End Function
        
        ''' <summary>
        ''' IsRevoke is a String, not a Boolean. The values it accepts are decided by the service,
        ''' so callers must pass the exact text it expects.
        ''' </summary>
        Public Function RevokeEndUserLicense(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal IsRevoke As String) As String
            Dim inValue As RevokeEndUserLicenseRequest = New RevokeEndUserLicenseRequest()
            inValue.Body = New RevokeEndUserLicenseRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' IsRevoke is copied as given. The service alone decides how each possible text,
            ' including Nothing, is read.
            inValue.Body.IsRevoke = IsRevoke
            Dim retVal As RevokeEndUserLicenseResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RevokeEndUserLicense(inValue)
            Return retVal.Body.RevokeEndUserLicenseResult
        End Function
        
        ''' <summary>
        ''' Async message form. It yields a RevokeEndUserLicenseResponse carrying the outcome
        ''' string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RevokeEndUserLicenseAsync(ByVal request As RevokeEndUserLicenseRequest) As System.Threading.Tasks.Task(Of RevokeEndUserLicenseResponse) Implements CalvefenLicenseServiceSoap.RevokeEndUserLicenseAsync
            Return MyBase.Channel.RevokeEndUserLicenseAsync(request)
        End Function
        
        ''' <summary>
        ''' Same String-typed IsRevoke as the synchronous form; the outcome is in
        ''' Body.RevokeEndUserLicenseResult.
        ''' </summary>
        Public Function RevokeEndUserLicenseAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal IsRevoke As String) As System.Threading.Tasks.Task(Of RevokeEndUserLicenseResponse)
            Dim inValue As RevokeEndUserLicenseRequest = New RevokeEndUserLicenseRequest()
            inValue.Body = New RevokeEndUserLicenseRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' This copies IsRevoke the same way as the synchronous form, so both forms send
            ' identical requests for identical arguments.
            inValue.Body.IsRevoke = IsRevoke
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RevokeEndUserLicenseAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the revocation check. Its Body holds only the credentials and
        ''' UserLoginName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserIsRevoked(ByVal request As CheckUserIsRevokedRequest) As CheckUserIsRevokedResponse Implements CalvefenLicenseServiceSoap.CheckUserIsRevoked
            Return MyBase.Channel.CheckUserIsRevoked(request)
        End Function
        
        ''' <summary>
        ''' The answer comes back as a String, not a Boolean. The caller compares it against the
        ''' text the service uses.
        ''' </summary>
        Public Function CheckUserIsRevoked(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            Dim inValue As CheckUserIsRevokedRequest = New CheckUserIsRevokedRequest()
            inValue.Body = New CheckUserIsRevokedRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As CheckUserIsRevokedResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserIsRevoked(inValue)
            ' The answer string is passed back unchanged. Comparing it with a literal is the
            ' caller's job, and so is any case handling in that comparison.
            Return retVal.Body.CheckUserIsRevokedResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserIsRevokedAsync(ByVal request As CheckUserIsRevokedRequest) As System.Threading.Tasks.Task(Of CheckUserIsRevokedResponse) Implements CalvefenLicenseServiceSoap.CheckUserIsRevokedAsync
            Return MyBase.Channel.CheckUserIsRevokedAsync(request)
        End Function
        
        ''' <summary>
        ''' The answer string is in Body.CheckUserIsRevokedResult.
        ''' </summary>
        Public Function CheckUserIsRevokedAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of CheckUserIsRevokedResponse)
            Dim inValue As CheckUserIsRevokedRequest = New CheckUserIsRevokedRequest()
            inValue.Body = New CheckUserIsRevokedRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserIsRevokedAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body differs from CheckUserIsRevoked only by the Integer
        ''' LicenseProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserIsRevokedByLicenseProfileID(ByVal request As CheckUserIsRevokedByLicenseProfileIDRequest) As CheckUserIsRevokedByLicenseProfileIDResponse Implements CalvefenLicenseServiceSoap.CheckUserIsRevokedByLicenseProfileID
            Return MyBase.Channel.CheckUserIsRevokedByLicenseProfileID(request)
        End Function
        
        ''' <summary>
        ''' LicenseProfileID is an Integer here, while ProfileID is a String in most other
        ''' operations. Callers holding a string ID must convert it first.
        ''' </summary>
        Public Function CheckUserIsRevokedByLicenseProfileID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal LicenseProfileID As Integer) As String
            Dim inValue As CheckUserIsRevokedByLicenseProfileIDRequest = New CheckUserIsRevokedByLicenseProfileIDRequest()
            inValue.Body = New CheckUserIsRevokedByLicenseProfileIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' The Integer travels as a number. A caller holding the String ProfileID used
            ' elsewhere parses it first: "17" becomes 17, and a non-numeric string fails in the
            ' caller's conversion before any request is sent.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As CheckUserIsRevokedByLicenseProfileIDResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserIsRevokedByLicenseProfileID(inValue)
            Return retVal.Body.CheckUserIsRevokedByLicenseProfileIDResult
        End Function
        
        ''' <summary>
        ''' Async message form. Its request has the same Integer LicenseProfileID as the synchronous
        ''' form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal request As CheckUserIsRevokedByLicenseProfileIDRequest) As System.Threading.Tasks.Task(Of CheckUserIsRevokedByLicenseProfileIDResponse) Implements CalvefenLicenseServiceSoap.CheckUserIsRevokedByLicenseProfileIDAsync
            Return MyBase.Channel.CheckUserIsRevokedByLicenseProfileIDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message; the answer is in
        ''' Body.CheckUserIsRevokedByLicenseProfileIDResult.
        ''' </summary>
        Public Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of CheckUserIsRevokedByLicenseProfileIDResponse)
            Dim inValue As CheckUserIsRevokedByLicenseProfileIDRequest = New CheckUserIsRevokedByLicenseProfileIDRequest()
            inValue.Body = New CheckUserIsRevokedByLicenseProfileIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.LicenseProfileID = LicenseProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).CheckUserIsRevokedByLicenseProfileIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the binding removal keyed only by UserLoginName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserAllBind(ByVal request As DeleteUserAllBindRequest) As DeleteUserAllBindResponse Implements CalvefenLicenseServiceSoap.DeleteUserAllBind
            Return MyBase.Channel.DeleteUserAllBind(request)
        End Function
        
        ''' <summary>
        ''' Takes only UserLoginName, with no profile argument. DeleteUserBind further down takes a
        ''' ProfileID as well.
        ''' </summary>
        Public Function DeleteUserAllBind(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As String
            Dim inValue As DeleteUserAllBindRequest = New DeleteUserAllBindRequest()
            inValue.Body = New DeleteUserAllBindRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Dim retVal As DeleteUserAllBindResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserAllBind(inValue)
            Return retVal.Body.DeleteUserAllBindResult
        End Function
        
        ''' <summary>
        ''' Async message form. The outcome string comes back in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserAllBindAsync(ByVal request As DeleteUserAllBindRequest) As System.Threading.Tasks.Task(Of DeleteUserAllBindResponse) Implements CalvefenLicenseServiceSoap.DeleteUserAllBindAsync
            Return MyBase.Channel.DeleteUserAllBindAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.DeleteUserAllBindResult.
        ''' </summary>
        Public Function DeleteUserAllBindAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String) As System.Threading.Tasks.Task(Of DeleteUserAllBindResponse)
            Dim inValue As DeleteUserAllBindRequest = New DeleteUserAllBindRequest()
            inValue.Body = New DeleteUserAllBindRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserAllBindAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for the license request. Message travels out in the request and back in the
        ''' response, so a caller using this form reads Body.Message from the reply itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getLicenseRemoteToTableWithVersionWithMac(ByVal request As getLicenseRemoteToTableWithVersionWithMacRequest) As getLicenseRemoteToTableWithVersionWithMacResponse Implements CalvefenLicenseServiceSoap.getLicenseRemoteToTableWithVersionWithMac
            Return MyBase.Channel.getLicenseRemoteToTableWithVersionWithMac(request)
        End Function
        
        ''' <summary>
        ''' Fourteen String parameters, passed by position, with Message the only ByRef one. Mac is
        ''' the last parameter, and getLicenseForHHMeet below takes the same list without it.
        ''' </summary>
        Public Function getLicenseRemoteToTableWithVersionWithMac(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByRef Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String) As String
            ' Fourteen values are copied into the body one for one, each into the field of the
            ' same name. None is converted, trimmed or checked.
            Dim inValue As getLicenseRemoteToTableWithVersionWithMacRequest = New getLicenseRemoteToTableWithVersionWithMacRequest()
            inValue.Body = New getLicenseRemoteToTableWithVersionWithMacRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            ' UserLoginName and UserFullName sit next to each other and are both Strings. Swapping
            ' them compiles and only changes which text the service receives as the login.
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            ' For example, a group whose Integer ID is 5 in GetUserGroupDetails is sent here as
            ' the text "5". No conversion happens in this method.
            inValue.Body.GroupID = GroupID
            ' Message is sent with the request as well as read back, so the value the caller
            ' passes in goes to the service.
            inValue.Body.Message = Message
            ' IP is a String, so whatever address text the caller holds reaches the service
            ' exactly as written.
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            inValue.Body.Mac = Mac
            ' The whole exchange completes before either output is read, so Message and the result
            ' always come from the same response.
            Dim retVal As getLicenseRemoteToTableWithVersionWithMacResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).getLicenseRemoteToTableWithVersionWithMac(inValue)
            ' The caller's Message is overwritten only after the call returns. If the call throws,
            ' Message keeps the value that was passed in.
            Message = retVal.Body.Message
            ' The result string and the updated Message are separate outputs. A caller that reads
            ' only the return value ignores any text the service placed in Message.
            Return retVal.Body.getLicenseRemoteToTableWithVersionWithMacResult
        End Function
        
        ''' <summary>
        ''' Async message form. Both outputs, Message and the result, are fields of the response
        ''' Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal request As getLicenseRemoteToTableWithVersionWithMacRequest) As System.Threading.Tasks.Task(Of getLicenseRemoteToTableWithVersionWithMacResponse) Implements CalvefenLicenseServiceSoap.getLicenseRemoteToTableWithVersionWithMacAsync
            Return MyBase.Channel.getLicenseRemoteToTableWithVersionWithMacAsync(request)
        End Function
        
        ''' <summary>
        ''' Message is ByVal here because a Task cannot hand back a ByRef value. The reply text is
        ''' in Body.Message and the result in Body.getLicenseRemoteToTableWithVersionWithMacResult.
        ''' </summary>
        Public Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String) As System.Threading.Tasks.Task(Of getLicenseRemoteToTableWithVersionWithMacResponse)
            ' This builds the same fourteen-field request as the synchronous form. Message here
            ' only sends a value; nothing is written back to a caller's variable.
            Dim inValue As getLicenseRemoteToTableWithVersionWithMacRequest = New getLicenseRemoteToTableWithVersionWithMacRequest()
            inValue.Body = New getLicenseRemoteToTableWithVersionWithMacRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            inValue.Body.Message = Message
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            inValue.Body.Mac = Mac
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).getLicenseRemoteToTableWithVersionWithMacAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form for the second license request. Its Body matches the previous one except
        ''' that there is no Mac field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getLicenseForHHMeet(ByVal request As getLicenseForHHMeetRequest) As getLicenseForHHMeetResponse Implements CalvefenLicenseServiceSoap.getLicenseForHHMeet
            Return MyBase.Channel.getLicenseForHHMeet(request)
        End Function
        
        ''' <summary>
        ''' Same parameter list and order as getLicenseRemoteToTableWithVersionWithMac, minus Mac,
        ''' and Message is again ByRef.
        ''' </summary>
        Public Function getLicenseForHHMeet(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByRef Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String) As String
            Dim inValue As getLicenseForHHMeetRequest = New getLicenseForHHMeetRequest()
            inValue.Body = New getLicenseForHHMeetRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            ' Message goes out with the caller's current value, so reusing one variable across
            ' calls sends the previous reply text back to the service.
            inValue.Body.Message = Message
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            Dim retVal As getLicenseForHHMeetResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).getLicenseForHHMeet(inValue)
            ' As above, Message is replaced only when the call succeeds.
            Message = retVal.Body.Message
            Return retVal.Body.getLicenseForHHMeetResult
        End Function
        
        ''' <summary>
        ''' Async message form. The reply text and the result are both in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getLicenseForHHMeetAsync(ByVal request As getLicenseForHHMeetRequest) As System.Threading.Tasks.Task(Of getLicenseForHHMeetResponse) Implements CalvefenLicenseServiceSoap.getLicenseForHHMeetAsync
            Return MyBase.Channel.getLicenseForHHMeetAsync(request)
        End Function
        
        ''' <summary>
        ''' Message is ByVal; the reply text is in Body.Message of the completed response.
        ''' </summary>
        Public Function getLicenseForHHMeetAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String) As System.Threading.Tasks.Task(Of getLicenseForHHMeetResponse)
            Dim inValue As getLicenseForHHMeetRequest = New getLicenseForHHMeetRequest()
            inValue.Body = New getLicenseForHHMeetRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ClientInfo = ClientInfo
            inValue.Body.RightsID = RightsID
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserFullName = UserFullName
            inValue.Body.GroupID = GroupID
            inValue.Body.Message = Message
            inValue.Body.IP = IP
            inValue.Body.Platform = Platform
            inValue.Body.ContentType = ContentType
            inValue.Body.Version = Version
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).getLicenseForHHMeetAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Request and response both carry ProfileName and YourProductID. With this form the caller
        ''' reads the returned values from the response Body directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenseProfileDetails(ByVal request As GetLicenseProfileDetailsRequest) As GetLicenseProfileDetailsResponse Implements CalvefenLicenseServiceSoap.GetLicenseProfileDetails
            Return MyBase.Channel.GetLicenseProfileDetails(request)
        End Function
        
        ''' <summary>
        ''' ProfileName and YourProductID are ByRef. Their input values are sent too, and both are
        ''' replaced by the service's values after the call. The return value is a separate result
        ''' string.
        ''' </summary>
        Public Function GetLicenseProfileDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByRef ProfileName As String, ByRef YourProductID As String) As String
            Dim inValue As GetLicenseProfileDetailsRequest = New GetLicenseProfileDetailsRequest()
            inValue.Body = New GetLicenseProfileDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' ProfileName and YourProductID are sent with their current values even for a pure
            ' lookup, since the request has fields for them.
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            Dim retVal As GetLicenseProfileDetailsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetLicenseProfileDetails(inValue)
            ' Both ByRef values are assigned only after a successful call. If the call throws,
            ' neither is touched.
            ProfileName = retVal.Body.ProfileName
            YourProductID = retVal.Body.YourProductID
            ' The three outputs, the two ByRef values and this return string, come from one
            ' response, so they always describe the same reply.
            Return retVal.Body.GetLicenseProfileDetailsResult
        End Function
        
        ''' <summary>
        ''' Async message form. The service's values for both fields are in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenseProfileDetailsAsync(ByVal request As GetLicenseProfileDetailsRequest) As System.Threading.Tasks.Task(Of GetLicenseProfileDetailsResponse) Implements CalvefenLicenseServiceSoap.GetLicenseProfileDetailsAsync
            Return MyBase.Channel.GetLicenseProfileDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' ProfileName and YourProductID are ByVal here. The values the service sends back are in
        ''' Body.ProfileName and Body.YourProductID of the response.
        ''' </summary>
        Public Function GetLicenseProfileDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String) As System.Threading.Tasks.Task(Of GetLicenseProfileDetailsResponse)
            Dim inValue As GetLicenseProfileDetailsRequest = New GetLicenseProfileDetailsRequest()
            inValue.Body = New GetLicenseProfileDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetLicenseProfileDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the packager call. Its request and response both carry
        ''' ProfileEncryptedParam, enc_Input and enc_Output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPackagerEncryptedParams(ByVal request As GetPackagerEncryptedParamsRequest) As GetPackagerEncryptedParamsResponse Implements CalvefenLicenseServiceSoap.GetPackagerEncryptedParams
            Return MyBase.Channel.GetPackagerEncryptedParams(request)
        End Function
        
        ''' <summary>
        ''' Input and Output are sent ByVal. ProfileEncryptedParam, enc_Input and enc_Output are
        ''' ByRef: whatever they hold is sent, then they are replaced by the service's values. The
        ''' return value is a separate result string.
        ''' </summary>
        Public Function GetPackagerEncryptedParams(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByRef ProfileEncryptedParam As String, ByRef enc_Input As String, ByRef enc_Output As String) As String
            Dim inValue As GetPackagerEncryptedParamsRequest = New GetPackagerEncryptedParamsRequest()
            inValue.Body = New GetPackagerEncryptedParamsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            ' Input and Output are sent but never copied back. Only the three ByRef values below
            ' are returned to the caller.
            inValue.Body.Input = Input
            inValue.Body.Output = Output
            ' The ByRef values are read into the request before the call. Whatever the caller's
            ' variables hold, including results of an earlier call, is sent to the service.
            inValue.Body.ProfileEncryptedParam = ProfileEncryptedParam
            inValue.Body.enc_Input = enc_Input
            inValue.Body.enc_Output = enc_Output
            Dim retVal As GetPackagerEncryptedParamsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetPackagerEncryptedParams(inValue)
            ' The three values are copied back one after another with no check in between. The
            ' caller should check the returned result before using them.
            ProfileEncryptedParam = retVal.Body.ProfileEncryptedParam
            enc_Input = retVal.Body.enc_Input
            enc_Output = retVal.Body.enc_Output
            Return retVal.Body.GetPackagerEncryptedParamsResult
        End Function
        
        ''' <summary>
        ''' Async message form. All three values and the result string are read from the response
        ''' Body once the task completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPackagerEncryptedParamsAsync(ByVal request As GetPackagerEncryptedParamsRequest) As System.Threading.Tasks.Task(Of GetPackagerEncryptedParamsResponse) Implements CalvefenLicenseServiceSoap.GetPackagerEncryptedParamsAsync
            Return MyBase.Channel.GetPackagerEncryptedParamsAsync(request)
        End Function
        
        ''' <summary>
        ''' All three outputs are ByVal here. Read them from Body.ProfileEncryptedParam,
        ''' Body.enc_Input and Body.enc_Output of the completed response.
        ''' </summary>
        Public Function GetPackagerEncryptedParamsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String) As System.Threading.Tasks.Task(Of GetPackagerEncryptedParamsResponse)
            Dim inValue As GetPackagerEncryptedParamsRequest = New GetPackagerEncryptedParamsRequest()
            inValue.Body = New GetPackagerEncryptedParamsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.Input = Input
            inValue.Body.Output = Output
            ' These three values go out as plain inputs. Unlike in the synchronous form, the
            ' caller's variables stay as they are whatever the service answers.
            inValue.Body.ProfileEncryptedParam = ProfileEncryptedParam
            inValue.Body.enc_Input = enc_Input
            inValue.Body.enc_Output = enc_Output
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetPackagerEncryptedParamsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body carries EncryptedProfileID and Pass after the credentials.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenseProfileIDByEncryptID(ByVal request As GetLicenseProfileIDByEncryptIDRequest) As GetLicenseProfileIDByEncryptIDResponse Implements CalvefenLicenseServiceSoap.GetLicenseProfileIDByEncryptID
            Return MyBase.Channel.GetLicenseProfileIDByEncryptID(request)
        End Function
        
        ''' <summary>
        ''' Sends EncryptedProfileID and Pass and returns the service's answer as a String. No
        ''' conversion to a numeric ID happens here.
        ''' </summary>
        Public Function GetLicenseProfileIDByEncryptID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String) As String
            Dim inValue As GetLicenseProfileIDByEncryptIDRequest = New GetLicenseProfileIDByEncryptIDRequest()
            inValue.Body = New GetLicenseProfileIDByEncryptIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' EncryptedProfileID and Pass are copied verbatim. Any XML escaping they need is done
            ' when the message is serialized, not here.
            inValue.Body.EncryptedProfileID = EncryptedProfileID
            inValue.Body.Pass = Pass
            Dim retVal As GetLicenseProfileIDByEncryptIDResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetLicenseProfileIDByEncryptID(inValue)
            ' DeleteLicenseProfile and AddLicenseProfileToGroup take Integers, so the caller
            ' parses this string before using it with them. A non-numeric answer fails in that
            ' parse.
            Return retVal.Body.GetLicenseProfileIDByEncryptIDResult
        End Function
        
        ''' <summary>
        ''' Async message form. The answer string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLicenseProfileIDByEncryptIDAsync(ByVal request As GetLicenseProfileIDByEncryptIDRequest) As System.Threading.Tasks.Task(Of GetLicenseProfileIDByEncryptIDResponse) Implements CalvefenLicenseServiceSoap.GetLicenseProfileIDByEncryptIDAsync
            Return MyBase.Channel.GetLicenseProfileIDByEncryptIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The answer string is in Body.GetLicenseProfileIDByEncryptIDResult.
        ''' </summary>
        Public Function GetLicenseProfileIDByEncryptIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String) As System.Threading.Tasks.Task(Of GetLicenseProfileIDByEncryptIDResponse)
            Dim inValue As GetLicenseProfileIDByEncryptIDRequest = New GetLicenseProfileIDByEncryptIDRequest()
            inValue.Body = New GetLicenseProfileIDByEncryptIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.EncryptedProfileID = EncryptedProfileID
            inValue.Body.Pass = Pass
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetLicenseProfileIDByEncryptIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the profile deletion. Its Body carries the Integer ProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteLicenseProfile(ByVal request As DeleteLicenseProfileRequest) As DeleteLicenseProfileResponse Implements CalvefenLicenseServiceSoap.DeleteLicenseProfile
            Return MyBase.Channel.DeleteLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' ProfileID is an Integer here but a String in GetLicenseProfileDetails,
        ''' UpdateLicenseProfile and GetPackagerParams. Callers must convert between the two forms.
        ''' </summary>
        Public Function DeleteLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer) As String
            Dim inValue As DeleteLicenseProfileRequest = New DeleteLicenseProfileRequest()
            inValue.Body = New DeleteLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' An Integer cannot carry leading zeros. For example, a String ProfileID "007" reaches
            ' the service as 7 once converted.
            inValue.Body.ProfileID = ProfileID
            Dim retVal As DeleteLicenseProfileResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteLicenseProfile(inValue)
            Return retVal.Body.DeleteLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Async message form. The request has the same Integer ProfileID as the synchronous form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteLicenseProfileAsync(ByVal request As DeleteLicenseProfileRequest) As System.Threading.Tasks.Task(Of DeleteLicenseProfileResponse) Implements CalvefenLicenseServiceSoap.DeleteLicenseProfileAsync
            Return MyBase.Channel.DeleteLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' Same Integer ProfileID; the outcome is in Body.DeleteLicenseProfileResult.
        ''' </summary>
        Public Function DeleteLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer) As System.Threading.Tasks.Task(Of DeleteLicenseProfileResponse)
            Dim inValue As DeleteLicenseProfileRequest = New DeleteLicenseProfileRequest()
            inValue.Body = New DeleteLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of user creation. Its Body holds the twenty-two fields the flat form copies
        ''' in.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewUser(ByVal request As AddNewUserRequest) As AddNewUserResponse Implements CalvefenLicenseServiceSoap.AddNewUser
            Return MyBase.Channel.AddNewUser(request)
        End Function
        
        ''' <summary>
        ''' Twenty-two String parameters, all positional, so any two swapped arguments still
        ''' compile. GroupID, Money, BindNumber, IsApproved and IsLockedOut are strings too, and
        ''' their accepted formats are set by the service.
        ''' </summary>
        Public Function AddNewUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal Money As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As String
            ' All twenty-two values are copied field for field, with no defaults filled in. An
            ' argument left as Nothing reaches the body as Nothing.
            Dim inValue As AddNewUserRequest = New AddNewUserRequest()
            inValue.Body = New AddNewUserRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is a String here. For example, a group whose Integer ID is 12 in
            ' GetUserGroupDetails is sent as "12".
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            ' UserPassword is placed in the body as given. Whatever protection it gets on the wire
            ' comes from the binding's security settings, not from this method.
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
            ' Money is a String, so the number format is the caller's choice. For example, 10.5
            ' formatted under a culture with a decimal comma becomes "10,5", which is a different
            ' text from "10.5".
            inValue.Body.Money = Money
            inValue.Body.BindNumber = BindNumber
            inValue.Body.IsApproved = IsApproved
            inValue.Body.IsLockedOut = IsLockedOut
            Dim retVal As AddNewUserResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddNewUser(inValue)
            Return retVal.Body.AddNewUserResult
        End Function
        
        ''' <summary>
        ''' Async message form. The same twenty-two field body is sent as by the synchronous form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewUserAsync(ByVal request As AddNewUserRequest) As System.Threading.Tasks.Task(Of AddNewUserResponse) Implements CalvefenLicenseServiceSoap.AddNewUserAsync
            Return MyBase.Channel.AddNewUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Same order as the synchronous form; the outcome is in Body.AddNewUserResult.
        ''' </summary>
        Public Function AddNewUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal Money As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As System.Threading.Tasks.Task(Of AddNewUserResponse)
            Dim inValue As AddNewUserRequest = New AddNewUserRequest()
            inValue.Body = New AddNewUserRequestBody()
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
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddNewUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' UpdateUserRequest has no Money field, so this message form cannot change a balance
        ''' either.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUser(ByVal request As UpdateUserRequest) As UpdateUserResponse Implements CalvefenLicenseServiceSoap.UpdateUser
            Return MyBase.Channel.UpdateUser(request)
        End Function
        
        ''' <summary>
        ''' The same list as AddNewUser with Money removed between IP and BindNumber, which leaves
        ''' 21 parameters. Code adapted from an AddNewUser call has to drop Money, or every argument
        ''' after IP shifts by one place. Balance changes go through UserAddMoney or
        ''' UserAddMoneyByUserName instead.
        ''' </summary>
        Public Function UpdateUser(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As String
            Dim inValue As UpdateUserRequest = New UpdateUserRequest()
            inValue.Body = New UpdateUserRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.UserLoginName = UserLoginName
            ' UserPassword is part of this full update. An update meant to change only the address
            ' still has to pass a password value; UpdateUserPassword is the narrower call.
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
            Dim retVal As UpdateUserResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUser(inValue)
            Return retVal.Body.UpdateUserResult
        End Function
        
        ''' <summary>
        ''' Async message form of the full user update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserAsync(ByVal request As UpdateUserRequest) As System.Threading.Tasks.Task(Of UpdateUserResponse) Implements CalvefenLicenseServiceSoap.UpdateUserAsync
            Return MyBase.Channel.UpdateUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 21 positional parameters; the outcome is in Body.UpdateUserResult.
        ''' </summary>
        Public Function UpdateUserAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String) As System.Threading.Tasks.Task(Of UpdateUserResponse)
            Dim inValue As UpdateUserRequest = New UpdateUserRequest()
            inValue.Body = New UpdateUserRequestBody()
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
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the password change. Its Body holds the credentials, UserLoginName and
        ''' UserPassword.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserPassword(ByVal request As UpdateUserPasswordRequest) As UpdateUserPasswordResponse Implements CalvefenLicenseServiceSoap.UpdateUserPassword
            Return MyBase.Channel.UpdateUserPassword(request)
        End Function
        
        ''' <summary>
        ''' Sends only the login name and the new password; no other user field is touched by this
        ''' call.
        ''' </summary>
        Public Function UpdateUserPassword(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String) As String
            Dim inValue As UpdateUserPasswordRequest = New UpdateUserPasswordRequest()
            inValue.Body = New UpdateUserPasswordRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' The new password is the only changed value sent. The current password is not part of
            ' the request.
            inValue.Body.UserPassword = UserPassword
            Dim retVal As UpdateUserPasswordResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserPassword(inValue)
            Return retVal.Body.UpdateUserPasswordResult
        End Function
        
        ''' <summary>
        ''' Async message form. The outcome string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserPasswordAsync(ByVal request As UpdateUserPasswordRequest) As System.Threading.Tasks.Task(Of UpdateUserPasswordResponse) Implements CalvefenLicenseServiceSoap.UpdateUserPasswordAsync
            Return MyBase.Channel.UpdateUserPasswordAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UpdateUserPasswordResult.
        ''' </summary>
        Public Function UpdateUserPasswordAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String) As System.Threading.Tasks.Task(Of UpdateUserPasswordResponse)
            Dim inValue As UpdateUserPasswordRequest = New UpdateUserPasswordRequest()
            inValue.Body = New UpdateUserPasswordRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.UserPassword = UserPassword
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserPasswordAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body carries RevokeSeedIDs as one text field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserRevokeSeedIDs(ByVal request As UpdateUserRevokeSeedIDsRequest) As UpdateUserRevokeSeedIDsResponse Implements CalvefenLicenseServiceSoap.UpdateUserRevokeSeedIDs
            Return MyBase.Channel.UpdateUserRevokeSeedIDs(request)
        End Function
        
        ''' <summary>
        ''' RevokeSeedIDs is a single String. Any list inside it has to be formatted the way the
        ''' service expects, because nothing here splits or checks it.
        ''' </summary>
        Public Function UpdateUserRevokeSeedIDs(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String) As String
            Dim inValue As UpdateUserRevokeSeedIDsRequest = New UpdateUserRevokeSeedIDsRequest()
            inValue.Body = New UpdateUserRevokeSeedIDsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' The whole list travels as one text value. Joining several IDs with the separator the
            ' service expects is the caller's job before this call.
            inValue.Body.RevokeSeedIDs = RevokeSeedIDs
            Dim retVal As UpdateUserRevokeSeedIDsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserRevokeSeedIDs(inValue)
            Return retVal.Body.UpdateUserRevokeSeedIDsResult
        End Function
        
        ''' <summary>
        ''' Async message form of the same update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserRevokeSeedIDsAsync(ByVal request As UpdateUserRevokeSeedIDsRequest) As System.Threading.Tasks.Task(Of UpdateUserRevokeSeedIDsResponse) Implements CalvefenLicenseServiceSoap.UpdateUserRevokeSeedIDsAsync
            Return MyBase.Channel.UpdateUserRevokeSeedIDsAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UpdateUserRevokeSeedIDsResult.
        ''' </summary>
        Public Function UpdateUserRevokeSeedIDsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String) As System.Threading.Tasks.Task(Of UpdateUserRevokeSeedIDsResponse)
            Dim inValue As UpdateUserRevokeSeedIDsRequest = New UpdateUserRevokeSeedIDsRequest()
            inValue.Body = New UpdateUserRevokeSeedIDsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.RevokeSeedIDs = RevokeSeedIDs
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserRevokeSeedIDsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the group update. Its Body mixes Integer, String and Boolean fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserGroup(ByVal request As UpdateUserGroupRequest) As UpdateUserGroupResponse Implements CalvefenLicenseServiceSoap.UpdateUserGroup
            Return MyBase.Channel.UpdateUserGroup(request)
        End Function
        
        ''' <summary>
        ''' IP1 and IP2 are Strings here, but Doubles in AddUserGroup. GroupID, CustomerID and
        ''' BindNum are Integers, and RequireLogin is a Boolean.
        ''' </summary>
        Public Function UpdateUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal GroupName As String, ByVal IP1 As String, ByVal IP2 As String, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As String
            Dim inValue As UpdateUserGroupRequest = New UpdateUserGroupRequest()
            inValue.Body = New UpdateUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID identifies the group being changed. AddUserGroup has no such field because
            ' the group does not exist yet.
            inValue.Body.GroupID = GroupID
            inValue.Body.GroupName = GroupName
            ' IP1 and IP2 are sent as text. A value that AddUserGroup took as the Double 1.5 is
            ' passed as "1.5", and it should be formatted with the invariant culture, since
            ' ToString under some cultures gives "1,5".
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            ' RequireLogin is a real Boolean, so it is serialized as a typed value and not as one
            ' of the String flags used by the user and rights calls.
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            ' BindNum is an Integer here, while AddNewUser and UpdateUser carry BindNumber as a
            ' String.
            inValue.Body.BindNum = BindNum
            Dim retVal As UpdateUserGroupResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserGroup(inValue)
            Return retVal.Body.UpdateUserGroupResult
        End Function
        
        ''' <summary>
        ''' Async message form. Its body has the same mixed types as the synchronous form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserGroupAsync(ByVal request As UpdateUserGroupRequest) As System.Threading.Tasks.Task(Of UpdateUserGroupResponse) Implements CalvefenLicenseServiceSoap.UpdateUserGroupAsync
            Return MyBase.Channel.UpdateUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same mixed types as the synchronous form; the outcome is in Body.UpdateUserGroupResult.
        ''' </summary>
        Public Function UpdateUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal GroupName As String, ByVal IP1 As String, ByVal IP2 As String, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As System.Threading.Tasks.Task(Of UpdateUserGroupResponse)
            Dim inValue As UpdateUserGroupRequest = New UpdateUserGroupRequest()
            inValue.Body = New UpdateUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.GroupName = GroupName
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the group lookup. The reply Body carries a GroupDetails object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserGroupDetails(ByVal request As GetUserGroupDetailsRequest) As GetUserGroupDetailsResponse Implements CalvefenLicenseServiceSoap.GetUserGroupDetails
            Return MyBase.Channel.GetUserGroupDetails(request)
        End Function
        
        ''' <summary>
        ''' GroupID is an Integer here but a String in AddNewUser, UpdateUser and the license calls.
        ''' The GroupDetails object is returned as deserialized.
        ''' </summary>
        Public Function GetUserGroupDetails(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GroupDetails
            Dim inValue As GetUserGroupDetailsRequest = New GetUserGroupDetailsRequest()
            inValue.Body = New GetUserGroupDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Dim retVal As GetUserGroupDetailsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserGroupDetails(inValue)
            ' The GroupDetails object is built from the reply. Editing it changes nothing on the
            ' service until values are sent back through UpdateUserGroup.
            Return retVal.Body.GetUserGroupDetailsResult
        End Function
        
        ''' <summary>
        ''' Async message form. GroupDetails is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserGroupDetailsAsync(ByVal request As GetUserGroupDetailsRequest) As System.Threading.Tasks.Task(Of GetUserGroupDetailsResponse) Implements CalvefenLicenseServiceSoap.GetUserGroupDetailsAsync
            Return MyBase.Channel.GetUserGroupDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' The GroupDetails object is in Body.GetUserGroupDetailsResult.
        ''' </summary>
        Public Function GetUserGroupDetailsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of GetUserGroupDetailsResponse)
            Dim inValue As GetUserGroupDetailsRequest = New GetUserGroupDetailsRequest()
            inValue.Body = New GetUserGroupDetailsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetUserGroupDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the group deletion. Its Body carries only the credentials and the
        ''' Integer GroupID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserGroup(ByVal request As DeleteUserGroupRequest) As DeleteUserGroupResponse Implements CalvefenLicenseServiceSoap.DeleteUserGroup
            Return MyBase.Channel.DeleteUserGroup(request)
        End Function
        
        ''' <summary>
        ''' Takes only the Integer GroupID. Whatever happens to users or profiles in the group is
        ''' decided by the service.
        ''' </summary>
        Public Function DeleteUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            Dim inValue As DeleteUserGroupRequest = New DeleteUserGroupRequest()
            inValue.Body = New DeleteUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Dim retVal As DeleteUserGroupResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserGroup(inValue)
            Return retVal.Body.DeleteUserGroupResult
        End Function
        
        ''' <summary>
        ''' Async message form. No cancellation token is taken, so abandoning the task leaves a sent
        ''' deletion in place.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserGroupAsync(ByVal request As DeleteUserGroupRequest) As System.Threading.Tasks.Task(Of DeleteUserGroupResponse) Implements CalvefenLicenseServiceSoap.DeleteUserGroupAsync
            Return MyBase.Channel.DeleteUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.DeleteUserGroupResult.
        ''' </summary>
        Public Function DeleteUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of DeleteUserGroupResponse)
            Dim inValue As DeleteUserGroupRequest = New DeleteUserGroupRequest()
            inValue.Body = New DeleteUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the profile update. Its Body carries four String fields after the
        ''' credentials.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateLicenseProfile(ByVal request As UpdateLicenseProfileRequest) As UpdateLicenseProfileResponse Implements CalvefenLicenseServiceSoap.UpdateLicenseProfile
            Return MyBase.Channel.UpdateLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' Takes SecurityVersion, which AddLicenseProfile does not. AddLicenseProfile takes
        ''' ForceInternet, which this does not, so a profile cannot be fully rewritten through this
        ''' call alone.
        ''' </summary>
        Public Function UpdateLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal SecurityVersion As String) As String
            Dim inValue As UpdateLicenseProfileRequest = New UpdateLicenseProfileRequest()
            inValue.Body = New UpdateLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID is a String here. A profile known as the Integer 17 in
            ' DeleteLicenseProfile is passed as "17".
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' AddLicenseProfile cannot set SecurityVersion at creation, so a profile that needs it
            ' takes an AddLicenseProfile call followed by this one.
            inValue.Body.SecurityVersion = SecurityVersion
            Dim retVal As UpdateLicenseProfileResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateLicenseProfile(inValue)
            Return retVal.Body.UpdateLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Async message form of the profile update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateLicenseProfileAsync(ByVal request As UpdateLicenseProfileRequest) As System.Threading.Tasks.Task(Of UpdateLicenseProfileResponse) Implements CalvefenLicenseServiceSoap.UpdateLicenseProfileAsync
            Return MyBase.Channel.UpdateLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' Same four String fields; the outcome is in Body.UpdateLicenseProfileResult.
        ''' </summary>
        Public Function UpdateLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal SecurityVersion As String) As System.Threading.Tasks.Task(Of UpdateLicenseProfileResponse)
            Dim inValue As UpdateLicenseProfileRequest = New UpdateLicenseProfileRequest()
            inValue.Body = New UpdateLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            inValue.Body.SecurityVersion = SecurityVersion
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the balance change keyed by UserEmail.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserAddMoney(ByVal request As UserAddMoneyRequest) As UserAddMoneyResponse Implements CalvefenLicenseServiceSoap.UserAddMoney
            Return MyBase.Channel.UserAddMoney(request)
        End Function
        
        ''' <summary>
        ''' Money is a String, so the amount's number format is whatever the service parses. The
        ''' user is found by UserEmail, unlike UserAddMoneyByUserName.
        ''' </summary>
        Public Function UserAddMoney(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserEmail As String) As String
            Dim inValue As UserAddMoneyRequest = New UserAddMoneyRequest()
            inValue.Body = New UserAddMoneyRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Money comes before UserEmail. Both are Strings, so swapping them compiles and sends
            ' the amount as the email.
            inValue.Body.Money = Money
            inValue.Body.UserEmail = UserEmail
            Dim retVal As UserAddMoneyResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserAddMoney(inValue)
            Return retVal.Body.UserAddMoneyResult
        End Function
        
        ''' <summary>
        ''' Async message form. The outcome string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserAddMoneyAsync(ByVal request As UserAddMoneyRequest) As System.Threading.Tasks.Task(Of UserAddMoneyResponse) Implements CalvefenLicenseServiceSoap.UserAddMoneyAsync
            Return MyBase.Channel.UserAddMoneyAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UserAddMoneyResult.
        ''' </summary>
        Public Function UserAddMoneyAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserEmail As String) As System.Threading.Tasks.Task(Of UserAddMoneyResponse)
            Dim inValue As UserAddMoneyRequest = New UserAddMoneyRequest()
            inValue.Body = New UserAddMoneyRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            inValue.Body.UserEmail = UserEmail
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserAddMoneyAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the balance change keyed by UserName.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserAddMoneyByUserName(ByVal request As UserAddMoneyByUserNameRequest) As UserAddMoneyByUserNameResponse Implements CalvefenLicenseServiceSoap.UserAddMoneyByUserName
            Return MyBase.Channel.UserAddMoneyByUserName(request)
        End Function
        
        ''' <summary>
        ''' Same as UserAddMoney, but the user is found by UserName.
        ''' </summary>
        Public Function UserAddMoneyByUserName(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserName As String) As String
            Dim inValue As UserAddMoneyByUserNameRequest = New UserAddMoneyByUserNameRequest()
            inValue.Body = New UserAddMoneyByUserNameRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            ' This field is named UserName, as in UserLogin and CheckUserExists, not UserLoginName
            ' as in most operations.
            inValue.Body.UserName = UserName
            Dim retVal As UserAddMoneyByUserNameResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserAddMoneyByUserName(inValue)
            Return retVal.Body.UserAddMoneyByUserNameResult
        End Function
        
        ''' <summary>
        ''' Async message form of the same balance change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UserAddMoneyByUserNameAsync(ByVal request As UserAddMoneyByUserNameRequest) As System.Threading.Tasks.Task(Of UserAddMoneyByUserNameResponse) Implements CalvefenLicenseServiceSoap.UserAddMoneyByUserNameAsync
            Return MyBase.Channel.UserAddMoneyByUserNameAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UserAddMoneyByUserNameResult.
        ''' </summary>
        Public Function UserAddMoneyByUserNameAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Money As String, ByVal UserName As String) As System.Threading.Tasks.Task(Of UserAddMoneyByUserNameResponse)
            Dim inValue As UserAddMoneyByUserNameRequest = New UserAddMoneyByUserNameRequest()
            inValue.Body = New UserAddMoneyByUserNameRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.Money = Money
            inValue.Body.UserName = UserName
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UserAddMoneyByUserNameAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the rights update. Its Body has one field for each of the forty-one flat
        ''' parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRight(ByVal request As UpdateRightRequest) As UpdateRightResponse Implements CalvefenLicenseServiceSoap.UpdateRight
            Return MyBase.Channel.UpdateRight(request)
        End Function
        
        ''' <summary>
        ''' Forty-one parameters, all positional. Counting from AdminEmail: 20 Strings up to
        ''' ExpireTimeUnit, then PreviewTime, PreviewTimeUnit, PreviewPage, two Strings, and a run
        ''' of Integer and String watermark values. The eight wm_3rd Integers from
        ''' wm_3rd_random_change_angle to wm_3rd_angle_change_interval sit next to each other, so
        ''' swapping any two still compiles. Dates and flags travel as Strings, in formats the
        ''' service defines.
        ''' </summary>
        Public Function UpdateRight(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As String
            ' Forty-one values are copied one for one, with nothing derived or defaulted. Every
            ' right setting has to be supplied even when only one of them changes.
            Dim inValue As UpdateRightRequest = New UpdateRightRequest()
            inValue.Body = New UpdateRightRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' RightsID is a String here. For example, the right that GetRights reads as the
            ' Integer 9 is passed as "9".
            inValue.Body.RightsID = RightsID
            inValue.Body.Description = Description
            inValue.Body.PlayCount = PlayCount
            ' BeginDate and ExpirationDate are text, so their format comes from the caller's
            ' formatting and not from a Date type. A culture-dependent ToString gives different
            ' text for the same day on different machines.
            inValue.Body.BeginDate = BeginDate
            inValue.Body.ExpirationDate = ExpirationDate
            inValue.Body.ExpirationAfterFirstUse = ExpirationAfterFirstUse
            ' RightsPrice is a String, like Money, so the decimal separator depends on how the
            ' caller formatted the number.
            inValue.Body.RightsPrice = RightsPrice
            inValue.Body.AllowPrint = AllowPrint
            inValue.Body.AllowClipBoard = AllowClipBoard
            inValue.Body.AllowDoc = AllowDoc
            inValue.Body.EnableWatermark = EnableWatermark
            inValue.Body.WatermarkText = WatermarkText
            inValue.Body.WatermarkArea = WatermarkArea
            inValue.Body.RandomChangeArea = RandomChangeArea
            ' RandomFrquency keeps the spelling of the body member it fills.
            inValue.Body.RandomFrquency = RandomFrquency
            inValue.Body.EnableBlacklist = EnableBlacklist
            inValue.Body.EnableWhitelist = EnableWhitelist
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            ' PreviewTime is the first Integer, after twenty Strings. Under Option Strict On, a
            ' shifted String argument landing here fails to compile, which the all-String run
            ' before it cannot catch.
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            ' enable_wm_3rd is an Integer flag, while EnableWatermark earlier is a String. The two
            ' watermark switches take different kinds of value.
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            ' enable_wm_2nd is an Integer like enable_wm_3rd. The five wm_2nd values after it are
            ' one String followed by four Integers.
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Dim retVal As UpdateRightResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRight(inValue)
            ' The result string is the only report of how the service handled the forty-one
            ' values. Nothing here compares them with what GetRights returns.
            Return retVal.Body.UpdateRightResult
        End Function
        
        ''' <summary>
        ''' Async message form of the rights update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRightAsync(ByVal request As UpdateRightRequest) As System.Threading.Tasks.Task(Of UpdateRightResponse) Implements CalvefenLicenseServiceSoap.UpdateRightAsync
            Return MyBase.Channel.UpdateRightAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 41 parameters in the same order; the outcome is in Body.UpdateRightResult.
        ''' </summary>
        Public Function UpdateRightAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As System.Threading.Tasks.Task(Of UpdateRightResponse)
            ' These are the same forty-one assignments as in the synchronous UpdateRight. A change
            ' to one list has to be made in the other too, or the two forms send different
            ' requests.
            Dim inValue As UpdateRightRequest = New UpdateRightRequest()
            inValue.Body = New UpdateRightRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the rights update that adds DisableVirtualMachine.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRightWithDisableVirtualMachine(ByVal request As UpdateRightWithDisableVirtualMachineRequest) As UpdateRightWithDisableVirtualMachineResponse Implements CalvefenLicenseServiceSoap.UpdateRightWithDisableVirtualMachine
            Return MyBase.Channel.UpdateRightWithDisableVirtualMachine(request)
        End Function
        
        ''' <summary>
        ''' UpdateRight plus DisableVirtualMachine, which sits between PreviewPage and
        ''' require_admin_permission, for 42 parameters. Code moved over from an UpdateRight call
        ''' must insert it at exactly that place, because the String parameters after it would
        ''' otherwise shift silently.
        ''' </summary>
        Public Function UpdateRightWithDisableVirtualMachine(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As String
            ' The build matches UpdateRight plus one field. The body type is separate, so an
            ' UpdateRightRequestBody cannot be reused for this call.
            Dim inValue As UpdateRightWithDisableVirtualMachineRequest = New UpdateRightWithDisableVirtualMachineRequest()
            inValue.Body = New UpdateRightWithDisableVirtualMachineRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Dim retVal As UpdateRightWithDisableVirtualMachineResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRightWithDisableVirtualMachine(inValue)
            Return retVal.Body.UpdateRightWithDisableVirtualMachineResult
        End Function
        
        ''' <summary>
        ''' Async message form with the same forty-two field body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRightWithDisableVirtualMachineAsync(ByVal request As UpdateRightWithDisableVirtualMachineRequest) As System.Threading.Tasks.Task(Of UpdateRightWithDisableVirtualMachineResponse) Implements CalvefenLicenseServiceSoap.UpdateRightWithDisableVirtualMachineAsync
            Return MyBase.Channel.UpdateRightWithDisableVirtualMachineAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 42 parameters; the outcome is in Body.UpdateRightWithDisableVirtualMachineResult.
        ''' </summary>
        Public Function UpdateRightWithDisableVirtualMachineAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal DisableVirtualMachine As String, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As System.Threading.Tasks.Task(Of UpdateRightWithDisableVirtualMachineResponse)
            Dim inValue As UpdateRightWithDisableVirtualMachineRequest = New UpdateRightWithDisableVirtualMachineRequest()
            inValue.Body = New UpdateRightWithDisableVirtualMachineRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRightWithDisableVirtualMachineAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the rights update that adds PrintCount and DisableVirtualPrinter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRightWithPrintCount(ByVal request As UpdateRightWithPrintCountRequest) As UpdateRightWithPrintCountResponse Implements CalvefenLicenseServiceSoap.UpdateRightWithPrintCount
            Return MyBase.Channel.UpdateRightWithPrintCount(request)
        End Function
        
        ''' <summary>
        ''' UpdateRight plus PrintCount and DisableVirtualPrinter, which sit between EnableWhitelist
        ''' and ExpireTimeUnit, for 43 parameters. All three neighbours are Strings, so an argument
        ''' list that is off by one compiles and is only caught by the service.
        ''' </summary>
        Public Function UpdateRightWithPrintCount(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal PrintCount As String, ByVal DisableVirtualPrinter As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As String
            ' These are the UpdateRight assignments plus two fields. No operation in this class
            ' takes both DisableVirtualMachine and PrintCount, so one call cannot set both.
            Dim inValue As UpdateRightWithPrintCountRequest = New UpdateRightWithPrintCountRequest()
            inValue.Body = New UpdateRightWithPrintCountRequestBody()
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
            ' PrintCount is a String, unlike the Integer PreviewPage. For example, a count of 3 is
            ' sent as "3".
            inValue.Body.PrintCount = PrintCount
            inValue.Body.DisableVirtualPrinter = DisableVirtualPrinter
            inValue.Body.ExpireTimeUnit = ExpireTimeUnit
            inValue.Body.PreviewTime = PreviewTime
            inValue.Body.PreviewTimeUnit = PreviewTimeUnit
            inValue.Body.PreviewPage = PreviewPage
            inValue.Body.require_admin_permission = require_admin_permission
            inValue.Body.bind_1st_screen = bind_1st_screen
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Dim retVal As UpdateRightWithPrintCountResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRightWithPrintCount(inValue)
            Return retVal.Body.UpdateRightWithPrintCountResult
        End Function
        
        ''' <summary>
        ''' Async message form with the same forty-three field body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateRightWithPrintCountAsync(ByVal request As UpdateRightWithPrintCountRequest) As System.Threading.Tasks.Task(Of UpdateRightWithPrintCountResponse) Implements CalvefenLicenseServiceSoap.UpdateRightWithPrintCountAsync
            Return MyBase.Channel.UpdateRightWithPrintCountAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 43 parameters; the outcome is in Body.UpdateRightWithPrintCountResult.
        ''' </summary>
        Public Function UpdateRightWithPrintCountAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightsID As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal PrintCount As String, ByVal DisableVirtualPrinter As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As System.Threading.Tasks.Task(Of UpdateRightWithPrintCountResponse)
            Dim inValue As UpdateRightWithPrintCountRequest = New UpdateRightWithPrintCountRequest()
            inValue.Body = New UpdateRightWithPrintCountRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateRightWithPrintCountAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of profile creation. Its Body carries ProfileName, YourProductID and
        ''' ForceInternet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddLicenseProfile(ByVal request As AddLicenseProfileRequest) As AddLicenseProfileResponse Implements CalvefenLicenseServiceSoap.AddLicenseProfile
            Return MyBase.Channel.AddLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' ForceInternet is a String flag. No profile ID is sent, so any new ID can only come back
        ''' inside the result string.
        ''' </summary>
        Public Function AddLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal ForceInternet As String) As String
            Dim inValue As AddLicenseProfileRequest = New AddLicenseProfileRequest()
            inValue.Body = New AddLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            ' ForceInternet is set only here. No operation in this class changes it afterwards,
            ' because UpdateLicenseProfile has no field for it.
            inValue.Body.ForceInternet = ForceInternet
            Dim retVal As AddLicenseProfileResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddLicenseProfile(inValue)
            Return retVal.Body.AddLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Async message form of profile creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddLicenseProfileAsync(ByVal request As AddLicenseProfileRequest) As System.Threading.Tasks.Task(Of AddLicenseProfileResponse) Implements CalvefenLicenseServiceSoap.AddLicenseProfileAsync
            Return MyBase.Channel.AddLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.AddLicenseProfileResult.
        ''' </summary>
        Public Function AddLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileName As String, ByVal YourProductID As String, ByVal ForceInternet As String) As System.Threading.Tasks.Task(Of AddLicenseProfileResponse)
            Dim inValue As AddLicenseProfileRequest = New AddLicenseProfileRequest()
            inValue.Body = New AddLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileName = ProfileName
            inValue.Body.YourProductID = YourProductID
            inValue.Body.ForceInternet = ForceInternet
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form linking one profile to one group through two Integer fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddLicenseProfileToGroup(ByVal request As AddLicenseProfileToGroupRequest) As AddLicenseProfileToGroupResponse Implements CalvefenLicenseServiceSoap.AddLicenseProfileToGroup
            Return MyBase.Channel.AddLicenseProfileToGroup(request)
        End Function
        
        ''' <summary>
        ''' LicenseProfileID comes first and GroupID second. Both are Integers, so reversing them
        ''' compiles and links the wrong records.
        ''' </summary>
        Public Function AddLicenseProfileToGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer, ByVal GroupID As Integer) As String
            Dim inValue As AddLicenseProfileToGroupRequest = New AddLicenseProfileToGroupRequest()
            inValue.Body = New AddLicenseProfileToGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            ' For example, linking profile 17 to group 5 means LicenseProfileID 17 and GroupID 5,
            ' in that order. AddRightToLicenseProfile puts its profile ID second.
            inValue.Body.GroupID = GroupID
            Dim retVal As AddLicenseProfileToGroupResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddLicenseProfileToGroup(inValue)
            Return retVal.Body.AddLicenseProfileToGroupResult
        End Function
        
        ''' <summary>
        ''' Async message form with the same Integer pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddLicenseProfileToGroupAsync(ByVal request As AddLicenseProfileToGroupRequest) As System.Threading.Tasks.Task(Of AddLicenseProfileToGroupResponse) Implements CalvefenLicenseServiceSoap.AddLicenseProfileToGroupAsync
            Return MyBase.Channel.AddLicenseProfileToGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same Integer pair in the same order; the outcome is in
        ''' Body.AddLicenseProfileToGroupResult.
        ''' </summary>
        Public Function AddLicenseProfileToGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of AddLicenseProfileToGroupResponse)
            Dim inValue As AddLicenseProfileToGroupRequest = New AddLicenseProfileToGroupRequest()
            inValue.Body = New AddLicenseProfileToGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddLicenseProfileToGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body carries only the credentials and GroupID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveLicenseProfilesFromGroup(ByVal request As RemoveLicenseProfilesFromGroupRequest) As RemoveLicenseProfilesFromGroupResponse Implements CalvefenLicenseServiceSoap.RemoveLicenseProfilesFromGroup
            Return MyBase.Channel.RemoveLicenseProfilesFromGroup(request)
        End Function
        
        ''' <summary>
        ''' Takes only GroupID, with no profile argument, so it cannot target one profile the way
        ''' AddLicenseProfileToGroup adds one.
        ''' </summary>
        Public Function RemoveLicenseProfilesFromGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            Dim inValue As RemoveLicenseProfilesFromGroupRequest = New RemoveLicenseProfilesFromGroupRequest()
            inValue.Body = New RemoveLicenseProfilesFromGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Only GroupID is sent. To undo one AddLicenseProfileToGroup call, the caller removes
            ' all profiles and adds the others back, since no single-profile removal exists here.
            inValue.Body.GroupID = GroupID
            Dim retVal As RemoveLicenseProfilesFromGroupResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RemoveLicenseProfilesFromGroup(inValue)
            Return retVal.Body.RemoveLicenseProfilesFromGroupResult
        End Function
        
        ''' <summary>
        ''' Async message form. The outcome string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveLicenseProfilesFromGroupAsync(ByVal request As RemoveLicenseProfilesFromGroupRequest) As System.Threading.Tasks.Task(Of RemoveLicenseProfilesFromGroupResponse) Implements CalvefenLicenseServiceSoap.RemoveLicenseProfilesFromGroupAsync
            Return MyBase.Channel.RemoveLicenseProfilesFromGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.RemoveLicenseProfilesFromGroupResult.
        ''' </summary>
        Public Function RemoveLicenseProfilesFromGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of RemoveLicenseProfilesFromGroupResponse)
            Dim inValue As RemoveLicenseProfilesFromGroupRequest = New RemoveLicenseProfilesFromGroupRequest()
            inValue.Body = New RemoveLicenseProfilesFromGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RemoveLicenseProfilesFromGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of right creation. Its Body lacks the RightsID field that
        ''' UpdateRightRequestBody has.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddRight(ByVal request As AddRightRequest) As AddRightResponse Implements CalvefenLicenseServiceSoap.AddRight
            Return MyBase.Channel.AddRight(request)
        End Function
        
        ''' <summary>
        ''' Same list as UpdateRight without RightsID, which leaves 40 parameters, because no right
        ''' exists yet. Any new ID can only come back inside the result string.
        ''' </summary>
        Public Function AddRight(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As String
            ' Forty values go in and one result string comes out. Turning an UpdateRight call into
            ' this one means dropping the third argument, RightsID, and nothing else.
            Dim inValue As AddRightRequest = New AddRightRequest()
            inValue.Body = New AddRightRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Dim retVal As AddRightResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddRight(inValue)
            ' AddRightToLicenseProfile needs the new right's ID as an Integer, so the caller
            ' parses it out of this string.
            Return retVal.Body.AddRightResult
        End Function
        
        ''' <summary>
        ''' Async message form of right creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddRightAsync(ByVal request As AddRightRequest) As System.Threading.Tasks.Task(Of AddRightResponse) Implements CalvefenLicenseServiceSoap.AddRightAsync
            Return MyBase.Channel.AddRightAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 40 parameters; the outcome is in Body.AddRightResult.
        ''' </summary>
        Public Function AddRightAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal Description As String, ByVal PlayCount As String, ByVal BeginDate As String, ByVal ExpirationDate As String, ByVal ExpirationAfterFirstUse As String, ByVal RightsPrice As String, ByVal AllowPrint As String, ByVal AllowClipBoard As String, ByVal AllowDoc As String, ByVal EnableWatermark As String, ByVal WatermarkText As String, ByVal WatermarkArea As String, ByVal RandomChangeArea As String, ByVal RandomFrquency As String, ByVal EnableBlacklist As String, ByVal EnableWhitelist As String, ByVal ExpireTimeUnit As String, ByVal PreviewTime As Integer, ByVal PreviewTimeUnit As String, ByVal PreviewPage As Integer, ByVal require_admin_permission As String, ByVal bind_1st_screen As String, ByVal enable_wm_3rd As Integer, ByVal wm_3rd_random_change_angle As Integer, ByVal wm_3rd_textalpha As Integer, ByVal wm_3rd_rows As Integer, ByVal wm_3rd_columns As Integer, ByVal wm_3rd_fixed_angle As Integer, ByVal wm_3rd_textsize As Integer, ByVal wm_3rd_textcolor As Integer, ByVal wm_3rd_angle_change_interval As Integer, ByVal wm_3rd_text As String, ByVal enable_wm_2nd As Integer, ByVal wm_2nd_text As String, ByVal wm_2nd_speed As Integer, ByVal wm_2nd_textsize As Integer, ByVal wm_2nd_textcolor As Integer, ByVal wm_2nd_textalpha As Integer) As System.Threading.Tasks.Task(Of AddRightResponse)
            Dim inValue As AddRightRequest = New AddRightRequest()
            inValue.Body = New AddRightRequestBody()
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
            inValue.Body.enable_wm_3rd = enable_wm_3rd
            inValue.Body.wm_3rd_random_change_angle = wm_3rd_random_change_angle
            inValue.Body.wm_3rd_textalpha = wm_3rd_textalpha
            inValue.Body.wm_3rd_rows = wm_3rd_rows
            inValue.Body.wm_3rd_columns = wm_3rd_columns
            inValue.Body.wm_3rd_fixed_angle = wm_3rd_fixed_angle
            inValue.Body.wm_3rd_textsize = wm_3rd_textsize
            inValue.Body.wm_3rd_textcolor = wm_3rd_textcolor
            inValue.Body.wm_3rd_angle_change_interval = wm_3rd_angle_change_interval
            inValue.Body.wm_3rd_text = wm_3rd_text
            inValue.Body.enable_wm_2nd = enable_wm_2nd
            inValue.Body.wm_2nd_text = wm_2nd_text
            inValue.Body.wm_2nd_speed = wm_2nd_speed
            inValue.Body.wm_2nd_textsize = wm_2nd_textsize
            inValue.Body.wm_2nd_textcolor = wm_2nd_textcolor
            inValue.Body.wm_2nd_textalpha = wm_2nd_textalpha
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form linking a right to a profile through two Integer fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddRightToLicenseProfile(ByVal request As AddRightToLicenseProfileRequest) As AddRightToLicenseProfileResponse Implements CalvefenLicenseServiceSoap.AddRightToLicenseProfile
            Return MyBase.Channel.AddRightToLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' The parameter is RightID, without the s used elsewhere. RightID and LicenseProfileID are
        ''' both Integers, so their order matters.
        ''' </summary>
        Public Function AddRightToLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer) As String
            Dim inValue As AddRightToLicenseProfileRequest = New AddRightToLicenseProfileRequest()
            inValue.Body = New AddRightToLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightID = RightID
            ' For right 9 on profile 17 the call passes RightID 9, then LicenseProfileID 17.
            ' Reversing them compiles and targets other records.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As AddRightToLicenseProfileResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddRightToLicenseProfile(inValue)
            Return retVal.Body.AddRightToLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Async message form with the same Integer pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddRightToLicenseProfileAsync(ByVal request As AddRightToLicenseProfileRequest) As System.Threading.Tasks.Task(Of AddRightToLicenseProfileResponse) Implements CalvefenLicenseServiceSoap.AddRightToLicenseProfileAsync
            Return MyBase.Channel.AddRightToLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.AddRightToLicenseProfileResult.
        ''' </summary>
        Public Function AddRightToLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal RightID As Integer, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of AddRightToLicenseProfileResponse)
            Dim inValue As AddRightToLicenseProfileRequest = New AddRightToLicenseProfileRequest()
            inValue.Body = New AddRightToLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightID = RightID
            inValue.Body.LicenseProfileID = LicenseProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddRightToLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form whose Body holds only the credentials and LicenseProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveRightsFromLicenseProfile(ByVal request As RemoveRightsFromLicenseProfileRequest) As RemoveRightsFromLicenseProfileResponse Implements CalvefenLicenseServiceSoap.RemoveRightsFromLicenseProfile
            Return MyBase.Channel.RemoveRightsFromLicenseProfile(request)
        End Function
        
        ''' <summary>
        ''' Takes only LicenseProfileID, so it cannot target a single right the way
        ''' AddRightToLicenseProfile adds one.
        ''' </summary>
        Public Function RemoveRightsFromLicenseProfile(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As String
            Dim inValue As RemoveRightsFromLicenseProfileRequest = New RemoveRightsFromLicenseProfileRequest()
            inValue.Body = New RemoveRightsFromLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' Only the profile ID is sent. To keep some rights, the caller adds them back with
            ' AddRightToLicenseProfile afterwards.
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As RemoveRightsFromLicenseProfileResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RemoveRightsFromLicenseProfile(inValue)
            Return retVal.Body.RemoveRightsFromLicenseProfileResult
        End Function
        
        ''' <summary>
        ''' Async message form. The outcome string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveRightsFromLicenseProfileAsync(ByVal request As RemoveRightsFromLicenseProfileRequest) As System.Threading.Tasks.Task(Of RemoveRightsFromLicenseProfileResponse) Implements CalvefenLicenseServiceSoap.RemoveRightsFromLicenseProfileAsync
            Return MyBase.Channel.RemoveRightsFromLicenseProfileAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.RemoveRightsFromLicenseProfileResult.
        ''' </summary>
        Public Function RemoveRightsFromLicenseProfileAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of RemoveRightsFromLicenseProfileResponse)
            Dim inValue As RemoveRightsFromLicenseProfileRequest = New RemoveRightsFromLicenseProfileRequest()
            inValue.Body = New RemoveRightsFromLicenseProfileRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).RemoveRightsFromLicenseProfileAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the email and password login. Its Body holds only Email and Pwd.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function aLogin(ByVal request As aLoginRequest) As aLoginResponse Implements CalvefenLicenseServiceSoap.aLogin
            Return MyBase.Channel.aLogin(request)
        End Function
        
        ''' <summary>
        ''' Sends Email and Pwd with no WebServiceAuthStr and returns an Integer, not a String. The
        ''' meaning of the Integer is set by the service.
        ''' </summary>
        Public Function aLogin(ByVal Email As String, ByVal Pwd As String) As Integer
            Dim inValue As aLoginRequest = New aLoginRequest()
            inValue.Body = New aLoginRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Pwd = Pwd
            Dim retVal As aLoginResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).aLogin(inValue)
            ' Integer is a value type, so this method never returns Nothing. What any particular
            ' number means is up to the service.
            Return retVal.Body.aLoginResult
        End Function
        
        ''' <summary>
        ''' Async message form. The Integer is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function aLoginAsync(ByVal request As aLoginRequest) As System.Threading.Tasks.Task(Of aLoginResponse) Implements CalvefenLicenseServiceSoap.aLoginAsync
            Return MyBase.Channel.aLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' The Integer is in Body.aLoginResult.
        ''' </summary>
        Public Function aLoginAsync(ByVal Email As String, ByVal Pwd As String) As System.Threading.Tasks.Task(Of aLoginResponse)
            Dim inValue As aLoginRequest = New aLoginRequest()
            inValue.Body = New aLoginRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Pwd = Pwd
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).aLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the credential check. Its Body holds AdminEmail and WebServiceAuthStr.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function WebServiceLogin(ByVal request As WebServiceLoginRequest) As WebServiceLoginResponse Implements CalvefenLicenseServiceSoap.WebServiceLogin
            Return MyBase.Channel.WebServiceLogin(request)
        End Function
        
        ''' <summary>
        ''' Checks the AdminEmail and WebServiceAuthStr pair and returns an Integer. Every other
        ''' call sends the same pair again, so calling this first does not open a session.
        ''' </summary>
        Public Function WebServiceLogin(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As Integer
            Dim inValue As WebServiceLoginRequest = New WebServiceLoginRequest()
            inValue.Body = New WebServiceLoginRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As WebServiceLoginResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).WebServiceLogin(inValue)
            ' The Integer is not kept anywhere in this class, so code that wants to reuse the
            ' outcome has to store it itself.
            Return retVal.Body.WebServiceLoginResult
        End Function
        
        ''' <summary>
        ''' Async message form of the credential check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function WebServiceLoginAsync(ByVal request As WebServiceLoginRequest) As System.Threading.Tasks.Task(Of WebServiceLoginResponse) Implements CalvefenLicenseServiceSoap.WebServiceLoginAsync
            Return MyBase.Channel.WebServiceLoginAsync(request)
        End Function
        
        ''' <summary>
        ''' The Integer is in Body.WebServiceLoginResult.
        ''' </summary>
        Public Function WebServiceLoginAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of WebServiceLoginResponse)
            Dim inValue As WebServiceLoginRequest = New WebServiceLoginRequest()
            inValue.Body = New WebServiceLoginRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).WebServiceLoginAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of group creation. Its Body carries IP1 and IP2 as Doubles.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddUserGroup(ByVal request As AddUserGroupRequest) As AddUserGroupResponse Implements CalvefenLicenseServiceSoap.AddUserGroup
            Return MyBase.Channel.AddUserGroup(request)
        End Function
        
        ''' <summary>
        ''' IP1 and IP2 are Doubles here, while UpdateUserGroup takes them as Strings. Values read
        ''' from a group have to be converted before they are passed back in.
        ''' </summary>
        Public Function AddUserGroup(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupName As String, ByVal IP1 As Double, ByVal IP2 As Double, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As String
            Dim inValue As AddUserGroupRequest = New AddUserGroupRequest()
            inValue.Body = New AddUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupName = GroupName
            ' Converting the String IP values of UpdateUserGroup into these Doubles depends on
            ' culture. For example, "2.5" parsed under a German culture gives 25, so parse with
            ' the invariant culture.
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            ' RequireLogin, CustomerID and BindNum have the same types as in UpdateUserGroup. Only
            ' the IP values need converting between the two calls.
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            Dim retVal As AddUserGroupResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddUserGroup(inValue)
            ' No GroupID is sent. The caller parses the new group's ID out of this string before
            ' passing it to GetUserGroupDetails.
            Return retVal.Body.AddUserGroupResult
        End Function
        
        ''' <summary>
        ''' Async message form of group creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddUserGroupAsync(ByVal request As AddUserGroupRequest) As System.Threading.Tasks.Task(Of AddUserGroupResponse) Implements CalvefenLicenseServiceSoap.AddUserGroupAsync
            Return MyBase.Channel.AddUserGroupAsync(request)
        End Function
        
        ''' <summary>
        ''' Same Double IP arguments; the outcome is in Body.AddUserGroupResult.
        ''' </summary>
        Public Function AddUserGroupAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupName As String, ByVal IP1 As Double, ByVal IP2 As Double, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer) As System.Threading.Tasks.Task(Of AddUserGroupResponse)
            Dim inValue As AddUserGroupRequest = New AddUserGroupRequest()
            inValue.Body = New AddUserGroupRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupName = GroupName
            inValue.Body.IP1 = IP1
            inValue.Body.IP2 = IP2
            inValue.Body.RequireLogin = RequireLogin
            inValue.Body.CustomerID = CustomerID
            inValue.Body.BindNum = BindNum
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddUserGroupAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the typed rights list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListRights(ByVal request As ListRightsRequest) As ListRightsResponse Implements CalvefenLicenseServiceSoap.ListRights
            Return MyBase.Channel.ListRights(request)
        End Function
        
        ''' <summary>
        ''' Returns ArrayOfAnyType, whose items arrive as Object. The caller casts each one;
        ''' ListRightsAsString returns the same data as text.
        ''' </summary>
        Public Function ListRights(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType
            Dim inValue As ListRightsRequest = New ListRightsRequest()
            inValue.Body = New ListRightsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As ListRightsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListRights(inValue)
            ' ArrayOfAnyType comes back as it was read from the reply. The runtime type of each
            ' item depends on what the serializer could map, so each cast should be checked.
            Return retVal.Body.ListRightsResult
        End Function
        
        ''' <summary>
        ''' Async message form. The list is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListRightsAsync(ByVal request As ListRightsRequest) As System.Threading.Tasks.Task(Of ListRightsResponse) Implements CalvefenLicenseServiceSoap.ListRightsAsync
            Return MyBase.Channel.ListRightsAsync(request)
        End Function
        
        ''' <summary>
        ''' The ArrayOfAnyType is in Body.ListRightsResult.
        ''' </summary>
        Public Function ListRightsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of ListRightsResponse)
            Dim inValue As ListRightsRequest = New ListRightsRequest()
            inValue.Body = New ListRightsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListRightsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the group list. Its result is typed only as Object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListUserGroups(ByVal request As ListUserGroupsRequest) As ListUserGroupsResponse Implements CalvefenLicenseServiceSoap.ListUserGroups
            Return MyBase.Channel.ListUserGroups(request)
        End Function
        
        ''' <summary>
        ''' Returns Object because the contract types the result loosely. The caller has to cast it
        ''' to whatever the serializer produced.
        ''' </summary>
        Public Function ListUserGroups(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As Object
            Dim inValue As ListUserGroupsRequest = New ListUserGroupsRequest()
            inValue.Body = New ListUserGroupsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Dim retVal As ListUserGroupsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListUserGroups(inValue)
            ' The result is returned as Object without a cast. A caller expecting an array tests
            ' with TypeOf first, since a direct cast to the wrong type throws
            ' InvalidCastException.
            Return retVal.Body.ListUserGroupsResult
        End Function
        
        ''' <summary>
        ''' Async message form of the group list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListUserGroupsAsync(ByVal request As ListUserGroupsRequest) As System.Threading.Tasks.Task(Of ListUserGroupsResponse) Implements CalvefenLicenseServiceSoap.ListUserGroupsAsync
            Return MyBase.Channel.ListUserGroupsAsync(request)
        End Function
        
        ''' <summary>
        ''' The Object result is in Body.ListUserGroupsResult.
        ''' </summary>
        Public Function ListUserGroupsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String) As System.Threading.Tasks.Task(Of ListUserGroupsResponse)
            Dim inValue As ListUserGroupsRequest = New ListUserGroupsRequest()
            inValue.Body = New ListUserGroupsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListUserGroupsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the profile list for one group.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListLicenseProfiles(ByVal request As ListLicenseProfilesRequest) As ListLicenseProfilesResponse Implements CalvefenLicenseServiceSoap.ListLicenseProfiles
            Return MyBase.Channel.ListLicenseProfiles(request)
        End Function
        
        ''' <summary>
        ''' Result typed as Object, as in ListUserGroups. ListLicenseProfilesAsString offers the
        ''' same query as a String.
        ''' </summary>
        Public Function ListLicenseProfiles(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As Object
            Dim inValue As ListLicenseProfilesRequest = New ListLicenseProfilesRequest()
            inValue.Body = New ListLicenseProfilesRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GroupID is an Integer, the same key GetUserGroupDetails uses, so an ID from one can
            ' be passed to the other without conversion.
            inValue.Body.GroupID = GroupID
            Dim retVal As ListLicenseProfilesResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListLicenseProfiles(inValue)
            Return retVal.Body.ListLicenseProfilesResult
        End Function
        
        ''' <summary>
        ''' Async message form. The Object result is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListLicenseProfilesAsync(ByVal request As ListLicenseProfilesRequest) As System.Threading.Tasks.Task(Of ListLicenseProfilesResponse) Implements CalvefenLicenseServiceSoap.ListLicenseProfilesAsync
            Return MyBase.Channel.ListLicenseProfilesAsync(request)
        End Function
        
        ''' <summary>
        ''' The Object result is in Body.ListLicenseProfilesResult.
        ''' </summary>
        Public Function ListLicenseProfilesAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of ListLicenseProfilesResponse)
            Dim inValue As ListLicenseProfilesRequest = New ListLicenseProfilesRequest()
            inValue.Body = New ListLicenseProfilesRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the text profile list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListLicenseProfilesAsString(ByVal request As ListLicenseProfilesAsStringRequest) As ListLicenseProfilesAsStringResponse Implements CalvefenLicenseServiceSoap.ListLicenseProfilesAsString
            Return MyBase.Channel.ListLicenseProfilesAsString(request)
        End Function
        
        ''' <summary>
        ''' Same query as ListLicenseProfiles, returned as one String that the caller parses.
        ''' </summary>
        Public Function ListLicenseProfilesAsString(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As String
            Dim inValue As ListLicenseProfilesAsStringRequest = New ListLicenseProfilesAsStringRequest()
            inValue.Body = New ListLicenseProfilesAsStringRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Dim retVal As ListLicenseProfilesAsStringResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsString(inValue)
            ' The whole list comes back in one String, so its size is limited by the binding's
            ' maximum received message size, not by any paging.
            Return retVal.Body.ListLicenseProfilesAsStringResult
        End Function
        
        ''' <summary>
        ''' Async message form of the text profile list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListLicenseProfilesAsStringAsync(ByVal request As ListLicenseProfilesAsStringRequest) As System.Threading.Tasks.Task(Of ListLicenseProfilesAsStringResponse) Implements CalvefenLicenseServiceSoap.ListLicenseProfilesAsStringAsync
            Return MyBase.Channel.ListLicenseProfilesAsStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.ListLicenseProfilesAsStringResult.
        ''' </summary>
        Public Function ListLicenseProfilesAsStringAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer) As System.Threading.Tasks.Task(Of ListLicenseProfilesAsStringResponse)
            Dim inValue As ListLicenseProfilesAsStringRequest = New ListLicenseProfilesAsStringRequest()
            inValue.Body = New ListLicenseProfilesAsStringRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListLicenseProfilesAsStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the text rights list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListRightsAsString(ByVal request As ListRightsAsStringRequest) As ListRightsAsStringResponse Implements CalvefenLicenseServiceSoap.ListRightsAsString
            Return MyBase.Channel.ListRightsAsString(request)
        End Function
        
        ''' <summary>
        ''' Same query as ListRights, returned as one String.
        ''' </summary>
        Public Function ListRightsAsString(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As String
            Dim inValue As ListRightsAsStringRequest = New ListRightsAsStringRequest()
            inValue.Body = New ListRightsAsStringRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Dim retVal As ListRightsAsStringResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListRightsAsString(inValue)
            ' ListRights and this text form take the same Integer LicenseProfileID, so one key
            ' serves both.
            Return retVal.Body.ListRightsAsStringResult
        End Function
        
        ''' <summary>
        ''' Async message form of the text rights list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListRightsAsStringAsync(ByVal request As ListRightsAsStringRequest) As System.Threading.Tasks.Task(Of ListRightsAsStringResponse) Implements CalvefenLicenseServiceSoap.ListRightsAsStringAsync
            Return MyBase.Channel.ListRightsAsStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.ListRightsAsStringResult.
        ''' </summary>
        Public Function ListRightsAsStringAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer) As System.Threading.Tasks.Task(Of ListRightsAsStringResponse)
            Dim inValue As ListRightsAsStringRequest = New ListRightsAsStringRequest()
            inValue.Body = New ListRightsAsStringRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.LicenseProfileID = LicenseProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListRightsAsStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the paged user list. TotalPages and TotalRows travel both ways, so with
        ''' this form the caller reads the counts from the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListUsers(ByVal request As ListUsersRequest) As ListUsersResponse Implements CalvefenLicenseServiceSoap.ListUsers
            Return MyBase.Channel.ListUsers(request)
        End Function
        
        ''' <summary>
        ''' Paged query. TotalPages and TotalRows are ByRef: they are sent with the request and then
        ''' replaced by the service's counts. Whether PageNo starts at 0 or 1 is decided by the
        ''' service.
        ''' </summary>
        Public Function ListUsers(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByRef TotalPages As Integer, ByRef TotalRows As Integer) As Object
            Dim inValue As ListUsersRequest = New ListUsersRequest()
            inValue.Body = New ListUsersRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            ' For example, PageNo 2 with PageSize 20 asks for the second page of twenty under
            ' whichever numbering the service uses.
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            ' SortField and SortOrder are free text. A field name the service does not know is not
            ' caught here.
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            ' The caller's current counts are sent as well. For example, passing TotalPages 0 and
            ' getting 5 back leaves the variable at 5 after a successful call.
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Dim retVal As ListUsersResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListUsers(inValue)
            ' Both counts are assigned only after a successful call, and in this order. If the
            ' call throws, the caller's values stay as they were.
            TotalPages = retVal.Body.TotalPages
            TotalRows = retVal.Body.TotalRows
            ' The page comes back as Object. It is read from the same response as the counts, so
            ' all three describe one query.
            Return retVal.Body.ListUsersResult
        End Function
        
        ''' <summary>
        ''' Async message form of the paged user list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListUsersAsync(ByVal request As ListUsersRequest) As System.Threading.Tasks.Task(Of ListUsersResponse) Implements CalvefenLicenseServiceSoap.ListUsersAsync
            Return MyBase.Channel.ListUsersAsync(request)
        End Function
        
        ''' <summary>
        ''' TotalPages and TotalRows are ByVal here. The counts come back in Body.TotalPages and
        ''' Body.TotalRows of the response.
        ''' </summary>
        Public Function ListUsersAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer) As System.Threading.Tasks.Task(Of ListUsersResponse)
            Dim inValue As ListUsersRequest = New ListUsersRequest()
            inValue.Body = New ListUsersRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GroupID = GroupID
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListUsersAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the paged report list. It adds a date range to the ListUsers paging
        ''' fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListReports(ByVal request As ListReportsRequest) As ListReportsResponse Implements CalvefenLicenseServiceSoap.ListReports
            Return MyBase.Channel.ListReports(request)
        End Function
        
        ''' <summary>
        ''' Same paging scheme as ListUsers, with a BeginDate and EndDate range sent as Strings in
        ''' the service's date format.
        ''' </summary>
        Public Function ListReports(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByRef TotalPages As Integer, ByRef TotalRows As Integer) As Object
            Dim inValue As ListReportsRequest = New ListReportsRequest()
            inValue.Body = New ListReportsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' BeginDate and EndDate are Strings. A caller holding Date values formats them itself,
            ' and the chosen format is exactly what the service receives.
            inValue.Body.BeginDate = BeginDate
            inValue.Body.EndDate = EndDate
            inValue.Body.GroupID = GroupID
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Dim retVal As ListReportsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListReports(inValue)
            ' As in ListUsers, the counts are overwritten only when the call succeeds.
            TotalPages = retVal.Body.TotalPages
            TotalRows = retVal.Body.TotalRows
            Return retVal.Body.ListReportsResult
        End Function
        
        ''' <summary>
        ''' Async message form of the paged report list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListReportsAsync(ByVal request As ListReportsRequest) As System.Threading.Tasks.Task(Of ListReportsResponse) Implements CalvefenLicenseServiceSoap.ListReportsAsync
            Return MyBase.Channel.ListReportsAsync(request)
        End Function
        
        ''' <summary>
        ''' TotalPages and TotalRows are ByVal; read them from the response Body.
        ''' </summary>
        Public Function ListReportsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal BeginDate As String, ByVal EndDate As String, ByVal GroupID As Integer, ByVal PageNo As Integer, ByVal PageSize As Integer, ByVal SortField As String, ByVal SortOrder As String, ByVal TotalPages As Integer, ByVal TotalRows As Integer) As System.Threading.Tasks.Task(Of ListReportsResponse)
            Dim inValue As ListReportsRequest = New ListReportsRequest()
            inValue.Body = New ListReportsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.BeginDate = BeginDate
            inValue.Body.EndDate = EndDate
            inValue.Body.GroupID = GroupID
            inValue.Body.PageNo = PageNo
            inValue.Body.PageSize = PageSize
            inValue.Body.SortField = SortField
            inValue.Body.SortOrder = SortOrder
            inValue.Body.TotalPages = TotalPages
            inValue.Body.TotalRows = TotalRows
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListReportsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' The request body names the admin field Email. Code that fills a body by hand must not
        ''' look for AdminEmail here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRights(ByVal request As GetRightsRequest) As GetRightsResponse Implements CalvefenLicenseServiceSoap.GetRights
            Return MyBase.Channel.GetRights(request)
        End Function
        
        ''' <summary>
        ''' The admin is sent as Email, not AdminEmail, and RightsID is an Integer here, although
        ''' UpdateRight takes it as a String.
        ''' </summary>
        Public Function GetRights(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RightsDetails
            Dim inValue As GetRightsRequest = New GetRightsRequest()
            inValue.Body = New GetRightsRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' RightsID is an Integer here. A String ID taken from the UpdateRight side converts
            ' directly, for example "9" to 9.
            inValue.Body.RightsID = RightsID
            Dim retVal As GetRightsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetRights(inValue)
            ' Sending these details back through UpdateRight means passing each value again as a
            ' positional argument. Nothing maps this object onto that call.
            Return retVal.Body.GetRightsResult
        End Function
        
        ''' <summary>
        ''' Async message form. RightsDetails is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRightsAsync(ByVal request As GetRightsRequest) As System.Threading.Tasks.Task(Of GetRightsResponse) Implements CalvefenLicenseServiceSoap.GetRightsAsync
            Return MyBase.Channel.GetRightsAsync(request)
        End Function
        
        ''' <summary>
        ''' The RightsDetails object is in Body.GetRightsResult.
        ''' </summary>
        Public Function GetRightsAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of GetRightsResponse)
            Dim inValue As GetRightsRequest = New GetRightsRequest()
            inValue.Body = New GetRightsRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetRightsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the text rights lookup. It has the same three fields as GetRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRightsReturnString(ByVal request As GetRightsReturnStringRequest) As GetRightsReturnStringResponse Implements CalvefenLicenseServiceSoap.GetRightsReturnString
            Return MyBase.Channel.GetRightsReturnString(request)
        End Function
        
        ''' <summary>
        ''' Same lookup as GetRights, returned as one String.
        ''' </summary>
        Public Function GetRightsReturnString(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            Dim inValue As GetRightsReturnStringRequest = New GetRightsReturnStringRequest()
            inValue.Body = New GetRightsReturnStringRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Dim retVal As GetRightsReturnStringResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetRightsReturnString(inValue)
            Return retVal.Body.GetRightsReturnStringResult
        End Function
        
        ''' <summary>
        ''' Async message form of the text rights lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRightsReturnStringAsync(ByVal request As GetRightsReturnStringRequest) As System.Threading.Tasks.Task(Of GetRightsReturnStringResponse) Implements CalvefenLicenseServiceSoap.GetRightsReturnStringAsync
            Return MyBase.Channel.GetRightsReturnStringAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.GetRightsReturnStringResult.
        ''' </summary>
        Public Function GetRightsReturnStringAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of GetRightsReturnStringResponse)
            Dim inValue As GetRightsReturnStringRequest = New GetRightsReturnStringRequest()
            inValue.Body = New GetRightsReturnStringRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetRightsReturnStringAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the blocklist lookup. It has the same three fields as GetRights.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBlocklistOfRight(ByVal request As GetBlocklistOfRightRequest) As GetBlocklistOfRightResponse Implements CalvefenLicenseServiceSoap.GetBlocklistOfRight
            Return MyBase.Channel.GetBlocklistOfRight(request)
        End Function
        
        ''' <summary>
        ''' Email and Integer RightsID, as in GetRights. The list comes back as one String.
        ''' </summary>
        Public Function GetBlocklistOfRight(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            Dim inValue As GetBlocklistOfRightRequest = New GetBlocklistOfRightRequest()
            inValue.Body = New GetBlocklistOfRightRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Dim retVal As GetBlocklistOfRightResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetBlocklistOfRight(inValue)
            ' The blocklist comes back as one String. Splitting it into entries is left to the
            ' caller.
            Return retVal.Body.GetBlocklistOfRightResult
        End Function
        
        ''' <summary>
        ''' Async message form of the blocklist lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBlocklistOfRightAsync(ByVal request As GetBlocklistOfRightRequest) As System.Threading.Tasks.Task(Of GetBlocklistOfRightResponse) Implements CalvefenLicenseServiceSoap.GetBlocklistOfRightAsync
            Return MyBase.Channel.GetBlocklistOfRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.GetBlocklistOfRightResult.
        ''' </summary>
        Public Function GetBlocklistOfRightAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of GetBlocklistOfRightResponse)
            Dim inValue As GetBlocklistOfRightRequest = New GetBlocklistOfRightRequest()
            inValue.Body = New GetBlocklistOfRightRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetBlocklistOfRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the right deletion. It uses Email and an Integer RightsID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteRight(ByVal request As DeleteRightRequest) As DeleteRightResponse Implements CalvefenLicenseServiceSoap.DeleteRight
            Return MyBase.Channel.DeleteRight(request)
        End Function
        
        ''' <summary>
        ''' Email and Integer RightsID, as in GetRights.
        ''' </summary>
        Public Function DeleteRight(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As String
            Dim inValue As DeleteRightRequest = New DeleteRightRequest()
            inValue.Body = New DeleteRightRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Dim retVal As DeleteRightResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteRight(inValue)
            ' A refused delete is reported only in this string. An exception arises only if the
            ' service returns a SOAP fault or the transport fails.
            Return retVal.Body.DeleteRightResult
        End Function
        
        ''' <summary>
        ''' Async message form of the right deletion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteRightAsync(ByVal request As DeleteRightRequest) As System.Threading.Tasks.Task(Of DeleteRightResponse) Implements CalvefenLicenseServiceSoap.DeleteRightAsync
            Return MyBase.Channel.DeleteRightAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.DeleteRightResult.
        ''' </summary>
        Public Function DeleteRightAsync(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer) As System.Threading.Tasks.Task(Of DeleteRightResponse)
            Dim inValue As DeleteRightRequest = New DeleteRightRequest()
            inValue.Body = New DeleteRightRequestBody()
            inValue.Body.Email = Email
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.RightsID = RightsID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteRightAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the email operation. Its Body carries Email, AuthStr, Body and Title.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SendEmail(ByVal request As SendEmailRequest) As SendEmailResponse Implements CalvefenLicenseServiceSoap.SendEmail
            Return MyBase.Channel.SendEmail(request)
        End Function
        
        ''' <summary>
        ''' The credential field here is AuthStr, not WebServiceAuthStr. The parameter named Body is
        ''' the text of the message, not the request body.
        ''' </summary>
        Public Function SendEmail(ByVal Email As String, ByVal AuthStr As String, ByVal Body As String, ByVal Title As String) As String
            Dim inValue As SendEmailRequest = New SendEmailRequest()
            inValue.Body = New SendEmailRequestBody()
            inValue.Body.Email = Email
            ' AuthStr takes the place that WebServiceAuthStr has elsewhere. Nothing maps one name
            ' to the other, so the caller passes the right value.
            inValue.Body.AuthStr = AuthStr
            ' The first Body is the request's body element; the second is the field that carries
            ' the message text.
            inValue.Body.Body = Body
            ' Title follows Body and both are Strings, so passing them in the wrong order compiles
            ' and shows up only in the sent message.
            inValue.Body.Title = Title
            Dim retVal As SendEmailResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).SendEmail(inValue)
            Return retVal.Body.SendEmailResult
        End Function
        
        ''' <summary>
        ''' Async message form of the email operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SendEmailAsync(ByVal request As SendEmailRequest) As System.Threading.Tasks.Task(Of SendEmailResponse) Implements CalvefenLicenseServiceSoap.SendEmailAsync
            Return MyBase.Channel.SendEmailAsync(request)
        End Function
        
        ''' <summary>
        ''' Async twin of SendEmail with the same four Strings in the same order. The result string
        ''' is in Body.SendEmailResult once the task completes.
        ''' </summary>
        Public Function SendEmailAsync(ByVal Email As String, ByVal AuthStr As String, ByVal Body As String, ByVal Title As String) As System.Threading.Tasks.Task(Of SendEmailResponse)
            Dim inValue As SendEmailRequest = New SendEmailRequest()
            inValue.Body = New SendEmailRequestBody()
            inValue.Body.Email = Email
            inValue.Body.AuthStr = AuthStr
            inValue.Body.Body = Body
            inValue.Body.Title = Title
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).SendEmailAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of admin creation. Its Body has no AdminEmail field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewAdmin(ByVal request As AddNewAdminRequest) As AddNewAdminResponse Implements CalvefenLicenseServiceSoap.AddNewAdmin
            Return MyBase.Channel.AddNewAdmin(request)
        End Function
        
        ''' <summary>
        ''' No AdminEmail is sent; WebServiceAuthStr comes first, followed by 27 positional values.
        ''' RegisterDate is a Date and AffiTotal, AffiLimit and AffiRate are Decimals, so they are
        ''' serialized as typed values instead of free text.
        ''' </summary>
        Public Function AddNewAdmin(ByVal WebServiceAuthStr As String, ByVal fullName As String, ByVal email As String, ByVal SecEmail As String, ByVal password As String, ByVal Company As String, ByVal Title As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal RegisterDate As Date, ByVal AffiID As Integer, ByVal Paypal As String, ByVal CompanyURL As String, ByVal LicenseURL As String, ByVal IP As String, ByVal AdminType As Integer, ByVal SQuestion As String, ByVal SAnswer As String, ByVal FeeID As Integer, ByVal GUID As String, ByVal AffiTotal As Decimal, ByVal AffiLimit As Decimal, ByVal AffiRate As Decimal, ByVal TimeZone As Integer) As String
            Dim inValue As AddNewAdminRequest = New AddNewAdminRequest()
            inValue.Body = New AddNewAdminRequestBody()
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.fullName = fullName
            ' email here is a field of the record being written, not a credential. The credential
            ' is WebServiceAuthStr alone.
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
            ' RegisterDate is a Date, so its Kind (local, UTC or unspecified) can change the text
            ' written for the same clock time.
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
            ' GUID is a String, not a Guid, so its format (braces, case, hyphens) is whatever the
            ' caller passes.
            inValue.Body.GUID = GUID
            ' AffiTotal, AffiLimit and AffiRate are Decimals, so a value such as 0.1 is sent
            ' exactly, without the binary rounding a Double would add.
            inValue.Body.AffiTotal = AffiTotal
            inValue.Body.AffiLimit = AffiLimit
            inValue.Body.AffiRate = AffiRate
            ' TimeZone is an Integer. What its values stand for is set by the service.
            inValue.Body.TimeZone = TimeZone
            Dim retVal As AddNewAdminResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddNewAdmin(inValue)
            Return retVal.Body.AddNewAdminResult
        End Function
        
        ''' <summary>
        ''' Async message form of admin creation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddNewAdminAsync(ByVal request As AddNewAdminRequest) As System.Threading.Tasks.Task(Of AddNewAdminResponse) Implements CalvefenLicenseServiceSoap.AddNewAdminAsync
            Return MyBase.Channel.AddNewAdminAsync(request)
        End Function
        
        ''' <summary>
        ''' Same 28 parameters; the outcome is in Body.AddNewAdminResult.
        ''' </summary>
        Public Function AddNewAdminAsync(ByVal WebServiceAuthStr As String, ByVal fullName As String, ByVal email As String, ByVal SecEmail As String, ByVal password As String, ByVal Company As String, ByVal Title As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal RegisterDate As Date, ByVal AffiID As Integer, ByVal Paypal As String, ByVal CompanyURL As String, ByVal LicenseURL As String, ByVal IP As String, ByVal AdminType As Integer, ByVal SQuestion As String, ByVal SAnswer As String, ByVal FeeID As Integer, ByVal GUID As String, ByVal AffiTotal As Decimal, ByVal AffiLimit As Decimal, ByVal AffiRate As Decimal, ByVal TimeZone As Integer) As System.Threading.Tasks.Task(Of AddNewAdminResponse)
            Dim inValue As AddNewAdminRequest = New AddNewAdminRequest()
            inValue.Body = New AddNewAdminRequestBody()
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
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).AddNewAdminAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the admin update. Its Body is keyed by GUID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAdminInfo(ByVal request As UpdateAdminInfoRequest) As UpdateAdminInfoResponse Implements CalvefenLicenseServiceSoap.UpdateAdminInfo
            Return MyBase.Channel.UpdateAdminInfo(request)
        End Function
        
        ''' <summary>
        ''' The admin record is identified by GUID, not by email. Email and SecEmail are plain
        ''' fields being written.
        ''' </summary>
        Public Function UpdateAdminInfo(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Name As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Country As String, ByVal Phone As String, ByVal Zip As String, ByVal Company As String, ByVal CompanyURL As String, ByVal Title As String, ByVal Email As String, ByVal SecEmail As String, ByVal SQuestion As String, ByVal SAnswer As String) As String
            Dim inValue As UpdateAdminInfoRequest = New UpdateAdminInfoRequest()
            inValue.Body = New UpdateAdminInfoRequestBody()
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' GUID selects the admin record. Nothing here changes its case or formatting before it
            ' is sent.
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
            ' Email and SecEmail are adjacent Strings, so swapping them compiles and writes each
            ' address to the other field.
            inValue.Body.Email = Email
            inValue.Body.SecEmail = SecEmail
            inValue.Body.SQuestion = SQuestion
            inValue.Body.SAnswer = SAnswer
            Dim retVal As UpdateAdminInfoResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateAdminInfo(inValue)
            Return retVal.Body.UpdateAdminInfoResult
        End Function
        
        ''' <summary>
        ''' Async message form of the admin update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAdminInfoAsync(ByVal request As UpdateAdminInfoRequest) As System.Threading.Tasks.Task(Of UpdateAdminInfoResponse) Implements CalvefenLicenseServiceSoap.UpdateAdminInfoAsync
            Return MyBase.Channel.UpdateAdminInfoAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UpdateAdminInfoResult.
        ''' </summary>
        Public Function UpdateAdminInfoAsync(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Name As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Country As String, ByVal Phone As String, ByVal Zip As String, ByVal Company As String, ByVal CompanyURL As String, ByVal Title As String, ByVal Email As String, ByVal SecEmail As String, ByVal SQuestion As String, ByVal SAnswer As String) As System.Threading.Tasks.Task(Of UpdateAdminInfoResponse)
            Dim inValue As UpdateAdminInfoRequest = New UpdateAdminInfoRequest()
            inValue.Body = New UpdateAdminInfoRequestBody()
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
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateAdminInfoAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the admin password change. Its Body carries WebServiceAuthStr, GUID and
        ''' Password.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAdminPwd(ByVal request As UpdateAdminPwdRequest) As UpdateAdminPwdResponse Implements CalvefenLicenseServiceSoap.UpdateAdminPwd
            Return MyBase.Channel.UpdateAdminPwd(request)
        End Function
        
        ''' <summary>
        ''' Identified by GUID, as in UpdateAdminInfo. Only the password is sent.
        ''' </summary>
        Public Function UpdateAdminPwd(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String) As String
            Dim inValue As UpdateAdminPwdRequest = New UpdateAdminPwdRequest()
            inValue.Body = New UpdateAdminPwdRequestBody()
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GUID = GUID
            inValue.Body.Password = Password
            Dim retVal As UpdateAdminPwdResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateAdminPwd(inValue)
            Return retVal.Body.UpdateAdminPwdResult
        End Function
        
        ''' <summary>
        ''' Async message form of the admin password change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAdminPwdAsync(ByVal request As UpdateAdminPwdRequest) As System.Threading.Tasks.Task(Of UpdateAdminPwdResponse) Implements CalvefenLicenseServiceSoap.UpdateAdminPwdAsync
            Return MyBase.Channel.UpdateAdminPwdAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.UpdateAdminPwdResult.
        ''' </summary>
        Public Function UpdateAdminPwdAsync(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String) As System.Threading.Tasks.Task(Of UpdateAdminPwdResponse)
            Dim inValue As UpdateAdminPwdRequest = New UpdateAdminPwdRequest()
            inValue.Body = New UpdateAdminPwdRequestBody()
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.GUID = GUID
            inValue.Body.Password = Password
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).UpdateAdminPwdAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the packager parameter lookup. Its Body carries the String ProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPackagerParams(ByVal request As GetPackagerParamsRequest) As GetPackagerParamsResponse Implements CalvefenLicenseServiceSoap.GetPackagerParams
            Return MyBase.Channel.GetPackagerParams(request)
        End Function
        
        ''' <summary>
        ''' Takes only ProfileID and returns one String. GetPackagerEncryptedParams also sends Input
        ''' and Output and returns three extra values ByRef.
        ''' </summary>
        Public Function GetPackagerParams(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String) As String
            Dim inValue As GetPackagerParamsRequest = New GetPackagerParamsRequest()
            inValue.Body = New GetPackagerParamsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' ProfileID is a String, the same form GetPackagerEncryptedParams takes, so one value
            ' serves both calls without conversion.
            inValue.Body.ProfileID = ProfileID
            Dim retVal As GetPackagerParamsResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetPackagerParams(inValue)
            Return retVal.Body.GetPackagerParamsResult
        End Function
        
        ''' <summary>
        ''' Async message form. The string is in the response Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPackagerParamsAsync(ByVal request As GetPackagerParamsRequest) As System.Threading.Tasks.Task(Of GetPackagerParamsResponse) Implements CalvefenLicenseServiceSoap.GetPackagerParamsAsync
            Return MyBase.Channel.GetPackagerParamsAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.GetPackagerParamsResult.
        ''' </summary>
        Public Function GetPackagerParamsAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String) As System.Threading.Tasks.Task(Of GetPackagerParamsResponse)
            Dim inValue As GetPackagerParamsRequest = New GetPackagerParamsRequest()
            inValue.Body = New GetPackagerParamsRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.ProfileID = ProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).GetPackagerParamsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the single binding removal. Its Body carries UserLoginName and a String
        ''' ProfileID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserBind(ByVal request As DeleteUserBindRequest) As DeleteUserBindResponse Implements CalvefenLicenseServiceSoap.DeleteUserBind
            Return MyBase.Channel.DeleteUserBind(request)
        End Function
        
        ''' <summary>
        ''' Narrower than DeleteUserAllBind: it also takes a ProfileID, sent as a String.
        ''' </summary>
        Public Function DeleteUserBind(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String) As String
            Dim inValue As DeleteUserBindRequest = New DeleteUserBindRequest()
            inValue.Body = New DeleteUserBindRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' ProfileID is a String here, while CheckUserIsRevokedByLicenseProfileID takes the
            ' profile as an Integer. For example, profile 17 is passed here as "17".
            inValue.Body.ProfileID = ProfileID
            Dim retVal As DeleteUserBindResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserBind(inValue)
            Return retVal.Body.DeleteUserBindResult
        End Function
        
        ''' <summary>
        ''' Async message form of the single binding removal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteUserBindAsync(ByVal request As DeleteUserBindRequest) As System.Threading.Tasks.Task(Of DeleteUserBindResponse) Implements CalvefenLicenseServiceSoap.DeleteUserBindAsync
            Return MyBase.Channel.DeleteUserBindAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.DeleteUserBindResult.
        ''' </summary>
        Public Function DeleteUserBindAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String) As System.Threading.Tasks.Task(Of DeleteUserBindResponse)
            Dim inValue As DeleteUserBindRequest = New DeleteUserBindRequest()
            inValue.Body = New DeleteUserBindRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.ProfileID = ProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteUserBindAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the binding list. Its Body carries the same pair as DeleteUserBind.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListBindingForUserAndSeedID(ByVal request As ListBindingForUserAndSeedIDRequest) As ListBindingForUserAndSeedIDResponse Implements CalvefenLicenseServiceSoap.ListBindingForUserAndSeedID
            Return MyBase.Channel.ListBindingForUserAndSeedID(request)
        End Function
        
        ''' <summary>
        ''' The operation name says SeedID, but the argument sent is ProfileID. The bindings come
        ''' back as one String.
        ''' </summary>
        Public Function ListBindingForUserAndSeedID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String) As String
            Dim inValue As ListBindingForUserAndSeedIDRequest = New ListBindingForUserAndSeedIDRequest()
            inValue.Body = New ListBindingForUserAndSeedIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            ' This is the same UserLoginName and String ProfileID pair as DeleteUserBind, so the
            ' same two values can be passed to both calls.
            inValue.Body.ProfileID = ProfileID
            Dim retVal As ListBindingForUserAndSeedIDResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListBindingForUserAndSeedID(inValue)
            Return retVal.Body.ListBindingForUserAndSeedIDResult
        End Function
        
        ''' <summary>
        ''' Async message form of the binding list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ListBindingForUserAndSeedIDAsync(ByVal request As ListBindingForUserAndSeedIDRequest) As System.Threading.Tasks.Task(Of ListBindingForUserAndSeedIDResponse) Implements CalvefenLicenseServiceSoap.ListBindingForUserAndSeedIDAsync
            Return MyBase.Channel.ListBindingForUserAndSeedIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The string is in Body.ListBindingForUserAndSeedIDResult.
        ''' </summary>
        Public Function ListBindingForUserAndSeedIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String) As System.Threading.Tasks.Task(Of ListBindingForUserAndSeedIDResponse)
            Dim inValue As ListBindingForUserAndSeedIDRequest = New ListBindingForUserAndSeedIDRequest()
            inValue.Body = New ListBindingForUserAndSeedIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.UserLoginName = UserLoginName
            inValue.Body.ProfileID = ProfileID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).ListBindingForUserAndSeedIDAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Message form of the client-info deletion. Its Body carries only the credentials and
        ''' InfoID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteClientInfoByInfoID(ByVal request As DeleteClientInfoByInfoIDRequest) As DeleteClientInfoByInfoIDResponse Implements CalvefenLicenseServiceSoap.DeleteClientInfoByInfoID
            Return MyBase.Channel.DeleteClientInfoByInfoID(request)
        End Function
        
        ''' <summary>
        ''' InfoID is sent as a String. Nothing here checks that it names an existing record.
        ''' </summary>
        Public Function DeleteClientInfoByInfoID(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal InfoID As String) As String
            Dim inValue As DeleteClientInfoByInfoIDRequest = New DeleteClientInfoByInfoIDRequest()
            inValue.Body = New DeleteClientInfoByInfoIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            ' InfoID is the only selector. The request has no UserLoginName, so the ID alone
            ' decides which record is targeted.
            inValue.Body.InfoID = InfoID
            Dim retVal As DeleteClientInfoByInfoIDResponse = CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteClientInfoByInfoID(inValue)
            Return retVal.Body.DeleteClientInfoByInfoIDResult
        End Function
        
        ''' <summary>
        ''' Async message form of the client-info deletion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteClientInfoByInfoIDAsync(ByVal request As DeleteClientInfoByInfoIDRequest) As System.Threading.Tasks.Task(Of DeleteClientInfoByInfoIDResponse) Implements CalvefenLicenseServiceSoap.DeleteClientInfoByInfoIDAsync
            Return MyBase.Channel.DeleteClientInfoByInfoIDAsync(request)
        End Function
        
        ''' <summary>
        ''' The outcome string is in Body.DeleteClientInfoByInfoIDResult.
        ''' </summary>
        Public Function DeleteClientInfoByInfoIDAsync(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal InfoID As String) As System.Threading.Tasks.Task(Of DeleteClientInfoByInfoIDResponse)
            Dim inValue As DeleteClientInfoByInfoIDRequest = New DeleteClientInfoByInfoIDRequest()
            inValue.Body = New DeleteClientInfoByInfoIDRequestBody()
            inValue.Body.AdminEmail = AdminEmail
            inValue.Body.WebServiceAuthStr = WebServiceAuthStr
            inValue.Body.InfoID = InfoID
            Return CType(Me,DRMX_CN.CalvefenLicenseServiceSoap).DeleteClientInfoByInfoIDAsync(inValue)
        End Function
    End Class
End Namespace
