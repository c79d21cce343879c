' Data-contract classes that describe the request and reply bodies exchanged with a license web
' service, one class per operation message. Each class carries public string fields (one Integer)
' marked with DataMember, and the Order values fix the sequence of child elements the serializer
' writes and expects. The XML namespace in every DataContract attribute must match the service's
' contract namespace, or members are not recognized when messages are read. Every class offers an
' empty constructor plus one that fills all fields positionally. Request bodies repeat AdminEmail
' and WebServiceAuthStr at Order 0 and 1, so every call sends those two credentials first.
Option Strict On
Option Explicit On


Namespace DRMX_EN
    
    ''' <summary>
    ''' Request body with three string members; DebuggerStepThrough makes the debugger step over its
    ''' members, and EditorBrowsable Advanced lets editors hide the type from ordinary completion
    ''' lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DeleteUserAllBindRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue:=false means a field left as Nothing writes no element at all, rather
        ''' than an element marked nil; Order:=0 puts it first among this class's members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        ''' <summary>
        ''' Leaves every field Nothing, so sending an instance unchanged produces a body with no
        ''' member elements, because of EmitDefaultValue:=false.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' The Me. qualifier is required because each parameter has the same name as the field it
        ''' fills; without it the parameter would just be assigned to itself.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
        End Sub
    End Class
    
    ''' <summary>
    ''' Largest request body here: fourteen string members with Order 0 through 13, the same set as
    ''' getLicenseForHHMeetRequestBody below plus Mac at the end.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class getLicenseRemoteToTableWithVersionWithMacRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        ''' <summary>
        ''' Order values run without gaps, so inserting a member between two others means
        ''' renumbering every later Order to keep the element sequence the service expects.
        ''' </summary>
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
        ''' Mac has the highest Order, so it is written last; dropping it yields exactly the member
        ''' list of getLicenseForHHMeetRequestBody.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Mac As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' All fourteen parameters are strings in the same sequence as the Order values, so
        ''' swapping two arguments still compiles and silently sends values in the wrong elements;
        ''' for example, passing a version string third would land in ProfileID.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String, ByVal Mac As String)
            MyBase.New()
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
    ''' Same members and Order values 0 to 12 as
    ''' getLicenseRemoteToTableWithVersionWithMacRequestBody, without Mac; unlike the delete and
    ''' lookup bodies it has no EditorBrowsable attribute, so it stays visible in completion lists.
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Version As String
        
        ''' <summary>
        ''' Fields start as Nothing; any of the thirteen not set before sending is left out of the
        ''' body.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Arguments map one to one onto the fields in Order sequence; passing Nothing for an
        ''' argument omits that element from the request.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ClientInfo As String, ByVal RightsID As String, ByVal UserLoginName As String, ByVal UserFullName As String, ByVal GroupID As String, ByVal Message As String, ByVal IP As String, ByVal Platform As String, ByVal ContentType As String, ByVal Version As String)
            MyBase.New()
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
    ''' Request body for profile details: credentials, ProfileID, then ProfileName and
    ''' YourProductID, the last two of which the response body below also carries after its result
    ''' string.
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
        
        ''' <summary>
        ''' Leaves ProfileName and YourProductID as Nothing, so a request built this way sends only
        ''' the members that were set afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal ProfileName As String, ByVal YourProductID As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply body whose first element, at Order 0, holds the operation's string result; ProfileName
    ''' and YourProductID follow at Order 1 and 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetLicenseProfileDetailsResponseBody
        
        ''' <summary>
        ''' Read from the reply; if the element is absent, the field stays Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetLicenseProfileDetailsResult As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ProfileName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public YourProductID As String
        
        ''' <summary>
        ''' Gives an instance with every field Nothing; if a reply element is missing, the matching
        ''' field keeps that value.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Fills the result and the two profile fields in Order sequence.
        ''' </summary>
        Public Sub New(ByVal GetLicenseProfileDetailsResult As String, ByVal ProfileName As String, ByVal YourProductID As String)
            MyBase.New()
            Me.GetLicenseProfileDetailsResult = GetLicenseProfileDetailsResult
            Me.ProfileName = ProfileName
            Me.YourProductID = YourProductID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body pairing plain Input and Output with enc_Input, enc_Output and
    ''' ProfileEncryptedParam; the response body below repeats those last three members after its
    ''' result string.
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
        ''' Names enc_Input and enc_Output must stay spelled as shown, since by default the field
        ''' name becomes the element name the service matches.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public enc_Input As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public enc_Output As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Eight string arguments in Order sequence; Input and enc_Input sit four places apart, so
        ''' argument position, not name, decides which element each value fills.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String, ByVal Input As String, ByVal Output As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String)
            MyBase.New()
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
    
    ''' <summary>
    ''' Reply body with the string result at Order 0, then ProfileEncryptedParam, enc_Input and
    ''' enc_Output at Order 1 to 3, matching the members of the request body above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerEncryptedParamsResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPackagerEncryptedParamsResult As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public ProfileEncryptedParam As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public enc_Input As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public enc_Output As String
        
        ''' <summary>
        ''' Starts with all four fields as Nothing; fields whose elements are absent from a reply
        ''' stay that way.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Assigns the result first and the three repeated members after it, matching their Order.
        ''' </summary>
        Public Sub New(ByVal GetPackagerEncryptedParamsResult As String, ByVal ProfileEncryptedParam As String, ByVal enc_Input As String, ByVal enc_Output As String)
            MyBase.New()
            Me.GetPackagerEncryptedParamsResult = GetPackagerEncryptedParamsResult
            Me.ProfileEncryptedParam = ProfileEncryptedParam
            Me.enc_Input = enc_Input
            Me.enc_Output = enc_Output
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body that sends EncryptedProfileID and Pass after the usual credentials, marked
    ''' EditorBrowsable Advanced like DeleteUserAllBindRequestBody.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetLicenseProfileIDByEncryptIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public EncryptedProfileID As String
        
        ''' <summary>
        ''' Pass is a plain string member like the others, so Nothing omits it and any other value
        ''' is written as element text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Pass As String
        
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 3; all are strings, so argument position alone decides
        ''' which element each value lands in.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal EncryptedProfileID As String, ByVal Pass As String)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.EncryptedProfileID = EncryptedProfileID
            Me.Pass = Pass
        End Sub
    End Class
    
    ''' <summary>
    ''' Only body here whose ProfileID is an Integer rather than a string, so the element carries a
    ''' number and callers must convert any string ID first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DeleteLicenseProfileRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' No EmitDefaultValue:=false here, and an Integer cannot be Nothing, so ProfileID is
        ''' always written; an instance made with the empty constructor sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public ProfileID As Integer
        
        ''' <summary>
        ''' ProfileID starts at 0 and the two strings at Nothing; only ProfileID is written if
        ''' nothing else is set.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
        
        ''' <summary>
        ''' Takes ProfileID as Integer, so a value outside the Integer range fails at the caller's
        ''' conversion before this body is built.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer)
            MyBase.New()
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
        End Sub
    End Class
End Namespace
