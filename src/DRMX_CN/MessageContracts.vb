Namespace DRMX_CN
    
    ''' <summary>
    ''' Request message for UserLogin. Because IsWrapped is False, no element named after this class
    ''' is written, and the Body member's element becomes the outermost one in the SOAP body. Its
    ''' Name and Namespace, not the class name, are what the service matches.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserLoginRequest
        
        ''' <summary>
        ''' The namespace here is one literal with the same text as the DataContract namespace on
        ''' UserLoginRequestBody. The body's fields are written in that DataContract namespace, so
        ''' changing one string without the other puts the outer element and its children in
        ''' different namespaces.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLogin", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing; a UserLoginRequestBody has to be assigned before the message is
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given body, not a copy, so changes made to that object before
        ''' sending appear in the request.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the UserLogin fields. The DataContract sets no Name, so the contract name is the
    ''' class name, and renaming the class renames the contract. The user's credentials come first
    ''' here and the admin credentials last, the reverse of the list request bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserLoginRequestBody
        
        ''' <summary>
        ''' Order 0 puts UserName first on the wire. Password, AdminEmail and WebServiceAuthStr
        ''' follow in ascending Order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All four parameters are strings, so a call that swaps two of them still compiles. The
        ''' sequence follows Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal Password As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.UserName = UserName
            Me.Password = Password
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UserLogin. The incoming body element is matched by the Name and Namespace
    ''' on Body, and its content is read into a UserLoginResponseBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserLoginResponse
        
        ''' <summary>
        ''' With IsWrapped False this element sits directly in the SOAP body, so Name must equal the
        ''' reply element's name exactly, including case.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLoginResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single value UserLogin returns. It is plain text, and the caller must interpret
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserLoginResponseBody
        
        ''' <summary>
        ''' If the reply omits UserLoginResult, the field stays Nothing rather than becoming an
        ''' empty string, so test for Nothing before calling string members on it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserLoginResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserLoginResult As String)
            MyBase.New
            Me.UserLoginResult = UserLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for CheckUserExists. The body member supplies the outer element because the
    ''' message is not wrapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserExistsRequest
        
        ''' <summary>
        ''' CheckUserExists is the element name the service receives; the class name
        ''' CheckUserExistsRequest never appears on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserExists", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shares the body object passed in rather than cloning it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the three strings of a CheckUserExists request: the user name to look up first, then
    ''' the admin credentials. The contract name defaults to the class name, since no Name is given.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserExistsRequestBody
        
        ''' <summary>
        ''' Goes out first at Order 0. If it is left as Nothing, the request reaches the service
        ''' with no user name element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 2, so AdminEmail and WebServiceAuthStr come after UserName
        ''' here, not before it as in the list request bodies.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.UserName = UserName
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for CheckUserExists. The element it expects is named by the Body member below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserExistsResponse
        
        ''' <summary>
        ''' The reply element is matched against CheckUserExistsResponse in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserExistsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserExistsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the CheckUserExists answer as a string rather than a Boolean, so the caller has to
    ''' interpret the text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserExistsResponseBody
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no result element, which a caller checking only for
        ''' particular strings would miss.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CheckUserExistsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckUserExistsResult As String)
            MyBase.New
            Me.CheckUserExistsResult = CheckUserExistsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UserLoginBySQuestion. Like the other unwrapped requests, its only body
    ''' content is the element named on Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserLoginBySQuestionRequest
        
        ''' <summary>
        ''' The element is named UserLoginBySQuestion. Changing Name changes the element the service
        ''' must read, while renaming the class changes nothing on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLoginBySQuestion", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the given body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries six strings: user name, e-mail, question and answer, then the admin credentials.
    ''' With no Name on the DataContract, the class name is the contract name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserLoginBySQuestionRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Email As String
        
        ''' <summary>
        ''' SQuestion and SAnswer travel as plain strings at Order 2 and 3, between Email and
        ''' AdminEmail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public SQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public SAnswer As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six string parameters in Order 0 to 5. Because every one is a string, swapping Email
        ''' with SQuestion or SAnswer compiles without complaint and sends the wrong values.
        ''' </summary>
        Public Sub New(ByVal UserName As String, ByVal Email As String, ByVal SQuestion As String, ByVal SAnswer As String, ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.UserName = UserName
            Me.Email = Email
            Me.SQuestion = SQuestion
            Me.SAnswer = SAnswer
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UserLoginBySQuestion. Its Body is filled from the reply element named
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserLoginBySQuestionResponse
        
        ''' <summary>
        ''' Matched against the reply element UserLoginBySQuestionResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserLoginBySQuestionResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserLoginBySQuestionResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UserLoginBySQuestion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserLoginBySQuestionResponseBody
        
        ''' <summary>
        ''' Nothing when the reply has no result element, as distinct from an empty string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserLoginBySQuestionResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserLoginBySQuestionResult As String)
            MyBase.New
            Me.UserLoginBySQuestionResult = UserLoginBySQuestionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetUserDetails. The Body member alone forms the content of the SOAP
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserDetailsRequest
        
        ''' <summary>
        ''' The Body type is written with the project's root namespace in front of DRMX_CN, so
        ''' renaming the root namespace means updating this reference and every one like it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body passed in without copying it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetUserDetails. Unlike most replies here, its body carries a structured
    ''' UserDetails object instead of a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserDetailsResponse
        
        ''' <summary>
        ''' The reply element GetUserDetailsResponse is found by this Name and Namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserDetailsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the UserDetails returned by GetUserDetails. Its contract name is the class name
    ''' because no Name is set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserDetailsResponseBody
        
        ''' <summary>
        ''' UserDetails is a reference type, so a reply without this element leaves the field
        ''' Nothing. Check for that before reading UserName or Email from it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetUserDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given UserDetails object itself.
        ''' </summary>
        Public Sub New(ByVal GetUserDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails)
            MyBase.New
            Me.GetUserDetailsResult = GetUserDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetUserDetailsByUserID. Its reply carries the same UserDetails type that
    ''' GetUserDetails returns, but the two requests are separate message types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserDetailsByUserIDRequest
        
        ''' <summary>
        ''' The request element is named GetUserDetailsByUserID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserDetailsByUserID", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetUserDetailsByUserID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserDetailsByUserIDResponse
        
        ''' <summary>
        ''' Matched against GetUserDetailsByUserIDResponse; any other element name does not match
        ''' this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserDetailsByUserIDResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserDetailsByUserIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the UserDetails returned by GetUserDetailsByUserID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserDetailsByUserIDResponseBody
        
        ''' <summary>
        ''' A missing result element shows up as Nothing here, not as an empty UserDetails, so
        ''' callers must test for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetUserDetailsByUserIDResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference that is passed in.
        ''' </summary>
        Public Sub New(ByVal GetUserDetailsByUserIDResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserDetails)
            MyBase.New
            Me.GetUserDetailsByUserIDResult = GetUserDetailsByUserIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetReportDetails, built around the element named on Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReportDetailsRequest
        
        ''' <summary>
        ''' The element name GetReportDetails, in the service namespace, is what the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetReportDetails, whose body holds a ReportDetails object rather than
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetReportDetailsResponse
        
        ''' <summary>
        ''' Matched against the reply element GetReportDetailsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReportDetailsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetReportDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps one ReportDetails. No Name is set, so the class name is the contract name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetReportDetailsResponseBody
        
        ''' <summary>
        ''' Nothing when the reply has no result element; check before reading any of its members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReportDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ReportDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetReportDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ReportDetails)
            MyBase.New
            Me.GetReportDetailsResult = GetReportDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteUser. IsWrapped False means the Body element is the whole request
    ''' content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserRequest
        
        ''' <summary>
        ''' DeleteUser is the element name the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUser", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The body object is kept by reference, so it should not be changed while a call is using
        ''' it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserResponse
        
        ''' <summary>
        ''' Matched against the reply element DeleteUserResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the DeleteUser outcome as a string, not as a Boolean or a status code type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserResponseBody
        
        ''' <summary>
        ''' Stays Nothing if the reply lacks this element, so a Nothing value says nothing about
        ''' whether the delete took effect.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteUserResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteUserResult As String)
            MyBase.New
            Me.DeleteUserResult = DeleteUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for RevokeEndUserLicense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RevokeEndUserLicenseRequest
        
        ''' <summary>
        ''' RevokeEndUserLicense names the request element; the Namespace must stay equal to the one
        ''' used by the body type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RevokeEndUserLicense", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for RevokeEndUserLicense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RevokeEndUserLicenseResponse
        
        ''' <summary>
        ''' Matched against RevokeEndUserLicenseResponse in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RevokeEndUserLicenseResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RevokeEndUserLicenseResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the text RevokeEndUserLicense returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RevokeEndUserLicenseResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RevokeEndUserLicenseResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RevokeEndUserLicenseResult As String)
            MyBase.New
            Me.RevokeEndUserLicenseResult = RevokeEndUserLicenseResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for CheckUserIsRevoked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserIsRevokedRequest
        
        ''' <summary>
        ''' The request element is named CheckUserIsRevoked.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserIsRevoked", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for CheckUserIsRevoked.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserIsRevokedResponse
        
        ''' <summary>
        ''' Matched against CheckUserIsRevokedResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserIsRevokedResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the CheckUserIsRevoked answer as text, so a caller that wants a yes or no must parse
    ''' it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserIsRevokedResponseBody
        
        ''' <summary>
        ''' Nothing when the result element is absent, which is a third case beside whatever texts
        ''' mean revoked and not revoked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CheckUserIsRevokedResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckUserIsRevokedResult As String)
            MyBase.New
            Me.CheckUserIsRevokedResult = CheckUserIsRevokedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for CheckUserIsRevokedByLicenseProfileID. It is a separate type from
    ''' CheckUserIsRevokedRequest, with its own element name and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserIsRevokedByLicenseProfileIDRequest
        
        ''' <summary>
        ''' The element is named CheckUserIsRevokedByLicenseProfileID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserIsRevokedByLicenseProfileID", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for CheckUserIsRevokedByLicenseProfileID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class CheckUserIsRevokedByLicenseProfileIDResponse
        
        ''' <summary>
        ''' Matched against CheckUserIsRevokedByLicenseProfileIDResponse; the Response suffix is
        ''' part of the name the reply must carry.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckUserIsRevokedByLicenseProfileIDResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.CheckUserIsRevokedByLicenseProfileIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string answer for the check by license profile ID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserIsRevokedByLicenseProfileIDResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits the result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CheckUserIsRevokedByLicenseProfileIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CheckUserIsRevokedByLicenseProfileIDResult As String)
            MyBase.New
            Me.CheckUserIsRevokedByLicenseProfileIDResult = CheckUserIsRevokedByLicenseProfileIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteUserAllBind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserAllBindRequest
        
        ''' <summary>
        ''' The request element is named DeleteUserAllBind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserAllBind", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteUserAllBind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserAllBindResponse
        
        ''' <summary>
        ''' Matched against DeleteUserAllBindResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserAllBindResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserAllBindResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of DeleteUserAllBind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserAllBindResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteUserAllBindResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteUserAllBindResult As String)
            MyBase.New
            Me.DeleteUserAllBindResult = DeleteUserAllBindResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getLicenseRemoteToTableWithVersionWithMac, the call Program.vb makes to
    ''' request a licence. Its name begins with a lowercase letter, and Name below keeps that case
    ''' on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLicenseRemoteToTableWithVersionWithMacRequest
        
        ''' <summary>
        ''' Element names in XML are case sensitive, so the lowercase g in this Name must stay as it
        ''' is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLicenseRemoteToTableWithVersionWithMac", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body without copying it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for getLicenseRemoteToTableWithVersionWithMac, one of the replies here whose
    ''' body carries two values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLicenseRemoteToTableWithVersionWithMacResponse
        
        ''' <summary>
        ''' Matched against getLicenseRemoteToTableWithVersionWithMacResponse, which also begins in
        ''' lowercase.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLicenseRemoteToTableWithVersionWithMacResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseRemoteToTableWithVersionWithMacResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries two strings: the licence result at Order 0 and Message at Order 1. Program.vb prints
    ''' a result and a message after making this call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class getLicenseRemoteToTableWithVersionWithMacResponseBody
        
        ''' <summary>
        ''' The main answer to the licence request. It stays Nothing if the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLicenseRemoteToTableWithVersionWithMacResult As String
        
        ''' <summary>
        ''' Message comes after the result on the wire. Each of the two can be absent on its own, so
        ''' Message may be Nothing even when a result is present, and the other way round.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Message As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 and 1: result first, then Message. Both are strings, so
        ''' swapping them compiles.
        ''' </summary>
        Public Sub New(ByVal getLicenseRemoteToTableWithVersionWithMacResult As String, ByVal Message As String)
            MyBase.New
            Me.getLicenseRemoteToTableWithVersionWithMacResult = getLicenseRemoteToTableWithVersionWithMacResult
            Me.Message = Message
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for getLicenseForHHMeet, another lowercase-named operation whose reply
    ''' carries a result and a Message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLicenseForHHMeetRequest
        
        ''' <summary>
        ''' The element name getLicenseForHHMeet keeps its lowercase first letter and its capitals
        ''' exactly as the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLicenseForHHMeet", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for getLicenseForHHMeet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class getLicenseForHHMeetResponse
        
        ''' <summary>
        ''' Matched against getLicenseForHHMeetResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="getLicenseForHHMeetResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.getLicenseForHHMeetResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the getLicenseRemoteToTableWithVersionWithMac reply body: a result string at
    ''' Order 0 and Message at Order 1. It is still its own contract, named after this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class getLicenseForHHMeetResponseBody
        
        ''' <summary>
        ''' Nothing if the reply lacks the result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public getLicenseForHHMeetResult As String
        
        ''' <summary>
        ''' The second value of the reply. It can be Nothing independently of the result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Message As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result comes before Message, matching their Order values.
        ''' </summary>
        Public Sub New(ByVal getLicenseForHHMeetResult As String, ByVal Message As String)
            MyBase.New
            Me.getLicenseForHHMeetResult = getLicenseForHHMeetResult
            Me.Message = Message
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetLicenseProfileDetails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseProfileDetailsRequest
        
        ''' <summary>
        ''' The request element is named GetLicenseProfileDetails.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenseProfileDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetLicenseProfileDetails. Its body type is
    ''' GetLicenseProfileDetailsResponseBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseProfileDetailsResponse
        
        ''' <summary>
        ''' Matched against GetLicenseProfileDetailsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenseProfileDetailsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetPackagerEncryptedParams.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetPackagerEncryptedParamsRequest
        
        ''' <summary>
        ''' The request element is named GetPackagerEncryptedParams.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPackagerEncryptedParams", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetPackagerEncryptedParams. Its body type is
    ''' GetPackagerEncryptedParamsResponseBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetPackagerEncryptedParamsResponse
        
        ''' <summary>
        ''' Matched against GetPackagerEncryptedParamsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPackagerEncryptedParamsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerEncryptedParamsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetLicenseProfileIDByEncryptID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseProfileIDByEncryptIDRequest
        
        ''' <summary>
        ''' The request element is named GetLicenseProfileIDByEncryptID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenseProfileIDByEncryptID", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetLicenseProfileIDByEncryptID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetLicenseProfileIDByEncryptIDResponse
        
        ''' <summary>
        ''' Matched against GetLicenseProfileIDByEncryptIDResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetLicenseProfileIDByEncryptIDResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetLicenseProfileIDByEncryptIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the reply of GetLicenseProfileIDByEncryptID. Although the name speaks of an ID, the
    ''' value arrives as a string, and any number must be parsed from it by the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetLicenseProfileIDByEncryptIDResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element, so a parse should check for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLicenseProfileIDByEncryptIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetLicenseProfileIDByEncryptIDResult As String)
            MyBase.New
            Me.GetLicenseProfileIDByEncryptIDResult = GetLicenseProfileIDByEncryptIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteLicenseProfileRequest
        
        ''' <summary>
        ''' The request element is named DeleteLicenseProfile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteLicenseProfile", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteLicenseProfileResponse
        
        ''' <summary>
        ''' Matched against DeleteLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteLicenseProfileResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteLicenseProfileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string outcome of DeleteLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteLicenseProfileResponseBody
        
        ''' <summary>
        ''' Nothing if the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteLicenseProfileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteLicenseProfileResult As String)
            MyBase.New
            Me.DeleteLicenseProfileResult = DeleteLicenseProfileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddNewUser. Program.vb sends one AddNewUser call for each user it
    ''' creates.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddNewUserRequest
        
        ''' <summary>
        ''' The request element is named AddNewUser.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewUser", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the body by reference, so reusing one body object for several users means changing
        ''' it between sends.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddNewUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddNewUserResponse
        
        ''' <summary>
        ''' Matched against AddNewUserResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewUserResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewUserResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of AddNewUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewUserResponseBody
        
        ''' <summary>
        ''' Nothing when the reply lacks this element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewUserResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewUserResult As String)
            MyBase.New
            Me.AddNewUserResult = AddNewUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserRequest
        
        ''' <summary>
        ''' The request element is named UpdateUser.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUser", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserResponse
        
        ''' <summary>
        ''' Matched against UpdateUserResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateUser.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserResponseBody
        
        ''' <summary>
        ''' Nothing if the result element is missing from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateUserResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUserResult As String)
            MyBase.New
            Me.UpdateUserResult = UpdateUserResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateUserPassword. It is a separate call from UpdateUser, with its own
    ''' element and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserPasswordRequest
        
        ''' <summary>
        ''' The request element is named UpdateUserPassword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserPassword", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateUserPassword.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserPasswordResponse
        
        ''' <summary>
        ''' Matched against UpdateUserPasswordResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserPasswordResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserPasswordResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateUserPassword.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserPasswordResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateUserPasswordResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUserPasswordResult As String)
            MyBase.New
            Me.UpdateUserPasswordResult = UpdateUserPasswordResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateUserRevokeSeedIDs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserRevokeSeedIDsRequest
        
        ''' <summary>
        ''' The request element is named UpdateUserRevokeSeedIDs, with SeedIDs capitalised exactly
        ''' as shown.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserRevokeSeedIDs", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateUserRevokeSeedIDs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserRevokeSeedIDsResponse
        
        ''' <summary>
        ''' Matched against UpdateUserRevokeSeedIDsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserRevokeSeedIDsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserRevokeSeedIDsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateUserRevokeSeedIDs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserRevokeSeedIDsResponseBody
        
        ''' <summary>
        ''' Nothing if the reply has no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateUserRevokeSeedIDsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUserRevokeSeedIDsResult As String)
            MyBase.New
            Me.UpdateUserRevokeSeedIDsResult = UpdateUserRevokeSeedIDsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserGroupRequest
        
        ''' <summary>
        ''' The request element is named UpdateUserGroup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserGroup", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateUserGroupResponse
        
        ''' <summary>
        ''' Matched against UpdateUserGroupResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateUserGroupResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateUserGroupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserGroupResponseBody
        
        ''' <summary>
        ''' Nothing when the element is absent from the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateUserGroupResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateUserGroupResult As String)
            MyBase.New
            Me.UpdateUserGroupResult = UpdateUserGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetUserGroupDetails.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserGroupDetailsRequest
        
        ''' <summary>
        ''' The request element is named GetUserGroupDetails.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserGroupDetails", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetUserGroupDetails. Its body carries a GroupDetails object rather than
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetUserGroupDetailsResponse
        
        ''' <summary>
        ''' Matched against GetUserGroupDetailsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserGroupDetailsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetUserGroupDetailsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the GroupDetails returned for one group. With no Name set, the contract takes the
    ''' class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserGroupDetailsResponseBody
        
        ''' <summary>
        ''' A reference-typed result: a reply without it leaves Nothing here, so check before
        ''' reading its members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetUserGroupDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GroupDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given GroupDetails object without copying it.
        ''' </summary>
        Public Sub New(ByVal GetUserGroupDetailsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GroupDetails)
            MyBase.New
            Me.GetUserGroupDetailsResult = GetUserGroupDetailsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserGroupRequest
        
        ''' <summary>
        ''' The request element is named DeleteUserGroup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserGroup", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserGroupResponse
        
        ''' <summary>
        ''' Matched against DeleteUserGroupResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserGroupResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserGroupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string outcome of DeleteUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserGroupResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits the result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteUserGroupResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteUserGroupResult As String)
            MyBase.New
            Me.DeleteUserGroupResult = DeleteUserGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateLicenseProfileRequest
        
        ''' <summary>
        ''' The request element is named UpdateLicenseProfile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateLicenseProfile", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateLicenseProfileResponse
        
        ''' <summary>
        ''' Matched against UpdateLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateLicenseProfileResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateLicenseProfileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateLicenseProfileResponseBody
        
        ''' <summary>
        ''' Nothing when the reply lacks the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateLicenseProfileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateLicenseProfileResult As String)
            MyBase.New
            Me.UpdateLicenseProfileResult = UpdateLicenseProfileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UserAddMoney.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserAddMoneyRequest
        
        ''' <summary>
        ''' The request element is named UserAddMoney.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserAddMoney", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UserAddMoney.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserAddMoneyResponse
        
        ''' <summary>
        ''' Matched against UserAddMoneyResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserAddMoneyResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the UserAddMoney result as a string. Any amount it reports has to be parsed by the
    ''' caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserAddMoneyResponseBody
        
        ''' <summary>
        ''' Nothing if the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserAddMoneyResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserAddMoneyResult As String)
            MyBase.New
            Me.UserAddMoneyResult = UserAddMoneyResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UserAddMoneyByUserName. It is a separate type from UserAddMoneyRequest,
    ''' with its own element and body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserAddMoneyByUserNameRequest
        
        ''' <summary>
        ''' The request element is named UserAddMoneyByUserName.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserAddMoneyByUserName", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UserAddMoneyByUserName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UserAddMoneyByUserNameResponse
        
        ''' <summary>
        ''' Matched against UserAddMoneyByUserNameResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UserAddMoneyByUserNameResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UserAddMoneyByUserNameResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UserAddMoneyByUserName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UserAddMoneyByUserNameResponseBody
        
        ''' <summary>
        ''' Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UserAddMoneyByUserNameResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UserAddMoneyByUserNameResult As String)
            MyBase.New
            Me.UserAddMoneyByUserNameResult = UserAddMoneyByUserNameResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightRequest
        
        ''' <summary>
        ''' The request element is named UpdateRight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRight", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightResponse
        
        ''' <summary>
        ''' Matched against UpdateRightResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRightResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateRightResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateRightResult As String)
            MyBase.New
            Me.UpdateRightResult = UpdateRightResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateRightWithDisableVirtualMachine. It is a separate call from
    ''' UpdateRight, with its own element name and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightWithDisableVirtualMachineRequest
        
        ''' <summary>
        ''' The request element is named UpdateRightWithDisableVirtualMachine.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRightWithDisableVirtualMachine", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateRightWithDisableVirtualMachine.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightWithDisableVirtualMachineResponse
        
        ''' <summary>
        ''' Matched against UpdateRightWithDisableVirtualMachineResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRightWithDisableVirtualMachineResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithDisableVirtualMachineResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateRightWithDisableVirtualMachine.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightWithDisableVirtualMachineResponseBody
        
        ''' <summary>
        ''' Nothing when the reply has no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateRightWithDisableVirtualMachineResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateRightWithDisableVirtualMachineResult As String)
            MyBase.New
            Me.UpdateRightWithDisableVirtualMachineResult = UpdateRightWithDisableVirtualMachineResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateRightWithPrintCount, another separate variant of UpdateRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightWithPrintCountRequest
        
        ''' <summary>
        ''' The request element is named UpdateRightWithPrintCount.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRightWithPrintCount", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateRightWithPrintCount.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateRightWithPrintCountResponse
        
        ''' <summary>
        ''' Matched against UpdateRightWithPrintCountResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateRightWithPrintCountResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateRightWithPrintCountResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateRightWithPrintCount.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateRightWithPrintCountResponseBody
        
        ''' <summary>
        ''' Nothing if the result element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateRightWithPrintCountResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateRightWithPrintCountResult As String)
            MyBase.New
            Me.UpdateRightWithPrintCountResult = UpdateRightWithPrintCountResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddLicenseProfile. Program.vb creates a license profile this way and
    ''' passes what comes back to the licence request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddLicenseProfileRequest
        
        ''' <summary>
        ''' The request element is named AddLicenseProfile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddLicenseProfile", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddLicenseProfileResponse
        
        ''' <summary>
        ''' Matched against AddLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddLicenseProfileResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the AddLicenseProfile result as text, even where it identifies the new profile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddLicenseProfileResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element. A caller that passes it on to later requests
        ''' would then pass Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddLicenseProfileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddLicenseProfileResult As String)
            MyBase.New
            Me.AddLicenseProfileResult = AddLicenseProfileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddLicenseProfileToGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddLicenseProfileToGroupRequest
        
        ''' <summary>
        ''' The request element is named AddLicenseProfileToGroup.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddLicenseProfileToGroup", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddLicenseProfileToGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddLicenseProfileToGroupResponse
        
        ''' <summary>
        ''' Matched against AddLicenseProfileToGroupResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddLicenseProfileToGroupResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddLicenseProfileToGroupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of AddLicenseProfileToGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddLicenseProfileToGroupResponseBody
        
        ''' <summary>
        ''' Nothing if the reply has no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddLicenseProfileToGroupResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddLicenseProfileToGroupResult As String)
            MyBase.New
            Me.AddLicenseProfileToGroupResult = AddLicenseProfileToGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for RemoveLicenseProfilesFromGroup. Its name is plural, unlike the singular
    ''' AddLicenseProfileToGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RemoveLicenseProfilesFromGroupRequest
        
        ''' <summary>
        ''' The request element is named RemoveLicenseProfilesFromGroup, with the plural Profiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveLicenseProfilesFromGroup", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for RemoveLicenseProfilesFromGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RemoveLicenseProfilesFromGroupResponse
        
        ''' <summary>
        ''' Matched against RemoveLicenseProfilesFromGroupResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveLicenseProfilesFromGroupResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveLicenseProfilesFromGroupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of RemoveLicenseProfilesFromGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RemoveLicenseProfilesFromGroupResponseBody
        
        ''' <summary>
        ''' Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RemoveLicenseProfilesFromGroupResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RemoveLicenseProfilesFromGroupResult As String)
            MyBase.New
            Me.RemoveLicenseProfilesFromGroupResult = RemoveLicenseProfilesFromGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddRightRequest
        
        ''' <summary>
        ''' The request element is named AddRight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddRight", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddRightResponse
        
        ''' <summary>
        ''' Matched against AddRightResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddRightResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the AddRight result as a string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddRightResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddRightResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddRightResult As String)
            MyBase.New
            Me.AddRightResult = AddRightResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddRightToLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddRightToLicenseProfileRequest
        
        ''' <summary>
        ''' The request element is named AddRightToLicenseProfile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddRightToLicenseProfile", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddRightToLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddRightToLicenseProfileResponse
        
        ''' <summary>
        ''' Matched against AddRightToLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddRightToLicenseProfileResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddRightToLicenseProfileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of AddRightToLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddRightToLicenseProfileResponseBody
        
        ''' <summary>
        ''' Nothing when the reply lacks the result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddRightToLicenseProfileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddRightToLicenseProfileResult As String)
            MyBase.New
            Me.AddRightToLicenseProfileResult = AddRightToLicenseProfileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for RemoveRightsFromLicenseProfile, named in the plural.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RemoveRightsFromLicenseProfileRequest
        
        ''' <summary>
        ''' The request element is named RemoveRightsFromLicenseProfile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveRightsFromLicenseProfile", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for RemoveRightsFromLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class RemoveRightsFromLicenseProfileResponse
        
        ''' <summary>
        ''' Matched against RemoveRightsFromLicenseProfileResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RemoveRightsFromLicenseProfileResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RemoveRightsFromLicenseProfileResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of RemoveRightsFromLicenseProfile.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RemoveRightsFromLicenseProfileResponseBody
        
        ''' <summary>
        ''' Nothing if the result element is missing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RemoveRightsFromLicenseProfileResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RemoveRightsFromLicenseProfileResult As String)
            MyBase.New
            Me.RemoveRightsFromLicenseProfileResult = RemoveRightsFromLicenseProfileResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for aLogin, whose name starts in lowercase. Its body carries only an e-mail
    ''' and a password, with no WebServiceAuthStr.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class aLoginRequest
        
        ''' <summary>
        ''' The element is named aLogin, lowercase a included, since XML names are case sensitive.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="aLogin", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body without copying it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the two strings of an aLogin request. Its field names are Email and Pwd, not
    ''' AdminEmail and Password, and those names are what appear on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class aLoginRequestBody
        
        ''' <summary>
        ''' Sent first at Order 0. A Nothing value drops the element entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        ''' <summary>
        ''' Pwd follows Email at Order 1.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Pwd As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Email comes before Pwd, matching their Order values; both are strings, so swapping them
        ''' compiles.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal Pwd As String)
            MyBase.New
            Me.Email = Email
            Me.Pwd = Pwd
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for aLogin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class aLoginResponse
        
        ''' <summary>
        ''' Matched against aLoginResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="aLoginResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.aLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the aLogin result as an Integer, one of the few replies in this namespace that is not
    ''' a string or an object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class aLoginResponseBody
        
        ''' <summary>
        ''' The field has no EmitDefaultValue setting and a value type, so a reply that lacks the
        ''' element leaves 0 here, the same as a reply that sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public aLoginResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the integer result directly.
        ''' </summary>
        Public Sub New(ByVal aLoginResult As Integer)
            MyBase.New
            Me.aLoginResult = aLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for WebServiceLogin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class WebServiceLoginRequest
        
        ''' <summary>
        ''' The request element is named WebServiceLogin.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="WebServiceLogin", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for WebServiceLogin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class WebServiceLoginResponse
        
        ''' <summary>
        ''' Matched against WebServiceLoginResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="WebServiceLoginResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.WebServiceLoginResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the WebServiceLogin result as an Integer rather than text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class WebServiceLoginResponseBody
        
        ''' <summary>
        ''' Because it is an Integer, a missing element and a real 0 look the same to the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public WebServiceLoginResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal WebServiceLoginResult As Integer)
            MyBase.New
            Me.WebServiceLoginResult = WebServiceLoginResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddUserGroup. Its body, AddUserGroupRequestBody, names its own data
    ''' contract explicitly, so renaming that class would not change the contract name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddUserGroupRequest
        
        ''' <summary>
        ''' The request element is named AddUserGroup. Its Namespace text equals the two joined
        ''' literals on AddUserGroupRequestBody's DataContract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddUserGroup", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given AddUserGroupRequestBody by reference.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddUserGroup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddUserGroupResponse
        
        ''' <summary>
        ''' Matched against AddUserGroupResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddUserGroupResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddUserGroupResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the AddUserGroup result as a string. Program.vb reuses the returned group value and
    ''' converts it with CInt for ListUsers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddUserGroupResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddUserGroupResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddUserGroupResult As String)
            MyBase.New
            Me.AddUserGroupResult = AddUserGroupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListRights. Its body is ListRightsRequestBody, which carries one
    ''' LicenseProfileID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListRightsRequest
        
        ''' <summary>
        ''' The request element is named ListRights; ListRightsAsString uses a different element and
        ''' body type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListRights", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given ListRightsRequestBody as it is.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListRights.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListRightsResponse
        
        ''' <summary>
        ''' Matched against ListRightsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListRightsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the ListRights result. The KnownType for RightsDetails lets the serializer accept
    ''' RightsDetails items inside the untyped array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RightsDetails))>  _
    Public Class ListRightsResponseBody
        
        ''' <summary>
        ''' Typed as ArrayOfAnyType rather than Object, so no top-level type check is needed, though
        ''' each item still has to be cast to RightsDetails. It is Nothing when the reply has no
        ''' result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListRightsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array object itself.
        ''' </summary>
        Public Sub New(ByVal ListRightsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType)
            MyBase.New
            Me.ListRightsResult = ListRightsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListUserGroups. Its body carries only the admin credentials.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListUserGroupsRequest
        
        ''' <summary>
        ''' The request element is named ListUserGroups.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListUserGroups", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListUserGroups.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListUserGroupsResponse
        
        ''' <summary>
        ''' Matched against ListUserGroupsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListUserGroupsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUserGroupsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the ListUserGroups result. The two KnownType attributes let the serializer read either
    ''' an ArrayOfAnyType or a single GroupDetails into the Object field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GroupDetails))>  _
    Public Class ListUserGroupsResponseBody
        
        ''' <summary>
        ''' Declared as Object, so the value may be an ArrayOfAnyType, a GroupDetails or Nothing.
        ''' Test with TypeOf before casting.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListUserGroupsResult As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Accepts any object, so the constructor does not enforce either known type.
        ''' </summary>
        Public Sub New(ByVal ListUserGroupsResult As Object)
            MyBase.New
            Me.ListUserGroupsResult = ListUserGroupsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListLicenseProfiles. Its body carries the credentials and a GroupID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListLicenseProfilesRequest
        
        ''' <summary>
        ''' The request element is named ListLicenseProfiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListLicenseProfiles", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListLicenseProfiles.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListLicenseProfilesResponse
        
        ''' <summary>
        ''' Matched against ListLicenseProfilesResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListLicenseProfilesResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the ListLicenseProfiles result. KnownType entries for ArrayOfAnyType and
    ''' LicenseProfileDetails let either arrive in the Object field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ArrayOfAnyType)),  _
     System.Runtime.Serialization.KnownTypeAttribute(GetType(DRM_X_5_AutomaticEncryptionTool.DRMX_CN.LicenseProfileDetails))>  _
    Public Class ListLicenseProfilesResponseBody
        
        ''' <summary>
        ''' Object-typed: check whether it is an ArrayOfAnyType or a LicenseProfileDetails before
        ''' casting, and allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListLicenseProfilesResult As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListLicenseProfilesResult As Object)
            MyBase.New
            Me.ListLicenseProfilesResult = ListLicenseProfilesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListLicenseProfilesAsString. Its request body has the same fields as the
    ''' one for ListLicenseProfiles, but the reply here is text instead of objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListLicenseProfilesAsStringRequest
        
        ''' <summary>
        ''' The request element is named ListLicenseProfilesAsString.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListLicenseProfilesAsString", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListLicenseProfilesAsString.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListLicenseProfilesAsStringResponse
        
        ''' <summary>
        ''' Matched against ListLicenseProfilesAsStringResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListLicenseProfilesAsStringResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListLicenseProfilesAsStringResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the profile list as a single string. Any splitting into items is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListLicenseProfilesAsStringResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListLicenseProfilesAsStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListLicenseProfilesAsStringResult As String)
            MyBase.New
            Me.ListLicenseProfilesAsStringResult = ListLicenseProfilesAsStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListRightsAsString, the text-returning counterpart of ListRights.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListRightsAsStringRequest
        
        ''' <summary>
        ''' The request element is named ListRightsAsString.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListRightsAsString", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListRightsAsString.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListRightsAsStringResponse
        
        ''' <summary>
        ''' Matched against ListRightsAsStringResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListRightsAsStringResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListRightsAsStringResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the rights list as one string, not an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListRightsAsStringResponseBody
        
        ''' <summary>
        ''' Nothing if the reply has no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListRightsAsStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListRightsAsStringResult As String)
            MyBase.New
            Me.ListRightsAsStringResult = ListRightsAsStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListUsers, the paged call Program.vb makes. Its body carries group,
    ''' page, sort and total fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListUsersRequest
        
        ''' <summary>
        ''' The request element is named ListUsers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListUsers", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given ListUsersRequestBody without copying it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListUsers. Its body, ListUsersResponseBody, carries the result together
    ''' with TotalPages and TotalRows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListUsersResponse
        
        ''' <summary>
        ''' Matched against ListUsersResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListUsersResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListUsersResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListReports, the paged report query whose body also carries BeginDate
    ''' and EndDate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListReportsRequest
        
        ''' <summary>
        ''' The request element is named ListReports.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListReports", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListReports. ListReportsResponseBody holds the result and the totals.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListReportsResponse
        
        ''' <summary>
        ''' Matched against ListReportsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListReportsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListReportsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetRights.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetRightsRequest
        
        ''' <summary>
        ''' The request element is named GetRights.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRights", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a GetRights request. The credential field is called Email here, not AdminEmail, so
    ''' its wire element is Email.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetRightsRequestBody
        
        ''' <summary>
        ''' Email is sent at Order 0 and is dropped from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' RightsID is an Integer with no EmitDefaultValue setting, so an unset ID is sent as 0,
        ''' not left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightsID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 2: Email, WebServiceAuthStr, then RightsID.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer)
            MyBase.New
            Me.Email = Email
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetRights.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetRightsResponse
        
        ''' <summary>
        ''' Matched against GetRightsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRightsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps a RightsDetails object, the same item type that ListRights returns inside its array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetRightsResponseBody
        
        ''' <summary>
        ''' Nothing when the reply has no result element; check before reading its members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetRightsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RightsDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRightsResult As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.RightsDetails)
            MyBase.New
            Me.GetRightsResult = GetRightsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetRightsReturnString, which asks for the same RightsID as GetRights but
    ''' gets text back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetRightsReturnStringRequest
        
        ''' <summary>
        ''' The request element is named GetRightsReturnString.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRightsReturnString", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same three fields as GetRightsRequestBody, but its contract name is this class's
    ''' name, so the two are separate contracts on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetRightsReturnStringRequestBody
        
        ''' <summary>
        ''' Sent at Order 0 and left out when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Always written, so a body built with the parameterless constructor sends RightsID 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightsID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Email, WebServiceAuthStr and RightsID, in Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer)
            MyBase.New
            Me.Email = Email
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetRightsReturnString.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetRightsReturnStringResponse
        
        ''' <summary>
        ''' Matched against GetRightsReturnStringResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetRightsReturnStringResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetRightsReturnStringResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the rights as text instead of a RightsDetails object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetRightsReturnStringResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetRightsReturnStringResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetRightsReturnStringResult As String)
            MyBase.New
            Me.GetRightsReturnStringResult = GetRightsReturnStringResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetBlocklistOfRight, keyed by a RightsID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetBlocklistOfRightRequest
        
        ''' <summary>
        ''' The request element is named GetBlocklistOfRight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBlocklistOfRight", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Same fields as the GetRights request body, under its own contract name taken from this
    ''' class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetBlocklistOfRightRequestBody
        
        ''' <summary>
        ''' Email is written first and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Written even when 0, so a forgotten ID reaches the service as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightsID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters in Order 0 to 2, ending with the integer RightsID.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer)
            MyBase.New
            Me.Email = Email
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetBlocklistOfRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetBlocklistOfRightResponse
        
        ''' <summary>
        ''' Matched against GetBlocklistOfRightResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBlocklistOfRightResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetBlocklistOfRightResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the block list for one right as a single string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetBlocklistOfRightResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetBlocklistOfRightResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetBlocklistOfRightResult As String)
            MyBase.New
            Me.GetBlocklistOfRightResult = GetBlocklistOfRightResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteRight. It has the same body fields as GetRights, but a distinct
    ''' type and element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteRightRequest
        
        ''' <summary>
        ''' The request element is named DeleteRight.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteRight", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries Email, WebServiceAuthStr and RightsID. Its contract name differs from the other
    ''' three bodies with these fields, so one cannot be sent in place of another.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteRightRequestBody
        
        ''' <summary>
        ''' Omitted from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' An unset RightsID goes out as 0, so a delete sent with the parameterless constructor
        ''' names right 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public RightsID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Email, WebServiceAuthStr, then RightsID, following Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal WebServiceAuthStr As String, ByVal RightsID As Integer)
            MyBase.New
            Me.Email = Email
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.RightsID = RightsID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteRightResponse
        
        ''' <summary>
        ''' Matched against DeleteRightResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteRightResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteRightResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string outcome of DeleteRight.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteRightResponseBody
        
        ''' <summary>
        ''' Nothing if the reply lacks the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteRightResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteRightResult As String)
            MyBase.New
            Me.DeleteRightResult = DeleteRightResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for SendEmail. Its body type has its own string field named Body, separate
    ''' from this message's Body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SendEmailRequest
        
        ''' <summary>
        ''' The request element is named SendEmail.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendEmail", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given SendEmailRequestBody by reference.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the four strings of SendEmail. The credential field is named AuthStr here, not
    ''' WebServiceAuthStr, and that name is what goes on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class SendEmailRequestBody
        
        ''' <summary>
        ''' Sent at Order 0 and dropped when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        ''' <summary>
        ''' AuthStr sits at Order 1, where the other bodies put WebServiceAuthStr.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public AuthStr As String
        
        ''' <summary>
        ''' This Body is the mail text, a string at Order 2, and is not the message contract's Body
        ''' member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Body As String
        
        ''' <summary>
        ''' Title is written after Body because its Order is 3.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Title As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The text comes before the title in this parameter list. Since both are strings, passing
        ''' the title first compiles and swaps them.
        ''' </summary>
        Public Sub New(ByVal Email As String, ByVal AuthStr As String, ByVal Body As String, ByVal Title As String)
            MyBase.New
            Me.Email = Email
            Me.AuthStr = AuthStr
            Me.Body = Body
            Me.Title = Title
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for SendEmail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class SendEmailResponse
        
        ''' <summary>
        ''' Matched against SendEmailResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SendEmailResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.SendEmailResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of SendEmail.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class SendEmailResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SendEmailResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SendEmailResult As String)
            MyBase.New
            Me.SendEmailResult = SendEmailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for AddNewAdmin, the first call Program.vb makes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddNewAdminRequest
        
        ''' <summary>
        ''' The request element is named AddNewAdmin.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewAdmin", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given body object itself.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for AddNewAdmin.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AddNewAdminResponse
        
        ''' <summary>
        ''' Matched against AddNewAdminResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AddNewAdminResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.AddNewAdminResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the AddNewAdmin result as a string; Program.vb prints it directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewAdminResponseBody
        
        ''' <summary>
        ''' Nothing if the reply has no result element. Concatenated into output with &amp;, Nothing
        ''' prints as nothing at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AddNewAdminResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AddNewAdminResult As String)
            MyBase.New
            Me.AddNewAdminResult = AddNewAdminResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateAdminInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateAdminInfoRequest
        
        ''' <summary>
        ''' The request element is named UpdateAdminInfo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAdminInfo", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateAdminInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateAdminInfoResponse
        
        ''' <summary>
        ''' Matched against UpdateAdminInfoResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAdminInfoResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminInfoResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateAdminInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminInfoResponseBody
        
        ''' <summary>
        ''' Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateAdminInfoResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateAdminInfoResult As String)
            MyBase.New
            Me.UpdateAdminInfoResult = UpdateAdminInfoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for UpdateAdminPwd, a separate call from UpdateAdminInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateAdminPwdRequest
        
        ''' <summary>
        ''' The request element is named UpdateAdminPwd.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAdminPwd", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for UpdateAdminPwd.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class UpdateAdminPwdResponse
        
        ''' <summary>
        ''' Matched against UpdateAdminPwdResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="UpdateAdminPwdResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.UpdateAdminPwdResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string result of UpdateAdminPwd.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminPwdResponseBody
        
        ''' <summary>
        ''' Nothing if the reply omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public UpdateAdminPwdResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateAdminPwdResult As String)
            MyBase.New
            Me.UpdateAdminPwdResult = UpdateAdminPwdResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for GetPackagerParams. It is distinct from GetPackagerEncryptedParams, with
    ''' its own element and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetPackagerParamsRequest
        
        ''' <summary>
        ''' The request element is named GetPackagerParams.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPackagerParams", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for GetPackagerParams.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetPackagerParamsResponse
        
        ''' <summary>
        ''' Matched against GetPackagerParamsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPackagerParamsResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.GetPackagerParamsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the packager parameters as one string. Any parsing of the text is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerParamsResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carries no result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPackagerParamsResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetPackagerParamsResult As String)
            MyBase.New
            Me.GetPackagerParamsResult = GetPackagerParamsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteUserBind. It is separate from DeleteUserAllBind, with its own
    ''' element and body type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserBindRequest
        
        ''' <summary>
        ''' The request element is named DeleteUserBind.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserBind", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteUserBind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteUserBindResponse
        
        ''' <summary>
        ''' Matched against DeleteUserBindResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteUserBindResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteUserBindResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string outcome of DeleteUserBind.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserBindResponseBody
        
        ''' <summary>
        ''' Nothing if the reply lacks the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteUserBindResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteUserBindResult As String)
            MyBase.New
            Me.DeleteUserBindResult = DeleteUserBindResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ListBindingForUserAndSeedID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListBindingForUserAndSeedIDRequest
        
        ''' <summary>
        ''' The request element is named ListBindingForUserAndSeedID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListBindingForUserAndSeedID", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for ListBindingForUserAndSeedID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ListBindingForUserAndSeedIDResponse
        
        ''' <summary>
        ''' Matched against ListBindingForUserAndSeedIDResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ListBindingForUserAndSeedIDResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.ListBindingForUserAndSeedIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the binding list as a single string, not as an array of objects as ListRights returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListBindingForUserAndSeedIDResponseBody
        
        ''' <summary>
        ''' Nothing when the reply omits the result element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ListBindingForUserAndSeedIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListBindingForUserAndSeedIDResult As String)
            MyBase.New
            Me.ListBindingForUserAndSeedIDResult = ListBindingForUserAndSeedIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for DeleteClientInfoByInfoID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteClientInfoByInfoIDRequest
        
        ''' <summary>
        ''' The request element is named DeleteClientInfoByInfoID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteClientInfoByInfoID", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body without copying it.
        ''' </summary>
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for DeleteClientInfoByInfoID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class DeleteClientInfoByInfoIDResponse
        
        ''' <summary>
        ''' Matched against DeleteClientInfoByInfoIDResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DeleteClientInfoByInfoIDResponse", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService", Order:=0)>  _
        Public Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRM_X_5_AutomaticEncryptionTool.DRMX_CN.DeleteClientInfoByInfoIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the string outcome of DeleteClientInfoByInfoID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteClientInfoByInfoIDResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carries no result element, which is not the same as an empty
        ''' result string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public DeleteClientInfoByInfoIDResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DeleteClientInfoByInfoIDResult As String)
            MyBase.New
            Me.DeleteClientInfoByInfoIDResult = DeleteClientInfoByInfoIDResult
        End Sub
    End Class
End Namespace
