' Defines the request messages for a licensing web service. Each is a data contract with public
' fields that the data contract serializer writes in the order given by each member's Order value,
' inside the namespace named in the attribute. Every class begins with the same two credential
' fields, AdminEmail and WebServiceAuthStr at Order 0 and 1, then adds the inputs for one
' operation. A caller builds an instance with either constructor and hands it on to be serialized,
' so the order of fields, the contract namespace and the type names together form the message
' shape that the receiving side must expect.
Option Strict On
Option Explicit On


Namespace DRMX_EN
    
    ''' <summary>
    ''' The same attribute set is repeated on every class here. DebuggerStepThrough makes the
    ''' debugger step over these constructors, and EditorBrowsable Advanced can hide the type from
    ''' code completion. The DataContract namespace, together with the class name as the default
    ''' contract name, sets the qualified XML names, so renaming either changes the message on the
    ''' wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RemoveRightsFromLicenseProfileRequestBody
        
        ''' <summary>
        ''' Because EmitDefaultValue is false, a Nothing string is left out of the message entirely
        ''' rather than being written as an empty nil element. An empty string is not a default
        ''' value, so it is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' Value-type members do not set EmitDefaultValue, so they are always serialized. A
        ''' LicenseProfileID of 0 is sent as an explicit 0 and never omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        ''' <summary>
        ''' Leaves every field at its default, which lets a caller set only the fields it needs.
        ''' Strings left as Nothing are then dropped from the output.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so Me. is needed to reach the fields. Without it,
        ''' each line would just assign the parameter to itself.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the two credential fields and no operation-specific input.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class WebServiceLoginRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Eight members, at Order 0 through 7. GroupName is the only optional element, and the five
    ''' value-type members after it are always written.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class AddUserGroupRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, EmitDefaultValue:=false)>  _
        Public GroupName As String
        
        ''' <summary>
        ''' IP1 and IP2 are Doubles rather than strings, so they serialize as numbers. A value of
        ''' 0.0 still appears in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public IP1 As Double
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public IP2 As Double
        
        ''' <summary>
        ''' False is still serialized, because EmitDefaultValue keeps its default of true here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public RequireLogin As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public CustomerID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public BindNum As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same order as the Order values. For example, New("a", "b",
        ''' Nothing, 1, 2, True, 5, 3) omits GroupName from the message but writes CustomerID 5 and
        ''' BindNum 3.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupName As String, ByVal IP1 As Double, ByVal IP2 As Double, ByVal RequireLogin As Boolean, ByVal CustomerID As Integer, ByVal BindNum As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupName = GroupName
            Me.IP1 = IP1
            Me.IP2 = IP2
            Me.RequireLogin = RequireLogin
            Me.CustomerID = CustomerID
            Me.BindNum = BindNum
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same fields as RemoveRightsFromLicenseProfileRequestBody. The two stay distinct on
    ''' the wire only through their class names, which become the contract names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListRightsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public LicenseProfileID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the credentials and the profile id unchanged, with no validation. A negative or
        ''' zero id is sent just as given.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as WebServiceLoginRequestBody: credentials only, with nothing to filter
    ''' the result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListUserGroupsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds an integer GroupID at Order 2, and it is always emitted, even when it is 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListLicenseProfilesRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the fields in Order sequence. Reordering these assignments has no effect on the
        ''' output, since the serializer follows the attributes, not the constructor.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    ''' <summary>
    ''' Matches ListLicenseProfilesRequestBody field for field. The only difference is the type
    ''' name, and so the contract name used when serializing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListLicenseProfilesAsStringRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0, EmitDefaultValue:=false)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, EmitDefaultValue:=false)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public GroupID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other constructors, it stores the references and values passed in as they are,
        ''' so a Nothing credential is simply left out of the message.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal GroupID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GroupID = GroupID
        End Sub
    End Class
    
    
End Namespace
