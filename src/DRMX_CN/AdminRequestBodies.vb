' Defines two serializable message bodies that carry administrator account data to a remote
' license service, one for creating an account and one for updating it. Each class is a flat set
' of public fields; a caller fills them, either one by one after the parameterless constructor or
' all at once through the full constructor. The data contract serializer then writes them as XML
' elements under the contract name and namespace given in the class attributes. Because field
' names, order values and namespace define the wire format, each must agree with what the service
' expects.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace DRMX_CN
    
    ''' <summary>
    ''' Request body for adding an administrator. The fields carry profile, contact, affiliate and
    ''' fee data together with the authentication string in the first position. DebuggerStepThrough
    ''' keeps the debugger from stepping into its members, and EditorBrowsable Advanced hides the
    ''' type from ordinary IntelliSense listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AddNewAdminRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddNewAdminRequestBody
        
        ''' <summary>
        ''' Order fixes this element's position in the serialized body. Elements are written in
        ''' ascending Order, and the reader expects that same sequence, so renumbering or inserting
        ''' a field shifts the message layout. EmitDefaultValue false means a Nothing string is left
        ''' out entirely rather than sent as a nil element, and the receiver then sees the field as
        ''' absent.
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
        ''' The value-type fields (Date, Integer and Decimal) keep the default EmitDefaultValue of
        ''' true. They are therefore always written, even when they still hold their type's default
        ''' value, so an unset RegisterDate or a zero count is sent explicitly rather than omitted.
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
        
        ''' <summary>
        ''' Always serialized as an integer, like the other Integer fields here. A caller that never
        ''' assigns it sends zero.
        ''' </summary>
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
        ''' The three Affi decimal fields are written unconditionally in the order shown, so zero
        ''' values travel as explicit zeros.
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
        ''' The serializer and callers that set fields individually use this constructor. It leaves
        ''' every string as Nothing, so any string not assigned afterwards is omitted from the
        ''' message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters appear in the same sequence as the Order values, from WebServiceAuthStr at 0
        ''' to TimeZone at 27. Each argument is copied straight into the field of the same name with
        ''' no checks, so Nothing strings pass through and are later omitted when serialized.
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
    ''' Request body for changing an existing administrator's details. It has fewer fields than the
    ''' add request and no numeric, date or affiliate data, so every member is a string that is
    ''' omitted when left as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateAdminInfoRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminInfoRequestBody
        
        ''' <summary>
        ''' The authentication string again takes position 0, matching the layout of the add
        ''' request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Placed second, right after authentication, ahead of the profile fields. The update body
        ''' identifies the account being changed through this GUID, whereas in the add request GUID
        ''' sits near the end at position 23.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public GUID As String
        
        ''' <summary>
        ''' This field is named Name here, while the add request uses fullName. Because element
        ''' names come from field names, the two requests produce different element names for this
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Name As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Address As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public City As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Province As String
        
        ''' <summary>
        ''' The sequence differs from the add request. Here Country, Phone and Zip are numbered 6, 7
        ''' and 8, while the add request orders Zip, Country and Phone as 10, 11 and 12. Each class
        ''' must keep its own numbering.
        ''' </summary>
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
        
        ''' <summary>
        ''' Capitalized Email, unlike email in the add request. The casing is part of the element
        ''' name, so the two requests are not interchangeable on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public SecEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public SQuestion As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public SAnswer As String
        
        ''' <summary>
        ''' Creates an empty body with every field set to Nothing. Any field the caller does not
        ''' assign is therefore omitted from the update message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values 0 through 15, including Country, Phone and Zip
        ''' in that sequence. All sixteen arguments are stored unchanged in the matching fields.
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
    
End Namespace
