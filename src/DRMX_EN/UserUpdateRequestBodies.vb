' Defines the request messages a client sends to a remote user-and-group administration service
' over WCF: adding a user, updating a user's profile, password, revoked seed IDs or group
' settings, and reading a group's details. Each class is a plain data contract whose DataMember
' fields the DataContractSerializer writes as XML elements in ascending Order, under one shared
' contract namespace so the receiving side can match the elements to its own contract. Every
' request puts AdminEmail and WebServiceAuthStr at orders 0 and 1, so callers supply those two
' values on each call. The classes hold data only: constructors copy arguments into fields, and no
' value is checked or converted here.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Runtime.Serialization

Namespace DRMX_EN
    
    ''' <summary>
    ''' AddNewUserRequestBody carries 22 String fields at orders 0 through 21. Because every field
    ''' uses EmitDefaultValue false, any field left as Nothing is left out of the message instead of
    ''' being written as an empty element. Fields such as Money, BindNumber, IsApproved and
    ''' IsLockedOut are typed as String, so whatever text the caller sets is sent as is, with no
    ''' parsing on this side. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced hides the type from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewUserRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''GroupID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GroupID As String
        
        '''<summary>
        '''UserLoginName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserLoginName As String
        
        '''<summary>
        '''UserPassword
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public UserPassword As String
        
        '''<summary>
        '''UserEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserEmail As String
        
        '''<summary>
        '''UserFullName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        '''<summary>
        '''Title
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Title As String
        
        '''<summary>
        '''Company
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Company As String
        
        '''<summary>
        '''Address
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Address As String
        
        '''<summary>
        '''City
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public City As String
        
        '''<summary>
        '''Province
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Province As String
        
        '''<summary>
        '''ZipCode
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public ZipCode As String
        
        '''<summary>
        '''Phone
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Phone As String
        
        '''<summary>
        '''CompanyURL
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public CompanyURL As String
        
        '''<summary>
        '''SecurityQuestion
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SecurityQuestion As String
        
        '''<summary>
        '''SecurityAnswer
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public SecurityAnswer As String
        
        '''<summary>
        '''IP
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public IP As String
        
        '''<summary>
        '''Money
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public Money As String
        
        '''<summary>
        '''BindNumber
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public BindNumber As String
        
        '''<summary>
        '''IsApproved
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public IsApproved As String
        
        '''<summary>
        '''IsLockedOut
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public IsLockedOut As String
        
        ''' <summary>
        ''' Leaves every field as Nothing. If the object were sent unchanged, EmitDefaultValue false
        ''' would drop all 22 elements, so callers using this form must assign the fields they need
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters appear in the same sequence as the Order values, so argument n lands in the
        ''' field with Order n; for example, the nineteenth argument fills Money (order 18). All 22
        ''' parameters are String, so swapping two arguments still compiles and silently sends
        ''' values under the wrong elements; named arguments guard against that. The Me qualifier is
        ''' required because each parameter shadows the field of the same name.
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
    ''' UpdateUserRequestBody has the same fields as AddNewUserRequestBody except Money, so the last
    ''' three orders shift down by one: BindNumber is 18 here against 19 there, IsApproved 19
    ''' against 20, and IsLockedOut 20 against 21. The two classes share no base type, so moving
    ''' data between them means copying field by field, and the Order values of one cannot be reused
    ''' for the other.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''GroupID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public GroupID As String
        
        '''<summary>
        '''UserLoginName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserLoginName As String
        
        '''<summary>
        '''UserPassword
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public UserPassword As String
        
        '''<summary>
        '''UserEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public UserEmail As String
        
        '''<summary>
        '''UserFullName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public UserFullName As String
        
        '''<summary>
        '''Title
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Title As String
        
        '''<summary>
        '''Company
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Company As String
        
        '''<summary>
        '''Address
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Address As String
        
        '''<summary>
        '''City
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public City As String
        
        '''<summary>
        '''Province
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Province As String
        
        '''<summary>
        '''ZipCode
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public ZipCode As String
        
        '''<summary>
        '''Phone
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Phone As String
        
        '''<summary>
        '''CompanyURL
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public CompanyURL As String
        
        '''<summary>
        '''SecurityQuestion
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SecurityQuestion As String
        
        '''<summary>
        '''SecurityAnswer
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public SecurityAnswer As String
        
        '''<summary>
        '''IP
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public IP As String
        
        '''<summary>
        '''BindNumber
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public BindNumber As String
        
        '''<summary>
        '''IsApproved
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
        Public IsApproved As String
        
        '''<summary>
        '''IsLockedOut
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public IsLockedOut As String
        
        ''' <summary>
        ''' Leaves all 21 fields as Nothing. Because of EmitDefaultValue false, an unset field is
        ''' omitted from the message rather than sent as an empty value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes 21 String arguments in Order sequence. It is the AddNewUserRequestBody argument
        ''' list with the Money argument removed, so code that builds both requests from one source
        ''' must drop that argument, or every later value moves into the wrong field.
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
    ''' UpdateUserPasswordRequestBody carries only four strings at orders 0 to 3: after the two
    ''' credential fields come the login name and the new password. It carries no group or profile
    ''' data.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserPasswordRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''UserLoginName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        '''<summary>
        '''UserPassword
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public UserPassword As String
        
        ''' <summary>
        ''' Leaves all four fields as Nothing; with EmitDefaultValue false each unset one is omitted
        ''' from the serialized message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the four arguments in Order sequence. Since all four are String, passing the
        ''' password before the login name would compile and send the two values under swapped
        ''' elements.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal UserPassword As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.UserPassword = UserPassword
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateUserRevokeSeedIDsRequestBody sends RevokeSeedIDs as one String at order 3. When
    ''' several IDs are revoked, the caller must combine them into that single string, and no format
    ''' is set or checked on this side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserRevokeSeedIDsRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''UserLoginName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        '''<summary>
        '''RevokeSeedIDs
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public RevokeSeedIDs As String
        
        ''' <summary>
        ''' Leaves all fields as Nothing, so an unset RevokeSeedIDs is omitted from the message
        ''' rather than sent empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the credentials, the login name and the seed-ID string into their fields in Order
        ''' sequence, without checking any of them.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal RevokeSeedIDs As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.RevokeSeedIDs = RevokeSeedIDs
        End Sub
    End Class
    
    ''' <summary>
    ''' UpdateUserGroupRequestBody mixes types: GroupID, CustomerID and BindNum are Integer and
    ''' RequireLogin is Boolean, while the user requests above carry GroupID as a String. The
    ''' value-typed fields lack EmitDefaultValue false, so they are always serialized; a GroupID of
    ''' 0 or a RequireLogin of False is written as an explicit element, not left out. The String
    ''' fields GroupName, IP1 and IP2 still drop out of the message when they are Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateUserGroupRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''GroupID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        '''<summary>
        '''GroupName
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public GroupName As String
        
        '''<summary>
        '''IP1
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public IP1 As String
        
        '''<summary>
        '''IP2
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public IP2 As String
        
        '''<summary>
        '''RequireLogin
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public RequireLogin As Boolean
        
        '''<summary>
        '''CustomerID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public CustomerID As Integer
        
        '''<summary>
        '''BindNum
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public BindNum As Integer
        
        ''' <summary>
        ''' Leaves the strings as Nothing but sets GroupID, CustomerID and BindNum to 0 and
        ''' RequireLogin to False. Those defaults are always emitted, so a request built this way
        ''' and sent without assignments still carries GroupID 0, CustomerID 0, BindNum 0 and
        ''' RequireLogin False.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence 0 to 8. The mixed parameter types catch some
        ''' mistakes at compile time, but GroupID, CustomerID and BindNum are all Integer, so
        ''' swapping any two of them still compiles and sends the wrong numbers.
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
    ''' GetUserGroupDetailsRequestBody sends the two credential strings plus an Integer GroupID.
    ''' GroupID lacks EmitDefaultValue false, so it is always present in the message, even when it
    ''' is 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserGroupDetailsRequestBody
        
        '''<summary>
        '''AdminEmail
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        '''<summary>
        '''WebServiceAuthStr
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        '''<summary>
        '''GroupID
        '''</summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        ''' <summary>
        ''' Leaves the credentials as Nothing, so they are omitted, and GroupID at 0, which is still
        ''' serialized; a request sent without assignments therefore asks about group 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the two credential strings and the Integer GroupID into their fields in Order
        ''' sequence; no range check is made on GroupID.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
End Namespace
