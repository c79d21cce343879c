' Defines four message body classes that a client fills in and hands to DataContractSerializer,
' which turns each one into the body of a call to a license service: adding an admin, updating
' admin details, changing an admin password, and fetching packager parameters. Each class is a
' flat set of public fields with no behavior. Data flows from a caller, through the full
' constructor or direct field assignment, into the serializer, which writes the fields as elements
' in the sequence given by their Order values. Every class carries a WebServiceAuthStr field, and
' the three admin classes all carry a GUID field. The classes share no state, and the only order
' required is that fields are filled before the message is sent.
Namespace DRMX_EN
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' can hide the type from code completion. The DataContract namespace is part of each element's
    ''' qualified name, so it must match the namespace the service expects or the members will not
    ''' be recognized on the other side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewAdminRequestBody
        
        ''' <summary>
        ''' Order:=0 puts this element first in the serialized body. The Order values 0 to 27 fix
        ''' the element sequence, so reordering or renumbering them changes what the service
        ''' receives. EmitDefaultValue:=false means a field left as Nothing is left out of the
        ''' message rather than written as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public fullName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public SecEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Title As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Address As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public City As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Province As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Zip As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Country As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Phone As String
        
        ''' <summary>
        ''' The value-type fields RegisterDate, AffiID, AdminType, FeeID, AffiTotal, AffiLimit,
        ''' AffiRate and TimeZone leave EmitDefaultValue at its default, so they are always written.
        ''' An unset RegisterDate goes out as Date.MinValue and an unset AffiID as 0, and the
        ''' service receives these as real values rather than missing ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public RegisterDate As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public AffiID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public Paypal As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
        Public CompanyURL As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public LicenseURL As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
        Public IP As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public AdminType As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
        Public SQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=21)>  _
        Public SAnswer As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public FeeID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=23)>  _
        Public GUID As String
        
        ''' <summary>
        ''' AffiTotal, AffiLimit and AffiRate are Decimal, so they serialize as exact decimal
        ''' values; for example, an AffiRate of 0.15 is sent as 0.15 with no floating-point
        ''' rounding.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public AffiTotal As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public AffiLimit As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public AffiRate As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public TimeZone As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves every String field as Nothing and every numeric or
        ''' Date field at its default. Apart from the always-written value types, only the fields
        ''' set afterwards are emitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. Visual Basic names are
        ''' case-insensitive, so Me. is what separates each field from its same-named parameter.
        ''' Parameter order mirrors Order 0 to 27, so positional callers must keep exactly this
        ''' sequence. Adjacent String parameters such as email and SecEmail, or Paypal, CompanyURL
        ''' and LicenseURL, would swap silently if misordered.
        ''' </summary>
        Public Sub New(ByVal WebServiceAuthStr As String, ByVal fullName As String, ByVal email As String, ByVal SecEmail As String, ByVal password As String, ByVal Company As String, ByVal Title As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Zip As String, ByVal Country As String, ByVal Phone As String, ByVal RegisterDate As Date, ByVal AffiID As Integer, ByVal Paypal As String, ByVal CompanyURL As String, ByVal LicenseURL As String, ByVal IP As String, ByVal AdminType As Integer, ByVal SQuestion As String, ByVal SAnswer As String, ByVal FeeID As Integer, ByVal GUID As String, ByVal AffiTotal As Decimal, ByVal AffiLimit As Decimal, ByVal AffiRate As Decimal, ByVal TimeZone As Integer)
            MyBase.New
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.fullName = fullName
            Me.email = email
            Me.SecEmail = SecEmail
            Me.password = password
            Me.Company = Company
            Me.Title = Title
            Me.Address = Address
            Me.City = City
            Me.Province = Province
            Me.Zip = Zip
            Me.Country = Country
            Me.Phone = Phone
            Me.RegisterDate = RegisterDate
            Me.AffiID = AffiID
            Me.Paypal = Paypal
            Me.CompanyURL = CompanyURL
            Me.LicenseURL = LicenseURL
            Me.IP = IP
            Me.AdminType = AdminType
            Me.SQuestion = SQuestion
            Me.SAnswer = SAnswer
            Me.FeeID = FeeID
            Me.GUID = GUID
            Me.AffiTotal = AffiTotal
            Me.AffiLimit = AffiLimit
            Me.AffiRate = AffiRate
            Me.TimeZone = TimeZone
        End Sub
    End Class
    
    ''' <summary>
    ''' Body for updating an existing admin's details. Unlike AddNewAdminRequestBody, it has only
    ''' String fields, all with EmitDefaultValue:=false, so any field left as Nothing is simply
    ''' absent from the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminInfoRequestBody
        
        ''' <summary>
        ''' Element order here differs from AddNewAdminRequestBody: GUID follows the auth string at
        ''' Order 1, and Country comes before Phone and Zip. Fields therefore cannot be assumed to
        ''' line up by position with the add-admin body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public GUID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Address As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public City As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Province As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Country As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Phone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Zip As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Company As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public CompanyURL As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Title As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public SecEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public SQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SAnswer As String
        
        ''' <summary>
        ''' With every field starting as Nothing, a body built this way serializes with only the
        ''' fields assigned afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow this class's Order sequence, not the add-admin sequence. Name, Email
        ''' and Zip therefore sit in different positions than in AddNewAdminRequestBody's
        ''' constructor, and code that builds both bodies must not reuse one argument list for the
        ''' other.
        ''' </summary>
        Public Sub New(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Name As String, ByVal Address As String, ByVal City As String, ByVal Province As String, ByVal Country As String, ByVal Phone As String, ByVal Zip As String, ByVal Company As String, ByVal CompanyURL As String, ByVal Title As String, ByVal Email As String, ByVal SecEmail As String, ByVal SQuestion As String, ByVal SAnswer As String)
            MyBase.New
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GUID = GUID
            Me.Name = Name
            Me.Address = Address
            Me.City = City
            Me.Province = Province
            Me.Country = Country
            Me.Phone = Phone
            Me.Zip = Zip
            Me.Company = Company
            Me.CompanyURL = CompanyURL
            Me.Title = Title
            Me.Email = Email
            Me.SecEmail = SecEmail
            Me.SQuestion = SQuestion
            Me.SAnswer = SAnswer
        End Sub
    End Class
    
    ''' <summary>
    ''' Body for changing an admin password, keyed by GUID. All three fields are omitted when
    ''' Nothing, so a body built with the parameterless constructor serializes with no child
    ''' elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminPwdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public GUID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map to WebServiceAuthStr, GUID and Password in that order, matching Order 0 to
        ''' 2.
        ''' </summary>
        Public Sub New(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String)
            MyBase.New
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GUID = GUID
            Me.Password = Password
        End Sub
    End Class
    
    ''' <summary>
    ''' Body for requesting packager parameters. It identifies the caller by AdminEmail and
    ''' ProfileID rather than by a GUID.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerParamsRequestBody
        
        ''' <summary>
        ''' Here AdminEmail, not WebServiceAuthStr, takes Order 0. The auth string is therefore the
        ''' second element in this body and the second constructor argument, unlike in the three
        ''' admin classes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        ''' <summary>
        ''' Leaves all three strings as Nothing, so each is omitted until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns AdminEmail, WebServiceAuthStr and ProfileID in the same order as their Order
        ''' values. Passing the auth string first out of habit from the other classes would put it
        ''' into AdminEmail.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
        End Sub
    End Class
End Namespace
