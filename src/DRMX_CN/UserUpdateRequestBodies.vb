' Defines the request payloads for a set of license, user and group administration operations;
' each class is a plain data contract that the WCF DataContractSerializer turns into XML elements.
' Every class starts with AdminEmail (Order 0) and WebServiceAuthStr (Order 1), followed by the
' fields specific to that operation. Callers either use the parameterless constructor and set the
' public fields, or pass everything positionally to the full constructor. No validation happens
' here: values are carried to the wire exactly as assigned, and the Order and namespace settings
' fix the element sequence and names in the message.
Namespace DRMX_CN
    
    ''' <summary>
    ''' The DataContract namespace becomes the XML namespace of every serialized member, so changing
    ''' it renames all elements on the wire. DebuggerStepThrough makes the debugger step over these
    ''' members, and EditorBrowsable Advanced can hide the type from IntelliSense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteLicenseProfileRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a field left as Nothing is left out of the message entirely
        ''' rather than sent as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        ''' <summary>
        ''' Sent at Order 1 right after AdminEmail, the same position it has in every request body
        ''' in this namespace.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' This member has no EmitDefaultValue setting and is a value type, so it is always
        ''' written; a body built with the parameterless constructor sends ProfileID as 0, not an
        ''' absent element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public ProfileID As Integer
        
        ''' <summary>
        ''' Leaves both strings as Nothing and ProfileID as 0, so any field the caller does not set
        ''' is omitted (strings) or sent as 0 (ProfileID).
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the same sequence as the Order values, so positional calls line up with
        ''' the element order in the message.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As Integer)
            MyBase.New
            ' Each parameter has the same name as its field, and an unqualified name refers to the
            ' parameter; without Me. these lines would assign parameters to themselves and leave
            ' the fields unset.
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a complete user record as 22 string members, Order 0 through 21; because every
    ''' member uses EmitDefaultValue false, any subset can be sent and unset fields simply do not
    ''' appear.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewUserRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' GroupID is a String in this class and in UpdateUserRequestBody, but an Integer in the
        ''' two group classes below, so a value moved between them needs conversion.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GroupID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public UserPassword As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Title As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Address As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public City As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Province As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public ZipCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Phone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public CompanyURL As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SecurityQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public SecurityAnswer As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public IP As String
        
        ''' <summary>
        ''' Money exists only in this class and not in UpdateUserRequestBody, which is why
        ''' BindNumber is Order 19 here but Order 18 there.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Money As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public BindNumber As String
        
        ''' <summary>
        ''' IsApproved and IsLockedOut are strings, so whatever text the caller supplies is sent
        ''' unchanged; no Boolean conversion or check happens here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public IsApproved As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public IsLockedOut As String
        
        ''' <summary>
        ''' All 22 strings start as Nothing, so a body with only UserLoginName set serializes to
        ''' just that one element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' All 22 parameters are String, so passing two arguments in swapped positions still
        ''' compiles and silently sends values under the wrong elements; named arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal Money As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
            Me.UserLoginName = UserLoginName
            Me.UserPassword = UserPassword
            Me.UserEmail = UserEmail
            Me.UserFullName = UserFullName
            Me.Title = Title
            Me.Company = Company
            Me.Address = Address
            Me.City = City
            Me.Province = Province
            Me.ZipCode = ZipCode
            Me.Phone = Phone
            Me.CompanyURL = CompanyURL
            Me.SecurityQuestion = SecurityQuestion
            Me.SecurityAnswer = SecurityAnswer
            Me.IP = IP
            Me.Money = Money
            Me.BindNumber = BindNumber
            Me.IsApproved = IsApproved
            Me.IsLockedOut = IsLockedOut
        End Sub
    End Class
    
    ''' <summary>
    ''' Same members as AddNewUserRequestBody except Money, giving 21 strings at Order 0 through 20;
    ''' omitted fields (left as Nothing) are not written at all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' String-typed GroupID, matching AddNewUserRequestBody rather than the Integer GroupID of
        ''' the group request bodies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GroupID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public UserPassword As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Title As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Address As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public City As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Province As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public ZipCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Phone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public CompanyURL As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SecurityQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public SecurityAnswer As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public IP As String
        
        ''' <summary>
        ''' Order 18 here against Order 19 in AddNewUserRequestBody; the Order values in each class
        ''' are independent and only control sequence within that class's message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public BindNumber As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public IsApproved As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public IsLockedOut As String
        
        ''' <summary>
        ''' Every member starts as Nothing, so only the fields the caller later assigns are
        ''' serialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as the AddNewUserRequestBody constructor minus Money, so a call
        ''' copied from there must drop that one argument or every later value shifts one position.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As String, ByVal UserLoginName As String, ByVal UserPassword As String, ByVal UserEmail As String, ByVal UserFullName As String, ByVal Title As String, ByVal Company As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal ZipCode As String, ByVal Phone As String, ByVal CompanyURL As String, ByVal SecurityQuestion As String, ByVal SecurityAnswer As String, ByVal IP As String, ByVal BindNumber As String, ByVal IsApproved As String, ByVal IsLockedOut As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
            Me.UserLoginName = UserLoginName
            Me.UserPassword = UserPassword
            Me.UserEmail = UserEmail
            Me.UserFullName = UserFullName
            Me.Title = Title
            Me.Company = Company
            Me.Address = Address
            Me.City = City
            Me.Province = Province
            Me.ZipCode = ZipCode
            Me.Phone = Phone
            Me.CompanyURL = CompanyURL
            Me.SecurityQuestion = SecurityQuestion
            Me.SecurityAnswer = SecurityAnswer
            Me.IP = IP
            Me.BindNumber = BindNumber
            Me.IsApproved = IsApproved
            Me.IsLockedOut = IsLockedOut
        End Sub
    End Class
    
    ''' <summary>
    ''' Four strings only: the two fields common to every body plus the login name and the new
    ''' password value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserPasswordRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Like every string here, a Nothing login name is omitted; for example, New
        ''' UpdateUserPasswordRequestBody("a", "b", Nothing, "p") produces a message with three
        ''' elements instead of four.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserPassword As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.UserPassword = UserPassword
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as UpdateUserPasswordRequestBody, with RevokeSeedIDs at Order 3 instead of a
    ''' password.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserRevokeSeedIDsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        ''' <summary>
        ''' Carried as one string; nothing in this class splits, parses or checks its contents.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public RevokeSeedIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.RevokeSeedIDs = RevokeSeedIDs
        End Sub
    End Class
    
    ''' <summary>
    ''' Mixes strings with value types: the four strings are omitted when Nothing, while GroupID,
    ''' RequireLogin, CustomerID and BindNum are always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserGroupRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Integer and always emitted, so an unset GroupID goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public GroupName As String
        
        ''' <summary>
        ''' IP1 and IP2 are separate optional strings; either can be left as Nothing and is then
        ''' left out of the message independently of the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public IP1 As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public IP2 As String
        
        ''' <summary>
        ''' Always emitted; a body built with the parameterless constructor where RequireLogin is
        ''' never assigned sends False, not an absent element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public RequireLogin As Boolean
        
        ''' <summary>
        ''' CustomerID and BindNum behave like GroupID: their default of 0 is serialized whenever
        ''' the caller does not assign them.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public CustomerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public BindNum As Integer
        
        ''' <summary>
        ''' Strings start as Nothing, integers as 0 and RequireLogin as False, and only the string
        ''' members drop out of the message when left unset.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter types alternate between String, Integer and Boolean, so unlike the all-string
        ''' constructors above, many argument-order mistakes fail to compile.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer, ByVal GroupName As String, ByVal IP1 As String, ByVal IP2 As String, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
            Me.GroupName = GroupName
            Me.IP1 = IP1
            Me.IP2 = IP2
            Me.RequireLogin = RequireLogin
            Me.CustomerID = CustomerID
            Me.BindNum = BindNum
        End Sub
    End Class
    
    ''' <summary>
    ''' Smallest group request: the two common strings plus an Integer GroupID at Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserGroupDetailsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' As an Integer with no EmitDefaultValue setting, GroupID is always sent; leaving it unset
        ''' requests group 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments into fields of the same names, in the same order as their
        ''' Order values.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
End Namespace
