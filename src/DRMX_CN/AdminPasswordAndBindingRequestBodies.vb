' Declares five request-body data contracts for calls to a remote service, each carrying only
' public string fields and doing no work of its own. A caller fills one through its full
' constructor or by setting fields, and the data contract serializer writes the fields in
' ascending Order under the contract's Name and Namespace. Fields are independent, and no class
' checks its values.
Option Strict On
Option Explicit On


Namespace DRMX_CN
    
    ''' <summary>
    ''' The serializer uses the DataContract Name and Namespace for the XML element, not the Visual
    ''' Basic class name, so renaming the class leaves the wire format unchanged but editing either
    ''' attribute value changes it. EditorBrowsable Advanced hides the type from default
    ''' IntelliSense, and DebuggerStepThrough makes the debugger skip its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UpdateAdminPwdRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class UpdateAdminPwdRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means a field still Nothing is left out of the message entirely
        ''' rather than sent as a nil element. For example, constructing with GUID = Nothing yields
        ''' a body containing only WebServiceAuthStr and Password.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public GUID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Password As String
        
        ''' <summary>
        ''' Leaves every field Nothing, so a body built this way emits no elements until fields are
        ''' assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shares its field's name, so the Me qualifier is what directs the value
        ''' into the field instead of back into the parameter. Values are stored exactly as passed,
        ''' without trimming or validation.
        ''' </summary>
        Public Sub New(ByVal WebServiceAuthStr As String, ByVal GUID As String, ByVal Password As String)
            MyBase.New
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.GUID = GUID
            Me.Password = Password
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="GetPackagerParamsRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetPackagerParamsRequestBody
        
        ''' <summary>
        ''' Here AdminEmail is at Order 0 and WebServiceAuthStr at Order 1, the reverse of
        ''' UpdateAdminPwdRequestBody, so the two bodies cannot share a field layout.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public ProfileID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order mirrors the Order values 0 to 2, so positional calls line up with the
        ''' serialized sequence.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal ProfileID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.ProfileID = ProfileID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DeleteUserBindRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserBindRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' UserLoginName precedes ProfileID on the wire because Order 2 sorts before Order 3,
        ''' regardless of declaration position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ProfileID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.ProfileID = ProfileID
        End Sub
    End Class
    
    ''' <summary>
    ''' The member names and Order values match DeleteUserBindRequestBody exactly. Only the contract
    ''' Name differs, and that alone decides which element the serializer writes, so the two types
    ''' are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ListBindingForUserAndSeedIDRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class ListBindingForUserAndSeedIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public ProfileID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other full constructors, this one copies all four arguments unchanged. Any
        ''' argument passed as Nothing is simply omitted from the serialized body.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal ProfileID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.ProfileID = ProfileID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="DeleteClientInfoByInfoIDRequestBody", [Namespace]:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteClientInfoByInfoIDRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String
        
        ''' <summary>
        ''' InfoID is typed as String even though it names an ID, so any numeric form must be
        ''' converted to text by the caller before it is set here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public InfoID As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order values, with AdminEmail first, then WebServiceAuthStr,
        ''' then InfoID.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal InfoID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.InfoID = InfoID
        End Sub
    End Class
End Namespace
