Namespace DRMX_EN
    
    ''' <summary>
    ''' Contract for the licensing service's SOAP endpoint. Each operation is declared twice: a
    ''' blocking method and a Task-returning method with the "Async" suffix. WCF treats each such
    ''' pair as one operation, so both members must carry the same Action. If the two Actions
    ''' differ, WCF rejects the contract when the channel is built. The Namespace value is the XML
    ''' namespace of the message bodies and the prefix of every Action below, and it has to equal
    ''' the service's own namespace exactly. ConfigurationName is the value the endpoint's contract
    ''' attribute in the application configuration must carry. Renaming the interface leaves that
    ''' link intact, but changing this string on its own means the client can no longer find its
    ''' endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", ConfigurationName:="DRMX_EN.CalvefenLicenseServiceSoap")>  _
    Public Interface CalvefenLicenseServiceSoap
        
        ''' <summary>
        ''' Action is sent with the request and is what the service matches to an operation, so it
        ''' must stay identical to the service's name for it. ReplyAction "*" means the reply's
        ''' action is not checked against a fixed value. Each method takes one request object and
        ''' returns one response object rather than loose parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLogin", ReplyAction:="*")>  _
        Function UserLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse
        
        ''' <summary>
        ''' The Task form sends the same message as UserLogin. Awaiting it from a Windows Forms
        ''' handler keeps the message loop running. The blocking form freezes the window until the
        ''' reply or a timeout arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLogin", ReplyAction:="*")>  _
        Function UserLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginResponse)
        
        ''' <summary>
        ''' CheckUserExists has its own Action and no link to AddNewUser or AddNewAdmin in this
        ''' contract. The service picks the operation from the Action string alone, compared as a
        ''' whole and case-sensitively. The VB method name only matters for pairing with its Async
        ''' partner.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserExists", ReplyAction:="*")>  _
        Function CheckUserExists(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse
        
        ''' <summary>
        ''' Shares the Action of CheckUserExists; any change to one must be made to both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserExists", ReplyAction:="*")>  _
        Function CheckUserExistsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserExistsResponse)
        
        ''' <summary>
        ''' The method name UserLoginBySQuestion is also the last segment of the Action, so renaming
        ''' the method does not change what is sent, but editing the string does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLoginBySQuestion", ReplyAction:="*")>  _
        Function UserLoginBySQuestion(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse
        
        ''' <summary>
        ''' The Task form of UserLoginBySQuestion. Faults, timeouts and communication errors come
        ''' back through the returned Task. They are raised where the Task is awaited, not where the
        ''' method is called, so the try block has to surround the Await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserLoginBySQuestion", ReplyAction:="*")>  _
        Function UserLoginBySQuestionAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserLoginBySQuestionResponse)
        
        ''' <summary>
        ''' A channel built from this contract, for example through ChannelFactory(Of
        ''' CalvefenLicenseServiceSoap), supplies the body of this method. The blocking call returns
        ''' only once the whole reply has been read into a GetUserDetailsResponse. A SOAP fault, a
        ''' timeout or a broken connection raises an exception instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetails", ReplyAction:="*")>  _
        Function GetUserDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse
        
        ''' <summary>
        ''' WCF pairs this Task method with GetUserDetails only if it takes the same request type
        ''' and wraps the same response type. Changing the parameter or the Task(Of …) type on one
        ''' side alone makes the pair invalid when the contract is loaded.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetails", ReplyAction:="*")>  _
        Function GetUserDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsResponse)
        
        ''' <summary>
        ''' Attribute arguments must be constants, so this Action is two literals joined when the
        ''' code is compiled. "…/CalvefenLicenseService/GetUserDetailsByUserI" &amp; "D" gives
        ''' "…/CalvefenLicenseService/GetUserDetailsByUserID". Where the break falls does not
        ''' matter, but a stray space or character at the join changes the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetailsByUserI" & _ 
            "D", ReplyAction:="*")>  _
        Function GetUserDetailsByUserID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse
        
        ''' <summary>
        ''' Same two-piece Action as GetUserDetailsByUserID; the halves must join to the identical
        ''' string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserDetailsByUserI" & _ 
            "D", ReplyAction:="*")>  _
        Function GetUserDetailsByUserIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserDetailsByUserIDResponse)
        
        ''' <summary>
        ''' GetReportDetails and ListReports are separate operations with different request and
        ''' response types. Exact Action matching keeps one from ever being dispatched as the other,
        ''' even though both deal with reports by name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetReportDetails", ReplyAction:="*")>  _
        Function GetReportDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse
        
        ''' <summary>
        ''' The Task partner of GetReportDetails with the identical Action. The service sees one
        ''' operation and cannot tell which of the two client methods produced the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetReportDetails", ReplyAction:="*")>  _
        Function GetReportDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetReportDetailsResponse)
        
        ''' <summary>
        ''' Action matching is on the full string, not a prefix. "…/DeleteUser" therefore never
        ''' reaches DeleteUserAllBind or DeleteUserGroup, though all three start with the same
        ''' letters. Shortening or extending this string moves the call to a different operation or
        ''' to none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUser", ReplyAction:="*")>  _
        Function DeleteUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse
        
        ''' <summary>
        ''' The request leaves as soon as DeleteUserAsync is called, not when the Task is awaited.
        ''' Discarding the Task does not stop the delete from being sent, and it hides any failure
        ''' that comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUser", ReplyAction:="*")>  _
        Function DeleteUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserResponse)
        
        ''' <summary>
        ''' RevokeEndUserLicense and CheckUserIsRevoked are separate operations, each with its own
        ''' Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RevokeEndUserLicense", ReplyAction:="*")>  _
        Function RevokeEndUserLicense(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse
        
        ''' <summary>
        ''' Task form of RevokeEndUserLicense. OperationContract here does not set IsOneWay, so it
        ''' keeps the default of False. Both this and the blocking call wait for a reply message
        ''' before they complete, rather than finishing once the request is written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RevokeEndUserLicense", ReplyAction:="*")>  _
        Function RevokeEndUserLicenseAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RevokeEndUserLicenseResponse)
        
        ''' <summary>
        ''' "…/CheckUserIsRevoked" is a complete Action on its own. Because matching is exact, it
        ''' does not collide with "…/CheckUserIsRevokedByLicenseProfileID", which only begins with
        ''' the same text and carries a different request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevoked", ReplyAction:="*")>  _
        Function CheckUserIsRevoked(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse
        
        ''' <summary>
        ''' Pairs with CheckUserIsRevoked by name stem and by Action. Its request and response types
        ''' must stay the same as the blocking method's for WCF to accept the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevoked", ReplyAction:="*")>  _
        Function CheckUserIsRevokedAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedResponse)
        
        ''' <summary>
        ''' The two pieces join to "…/CheckUserIsRevokedByLicenseProfileID": "CheckUserIsRevokedByL"
        ''' &amp; "icenseProfileID".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevokedByL" & _ 
            "icenseProfileID", ReplyAction:="*")>  _
        Function CheckUserIsRevokedByLicenseProfileID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse
        
        ''' <summary>
        ''' Must join to exactly the same Action as the blocking
        ''' CheckUserIsRevokedByLicenseProfileID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/CheckUserIsRevokedByL" & _ 
            "icenseProfileID", ReplyAction:="*")>  _
        Function CheckUserIsRevokedByLicenseProfileIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.CheckUserIsRevokedByLicenseProfileIDResponse)
        
        ''' <summary>
        ''' DeleteUserAllBind is written as a single literal, so its Action is exactly
        ''' "…/DeleteUserAllBind". It shares no dispatch with DeleteUser despite the common start.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserAllBind", ReplyAction:="*")>  _
        Function DeleteUserAllBind(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse
        
        ''' <summary>
        ''' Task form of DeleteUserAllBind. How long this or the blocking call waits is governed by
        ''' the binding's send timeout, set in configuration or in code, not by anything in this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserAllBind", ReplyAction:="*")>  _
        Function DeleteUserAllBindAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserAllBindResponse)
        
        ''' <summary>
        ''' Joins as "getLicenseRemoteToTabl" &amp; "eWithVersionWithMac" to
        ''' "…/getLicenseRemoteToTableWithVersionWithMac". The Action keeps the lower-case first
        ''' letter as written here. Tidying it to upper case would send a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseRemoteToTabl" & _ 
            "eWithVersionWithMac", ReplyAction:="*")>  _
        Function getLicenseRemoteToTableWithVersionWithMac(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse
        
        ''' <summary>
        ''' Same joined Action, including the lower-case "g", as the blocking
        ''' getLicenseRemoteToTableWithVersionWithMac.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseRemoteToTabl" & _ 
            "eWithVersionWithMac", ReplyAction:="*")>  _
        Function getLicenseRemoteToTableWithVersionWithMacAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseRemoteToTableWithVersionWithMacResponse)
        
        ''' <summary>
        ''' The Action keeps the lower-case first letter of getLicenseForHHMeet. The name is used as
        ''' it stands on both the method and the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseForHHMeet", ReplyAction:="*")>  _
        Function getLicenseForHHMeet(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse
        
        ''' <summary>
        ''' The Async name keeps the lower-case "g" so that removing "Async" gives exactly
        ''' getLicenseForHHMeet, which is the name WCF looks for when pairing. The Action also
        ''' repeats the lower-case spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/getLicenseForHHMeet", ReplyAction:="*")>  _
        Function getLicenseForHHMeetAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.getLicenseForHHMeetResponse)
        
        ''' <summary>
        ''' "GetLicenseProfileDet" &amp; "ails" joins to "…/GetLicenseProfileDetails".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileDet" & _ 
            "ails", ReplyAction:="*")>  _
        Function GetLicenseProfileDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of GetLicenseProfileDetails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileDet" & _ 
            "ails", ReplyAction:="*")>  _
        Function GetLicenseProfileDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileDetailsResponse)
        
        ''' <summary>
        ''' "GetPackagerEncrypted" &amp; "Params" joins to "…/GetPackagerEncryptedParams".
        ''' GetPackagerParams further down has its own Action, so the two cannot be swapped by
        ''' changing only the request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerEncrypted" & _ 
            "Params", ReplyAction:="*")>  _
        Function GetPackagerEncryptedParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of GetPackagerEncryptedParams.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerEncrypted" & _ 
            "Params", ReplyAction:="*")>  _
        Function GetPackagerEncryptedParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerEncryptedParamsResponse)
        
        ''' <summary>
        ''' "GetLicenseProfileIDB" &amp; "yEncryptID" joins to "…/GetLicenseProfileIDByEncryptID".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileIDB" & _ 
            "yEncryptID", ReplyAction:="*")>  _
        Function GetLicenseProfileIDByEncryptID(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of GetLicenseProfileIDByEncryptID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetLicenseProfileIDB" & _ 
            "yEncryptID", ReplyAction:="*")>  _
        Function GetLicenseProfileIDByEncryptIDAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetLicenseProfileIDByEncryptIDResponse)
        
        ''' <summary>
        ''' DeleteLicenseProfile is distinct from RemoveLicenseProfilesFromGroup and
        ''' RemoveRightsFromLicenseProfile. Each has its own Action, so choosing the method is what
        ''' decides which server operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteLicenseProfile", ReplyAction:="*")>  _
        Function DeleteLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse
        
        ''' <summary>
        ''' Same Action as DeleteLicenseProfile. Keeping both members is optional: removing either
        ''' one leaves the other sending identical messages, as long as the remaining member's
        ''' Action is unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteLicenseProfile", ReplyAction:="*")>  _
        Function DeleteLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteLicenseProfileResponse)
        
        ''' <summary>
        ''' AddNewUser and AddNewAdmin are separate operations with separate request types and
        ''' Actions. Nothing in this contract makes one depend on, or run before, the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewUser", ReplyAction:="*")>  _
        Function AddNewUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse
        
        ''' <summary>
        ''' Task form of AddNewUser. Calling it from a UI handler without Await still sends the
        ''' request, but any exception then stays inside the unobserved Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewUser", ReplyAction:="*")>  _
        Function AddNewUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewUserResponse)
        
        ''' <summary>
        ''' "…/UpdateUser" matches only this operation. UpdateUserPassword, UpdateUserGroup and
        ''' UpdateUserRevokeSeedIDs each carry a longer, different Action and are never reached
        ''' through this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUser", ReplyAction:="*")>  _
        Function UpdateUser(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse
        
        ''' <summary>
        ''' The Task partner of UpdateUser. The pair is one operation to WCF, and the order in which
        ''' members are declared in the interface does not affect what is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUser", ReplyAction:="*")>  _
        Function UpdateUserAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserResponse)
        
        ''' <summary>
        ''' UpdateUserPassword has its own request type and Action, separate from UpdateUser and
        ''' from UpdateAdminPwd. Which account kind is affected is decided by the operation chosen,
        ''' not by any flag in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserPassword", ReplyAction:="*")>  _
        Function UpdateUserPassword(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse
        
        ''' <summary>
        ''' Same Action and message types as UpdateUserPassword. As with every Task method here,
        ''' errors surface at the Await, not at the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserPassword", ReplyAction:="*")>  _
        Function UpdateUserPasswordAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserPasswordResponse)
        
        ''' <summary>
        ''' "UpdateUserRevokeSee" &amp; "dIDs" joins to "…/UpdateUserRevokeSeedIDs".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserRevokeSee" & _ 
            "dIDs", ReplyAction:="*")>  _
        Function UpdateUserRevokeSeedIDs(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of UpdateUserRevokeSeedIDs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserRevokeSee" & _ 
            "dIDs", ReplyAction:="*")>  _
        Function UpdateUserRevokeSeedIDsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserRevokeSeedIDsResponse)
        
        ''' <summary>
        ''' UpdateUserGroup is dispatched by its own full Action. It does not share a message or
        ''' Action with UpdateUser even though its name starts with that text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserGroup", ReplyAction:="*")>  _
        Function UpdateUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse
        
        ''' <summary>
        ''' Task form of UpdateUserGroup. Its request and response types must mirror the blocking
        ''' method's exactly for the pairing to be accepted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateUserGroup", ReplyAction:="*")>  _
        Function UpdateUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateUserGroupResponse)
        
        ''' <summary>
        ''' GetUserGroupDetails has its own Action, distinct from GetUserDetails. A request of one
        ''' type can only be sent through the method that declares it, so the two cannot be mixed up
        ''' at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserGroupDetails", ReplyAction:="*")>  _
        Function GetUserGroupDetails(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse
        
        ''' <summary>
        ''' The Task partner of GetUserGroupDetails, carrying the identical single-literal Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetUserGroupDetails", ReplyAction:="*")>  _
        Function GetUserGroupDetailsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetUserGroupDetailsResponse)
        
        ''' <summary>
        ''' DeleteUserGroup is a separate operation from DeleteUser and DeleteUserAllBind. Exact
        ''' whole-string matching on the Action keeps these three apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserGroup", ReplyAction:="*")>  _
        Function DeleteUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse
        
        ''' <summary>
        ''' Task form of DeleteUserGroup. The request is sent when this method is called, whether or
        ''' not the returned Task is ever awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteUserGroup", ReplyAction:="*")>  _
        Function DeleteUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteUserGroupResponse)
        
        ''' <summary>
        ''' UpdateLicenseProfile has its own Action. It is distinct from AddLicenseProfile and from
        ''' the group and right operations that act on license profiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateLicenseProfile", ReplyAction:="*")>  _
        Function UpdateLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse
        
        ''' <summary>
        ''' Same Action as UpdateLicenseProfile. Both members wait for a reply, since IsOneWay is
        ''' left at its default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateLicenseProfile", ReplyAction:="*")>  _
        Function UpdateLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateLicenseProfileResponse)
        
        ''' <summary>
        ''' UserAddMoney and UserAddMoneyByUserName are distinct operations with distinct request
        ''' types. A call goes to whichever Action the chosen method carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoney", ReplyAction:="*")>  _
        Function UserAddMoney(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse
        
        ''' <summary>
        ''' Task form of UserAddMoney. Its Action ends "…/UserAddMoney", which does not match
        ''' "…/UserAddMoneyByUserName". Which operation runs is fixed by the method called, not by
        ''' the request's content.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoney", ReplyAction:="*")>  _
        Function UserAddMoneyAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyResponse)
        
        ''' <summary>
        ''' "UserAddMoneyByUserNam" &amp; "e" joins to "…/UserAddMoneyByUserName". Dropping the
        ''' one-letter second piece would silently shorten the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoneyByUserNam" & _ 
            "e", ReplyAction:="*")>  _
        Function UserAddMoneyByUserName(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of UserAddMoneyByUserName, including the final "e".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UserAddMoneyByUserNam" & _ 
            "e", ReplyAction:="*")>  _
        Function UserAddMoneyByUserNameAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UserAddMoneyByUserNameResponse)
        
        ''' <summary>
        ''' UpdateRight, UpdateRightWithDisableVirtualMachine and UpdateRightWithPrintCount each
        ''' have their own Action and request type. Sending one type under another's Action is not
        ''' possible through this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRight", ReplyAction:="*")>  _
        Function UpdateRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse
        
        ''' <summary>
        ''' "…/UpdateRight" is a complete Action. Whole-string matching keeps it apart from the two
        ''' longer UpdateRightWith… Actions that begin the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRight", ReplyAction:="*")>  _
        Function UpdateRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightResponse)
        
        ''' <summary>
        ''' "UpdateRightWithDisab" &amp; "leVirtualMachine" joins to
        ''' "…/UpdateRightWithDisableVirtualMachine".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithDisab" & _ 
            "leVirtualMachine", ReplyAction:="*")>  _
        Function UpdateRightWithDisableVirtualMachine(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of UpdateRightWithDisableVirtualMachine.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithDisab" & _ 
            "leVirtualMachine", ReplyAction:="*")>  _
        Function UpdateRightWithDisableVirtualMachineAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithDisableVirtualMachineResponse)
        
        ''' <summary>
        ''' "UpdateRightWithPrint" &amp; "Count" joins to "…/UpdateRightWithPrintCount".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithPrint" & _ 
            "Count", ReplyAction:="*")>  _
        Function UpdateRightWithPrintCount(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of UpdateRightWithPrintCount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateRightWithPrint" & _ 
            "Count", ReplyAction:="*")>  _
        Function UpdateRightWithPrintCountAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateRightWithPrintCountResponse)
        
        ''' <summary>
        ''' AddLicenseProfile and AddLicenseProfileToGroup differ only by a suffix in their Actions.
        ''' Because matching is exact, trimming the longer one by mistake would send this operation
        ''' instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfile", ReplyAction:="*")>  _
        Function AddLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse
        
        ''' <summary>
        ''' Task partner of AddLicenseProfile with the same Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfile", ReplyAction:="*")>  _
        Function AddLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileResponse)
        
        ''' <summary>
        ''' "AddLicenseProfileToGrou" &amp; "p" joins to "…/AddLicenseProfileToGroup".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfileToGrou" & _ 
            "p", ReplyAction:="*")>  _
        Function AddLicenseProfileToGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of AddLicenseProfileToGroup, including the one-letter
        ''' tail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddLicenseProfileToGrou" & _ 
            "p", ReplyAction:="*")>  _
        Function AddLicenseProfileToGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddLicenseProfileToGroupResponse)
        
        ''' <summary>
        ''' "RemoveLicenseProfiles" &amp; "FromGroup" joins to "…/RemoveLicenseProfilesFromGroup".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveLicenseProfiles" & _ 
            "FromGroup", ReplyAction:="*")>  _
        Function RemoveLicenseProfilesFromGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of RemoveLicenseProfilesFromGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveLicenseProfiles" & _ 
            "FromGroup", ReplyAction:="*")>  _
        Function RemoveLicenseProfilesFromGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveLicenseProfilesFromGroupResponse)
        
        ''' <summary>
        ''' "…/AddRight" is matched exactly and so never reaches AddRightToLicenseProfile, whose
        ''' Action merely begins with the same text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRight", ReplyAction:="*")>  _
        Function AddRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse
        
        ''' <summary>
        ''' Task form of AddRight. Failures come back through the Task and are raised at the Await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRight", ReplyAction:="*")>  _
        Function AddRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightResponse)
        
        ''' <summary>
        ''' "AddRightToLicensePro" &amp; "file" joins to "…/AddRightToLicenseProfile".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRightToLicensePro" & _ 
            "file", ReplyAction:="*")>  _
        Function AddRightToLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of AddRightToLicenseProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddRightToLicensePro" & _ 
            "file", ReplyAction:="*")>  _
        Function AddRightToLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddRightToLicenseProfileResponse)
        
        ''' <summary>
        ''' "RemoveRightsFromLicens" &amp; "eProfile" joins to "…/RemoveRightsFromLicenseProfile".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveRightsFromLicens" & _ 
            "eProfile", ReplyAction:="*")>  _
        Function RemoveRightsFromLicenseProfile(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of RemoveRightsFromLicenseProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/RemoveRightsFromLicens" & _ 
            "eProfile", ReplyAction:="*")>  _
        Function RemoveRightsFromLicenseProfileAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.RemoveRightsFromLicenseProfileResponse)
        
        ''' <summary>
        ''' aLogin and WebServiceLogin are separate operations from UserLogin, each with its own
        ''' Action and request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/aLogin", ReplyAction:="*")>  _
        Function aLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse
        
        ''' <summary>
        ''' The Async name keeps the lower-case "a", so removing "Async" gives exactly aLogin. That
        ''' is the name WCF uses to pair the two. The Action carries the same lower-case spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/aLogin", ReplyAction:="*")>  _
        Function aLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.aLoginResponse)
        
        ''' <summary>
        ''' WebServiceLogin has its own request type and Action, separate from UserLogin,
        ''' UserLoginBySQuestion and aLogin. Which of these a caller uses decides which server
        ''' operation handles the credentials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/WebServiceLogin", ReplyAction:="*")>  _
        Function WebServiceLogin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse
        
        ''' <summary>
        ''' Task partner of WebServiceLogin. Awaiting it from a form handler keeps the window
        ''' responsive while the reply is pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/WebServiceLogin", ReplyAction:="*")>  _
        Function WebServiceLoginAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.WebServiceLoginResponse)
        
        ''' <summary>
        ''' AddUserGroup is distinct from UpdateUserGroup and DeleteUserGroup, and each is reached
        ''' only through its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddUserGroup", ReplyAction:="*")>  _
        Function AddUserGroup(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse
        
        ''' <summary>
        ''' Same Action and message types as AddUserGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddUserGroup", ReplyAction:="*")>  _
        Function AddUserGroupAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddUserGroupResponse)
        
        ''' <summary>
        ''' ListRights is paired only with ListRightsAsync, since that name minus "Async" gives
        ''' ListRights. ListRightsAsString does not end in "Async", so it is a separate operation
        ''' and not a partner of this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRights", ReplyAction:="*")>  _
        Function ListRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse
        
        ''' <summary>
        ''' The Task partner of ListRights. Its stem is "ListRights", not "ListRightsAsString", and
        ''' its Action matches ListRights accordingly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRights", ReplyAction:="*")>  _
        Function ListRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsResponse)
        
        ''' <summary>
        ''' ListUserGroups has its own single-literal Action and its own request and response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUserGroups", ReplyAction:="*")>  _
        Function ListUserGroups(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse
        
        ''' <summary>
        ''' Task form of ListUserGroups with the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUserGroups", ReplyAction:="*")>  _
        Function ListUserGroupsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUserGroupsResponse)
        
        ''' <summary>
        ''' ListLicenseProfiles and ListLicenseProfilesAsString use different request and response
        ''' types. Each is reached only through its own Action, so switching between them means
        ''' changing the method called, not just the handling of the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfiles", ReplyAction:="*")>  _
        Function ListLicenseProfiles(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse
        
        ''' <summary>
        ''' WCF pairs a Task method with the blocking method whose name is this one minus "Async".
        ''' Here that is ListLicenseProfiles, not ListLicenseProfilesAsString, and the matching
        ''' Action agrees with that pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfiles", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesResponse)
        
        ''' <summary>
        ''' "ListLicenseProfilesAs" &amp; "String" joins to "…/ListLicenseProfilesAsString". The
        ''' "As" in this name is part of the operation name and has nothing to do with the "Async"
        ''' suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfilesAs" & _ 
            "String", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse
        
        ''' <summary>
        ''' The Task form of ListLicenseProfilesAsString; the name ends "AsStringAsync" and the
        ''' Action is the same joined string as the blocking method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListLicenseProfilesAs" & _ 
            "String", ReplyAction:="*")>  _
        Function ListLicenseProfilesAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListLicenseProfilesAsStringResponse)
        
        ''' <summary>
        ''' ListRightsAsString is its own operation, separate from ListRights. Its Task partner is
        ''' ListRightsAsStringAsync, with the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRightsAsString", ReplyAction:="*")>  _
        Function ListRightsAsString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse
        
        ''' <summary>
        ''' Removing "Async" from this name gives ListRightsAsString, so it pairs with that method
        ''' and not with ListRights. The Action agrees, ending "…/ListRightsAsString".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListRightsAsString", ReplyAction:="*")>  _
        Function ListRightsAsStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListRightsAsStringResponse)
        
        ''' <summary>
        ''' ListUsers is a single-literal Action with its own request and response types. Only the
        ''' method called selects it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUsers", ReplyAction:="*")>  _
        Function ListUsers(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse
        
        ''' <summary>
        ''' Task partner of ListUsers. The request is sent at the call, and errors are raised at the
        ''' Await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListUsers", ReplyAction:="*")>  _
        Function ListUsersAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListUsersResponse)
        
        ''' <summary>
        ''' ListReports is separate from GetReportDetails. Each operation has its own request type,
        ''' so the compiler stops a request of one kind being passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListReports", ReplyAction:="*")>  _
        Function ListReports(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse
        
        ''' <summary>
        ''' Same Action and message types as ListReports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/ListReports", ReplyAction:="*")>  _
        Function ListReportsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.ListReportsResponse)
        
        ''' <summary>
        ''' "…/GetRights" is matched whole, so it never reaches GetRightsReturnString, whose Action
        ''' only begins with the same text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRights", ReplyAction:="*")>  _
        Function GetRights(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse
        
        ''' <summary>
        ''' The Task form of GetRights. Its stem is exactly GetRights, which keeps it apart from
        ''' GetRightsReturnString.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRights", ReplyAction:="*")>  _
        Function GetRightsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsResponse)
        
        ''' <summary>
        ''' "GetRightsReturnStrin" &amp; "g" joins to "…/GetRightsReturnString".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRightsReturnStrin" & _ 
            "g", ReplyAction:="*")>  _
        Function GetRightsReturnString(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse
        
        ''' <summary>
        ''' Must stay equal to the Action of GetRightsReturnString, including the final "g".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetRightsReturnStrin" & _ 
            "g", ReplyAction:="*")>  _
        Function GetRightsReturnStringAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetRightsReturnStringResponse)
        
        ''' <summary>
        ''' GetBlocklistOfRight has its own single-literal Action and its own request and response
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetBlocklistOfRight", ReplyAction:="*")>  _
        Function GetBlocklistOfRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse
        
        ''' <summary>
        ''' Task partner of GetBlocklistOfRight. Its request and response types must stay identical
        ''' to the blocking method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetBlocklistOfRight", ReplyAction:="*")>  _
        Function GetBlocklistOfRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetBlocklistOfRightResponse)
        
        ''' <summary>
        ''' DeleteRight has an Action distinct from RemoveRightsFromLicenseProfile. Whole-string
        ''' matching keeps each request at the operation it was sent to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteRight", ReplyAction:="*")>  _
        Function DeleteRight(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse
        
        ''' <summary>
        ''' Same Action as DeleteRight. The request leaves when this is called, even if the Task is
        ''' dropped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/DeleteRight", ReplyAction:="*")>  _
        Function DeleteRightAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.DeleteRightResponse)
        
        ''' <summary>
        ''' SendEmail has its own Action and message types. As with every operation here, the call
        ''' waits for a reply, because IsOneWay is not set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/SendEmail", ReplyAction:="*")>  _
        Function SendEmail(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse
        
        ''' <summary>
        ''' Task form of SendEmail. Exceptions from the exchange surface where the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/SendEmail", ReplyAction:="*")>  _
        Function SendEmailAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.SendEmailResponse)
        
        ''' <summary>
        ''' AddNewAdmin is a separate operation from AddNewUser, with a different request type and
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewAdmin", ReplyAction:="*")>  _
        Function AddNewAdmin(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse
        
        ''' <summary>
        ''' Task partner of AddNewAdmin, carrying the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/AddNewAdmin", ReplyAction:="*")>  _
        Function AddNewAdminAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.AddNewAdminResponse)
        
        ''' <summary>
        ''' UpdateAdminInfo and UpdateAdminPwd each have their own Action. Info and password changes
        ''' are sent as separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminInfo", ReplyAction:="*")>  _
        Function UpdateAdminInfo(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse
        
        ''' <summary>
        ''' Same Action and message types as UpdateAdminInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminInfo", ReplyAction:="*")>  _
        Function UpdateAdminInfoAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminInfoResponse)
        
        ''' <summary>
        ''' UpdateAdminPwd is distinct from UpdateUserPassword. The operation chosen, not a field in
        ''' this contract, decides which kind of account is changed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminPwd", ReplyAction:="*")>  _
        Function UpdateAdminPwd(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse
        
        ''' <summary>
        ''' Task form of UpdateAdminPwd. Its request and response types must mirror the blocking
        ''' method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/UpdateAdminPwd", ReplyAction:="*")>  _
        Function UpdateAdminPwdAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.UpdateAdminPwdResponse)
        
        ''' <summary>
        ''' GetPackagerParams has its own Action, separate from GetPackagerEncryptedParams.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerParams", ReplyAction:="*")>  _
        Function GetPackagerParams(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest) As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse
        
        ''' <summary>
        ''' Task partner of GetPackagerParams and the last member of the contract. An operation
        ''' added after it needs its own Action on both the blocking and the Async member, and the
        ''' two strings must be identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService/GetPackagerParams", ReplyAction:="*")>  _
        Function GetPackagerParamsAsync(ByVal request As DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsRequest) As System.Threading.Tasks.Task(Of DRM_X_5_AutomaticEncryptionTool.DRMX_EN.GetPackagerParamsResponse)
    End Interface
End Namespace
