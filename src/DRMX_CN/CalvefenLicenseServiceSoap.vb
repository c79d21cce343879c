' Declares the SOAP contract that a WCF client uses to call a remote license service covering
' users, user groups, license profiles, rights, bindings, reports, admin accounts, packager
' parameters and email. Each operation appears twice: as a blocking method and as a Task-returning
' method whose name ends in Async. Both members of a pair carry the same Action string, so WCF
' merges them into one wire operation. Every call takes one request object and returns one
' response object, whose types live in the same namespace. The server chooses which operation to
' run from the explicit Action alone.
Namespace DRMX_CN
    
    ''' <summary>
    ''' ConfigurationName is the key that the client endpoint in the application configuration uses
    ''' for its contract. "DRMX_CN.CalvefenLicenseServiceSoap" must match that contract attribute
    ''' exactly. Renaming this interface or its VB namespace leaves the lookup working, but changing
    ''' this string alone does not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", ConfigurationName:="DRMX_CN.CalvefenLicenseServiceSoap")>  _
    Public Interface CalvefenLicenseServiceSoap
        
        ''' <summary>
        ''' The Action is the SOAPAction value the server matches to pick this operation, and it
        ''' must equal the server's string exactly, including case. A ReplyAction of "*" makes the
        ''' client accept a reply whatever action it is labelled with, so replies are not rejected
        ''' on that ground.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLogin", ReplyAction:="*")>  _
        Function UserLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginResponse
        
        ''' <summary>
        ''' This method shares the Action of UserLogin. WCF removes the trailing Async, finds the
        ''' same operation name and merges the two methods into one operation. The Task finishes
        ''' with the same UserLoginResponse that the blocking form returns, or it faults where the
        ''' blocking form would throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLogin", ReplyAction:="*")>  _
        Function UserLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginResponse)
        
        ''' <summary>
        ''' Parameters travel as one CheckUserExistsRequest object rather than as loose arguments,
        ''' so adding a field changes that type and leaves this signature alone. Every operation in
        ''' the contract keeps this one-object-in, one-object-out shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserExists", ReplyAction:="*")>  _
        Function CheckUserExists(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsResponse
        
        ''' <summary>
        ''' Renaming only CheckUserExists or only CheckUserExistsAsync leaves two operations with
        ''' one Action, and WCF rejects such a contract when it builds the channel. Rename both
        ''' members together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserExists", ReplyAction:="*")>  _
        Function CheckUserExistsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsResponse)
        
        ''' <summary>
        ''' OperationContract sets no Name here, so the operation name defaults to the method name,
        ''' UserLoginBySQuestion. Dispatch still keys on the explicit Action, but the operation name
        ''' is what ties this method to its Async partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLoginBySQuestion", ReplyAction:="*")>  _
        Function UserLoginBySQuestion(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionResponse
        
        ''' <summary>
        ''' Awaiting this variant keeps a UI thread responsive while the request is on the wire.
        ''' Calling the blocking UserLoginBySQuestion from that thread stalls it until a reply
        ''' arrives or the binding's timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLoginBySQuestion", ReplyAction:="*")>  _
        Function UserLoginBySQuestionAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionResponse)
        
        ''' <summary>
        ''' The text after the last slash in the Action matches the method name, GetUserDetails.
        ''' That lets a reader trace the server operation from the method, although WCF itself
        ''' requires only that the Action match the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetails", ReplyAction:="*")>  _
        Function GetUserDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsResponse
        
        ''' <summary>
        ''' The Task's result is the same GetUserDetailsResponse object that the blocking form
        ''' returns, so the code that reads the response is the same for both forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetails", ReplyAction:="*")>  _
        Function GetUserDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsResponse)
        
        ''' <summary>
        ''' This has its own Action and its own request and response types, separate from
        ''' GetUserDetails. The two are distinct operations rather than overloads, because a WCF
        ''' contract may not hold two operations with the same name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetailsByUserID", ReplyAction:="*")>  _
        Function GetUserDetailsByUserID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDResponse
        
        ''' <summary>
        ''' The pairing rule holds here as well: GetUserDetailsByUserIDAsync minus "Async" is
        ''' GetUserDetailsByUserID, which is why both methods may carry one Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetailsByUserID", ReplyAction:="*")>  _
        Function GetUserDetailsByUserIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDResponse)
        
        ''' <summary>
        ''' If the server does not recognise this Action, it answers with a SOAP fault instead of a
        ''' GetReportDetailsResponse, and the caller sees that fault as an exception from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetReportDetails", ReplyAction:="*")>  _
        Function GetReportDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetReportDetails", ReplyAction:="*")>  _
        Function GetReportDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsResponse)
        
        ''' <summary>
        ''' IsOneWay is left at its default of False. The caller therefore waits for the server's
        ''' reply even on a delete, and a DeleteUserResponse object comes back only after the server
        ''' has answered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUser", ReplyAction:="*")>  _
        Function DeleteUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserResponse
        
        ''' <summary>
        ''' Like every Async member here, this method declares a generic Task(Of response), never a
        ''' bare Task. A result object is produced even when the caller only needs to know that the
        ''' call finished.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUser", ReplyAction:="*")>  _
        Function DeleteUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserResponse)
        
        ''' <summary>
        ''' The Action ends in RevokeEndUserLicense, the same text as the method name. Changing
        ''' either the literal here or the one on the Async variant alone makes the pair's actions
        ''' differ, and WCF refuses such a pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RevokeEndUserLicense", ReplyAction:="*")>  _
        Function RevokeEndUserLicense(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseResponse
        
        ''' <summary>
        ''' The Async form sends the same RevokeEndUserLicenseRequest type; one request object built
        ''' by the caller can be passed to either form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RevokeEndUserLicense", ReplyAction:="*")>  _
        Function RevokeEndUserLicenseAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseResponse)
        
        ''' <summary>
        ''' This operation and CheckUserIsRevokedByLicenseProfileID below differ on the wire only in
        ''' their Action strings and their request and response types. The server tells them apart
        ''' by the Action alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevoked", ReplyAction:="*")>  _
        Function CheckUserIsRevoked(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevoked", ReplyAction:="*")>  _
        Function CheckUserIsRevokedAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedResponse)
        
        ''' <summary>
        ''' The name is long but unbroken, so the Action literal sits on one line. The Action ends
        ''' exactly in the method name, CheckUserIsRevokedByLicenseProfileID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevokedByLicenseProfileID", ReplyAction:="*")>  _
        Function CheckUserIsRevokedByLicenseProfileID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDResponse
        
        ''' <summary>
        ''' Awaiting this Task gives the CheckUserIsRevokedByLicenseProfileIDResponse. Failures such
        ''' as timeouts or SOAP faults surface when the Task is awaited, not when the method
        ''' returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevokedByLicenseProfileID", ReplyAction:="*")>  _
        Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDResponse)
        
        ''' <summary>
        ''' DeleteUserAllBind uses a DeleteUserAllBindRequest type of its own. It is a separate
        ''' operation from DeleteUserBind further down, with its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserAllBind", ReplyAction:="*")>  _
        Function DeleteUserAllBind(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserAllBind", ReplyAction:="*")>  _
        Function DeleteUserAllBindAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindResponse)
        
        ''' <summary>
        ''' The Action is split across two lines with the &amp; _ continuation. The pieces
        ''' "getLicenseRemoteToTableWi" and "thVersionWithMac" join into
        ''' getLicenseRemoteToTableWithVersionWithMac, the method's own name. The join happens at
        ''' compile time, so a stray space or lost character at the break silently changes the
        ''' Action the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseRemoteToTableWi"& _ 
            "thVersionWithMac", ReplyAction:="*")>  _
        Function getLicenseRemoteToTableWithVersionWithMac(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacResponse
        
        ''' <summary>
        ''' This repeats the split Action of the blocking method. Both literals must change
        ''' together, because WCF rejects a sync/async pair whose actions differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseRemoteToTableWi"& _ 
            "thVersionWithMac", ReplyAction:="*")>  _
        Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacResponse)
        
        ''' <summary>
        ''' The lower-case g in getLicenseForHHMeet is part of the Action. Matching is
        ''' case-sensitive, so the Action must keep that lower-case letter even though most names
        ''' around it use Pascal case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseForHHMeet", ReplyAction:="*")>  _
        Function getLicenseForHHMeet(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseForHHMeet", ReplyAction:="*")>  _
        Function getLicenseForHHMeetAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetResponse)
        
        ''' <summary>
        ''' The pieces "GetLicenseProfileDeta" and "ils" join into GetLicenseProfileDetails. When
        ''' editing, keep the quotes and the &amp; _ together so the two pieces still form one
        ''' constant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileDeta"& _ 
            "ils", ReplyAction:="*")>  _
        Function GetLicenseProfileDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileDeta"& _ 
            "ils", ReplyAction:="*")>  _
        Function GetLicenseProfileDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsResponse)
        
        ''' <summary>
        ''' The pieces "GetPackagerEncrypted" and "Params" give GetPackagerEncryptedParams. That
        ''' Action is distinct from GetPackagerParams further down, so the two are separate
        ''' operations with separate request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerEncrypted"& _ 
            "Params", ReplyAction:="*")>  _
        Function GetPackagerEncryptedParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsResponse
        
        ''' <summary>
        ''' The Async form carries the same two-piece Action. If one copy of the split literal is
        ''' edited and the other is not, the pair breaks when the contract loads rather than at call
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerEncrypted"& _ 
            "Params", ReplyAction:="*")>  _
        Function GetPackagerEncryptedParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsResponse)
        
        ''' <summary>
        ''' The pieces "GetLicenseProfileIDB" and "yEncryptID" join into
        ''' GetLicenseProfileIDByEncryptID. The break falls inside the word "By", which is easy to
        ''' damage when reformatting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileIDB"& _ 
            "yEncryptID", ReplyAction:="*")>  _
        Function GetLicenseProfileIDByEncryptID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileIDB"& _ 
            "yEncryptID", ReplyAction:="*")>  _
        Function GetLicenseProfileIDByEncryptIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDResponse)
        
        ''' <summary>
        ''' The Action and the method name are both DeleteLicenseProfile. IsOneWay is False, so the
        ''' call waits for the DeleteLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteLicenseProfile", ReplyAction:="*")>  _
        Function DeleteLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteLicenseProfile", ReplyAction:="*")>  _
        Function DeleteLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileResponse)
        
        ''' <summary>
        ''' Each request type is tied to exactly one operation, so an AddNewUserRequest object is
        ''' accepted only by AddNewUser and AddNewUserAsync.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewUser", ReplyAction:="*")>  _
        Function AddNewUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewUser", ReplyAction:="*")>  _
        Function AddNewUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserResponse)
        
        ''' <summary>
        ''' UpdateUser and UpdateUserPassword below have separate Actions. Changing one contract
        ''' member never affects the dispatch of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUser", ReplyAction:="*")>  _
        Function UpdateUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUser", ReplyAction:="*")>  _
        Function UpdateUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserResponse)
        
        ''' <summary>
        ''' The Action ends in UpdateUserPassword. The request is passed ByVal, but it is a
        ''' reference to the caller's object, so the method receives the caller's instance, not a
        ''' copy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserPassword", ReplyAction:="*")>  _
        Function UpdateUserPassword(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserPassword", ReplyAction:="*")>  _
        Function UpdateUserPasswordAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordResponse)
        
        ''' <summary>
        ''' The pieces "UpdateUserRevokeSee" and "dIDs" join into UpdateUserRevokeSeedIDs. The break
        ''' splits the word "Seed", so check the joined value when editing either line.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserRevokeSee"& _ 
            "dIDs", ReplyAction:="*")>  _
        Function UpdateUserRevokeSeedIDs(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsResponse
        
        ''' <summary>
        ''' This method shares that split Action and returns a Task(Of
        ''' UpdateUserRevokeSeedIDsResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserRevokeSee"& _ 
            "dIDs", ReplyAction:="*")>  _
        Function UpdateUserRevokeSeedIDsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsResponse)
        
        ''' <summary>
        ''' UpdateUserGroup, GetUserGroupDetails and DeleteUserGroup each have their own Action.
        ''' Nothing in the contract enforces an order between them; any sequencing is up to the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserGroup", ReplyAction:="*")>  _
        Function UpdateUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserGroup", ReplyAction:="*")>  _
        Function UpdateUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupResponse)
        
        ''' <summary>
        ''' The Action ends in GetUserGroupDetails. The reply is accepted under any action label
        ''' because ReplyAction is "*".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserGroupDetails", ReplyAction:="*")>  _
        Function GetUserGroupDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserGroupDetails", ReplyAction:="*")>  _
        Function GetUserGroupDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsResponse)
        
        ''' <summary>
        ''' No fault contract is declared on this or any other operation here. Server errors
        ''' therefore reach the caller as general SOAP faults, not as typed fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserGroup", ReplyAction:="*")>  _
        Function DeleteUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserGroup", ReplyAction:="*")>  _
        Function DeleteUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupResponse)
        
        ''' <summary>
        ''' UpdateLicenseProfile has an Action separate from both AddLicenseProfile and
        ''' DeleteLicenseProfile, so each profile change is its own call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateLicenseProfile", ReplyAction:="*")>  _
        Function UpdateLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateLicenseProfile", ReplyAction:="*")>  _
        Function UpdateLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileResponse)
        
        ''' <summary>
        ''' UserAddMoney and UserAddMoneyByUserName below are distinct operations with distinct
        ''' request types. Which identifier each request carries is defined by those request types,
        ''' not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoney", ReplyAction:="*")>  _
        Function UserAddMoney(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoney", ReplyAction:="*")>  _
        Function UserAddMoneyAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyResponse)
        
        ''' <summary>
        ''' The pieces "UserAddMoneyByUserNam" and "e" join into UserAddMoneyByUserName. The second
        ''' piece is a single character, and dropping it changes the Action without causing any
        ''' compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoneyByUserNam"& _ 
            "e", ReplyAction:="*")>  _
        Function UserAddMoneyByUserName(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameResponse
        
        ''' <summary>
        ''' This repeats the split Action of the blocking form down to that one-character tail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoneyByUserNam"& _ 
            "e", ReplyAction:="*")>  _
        Function UserAddMoneyByUserNameAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameResponse)
        
        ''' <summary>
        ''' UpdateRight is the base member of three update operations. The other two have longer
        ''' Actions of their own, so the server dispatches each one separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRight", ReplyAction:="*")>  _
        Function UpdateRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRight", ReplyAction:="*")>  _
        Function UpdateRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightResponse)
        
        ''' <summary>
        ''' The pieces "UpdateRightWithDisableV" and "irtualMachine" join into
        ''' UpdateRightWithDisableVirtualMachine. The break falls after the capital V.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithDisableV"& _ 
            "irtualMachine", ReplyAction:="*")>  _
        Function UpdateRightWithDisableVirtualMachine(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithDisableV"& _ 
            "irtualMachine", ReplyAction:="*")>  _
        Function UpdateRightWithDisableVirtualMachineAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineResponse)
        
        ''' <summary>
        ''' The pieces "UpdateRightWithPrintCo" and "unt" join into UpdateRightWithPrintCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithPrintCo"& _ 
            "unt", ReplyAction:="*")>  _
        Function UpdateRightWithPrintCount(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithPrintCo"& _ 
            "unt", ReplyAction:="*")>  _
        Function UpdateRightWithPrintCountAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountResponse)
        
        ''' <summary>
        ''' AddLicenseProfile uses a one-line Action. AddLicenseProfileToGroup, next, is a separate
        ''' operation even though its name begins with the same text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfile", ReplyAction:="*")>  _
        Function AddLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfile", ReplyAction:="*")>  _
        Function AddLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileResponse)
        
        ''' <summary>
        ''' The pieces "AddLicenseProfileToG" and "roup" join into AddLicenseProfileToGroup. An
        ''' Action is matched as a whole string, not by prefix, so AddLicenseProfile never catches
        ''' this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfileToG"& _ 
            "roup", ReplyAction:="*")>  _
        Function AddLicenseProfileToGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfileToG"& _ 
            "roup", ReplyAction:="*")>  _
        Function AddLicenseProfileToGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupResponse)
        
        ''' <summary>
        ''' The pieces "RemoveLicenseProfiles" and "FromGroup" join into
        ''' RemoveLicenseProfilesFromGroup. Note the plural "Profiles", unlike the singular in
        ''' AddLicenseProfileToGroup; both Actions must keep their own spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveLicenseProfiles"& _ 
            "FromGroup", ReplyAction:="*")>  _
        Function RemoveLicenseProfilesFromGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveLicenseProfiles"& _ 
            "FromGroup", ReplyAction:="*")>  _
        Function RemoveLicenseProfilesFromGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupResponse)
        
        ''' <summary>
        ''' AddRight and AddRightToLicenseProfile are separate operations, each with its own request
        ''' type and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRight", ReplyAction:="*")>  _
        Function AddRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRight", ReplyAction:="*")>  _
        Function AddRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightResponse)
        
        ''' <summary>
        ''' The pieces "AddRightToLicensePro" and "file" join into AddRightToLicenseProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRightToLicensePro"& _ 
            "file", ReplyAction:="*")>  _
        Function AddRightToLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRightToLicensePro"& _ 
            "file", ReplyAction:="*")>  _
        Function AddRightToLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileResponse)
        
        ''' <summary>
        ''' The pieces "RemoveRightsFromLice" and "nseProfile" join into
        ''' RemoveRightsFromLicenseProfile, again with a plural "Rights" that must stay exact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveRightsFromLice"& _ 
            "nseProfile", ReplyAction:="*")>  _
        Function RemoveRightsFromLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveRightsFromLice"& _ 
            "nseProfile", ReplyAction:="*")>  _
        Function RemoveRightsFromLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileResponse)
        
        ''' <summary>
        ''' The name aLogin is used as it stands, starting with a lower-case a. The Action must keep
        ''' that case for the server to match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/aLogin", ReplyAction:="*")>  _
        Function aLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/aLogin", ReplyAction:="*")>  _
        Function aLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginResponse)
        
        ''' <summary>
        ''' WebServiceLogin is a separate operation from aLogin, UserLogin and UserLoginBySQuestion.
        ''' Each login variant has its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/WebServiceLogin", ReplyAction:="*")>  _
        Function WebServiceLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/WebServiceLogin", ReplyAction:="*")>  _
        Function WebServiceLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginResponse)
        
        ''' <summary>
        ''' The Action ends in AddUserGroup, matching the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddUserGroup", ReplyAction:="*")>  _
        Function AddUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddUserGroup", ReplyAction:="*")>  _
        Function AddUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupResponse)
        
        ''' <summary>
        ''' ListRights and ListRightsAsString, further down, are separate operations. They share no
        ''' types, and each has its own response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRights", ReplyAction:="*")>  _
        Function ListRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRights", ReplyAction:="*")>  _
        Function ListRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsResponse)
        
        ''' <summary>
        ''' ListUserGroups pairs with ListUserGroupsAsync by the same rule of removing the Async
        ''' suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUserGroups", ReplyAction:="*")>  _
        Function ListUserGroups(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUserGroups", ReplyAction:="*")>  _
        Function ListUserGroupsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsResponse)
        
        ''' <summary>
        ''' ListLicenseProfiles pairs with ListLicenseProfilesAsync, not with
        ''' ListLicenseProfilesAsString. Only a trailing "Async" is removed when WCF matches pairs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfiles", ReplyAction:="*")>  _
        Function ListLicenseProfiles(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfiles", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesResponse)
        
        ''' <summary>
        ''' The pieces "ListLicenseProfilesAs" and "String" join into ListLicenseProfilesAsString.
        ''' The async partner, ListLicenseProfilesAsStringAsync, loses only its final "Async" and so
        ''' yields ListLicenseProfilesAsString, which is why the pair matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfilesAs"& _ 
            "String", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfilesAs"& _ 
            "String", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringResponse)
        
        ''' <summary>
        ''' ListRightsAsString follows the same naming rule: ListRightsAsStringAsync minus "Async"
        ''' gives this method's name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRightsAsString", ReplyAction:="*")>  _
        Function ListRightsAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRightsAsString", ReplyAction:="*")>  _
        Function ListRightsAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringResponse)
        
        ''' <summary>
        ''' The Action ends in ListUsers. Any paging or filtering would come from fields of
        ''' ListUsersRequest, since the signature itself takes nothing else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUsers", ReplyAction:="*")>  _
        Function ListUsers(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUsers", ReplyAction:="*")>  _
        Function ListUsersAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersResponse)
        
        ''' <summary>
        ''' ListReports and GetReportDetails are separate operations, each with its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListReports", ReplyAction:="*")>  _
        Function ListReports(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListReports", ReplyAction:="*")>  _
        Function ListReportsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsResponse)
        
        ''' <summary>
        ''' GetRights and GetRightsReturnString below have distinct Actions, so each reaches its own
        ''' operation on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRights", ReplyAction:="*")>  _
        Function GetRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRights", ReplyAction:="*")>  _
        Function GetRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsResponse)
        
        ''' <summary>
        ''' The pieces "GetRightsReturnStri" and "ng" join into GetRightsReturnString.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRightsReturnStri"& _ 
            "ng", ReplyAction:="*")>  _
        Function GetRightsReturnString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRightsReturnStri"& _ 
            "ng", ReplyAction:="*")>  _
        Function GetRightsReturnStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringResponse)
        
        ''' <summary>
        ''' The Action ends in GetBlocklistOfRight, matching the method name exactly, including the
        ''' lower-case "l" in "Blocklist".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetBlocklistOfRight", ReplyAction:="*")>  _
        Function GetBlocklistOfRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetBlocklistOfRight", ReplyAction:="*")>  _
        Function GetBlocklistOfRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightResponse)
        
        ''' <summary>
        ''' DeleteRight waits for a DeleteRightResponse like every other operation here, because
        ''' none of them is marked one-way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteRight", ReplyAction:="*")>  _
        Function DeleteRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteRight", ReplyAction:="*")>  _
        Function DeleteRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightResponse)
        
        ''' <summary>
        ''' SendEmail is a request/reply call. The Task from SendEmailAsync completes only after the
        ''' server has replied, not merely after the request has been sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/SendEmail", ReplyAction:="*")>  _
        Function SendEmail(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/SendEmail", ReplyAction:="*")>  _
        Function SendEmailAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailResponse)
        
        ''' <summary>
        ''' AddNewAdmin and AddNewUser have separate Actions and separate request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewAdmin", ReplyAction:="*")>  _
        Function AddNewAdmin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewAdmin", ReplyAction:="*")>  _
        Function AddNewAdminAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminResponse)
        
        ''' <summary>
        ''' UpdateAdminInfo and UpdateAdminPwd below are separate operations, mirroring UpdateUser
        ''' and UpdateUserPassword.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminInfo", ReplyAction:="*")>  _
        Function UpdateAdminInfo(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminInfo", ReplyAction:="*")>  _
        Function UpdateAdminInfoAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoResponse)
        
        ''' <summary>
        ''' The Action ends in UpdateAdminPwd, spelled exactly as the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminPwd", ReplyAction:="*")>  _
        Function UpdateAdminPwd(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminPwd", ReplyAction:="*")>  _
        Function UpdateAdminPwdAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdResponse)
        
        ''' <summary>
        ''' GetPackagerParams is distinct from GetPackagerEncryptedParams; the two share only the
        ''' start of their names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerParams", ReplyAction:="*")>  _
        Function GetPackagerParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerParams", ReplyAction:="*")>  _
        Function GetPackagerParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsResponse)
        
        ''' <summary>
        ''' DeleteUserBind has an Action of its own, separate from DeleteUserAllBind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserBind", ReplyAction:="*")>  _
        Function DeleteUserBind(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserBind", ReplyAction:="*")>  _
        Function DeleteUserBindAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindResponse)
        
        ''' <summary>
        ''' The pieces "ListBindingForUserAnd" and "SeedID" join into ListBindingForUserAndSeedID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListBindingForUserAnd"& _ 
            "SeedID", ReplyAction:="*")>  _
        Function ListBindingForUserAndSeedID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListBindingForUserAnd"& _ 
            "SeedID", ReplyAction:="*")>  _
        Function ListBindingForUserAndSeedIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDResponse)
        
        ''' <summary>
        ''' The pieces "DeleteClientInfoByIn" and "foID" join into DeleteClientInfoByInfoID. This is
        ''' the last operation pair, and its async partner repeats the same two-piece literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteClientInfoByIn"& _ 
            "foID", ReplyAction:="*")>  _
        Function DeleteClientInfoByInfoID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDResponse
        
        ''' <summary>
        ''' Every Async member in this contract returns Task(Of its matching response type) and
        ''' takes the same request type as its blocking partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteClientInfoByIn"& _ 
            "foID", ReplyAction:="*")>  _
        Function DeleteClientInfoByInfoIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDResponse)
        
    End Interface
    
End Namespace
