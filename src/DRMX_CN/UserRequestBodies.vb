' Defines the request bodies that carry parameters for seven license-service operations, as data
' contracts serialized by the DataContractSerializer. A caller fills one instance, usually through
' the full constructor, and the serializer writes its public fields as XML elements in ascending
' Order. Every body begins with AdminEmail at Order 0 and WebServiceAuthStr at Order 1, followed
' by the fields for its own operation. The classes share no state, and each instance stands alone.
Imports System.Runtime.Serialization

Namespace DRMX_CN
    
    ''' <summary>
    ''' All seven classes use the same data contract namespace, which sets the XML namespace of the
    ''' serialized body. The contract name defaults to the class name, so renaming a class or
    ''' changing the namespace changes the XML that the service receives. DebuggerStepThrough makes
    ''' the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserDetailsRequestBody
        Inherits Object

        ''' <summary>
        ''' With EmitDefaultValue set to false, a field left as Nothing is left out of the message
        ''' instead of being written as a nil element. Order places each element's position in the
        ''' sequence, so a new member needs an unused Order value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String

        ''' <summary>
        ''' Leaves every field at Nothing. A body serialized without setting any field therefore
        ''' produces no child elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameters have the same names as the fields, so the Me qualifier is needed to
        ''' assign the fields. Without it, each parameter would be assigned to itself.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            ' Example: New("a", "b", Nothing) serializes only AdminEmail and WebServiceAuthStr,
            ' because UserLoginName stays Nothing and is omitted.
            Me.UserLoginName = UserLoginName
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetUserDetailsByUserIDRequestBody
        Inherits Object

        ''' <summary>
        ''' Same leading pair as the other bodies, but the data contract here is named after this
        ''' class, so the XML it produces is separate from the login-name variant.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        ''' <summary>
        ''' UserID is sent as text, not as a number, so any formatting or validation of the ID is
        ''' left to the caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserID As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Assigns the three fields in the same order as their Order values, though the assignment
        ''' order does not change the serialized output.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserID As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserID = UserID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class GetReportDetailsRequestBody
        Inherits Object

        ''' <summary>
        ''' This body carries only the two leading fields, so it has no operation-specific field.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Example: passing Nothing for both arguments produces an empty body, because both fields
        ''' are omitted.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class DeleteUserRequestBody
        Inherits Object

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        ''' <summary>
        ''' Field layout matches GetUserDetailsRequestBody, but the different class name gives it a
        ''' different contract name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class RevokeEndUserLicenseRequestBody
        Inherits Object

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String

        ''' <summary>
        ''' IsRevoke is a string, so the serializer sends whatever text is given, and Nothing omits
        ''' it. Whether revoking or restoring is meant depends on the value the service reads.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public IsRevoke As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The fourth argument is placed at Order 3, after UserLoginName, matching its position in
        ''' the element sequence.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal IsRevoke As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.IsRevoke = IsRevoke
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserIsRevokedRequestBody
        Inherits Object

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        ''' <summary>
        ''' Same three-field layout as the delete and lookup bodies, keyed by login name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets all three fields, and any of them given as Nothing is dropped from the message.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://tempuri.org/ASPNET.StarterKit.Commerce/CalvefenLicenseService")>  _
    Public Class CheckUserIsRevokedByLicenseProfileIDRequestBody
        Inherits Object

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public AdminEmail As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public WebServiceAuthStr As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public UserLoginName As String

        ''' <summary>
        ''' This is the only member without EmitDefaultValue set to false, and as an Integer it
        ''' cannot be Nothing. The element is therefore always written, so 0 is sent as 0, for
        ''' example from the parameterless constructor.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public LicenseProfileID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Example: New("a", "b", Nothing, 5) writes AdminEmail, WebServiceAuthStr and
        ''' LicenseProfileID with value 5, and omits UserLoginName.
        ''' </summary>
        Public Sub New(ByVal AdminEmail As String, ByVal WebServiceAuthStr As String, ByVal UserLoginName As String, ByVal LicenseProfileID As Integer)
            MyBase.New
            Me.AdminEmail = AdminEmail
            Me.WebServiceAuthStr = WebServiceAuthStr
            Me.UserLoginName = UserLoginName
            Me.LicenseProfileID = LicenseProfileID
        End Sub
    End Class
End Namespace
