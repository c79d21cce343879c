' Defines the message bodies a WCF client sends to and receives from a license web service: six
' request bodies and two response bodies, each a data contract made only of public String fields
' and two constructors. A caller fills a request body in one of two ways: field by field after the
' empty constructor, or all at once through the full constructor. The DataContractSerializer then
' writes each field as an XML element, in the ascending Order on its attribute, under the
' contract's namespace. Because every member sets EmitDefaultValue to false, fields left as
' Nothing are dropped from the message. Response bodies are read back the same way, with a Result
' string first and further named values after it.
Option Strict On
Option Explicit On


Namespace DRMX_CN
    
    ''' <summary>
    ''' Request body carrying only the two credential fields and one login name. The EditorBrowsable
    ''' Advanced setting can hide this type from default IntelliSense lists, as it does for
    ''' GetLicenseProfileIDByEncryptIDRequestBody, but serialization is unaffected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserAllBindRequestBody
        
        ''' <summary>
        ''' AdminEmail and WebServiceAuthStr take Order 0 and 1 in every request body in this file,
        ''' so they always lead the message. With EmitDefaultValue false, a field left as Nothing is
        ''' omitted. An empty string is still written as an empty element, because only Nothing is
        ''' the default value for String.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Order 2 places this after the two credential fields. Renaming the field or changing its
        ''' Order changes the element name or position the service receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        ''' <summary>
        ''' Leaves all three fields Nothing, so a body sent without assigning any of them serializes
        ''' with no member elements at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Me is needed because the
        ''' parameters shadow the fields; without it, each assignment would write the parameter back
        ''' to itself.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
        End Sub
    End Class
    
    ''' <summary>
    ''' Fourteen-field request body. Its first thirteen fields match getLicenseForHHMeetRequestBody
    ''' name for name and Order for Order, and Mac at Order 13 is the only addition, so both bodies
    ''' write the same leading elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class getLicenseRemoteToTableWithVersionWithMacRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' ProfileID through Version, at Orders 2 to 12, are all plain strings with no format check
        ''' in these types. Whatever the caller assigns, including Nothing, goes to the serializer
        ''' unchanged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ClientInfo As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public GroupID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Message As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public IP As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Platform As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public ContentType As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Version As String
        
        ''' <summary>
        ''' Mac is written last, at Order 13. Giving any other member an Order of 13 or more would
        ''' change where Mac falls in the element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Mac As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters run in the same sequence as the Order values, 0 to 13, so positional
        ''' arguments line up with wire order. Swapping two arguments still compiles, because every
        ''' parameter is String, and the values would then be sent under each other's element names.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ClientInfo = ClientInfo
            Me.RightsID = RightsID
            Me.UserLoginName = UserLoginName
            Me.UserFullName = UserFullName
            Me.GroupID = GroupID
            Me.Message = Message
            Me.IP = IP
            Me.Platform = Platform
            Me.ContentType = ContentType
            Me.Version = Version
            Me.Mac = Mac
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same thirteen members and Orders 0 to 12 as the previous body, minus Mac. A caller
    ''' moving between the two only gains or loses that final element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class getLicenseForHHMeetRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ClientInfo As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public RightsID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public GroupID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Message As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public IP As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Platform As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public ContentType As String
        
        ''' <summary>
        ''' Version is the last element here, at Order 12, matching its position in the body that
        ''' adds Mac after it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Version As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows Order 0 to 12. For example, the eleventh argument lands in
        ''' Platform and is written as the eleventh element.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ClientInfo = ClientInfo
            Me.RightsID = RightsID
            Me.UserLoginName = UserLoginName
            Me.UserFullName = UserFullName
            Me.GroupID = GroupID
            Me.Message = Message
            Me.IP = IP
            Me.Platform = Platform
            Me.ContentType = ContentType
            Me.Version = Version
        End Sub
    End Class
    
    ''' <summary>
    ''' ProfileName and YourProductID reappear by name in GetLicenseProfileDetailsResponseBody, at
    ''' Orders 1 and 2 there instead of 3 and 4. Each contract orders its own elements, so the
    ''' differing numbers do not conflict.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetLicenseProfileDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ProfileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public YourProductID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetLicenseProfileDetailsResponseBody
        
        ''' <summary>
        ''' The Result string comes first at Order 0, followed by ProfileName and YourProductID. If
        ''' the reply lacks one of these elements, the matching field stays Nothing after
        ''' deserialization, since none is marked required.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLicenseProfileDetailsResult As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ProfileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public YourProductID As String
        
        ''' <summary>
        ''' Leaves every field Nothing, which is also the state of any member the incoming message
        ''' does not supply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three values in the same order as their data member Order, 0 to 2.
        ''' </summary>
        Public Sub New(ByVal GetLicenseProfileDetailsResult As String, ByVal ProfileName As String, ByVal YourProductID As String)
            MyBase.New
            Me.GetLicenseProfileDetailsResult = GetLicenseProfileDetailsResult
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries ProfileID, plain Input and Output, and ProfileEncryptedParam, enc_Input and
    ''' enc_Output. Only the last three names come back in GetPackagerEncryptedParamsResponseBody,
    ''' so Input and Output are sent but never read back through these types.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerEncryptedParamsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Input As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Output As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public ProfileEncryptedParam As String
        
        ''' <summary>
        ''' Field names become XML element names as written. The lowercase prefix and underscore in
        ''' enc_Input and enc_Output are part of the element name the service matches against.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public enc_Input As String
        
        ''' <summary>
        ''' enc_Output closes the request at Order 7 and shares its name with Order 3 of the
        ''' response body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public enc_Output As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.Input = Input
            Me.Output = Output
            Me.ProfileEncryptedParam = ProfileEncryptedParam
            Me.enc_Input = enc_Input
            Me.enc_Output = enc_Output
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerEncryptedParamsResponseBody
        
        ''' <summary>
        ''' The Result string leads at Order 0. The three values that follow reuse request member
        ''' names at lower Order numbers: 5, 6 and 7 in the request become 1, 2 and 3 here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPackagerEncryptedParamsResult As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ProfileEncryptedParam As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public enc_Input As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public enc_Output As String
        
        ''' <summary>
        ''' All four fields start as Nothing. A reply that omits, say, enc_Output leaves that field
        ''' Nothing, so callers should check for it before use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the four arguments under their same-named fields, in Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal GetPackagerEncryptedParamsResult As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String)
            MyBase.New
            Me.GetPackagerEncryptedParamsResult = GetPackagerEncryptedParamsResult
            Me.ProfileEncryptedParam = ProfileEncryptedParam
            Me.enc_Input = enc_Input
            Me.enc_Output = enc_Output
        End Sub
    End Class
    
    ''' <summary>
    ''' Four-field request with EncryptedProfileID and Pass after the credential fields. Like
    ''' DeleteUserAllBindRequestBody, it carries the EditorBrowsable Advanced setting.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetLicenseProfileIDByEncryptIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' EncryptedProfileID is a String at Order 2. These types never transform it, so the caller
        ''' must supply it already in the form the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public EncryptedProfileID As String
        
        ''' <summary>
        ''' Pass is last at Order 3. Left as Nothing, it is omitted entirely rather than sent empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Pass As String
        
        ''' <summary>
        ''' Creates a body with all four fields Nothing, so the fields are meant to be assigned one
        ''' by one before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 3, so the fourth argument always becomes Pass.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.EncryptedProfileID = EncryptedProfileID
            Me.Pass = Pass
        End Sub
    End Class
End Namespace
